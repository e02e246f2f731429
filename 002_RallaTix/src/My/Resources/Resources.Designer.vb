Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("RallaTix.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aboutnew() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aboutnew", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property acrobatreaderdc_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("acrobatreaderdc_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property adobeflashskip() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("adobeflashskip", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property advancedipscanner_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("advancedipscanner_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property advancedoptions1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("advancedoptions1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property advancedsystemcare_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("advancedsystemcare_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property AdvancedUninstallerPRO() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AdvancedUninstallerPRO", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property AdwareCleaner() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AdwareCleaner", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property AeroAdmin() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AeroAdmin", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aimp_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aimp_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property air_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("air_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property amazonmusic_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("amazonmusic_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property angryipscanner_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("angryipscanner_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property AnotherInstallIsRunning() As String
            Get
                Return ResourceManager.GetString("AnotherInstallIsRunning", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property AnyDesk() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AnyDesk", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property appicon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("appicon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property archivers() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("archivers", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ASSSDBenchmark() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ASSSDBenchmark", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Atom2020() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Atom2020", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property attempt() As String
            Get
                Return ResourceManager.GetString("attempt", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property audacity_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("audacity_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aus2020() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aus2020", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property autohotkey_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("autohotkey_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property AutomaticallyKillingProcess() As String
            Get
                Return ResourceManager.GetString("AutomaticallyKillingProcess", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property autorunorganizer_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("autorunorganizer_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property AvastFree() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AvastFree", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property AVG_Free() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AVG_Free", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bandzip_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bandzip_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property basedOnUserInput() As String
            Get
                Return ResourceManager.GetString("basedOnUserInput", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property basedOnUserInputNotToClose() As String
            Get
                Return ResourceManager.GetString("basedOnUserInputNotToClose", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property because() As String
            Get
                Return ResourceManager.GetString("because", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property BitdefenderAR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BitdefenderAR", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property BitdefenderUSBImmunizer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BitdefenderUSBImmunizer", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property BleachBit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BleachBit", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property blender() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("blender", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property boinc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("boinc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brackets() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brackets", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brave_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brave_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Browser() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Browser", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property browsernewicon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("browsernewicon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Btn_CancellationPending() As String
            Get
                Return ResourceManager.GetString("Btn_CancellationPending", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Btn_CancelUpdater() As String
            Get
                Return ResourceManager.GetString("Btn_CancelUpdater", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Btn_Perform() As String
            Get
                Return ResourceManager.GetString("Btn_Perform", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Btn_Update() As String
            Get
                Return ResourceManager.GetString("Btn_Update", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Btn_Updates() As String
            Get
                Return ResourceManager.GetString("Btn_Updates", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Cache() As String
            Get
                Return ResourceManager.GetString("Cache", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property calibre_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("calibre_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property camstudio_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("camstudio_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CancellingUpdateProcess() As String
            Get
                Return ResourceManager.GetString("CancellingUpdateProcess", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CCleaner_PNG_32x321() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CCleaner_PNG_32x321", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cdburnerxp_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdburnerxp_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ChheckAllApps_ICO() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ChheckAllApps_ICO", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Chrome2022() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Chrome2022", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property classicshell_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("classicshell_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cmake() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cmake", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property codeblocks() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("codeblocks", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property codingIcon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("codingIcon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ComboFix() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ComboFix", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Common() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Common", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property configfile() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("configfile", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property copyhandler_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("copyhandler_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CopyingPortableAppFromCache() As String
            Get
                Return ResourceManager.GetString("CopyingPortableAppFromCache", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property coreftp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("coreftp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property coretemp_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("coretemp_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cPlusPlusRuntime() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cPlusPlusRuntime", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cpu_z_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cpu_z_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CreatingRestorePoint() As String
            Get
                Return ResourceManager.GetString("CreatingRestorePoint", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property crystaldiskinfo_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("crystaldiskinfo_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property crystaldiskmark_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("crystaldiskmark_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property davmail() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("davmail", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DDU() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DDU", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Defraggler() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Defraggler", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Delete25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Delete25", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property deleteapp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("deleteapp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DeletedCorruptInstaller() As String
            Get
                Return ResourceManager.GetString("DeletedCorruptInstaller", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DeletedFile() As String
            Get
                Return ResourceManager.GetString("DeletedFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DeletedShortcut() As String
            Get
                Return ResourceManager.GetString("DeletedShortcut", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DeletingShorcut() As String
            Get
                Return ResourceManager.GetString("DeletingShorcut", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DesktopOK() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DesktopOK", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Developer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Developer", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property disableappicon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("disableappicon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property disableappupdates() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("disableappupdates", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property disableappupdatesnew() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("disableappupdatesnew", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property discord() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("discord", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property diskcheckup_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("diskcheckup_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Display_Name() As String
            Get
                Return ResourceManager.GetString("Display_Name", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DoesNotCreateDesktopShortcut() As String
            Get
                Return ResourceManager.GetString("DoesNotCreateDesktopShortcut", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property donotspy_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("donotspy_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DOSBox_icon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DOSBox_icon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property doucmenticon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("doucmenticon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DownloadAttempt1Failed() As String
            Get
                Return ResourceManager.GetString("DownloadAttempt1Failed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DownloadAttempt2Failed() As String
            Get
                Return ResourceManager.GetString("DownloadAttempt2Failed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DownloadedSuccessfully() As String
            Get
                Return ResourceManager.GetString("DownloadedSuccessfully", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DownloadFailed() As String
            Get
                Return ResourceManager.GetString("DownloadFailed", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property downloadiconoptionsnew1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("downloadiconoptionsnew1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Downloading() As String
            Get
                Return ResourceManager.GetString("Downloading", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DownloadOnlyModeEnabledSkippingInstall() As String
            Get
                Return ResourceManager.GetString("DownloadOnlyModeEnabledSkippingInstall", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property downloadoptions() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("downloadoptions", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DownloadPath() As String
            Get
                Return ResourceManager.GetString("DownloadPath", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DownloadStoppedDueToCancel() As String
            Get
                Return ResourceManager.GetString("DownloadStoppedDueToCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DownloadUrl() As String
            Get
                Return ResourceManager.GetString("DownloadUrl", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property driverbooster_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("driverbooster_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property drivereasy_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("drivereasy_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dropbox() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dropbox", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Dshutdown() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dshutdown", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Dutch() As String
            Get
                Return ResourceManager.GetString("Dutch", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property EA2022() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EA2022", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property editpad() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("editpad", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property EightGadgetPack() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EightGadgetPack", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Email() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Email", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emclient() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emclient", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property emule() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emule", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Enable32bitInstall() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Enable32bitInstall", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property English() As String
            Get
                Return ResourceManager.GetString("English", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property eraser_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("eraser_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property etcher_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("etcher_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property evernote_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("evernote_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Everything() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Everything", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exactaudiocopy_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exactaudiocopy_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expanddown1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expanddown1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expandup1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expandup1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property export25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("export25", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exportapps() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exportapps", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ExportOptions_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ExportOptions_32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property facebook() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("facebook", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Fail() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Fail", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FailedToDeleteShorcut() As String
            Get
                Return ResourceManager.GetString("FailedToDeleteShorcut", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FailedToGetDownloadInfoFor() As String
            Get
                Return ResourceManager.GetString("FailedToGetDownloadInfoFor", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FailedToStartInstallationOf() As String
            Get
                Return ResourceManager.GetString("FailedToStartInstallationOf", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property faststone() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("faststone", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property fiddler_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fiddler_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FileMayBeInUse() As String
            Get
                Return ResourceManager.GetString("FileMayBeInUse", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property filezilla() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("filezilla", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Firefox2020() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Firefox2020", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property folder() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("folder", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FolderBrowse() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FolderBrowse", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property folderdialognew_24x() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("folderdialognew_24x", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property folderdialognew_28x() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("folderdialognew_28x", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property folderdialognew1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("folderdialognew1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property foldericonnew2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("foldericonnew2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property foobar2000_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("foobar2000_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property forInstalling() As String
            Get
                Return ResourceManager.GetString("forInstalling", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FoundInstaller() As String
            Get
                Return ResourceManager.GetString("FoundInstaller", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property foxitreader_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("foxitreader_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property freemakevc_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("freemakevc_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Freeplane() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Freeplane", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property freestudio_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("freestudio_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property French() As String
            Get
                Return ResourceManager.GetString("French", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property frhed() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("frhed", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property from() As String
            Get
                Return ResourceManager.GetString("from", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gamingiconnew() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gamingiconnew", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GeekUninstaller() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GeekUninstaller", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property German() As String
            Get
                Return ResourceManager.GetString("German", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gimp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gimp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property git() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("git", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GitHubDesktop() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GitHubDesktop", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property glaryutilities_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("glaryutilities_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Glasswire() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Glasswire", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GOG2022() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GOG2022", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gom_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gom_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Good() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Good", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property googlebackup() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("googlebackup", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property googleearth() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("googleearth", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gpg4win() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gpg4win", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GPUZ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GPUZ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property greenrefresh2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("greenrefresh2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property greenshot_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("greenshot_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property handbreak_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("handbreak_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property hardwareicon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hardwareicon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property hashtab_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hashtab_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property hideup() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hideup", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property hostman_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hostman_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property hotspotshield_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hotspotshield_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property hwinfo_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hwinfo_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property hwmonitor_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hwmonitor_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property iCloud() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("iCloud", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property if_Hamburger() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("if_Hamburger", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property if_info_information_user_about_191724() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("if_info_information_user_about_191724", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageEditor() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ImageEditor", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageGlass() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ImageGlass", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property imageiconnew1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("imageiconnew1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property imgburn_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("imgburn_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property infoadvanced() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("infoadvanced", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property infoicon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("infoicon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property infoiconnew() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("infoiconnew", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property InFolder() As String
            Get
                Return ResourceManager.GetString("InFolder", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property inkscape() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("inkscape", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property InkscapeUninstallation() As String
            Get
                Return ResourceManager.GetString("InkscapeUninstallation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property InkscapeUninstallationMsi() As String
            Get
                Return ResourceManager.GetString("InkscapeUninstallationMsi", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property InSpectre() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("InSpectre", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Install_Date() As String
            Get
                Return ResourceManager.GetString("Install_Date", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property installapp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("installapp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property InstallCommand() As String
            Get
                Return ResourceManager.GetString("InstallCommand", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property InstallCompleteExitCode() As String
            Get
                Return ResourceManager.GetString("InstallCompleteExitCode", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property InstallFinished() As String
            Get
                Return ResourceManager.GetString("InstallFinished", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property InstallingManually() As String
            Get
                Return ResourceManager.GetString("InstallingManually", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property InstallingSilently() As String
            Get
                Return ResourceManager.GetString("InstallingSilently", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property InstallSuccessfullFor() As String
            Get
                Return ResourceManager.GetString("InstallSuccessfullFor", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property IObitMalwareFighter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IObitMalwareFighter", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property iobitsmartdefrag_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("iobitsmartdefrag_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property iobituninstaller_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("iobituninstaller_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property irfranview() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("irfranview", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property IsRunningAndAutoCloseIsDisabled() As String
            Get
                Return ResourceManager.GetString("IsRunningAndAutoCloseIsDisabled", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property itunes_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("itunes_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Japanese() As String
            Get
                Return ResourceManager.GetString("Japanese", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property java_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("java_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property jetaudio_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("jetaudio_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property jumpto() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("jumpto", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property jumptocontext() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("jumptocontext", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property jumptonew() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("jumptonew", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property jumptonewicon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("jumptonewicon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Kaspersky_Free1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Kaspersky_Free1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property KeePass() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("KeePass", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property KillingProcess() As String
            Get
                Return ResourceManager.GetString("KillingProcess", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Language() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Language", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Latest() As String
            Get
                Return ResourceManager.GetString("Latest", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LatestVersionInstalled() As String
            Get
                Return ResourceManager.GetString("LatestVersionInstalled", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property left_click() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("left_click", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LeftLogo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LeftLogo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property Legacy_Home_Updater_Remover() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Legacy_Home_Updater_Remover", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property librecad() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("librecad", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property libreoffice_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("libreoffice_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ListAppsToInstall() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ListAppsToInstall", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ListAppsToInstallNew() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ListAppsToInstallNew", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property lmms_pmg_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lmms_pmg_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property logfilenew() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("logfilenew", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property logfileopen2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("logfileopen2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LogitechSetPoint() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LogitechSetPoint", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Malwarebytes() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Malwarebytes", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property maxthon_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("maxthon_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Media() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Media", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mediainfo_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mediainfo_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mediamonkey_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mediamonkey_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mediaplayerclassic_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mediaplayerclassic_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property message() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("message", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Misc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Misc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mkvtoolkit_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mkvtoolkit_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mozillathunderbird() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mozillathunderbird", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mp3tag_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mp3tag_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mremoteng() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mremoteng", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property msftlogo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("msftlogo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Msg_AlreadyPatched() As String
            Get
                Return ResourceManager.GetString("Msg_AlreadyPatched", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_AnErrorOccurred() As String
            Get
                Return ResourceManager.GetString("Msg_AnErrorOccurred", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_ApplicationName() As String
            Get
                Return ResourceManager.GetString("Msg_ApplicationName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_ApplicationVersion() As String
            Get
                Return ResourceManager.GetString("Msg_ApplicationVersion", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_AppNotInstalled() As String
            Get
                Return ResourceManager.GetString("Msg_AppNotInstalled", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_AppsToInstall() As String
            Get
                Return ResourceManager.GetString("Msg_AppsToInstall", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_AppsUpToDate() As String
            Get
                Return ResourceManager.GetString("Msg_AppsUpToDate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_AppToInstall() As String
            Get
                Return ResourceManager.GetString("Msg_AppToInstall", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_AreYouSureWantUninstall() As String
            Get
                Return ResourceManager.GetString("Msg_AreYouSureWantUninstall", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_CanFindUninstallCommand() As String
            Get
                Return ResourceManager.GetString("Msg_CanFindUninstallCommand", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_Command() As String
            Get
                Return ResourceManager.GetString("Msg_Command", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_CriticalUpdatesAreHighlyRecommended() As String
            Get
                Return ResourceManager.GetString("Msg_CriticalUpdatesAreHighlyRecommended", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_CurrentProgramsCanUpdate() As String
            Get
                Return ResourceManager.GetString("Msg_CurrentProgramsCanUpdate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_DeletedInstallInfo() As String
            Get
                Return ResourceManager.GetString("Msg_DeletedInstallInfo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_DeleteRegistryEntry() As String
            Get
                Return ResourceManager.GetString("Msg_DeleteRegistryEntry", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_DidNotDetectAnySoftware() As String
            Get
                Return ResourceManager.GetString("Msg_DidNotDetectAnySoftware", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_DidNotFindApp() As String
            Get
                Return ResourceManager.GetString("Msg_DidNotFindApp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_DisplayProgress() As String
            Get
                Return ResourceManager.GetString("Msg_DisplayProgress", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_DownloadPathSetTo() As String
            Get
                Return ResourceManager.GetString("Msg_DownloadPathSetTo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_EnterPassword() As String
            Get
                Return ResourceManager.GetString("Msg_EnterPassword", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_Error() As String
            Get
                Return ResourceManager.GetString("Msg_Error", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_ErrorExecutingUninstall() As String
            Get
                Return ResourceManager.GetString("Msg_ErrorExecutingUninstall", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_ErrorMsg() As String
            Get
                Return ResourceManager.GetString("Msg_ErrorMsg", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_FailedToReadOrWriteRegistry() As String
            Get
                Return ResourceManager.GetString("Msg_FailedToReadOrWriteRegistry", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_FollowingAppsCheckedForInstall() As String
            Get
                Return ResourceManager.GetString("Msg_FollowingAppsCheckedForInstall", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_FollowingAppsOutdated() As String
            Get
                Return ResourceManager.GetString("Msg_FollowingAppsOutdated", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_FollowingAppsUpToDate() As String
            Get
                Return ResourceManager.GetString("Msg_FollowingAppsUpToDate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_Hide() As String
            Get
                Return ResourceManager.GetString("Msg_Hide", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_IniFileInTheSameDir() As String
            Get
                Return ResourceManager.GetString("Msg_IniFileInTheSameDir", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_InstallShockwave() As String
            Get
                Return ResourceManager.GetString("Msg_InstallShockwave", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_LastRun() As String
            Get
                Return ResourceManager.GetString("Msg_LastRun", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_LastRunNever() As String
            Get
                Return ResourceManager.GetString("Msg_LastRunNever", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_LocalDefFileUsed() As String
            Get
                Return ResourceManager.GetString("Msg_LocalDefFileUsed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_LocalDefinitionFileDetected() As String
            Get
                Return ResourceManager.GetString("Msg_LocalDefinitionFileDetected", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_LogPathSetTo() As String
            Get
                Return ResourceManager.GetString("Msg_LogPathSetTo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_MissedRun() As String
            Get
                Return ResourceManager.GetString("Msg_MissedRun", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_NavigateToVelverenWebSite() As String
            Get
                Return ResourceManager.GetString("Msg_NavigateToVelverenWebSite", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_NextRun() As String
            Get
                Return ResourceManager.GetString("Msg_NextRun", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_NoAppContains() As String
            Get
                Return ResourceManager.GetString("Msg_NoAppContains", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_NoAppsToInstall() As String
            Get
                Return ResourceManager.GetString("Msg_NoAppsToInstall", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_NoLogWereFound() As String
            Get
                Return ResourceManager.GetString("Msg_NoLogWereFound", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_NoPmpLog() As String
            Get
                Return ResourceManager.GetString("Msg_NoPmpLog", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_NotAdmin() As String
            Get
                Return ResourceManager.GetString("Msg_NotAdmin", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_NotApplicable() As String
            Get
                Return ResourceManager.GetString("Msg_NotApplicable", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_NotAvailableOnWin8() As String
            Get
                Return ResourceManager.GetString("Msg_NotAvailableOnWin8", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_NotAvailableOnWin8UseWinDef() As String
            Get
                Return ResourceManager.GetString("Msg_NotAvailableOnWin8UseWinDef", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_NotPatched() As String
            Get
                Return ResourceManager.GetString("Msg_NotPatched", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_OnlySupportWindows10OrHigher() As String
            Get
                Return ResourceManager.GetString("Msg_OnlySupportWindows10OrHigher", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_OptionalSoftCanBeInclued() As String
            Get
                Return ResourceManager.GetString("Msg_OptionalSoftCanBeInclued", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_OptionNotAvailable() As String
            Get
                Return ResourceManager.GetString("Msg_OptionNotAvailable", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_OutdatedAppInstalled() As String
            Get
                Return ResourceManager.GetString("Msg_OutdatedAppInstalled", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_PerformingNeededUpdates() As String
            Get
                Return ResourceManager.GetString("Msg_PerformingNeededUpdates", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_PleaseEnsureIniInTheSameDirectory() As String
            Get
                Return ResourceManager.GetString("Msg_PleaseEnsureIniInTheSameDirectory", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_PleaseTypeAtLeast3Char() As String
            Get
                Return ResourceManager.GetString("Msg_PleaseTypeAtLeast3Char", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_PleaseVerifyAll6Radio() As String
            Get
                Return ResourceManager.GetString("Msg_PleaseVerifyAll6Radio", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_PleaseWait() As String
            Get
                Return ResourceManager.GetString("Msg_PleaseWait", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_PleaseWaitDuringUpdate() As String
            Get
                Return ResourceManager.GetString("Msg_PleaseWaitDuringUpdate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_VelverenOptions() As String
            Get
                Return ResourceManager.GetString("Msg_VelverenOptions", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_PortableAppDownloadPathSetTo() As String
            Get
                Return ResourceManager.GetString("Msg_PortableAppDownloadPathSetTo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_ProgramNameContains() As String
            Get
                Return ResourceManager.GetString("Msg_ProgramNameContains", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_RestartNeeded() As String
            Get
                Return ResourceManager.GetString("Msg_RestartNeeded", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_ScheduleCreateSuccessfully() As String
            Get
                Return ResourceManager.GetString("Msg_ScheduleCreateSuccessfully", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_ScheduleFeatureNeedDLL() As String
            Get
                Return ResourceManager.GetString("Msg_ScheduleFeatureNeedDLL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_SearchPrograms() As String
            Get
                Return ResourceManager.GetString("Msg_SearchPrograms", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_SelectAnHour() As String
            Get
                Return ResourceManager.GetString("Msg_SelectAnHour", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_SettingsSavedTo() As String
            Get
                Return ResourceManager.GetString("Msg_SettingsSavedTo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_SettingsSaveTo() As String
            Get
                Return ResourceManager.GetString("Msg_SettingsSaveTo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_ShowAll() As String
            Get
                Return ResourceManager.GetString("Msg_ShowAll", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_Success() As String
            Get
                Return ResourceManager.GetString("Msg_Success", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_SuccessfullyRemoveTask() As String
            Get
                Return ResourceManager.GetString("Msg_SuccessfullyRemoveTask", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_ToContinueUpdateFor() As String
            Get
                Return ResourceManager.GetString("Msg_ToContinueUpdateFor", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_UnableToConnectToVELVEREN() As String
            Get
                Return ResourceManager.GetString("Msg_UnableToConnectToVELVEREN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_UnableToDownloadDefFile() As String
            Get
                Return ResourceManager.GetString("Msg_UnableToDownloadDefFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_Uninstall() As String
            Get
                Return ResourceManager.GetString("Msg_Uninstall", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_UninstallCommand() As String
            Get
                Return ResourceManager.GetString("Msg_UninstallCommand", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_UpdatedAppInstalled() As String
            Get
                Return ResourceManager.GetString("Msg_UpdatedAppInstalled", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_Verify() As String
            Get
                Return ResourceManager.GetString("Msg_Verify", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_WorksOnlyOn64Bit() As String
            Get
                Return ResourceManager.GetString("Msg_WorksOnlyOn64Bit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_WouldLikeToKillProcess() As String
            Get
                Return ResourceManager.GetString("Msg_WouldLikeToKillProcess", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_YouAreNotRunningTheLatestVersion() As String
            Get
                Return ResourceManager.GetString("Msg_YouAreNotRunningTheLatestVersion", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_YouAreRunningTheLatestVersion() As String
            Get
                Return ResourceManager.GetString("Msg_YouAreRunningTheLatestVersion", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property msiafterburner_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("msiafterburner_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property muletimediaiconnew() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("muletimediaiconnew", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property multicommander_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("multicommander_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property multimedia() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("multimedia", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mumble() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mumble", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property musicbee_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("musicbee_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property MusicBrainzPicard() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MusicBrainzPicard", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property myphonexplorer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myphonexplorer", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property newrefreshgreen() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("newrefreshgreen", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property newrefreshgreen3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("newrefreshgreen3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property nextcloud() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("nextcloud", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NoSoftwareSelected() As String
            Get
                Return ResourceManager.GetString("NoSoftwareSelected", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NotCurrentlyInstalled() As String
            Get
                Return ResourceManager.GetString("NotCurrentlyInstalled", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property notepad__() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("notepad__", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property notetab() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("notetab", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NotFound() As String
            Get
                Return ResourceManager.GetString("NotFound", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property nvda_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("nvda_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property NvidiaPhysx() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NvidiaPhysx", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property OAndOShutup() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OAndOShutup", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property OBSStudio() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OBSStudio", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property openoffice_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("openoffice_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property openshotvideo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("openshotvideo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property openvpn_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("openvpn_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property opera_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("opera_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Origin() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Origin", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OutdatedVersionInstalled() As String
            Get
                Return ResourceManager.GetString("OutdatedVersionInstalled", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property owncloud() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("owncloud", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property paint() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("paint", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Pale_Moon2020() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pale_Moon2020", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pdf_xchangeeditor() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pdf_xchangeeditor", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PDF_XChangeViewe() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PDF_XChangeViewe", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pdfsam() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pdfsam", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property peazip_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("peazip_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PicPick2020() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PicPick2020", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pidgin() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pidgin", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PluginPuzzleIcon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PluginPuzzleIcon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PluginPuzzleIconHeader() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PluginPuzzleIconHeader", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property plugins() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("plugins", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PmpRunningSilentMode() As String
            Get
                Return ResourceManager.GetString("PmpRunningSilentMode", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PmpUpdateComplete() As String
            Get
                Return ResourceManager.GetString("PmpUpdateComplete", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pnotes() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pnotes", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property portableclear() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("portableclear", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PortableCopiedSuccessfully() As String
            Get
                Return ResourceManager.GetString("PortableCopiedSuccessfully", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PortableDownloadSuccessfully() As String
            Get
                Return ResourceManager.GetString("PortableDownloadSuccessfully", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property potplayer_png_24x24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("potplayer_png_24x24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property prcoesshacker_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("prcoesshacker_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property privacyeraser_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("privacyeraser_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property privaver_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("privaver_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property processlasso_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("processlasso_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property protonvpn_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("protonvpn_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Publisher() As String
            Get
                Return ResourceManager.GetString("Publisher", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property puresync_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("puresync_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property putty() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("putty", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qbtorrent() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qbtorrent", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property randomnew() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("randomnew", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Recuva() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Recuva", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Refresh25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Refresh25", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property RefreshAppsNew() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RefreshAppsNew", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property RefreshGood() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RefreshGood", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property RefreshGreen() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RefreshGreen", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property registrylife_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("registrylife_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property regorganizer_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("regorganizer_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property releasehistory() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("releasehistory", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Reload() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Reload", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property resfreshapps() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("resfreshapps", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ResilioSync() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ResilioSync", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RestartNeeded() As String
            Get
                Return ResourceManager.GetString("RestartNeeded", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property revouninstaller_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("revouninstaller_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property right_click() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("right_click", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property RKill() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RKill", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property RogueKiller() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RogueKiller", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rstudio() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rstudio", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Rufus() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Rufus", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RunWith() As String
            Get
                Return ResourceManager.GetString("RunWith", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SABnzbd() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SABnzbd", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property samsungkies() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("samsungkies", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property sandboxie() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sandboxie", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property search25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("search25", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property searchapps() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("searchapps", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SearchCriteria() As String
            Get
                Return ResourceManager.GetString("SearchCriteria", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Security() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Security", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property securitynew() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("securitynew", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SevenZip() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SevenZip", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Share() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Share", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ShareX_Logo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ShareX_Logo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property sharingiconnew() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sharingiconnew", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ShortcutFor() As String
            Get
                Return ResourceManager.GetString("ShortcutFor", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property showdown() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("showdown", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SilentInstallationDisabledForThisApp() As String
            Get
                Return ResourceManager.GetString("SilentInstallationDisabledForThisApp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SilentInstallDisabledFor() As String
            Get
                Return ResourceManager.GetString("SilentInstallDisabledFor", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SilientInstall_Disable() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SilientInstall_Disable", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SilientInstall_Enable() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SilientInstall_Enable", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property simplesystemtweaker_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("simplesystemtweaker_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SinceUpdateProcessIsCancelling() As String
            Get
                Return ResourceManager.GetString("SinceUpdateProcessIsCancelling", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SkippingInstallOf() As String
            Get
                Return ResourceManager.GetString("SkippingInstallOf", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Skype2020() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Skype2020", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property smplayer_png32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("smplayer_png32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property softorganizer_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("softorganizer_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Spanish() As String
            Get
                Return ResourceManager.GetString("Spanish", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Speccy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Speccy", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SpeedCrunch() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpeedCrunch", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SpeedyFox2022() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpeedyFox2022", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SpybotSearchDestroy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpybotSearchDestroy", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Steam() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Steam", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stereoscopicplayer_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stereoscopicplayer_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Subtitle_Edit_2022() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Subtitle_Edit_2022", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SubtitleWorkshop() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SubtitleWorkshop", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SuccessfullyVerified() As String
            Get
                Return ResourceManager.GetString("SuccessfullyVerified", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property sumatrapdf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sumatrapdf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property sumo_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sumo_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SUPERAntiSpyware() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SUPERAntiSpyware", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property support() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("support", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property supportforumopen() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("supportforumopen", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property supporticonnew_main() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("supporticonnew_main", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property supportmainopen() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("supportmainopen", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Switch() As String
            Get
                Return ResourceManager.GetString("Switch", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property sync_refresh_reload() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sync_refresh_reload", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property syncbackfree_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("syncbackfree_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SysinternalsUtilities() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SysinternalsUtilities", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Task_Description() As String
            Get
                Return ResourceManager.GetString("Task_Description", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property teamspeak1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("teamspeak1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property teamviewer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("teamviewer", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property techsupport() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("techsupport", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property telegram() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("telegram", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property teracopy_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("teracopy_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ToolStrip_AddToAutoInstall() As String
            Get
                Return ResourceManager.GetString("ToolStrip_AddToAutoInstall", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ToolStrip_RemoveFromAutoInstall() As String
            Get
                Return ResourceManager.GetString("ToolStrip_RemoveFromAutoInstall", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ToolTip_ChangeDownloadPath() As String
            Get
                Return ResourceManager.GetString("ToolTip_ChangeDownloadPath", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ToolTip_CurrentPortabelAppDownloadPath() As String
            Get
                Return ResourceManager.GetString("ToolTip_CurrentPortabelAppDownloadPath", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ToolTip_DisableAutoUpdateForThisApp() As String
            Get
                Return ResourceManager.GetString("ToolTip_DisableAutoUpdateForThisApp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ToolTip_DisableItProCache1() As String
            Get
                Return ResourceManager.GetString("ToolTip_DisableItProCache1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ToolTip_DisableItProCache2() As String
            Get
                Return ResourceManager.GetString("ToolTip_DisableItProCache2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ToolTip_DisableScanningForThisApp() As String
            Get
                Return ResourceManager.GetString("ToolTip_DisableScanningForThisApp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ToolTip_DisableSilentInstallForThisApp() As String
            Get
                Return ResourceManager.GetString("ToolTip_DisableSilentInstallForThisApp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ToolTip_DownloadOnlyModeDescription() As String
            Get
                Return ResourceManager.GetString("ToolTip_DownloadOnlyModeDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ToolTip_EnableAutoUpdateForThisApp() As String
            Get
                Return ResourceManager.GetString("ToolTip_EnableAutoUpdateForThisApp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ToolTip_EnableScanningForThisApp() As String
            Get
                Return ResourceManager.GetString("ToolTip_EnableScanningForThisApp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ToolTip_EnableSilentInstallForThisApp() As String
            Get
                Return ResourceManager.GetString("ToolTip_EnableSilentInstallForThisApp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ToolTip_IfYouDisableScanning() As String
            Get
                Return ResourceManager.GetString("ToolTip_IfYouDisableScanning", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ToolTip_IfYouDisableSilentInstall() As String
            Get
                Return ResourceManager.GetString("ToolTip_IfYouDisableSilentInstall", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ToolTip_ItProCacheEnabled() As String
            Get
                Return ResourceManager.GetString("ToolTip_ItProCacheEnabled", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ToolTip_ItProCacheModeDescription() As String
            Get
                Return ResourceManager.GetString("ToolTip_ItProCacheModeDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ToolTip_PortableAppDownloadPath() As String
            Get
                Return ResourceManager.GetString("ToolTip_PortableAppDownloadPath", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ToolTip_PortableAppPath1() As String
            Get
                Return ResourceManager.GetString("ToolTip_PortableAppPath1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ToolTip_PortableAppPath2() As String
            Get
                Return ResourceManager.GetString("ToolTip_PortableAppPath2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ToolTip_PortableAppVersion() As String
            Get
                Return ResourceManager.GetString("ToolTip_PortableAppVersion", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ToolTip_PortableAppVersionCheck() As String
            Get
                Return ResourceManager.GetString("ToolTip_PortableAppVersionCheck", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ToolTip_YouCanChangePortableAppFolder() As String
            Get
                Return ResourceManager.GetString("ToolTip_YouCanChangePortableAppFolder", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ToolTip_YouCanClearInstallHistory() As String
            Get
                Return ResourceManager.GetString("ToolTip_YouCanClearInstallHistory", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ToolTip_YouCanOpenPortableAppFolder() As String
            Get
                Return ResourceManager.GetString("ToolTip_YouCanOpenPortableAppFolder", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Tor() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Tor", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tortoisesvn() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tortoisesvn", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TotalSecurity360() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TotalSecurity360", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property trashuninstallapp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("trashuninstallapp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tree_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tree_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Twitter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Twitter", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property UC2022() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("UC2022", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property UltimateWindowsTweaker() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("UltimateWindowsTweaker", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ultradefrag_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ultradefrag_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ultrasearch_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ultrasearch_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property UnableToDelete() As String
            Get
                Return ResourceManager.GetString("UnableToDelete", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property unchecky_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("unchecky_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property uninstall_25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("uninstall_25", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Uninstall_String() As String
            Get
                Return ResourceManager.GetString("Uninstall_String", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property uninstallapp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("uninstallapp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property uninstallauto() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("uninstallauto", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property unlocker_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("unlocker_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property updateloader() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("updateloader", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property USBPortable() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("USBPortable", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property UsingCustomDownloadPath() As String
            Get
                Return ResourceManager.GetString("UsingCustomDownloadPath", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property UsingDefaultDownloadPath() As String
            Get
                Return ResourceManager.GetString("UsingDefaultDownloadPath", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Utilities() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Utilities", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property UtilitiesIconNew() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("UtilitiesIconNew", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property vavaldi_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vavaldi_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property VCRuntimeIconApp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VCRuntimeIconApp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Version() As String
            Get
                Return ResourceManager.GetString("Version", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property versionhistory() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("versionhistory", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property versionhistorynew() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("versionhistorynew", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property versionhistorynew1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("versionhistorynew1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property viber() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("viber", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property virtualbox() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("virtualbox", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property visualoptionsnew2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("visualoptionsnew2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property vlcplayer_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vlcplayer_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property vmwarehorizon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vmwarehorizon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property VNCServer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VNCServer", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property VSCode2022() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VSCode2022", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Waiting5SecToRetry() As String
            Get
                Return ResourceManager.GetString("Waiting5SecToRetry", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WaitingUninstallToComplete() As String
            Get
                Return ResourceManager.GetString("WaitingUninstallToComplete", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property WaterFox2020() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WaterFox2020", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property webbrowser() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("webbrowser", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property whatsapp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("whatsapp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property whocrashed_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("whocrashed_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property WinaeroTweaker() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WinaeroTweaker", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property winamp_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("winamp_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property windirstat() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("windirstat", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property windowsrepair_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("windowsrepair_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property WindowsUpdateMiniTool() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WindowsUpdateMiniTool", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Windscribe() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Windscribe", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property winmerge_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("winmerge_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property WinRAR_Logo_2018() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WinRAR_Logo_2018", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property winscp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("winscp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property winuae_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("winuae_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property winupdate25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("winupdate25", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wireshark() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wireshark", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wisecare_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wisecare_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wisedisk_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wisedisk_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wisefolder_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wisefolder_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wiseregistry_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wiseregistry_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wiseuninstall_png_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wiseuninstall_png_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property worldglobenew() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("worldglobenew", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property worldwidetelescope() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("worldwidetelescope", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property WPS2022() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WPS2022", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property WSUSOfflineUpdates() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WSUSOfflineUpdates", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property xmediarecode() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("xmediarecode", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property xnview() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("xnview", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property xnviewmp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("xnviewmp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property xperiacompanion() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("xperiacompanion", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property youtube() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("youtube", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zoner() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zoner", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Zotero() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Zotero", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
