Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Public Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ResidentEvil3RemakeInst.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property car1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("car1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property car2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("car2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property car3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("car3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property car4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("car4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property DirectoryInst() As String
            Get
                Return ResourceManager.GetString("DirectoryInst", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property EngButton1() As String
            Get
                Return ResourceManager.GetString("EngButton1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property EngButton10() As String
            Get
                Return ResourceManager.GetString("EngButton10", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property EngButton11() As String
            Get
                Return ResourceManager.GetString("EngButton11", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property EngButton12() As String
            Get
                Return ResourceManager.GetString("EngButton12", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property EngButton2() As String
            Get
                Return ResourceManager.GetString("EngButton2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property EngButton3() As String
            Get
                Return ResourceManager.GetString("EngButton3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property EngButton4() As String
            Get
                Return ResourceManager.GetString("EngButton4", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property EngButton5() As String
            Get
                Return ResourceManager.GetString("EngButton5", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property EngButton6() As String
            Get
                Return ResourceManager.GetString("EngButton6", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property EngButton7() As String
            Get
                Return ResourceManager.GetString("EngButton7", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property EngButton8() As String
            Get
                Return ResourceManager.GetString("EngButton8", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property EngButton9() As String
            Get
                Return ResourceManager.GetString("EngButton9", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property EspButton1() As String
            Get
                Return ResourceManager.GetString("EspButton1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property EspButton10() As String
            Get
                Return ResourceManager.GetString("EspButton10", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property EspButton11() As String
            Get
                Return ResourceManager.GetString("EspButton11", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property EspButton12() As String
            Get
                Return ResourceManager.GetString("EspButton12", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property EspButton2() As String
            Get
                Return ResourceManager.GetString("EspButton2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property EspButton3() As String
            Get
                Return ResourceManager.GetString("EspButton3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property EspButton4() As String
            Get
                Return ResourceManager.GetString("EspButton4", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property EspButton5() As String
            Get
                Return ResourceManager.GetString("EspButton5", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property EspButton6() As String
            Get
                Return ResourceManager.GetString("EspButton6", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property EspButton7() As String
            Get
                Return ResourceManager.GetString("EspButton7", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property EspButton8() As String
            Get
                Return ResourceManager.GetString("EspButton8", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property EspButton9() As String
            Get
                Return ResourceManager.GetString("EspButton9", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property ExitEng() As String
            Get
                Return ResourceManager.GetString("ExitEng", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property ExitEsp() As String
            Get
                Return ResourceManager.GetString("ExitEsp", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property ExitFrench() As String
            Get
                Return ResourceManager.GetString("ExitFrench", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property FrenchButton1() As String
            Get
                Return ResourceManager.GetString("FrenchButton1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property FrenchButton10() As String
            Get
                Return ResourceManager.GetString("FrenchButton10", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property FrenchButton11() As String
            Get
                Return ResourceManager.GetString("FrenchButton11", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property FrenchButton12() As String
            Get
                Return ResourceManager.GetString("FrenchButton12", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property FrenchButton2() As String
            Get
                Return ResourceManager.GetString("FrenchButton2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property FrenchButton3() As String
            Get
                Return ResourceManager.GetString("FrenchButton3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property FrenchButton4() As String
            Get
                Return ResourceManager.GetString("FrenchButton4", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property FrenchButton5() As String
            Get
                Return ResourceManager.GetString("FrenchButton5", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property FrenchButton6() As String
            Get
                Return ResourceManager.GetString("FrenchButton6", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property FrenchButton7() As String
            Get
                Return ResourceManager.GetString("FrenchButton7", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property FrenchButton8() As String
            Get
                Return ResourceManager.GetString("FrenchButton8", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property FrenchButton9() As String
            Get
                Return ResourceManager.GetString("FrenchButton9", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstEng1() As String
            Get
                Return ResourceManager.GetString("InstEng1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstEng10() As String
            Get
                Return ResourceManager.GetString("InstEng10", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstEng11() As String
            Get
                Return ResourceManager.GetString("InstEng11", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstEng12() As String
            Get
                Return ResourceManager.GetString("InstEng12", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstEng13() As String
            Get
                Return ResourceManager.GetString("InstEng13", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstEng14() As String
            Get
                Return ResourceManager.GetString("InstEng14", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstEng15() As String
            Get
                Return ResourceManager.GetString("InstEng15", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstEng16() As String
            Get
                Return ResourceManager.GetString("InstEng16", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstEng17() As String
            Get
                Return ResourceManager.GetString("InstEng17", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstEng18() As String
            Get
                Return ResourceManager.GetString("InstEng18", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstEng19() As String
            Get
                Return ResourceManager.GetString("InstEng19", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstEng2() As String
            Get
                Return ResourceManager.GetString("InstEng2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstEng20() As String
            Get
                Return ResourceManager.GetString("InstEng20", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstEng3() As String
            Get
                Return ResourceManager.GetString("InstEng3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstEng4() As String
            Get
                Return ResourceManager.GetString("InstEng4", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstEng5() As String
            Get
                Return ResourceManager.GetString("InstEng5", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstEng6() As String
            Get
                Return ResourceManager.GetString("InstEng6", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstEng7() As String
            Get
                Return ResourceManager.GetString("InstEng7", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstEng8() As String
            Get
                Return ResourceManager.GetString("InstEng8", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstEng9() As String
            Get
                Return ResourceManager.GetString("InstEng9", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstEsp1() As String
            Get
                Return ResourceManager.GetString("InstEsp1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstEsp10() As String
            Get
                Return ResourceManager.GetString("InstEsp10", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstEsp11() As String
            Get
                Return ResourceManager.GetString("InstEsp11", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstEsp12() As String
            Get
                Return ResourceManager.GetString("InstEsp12", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstEsp13() As String
            Get
                Return ResourceManager.GetString("InstEsp13", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstEsp14() As String
            Get
                Return ResourceManager.GetString("InstEsp14", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstEsp15() As String
            Get
                Return ResourceManager.GetString("InstEsp15", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstEsp16() As String
            Get
                Return ResourceManager.GetString("InstEsp16", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstEsp17() As String
            Get
                Return ResourceManager.GetString("InstEsp17", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstEsp18() As String
            Get
                Return ResourceManager.GetString("InstEsp18", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstEsp19() As String
            Get
                Return ResourceManager.GetString("InstEsp19", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstEsp2() As String
            Get
                Return ResourceManager.GetString("InstEsp2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstEsp20() As String
            Get
                Return ResourceManager.GetString("InstEsp20", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstEsp3() As String
            Get
                Return ResourceManager.GetString("InstEsp3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstEsp4() As String
            Get
                Return ResourceManager.GetString("InstEsp4", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstEsp5() As String
            Get
                Return ResourceManager.GetString("InstEsp5", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstEsp6() As String
            Get
                Return ResourceManager.GetString("InstEsp6", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstEsp7() As String
            Get
                Return ResourceManager.GetString("InstEsp7", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstEsp8() As String
            Get
                Return ResourceManager.GetString("InstEsp8", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstEsp9() As String
            Get
                Return ResourceManager.GetString("InstEsp9", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstFrench1() As String
            Get
                Return ResourceManager.GetString("InstFrench1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstFrench10() As String
            Get
                Return ResourceManager.GetString("InstFrench10", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstFrench11() As String
            Get
                Return ResourceManager.GetString("InstFrench11", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstFrench12() As String
            Get
                Return ResourceManager.GetString("InstFrench12", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstFrench13() As String
            Get
                Return ResourceManager.GetString("InstFrench13", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstFrench14() As String
            Get
                Return ResourceManager.GetString("InstFrench14", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstFrench15() As String
            Get
                Return ResourceManager.GetString("InstFrench15", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstFrench16() As String
            Get
                Return ResourceManager.GetString("InstFrench16", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstFrench17() As String
            Get
                Return ResourceManager.GetString("InstFrench17", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstFrench18() As String
            Get
                Return ResourceManager.GetString("InstFrench18", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstFrench19() As String
            Get
                Return ResourceManager.GetString("InstFrench19", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstFrench2() As String
            Get
                Return ResourceManager.GetString("InstFrench2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstFrench20() As String
            Get
                Return ResourceManager.GetString("InstFrench20", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstFrench3() As String
            Get
                Return ResourceManager.GetString("InstFrench3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstFrench4() As String
            Get
                Return ResourceManager.GetString("InstFrench4", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstFrench5() As String
            Get
                Return ResourceManager.GetString("InstFrench5", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstFrench6() As String
            Get
                Return ResourceManager.GetString("InstFrench6", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstFrench7() As String
            Get
                Return ResourceManager.GetString("InstFrench7", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstFrench8() As String
            Get
                Return ResourceManager.GetString("InstFrench8", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property InstFrench9() As String
            Get
                Return ResourceManager.GetString("InstFrench9", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized icon similar to (Icon).
        '''</summary>
        Public ReadOnly Property insticon() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("insticon", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Public ReadOnly Property khalafnasirsYOUWIN_6() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("khalafnasirsYOUWIN_6", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property LicenseEng() As String
            Get
                Return ResourceManager.GetString("LicenseEng", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property LicenseEsp() As String
            Get
                Return ResourceManager.GetString("LicenseEsp", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property LicenseFrench() As String
            Get
                Return ResourceManager.GetString("LicenseFrench", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property pagehow() As String
            Get
                Return ResourceManager.GetString("pagehow", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property pageinst() As String
            Get
                Return ResourceManager.GetString("pageinst", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property panel1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("panel1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property paneldown() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("paneldown", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property Spacehdd() As String
            Get
                Return ResourceManager.GetString("Spacehdd", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property wallpaperapp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wallpaperapp", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property walpaper_game1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("walpaper_game1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property walpaper_game2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("walpaper_game2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property walpaper_game3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("walpaper_game3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property walpaper_game4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("walpaper_game4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property walpaper_game5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("walpaper_game5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property walpaper_game6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("walpaper_game6", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property walpaper_game7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("walpaper_game7", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property walpaper_game8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("walpaper_game8", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property walpaper_game9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("walpaper_game9", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property wizard() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wizard", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
