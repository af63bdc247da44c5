''' <summary>
''' A window deriving from Form that declares no members here.
''' </summary>
Public Class GameRace
    Inherits System.Windows.Forms.Form

End Class
