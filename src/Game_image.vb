''' <summary>
''' A window deriving from Form that declares no members here.
''' </summary>
Public Class Game_image
    Inherits System.Windows.Forms.Form

End Class
