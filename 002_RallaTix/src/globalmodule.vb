Imports Microsoft.Win32


''' <summary>
''' Every member of a VB Module is implicitly Shared and can be used from anywhere in the project
''' without the module name, so each field below is a single process-wide value that any form or
''' routine may read or overwrite; Integers start at 0, the Boolean at False, and each String at
''' Nothing until some code assigns it.
''' </summary>
Module globalmodule

    ''' <summary>
    ''' Declared without an As clause, so at module level it is typed Object (which compiles only
    ''' with Option Strict Off) and holds a boxed Integer 0; comparisons against it go through
    ''' late-bound Object conversion rather than plain Integer arithmetic.
    ''' </summary>
    Public updatebuttonclicked = 0
    ' Counter and flag of the HKLM scan (CheckApps)
    Public x As Integer
    Public subfold As Boolean
    ''' <summary>
    ''' Stays Nothing until assigned, so a read before the first assignment yields Nothing rather
    ''' than text.
    ''' </summary>
    Public ipaddresstosring As String

    ' Set if a software update is available
    Public updateavaiableinteger As Integer = 0


    Public RallaTixVersion As String


    ' Set if Windows update is needed or not (define if the user is running Vista and above
    Public winudpateyes As Integer

    ' Set if java 6 is installed or not in Windows update
    Public java6name As Integer
    ' Set if the are other java variants installed and exclude java 6 from updating calculation
    Public keepjava6 As Integer = 0
    ' Set if java 6 is found to be wiped by Microsoft
    Public jre6uninstalled As Integer = 0
    ' Set if java 6 is found to be clean removed by java or wiped by Microsoft
    ' This is necessary to add the finished.log to avoid a loop patching
    Public JRE6INSTALLED As Integer = 0


    ' Set if the updates are automatically applied
    Public autoclose As Integer = 0




    Private adobefound As Integer = 0


    'Reader alt download is used to switch/ set the adobe reader download server for download
    Public ReaderAltDownload As Integer = 0
    ''' <summary>
    ''' Starts at 0 like ReaderAltDownload; each product has its own switch, so changing one
    ''' product's download source leaves the others untouched.
    ''' </summary>
    Public FirefoxAltDownload As Integer = 0
    Public ThunderbirdAltDownload As Integer = 0
    Public WinrarAltDownload As Integer = 0

    ' Common Update flags
    Public msechecked As Integer = 0
    ''' <summary>
    ''' One Integer per product, each starting at 0; because they are module-level, a value set
    ''' during one pass stays set for the rest of the process unless code writes 0 back.
    ''' </summary>
    Public SevenZipchecked As Integer = 0
    Public chromechecked As Integer = 0
    Public ccleanerchecked As Integer = 0
    Public Defragglerchecked As Integer = 0
    Public FeedDemonChecked As Integer = 0
    Public imageburnchecked As Integer = 0
    Public filezillachecked As Integer = 0
    Public vlcplayerchecked As Integer = 0
    Public winrarchecked As Integer = 0
    Public pidgenchecked As Integer = 0
    Public ituneschecked As Integer = 0
    Public dropboxchecked As Integer = 0
    Public safarichecked As Integer = 0
    Public googleearthchecked As Integer = 0
    Public spybotchecked As Integer = 0
    Public keypasschecked As Integer = 0
    Public Picasachecked As Integer = 0
    Public malwarebyteschecked As Integer = 0
    Public speccychecked As Integer = 0
    Public foxitreaderchecked As Integer = 0
    Public operachecked As Integer = 0
    Public audacitychecked As Integer = 0
    Public realplayerchecked As Integer = 0
    Public notepadchecked As Integer = 0
    Public powerisochecked As Integer = 0
    Public yahoomsnchecked As Integer = 0
    Public thunderbirdchecked As Integer = 0
    Public wiresharkchecked As Integer = 0



    ''' <summary>
    ''' The apply group has 14 fields, chrome through ccleaner, and they match the 14 unchecked_
    ''' fields product for product. The names differ in casing, and the Java pair is java/java64
    ''' here but javax86/javax64 there.
    ''' </summary>
    Public applychrome As Integer = 0
    Public applyreader As Integer = 0
    Public applyflashplugin As Integer = 0
    Public applyflashplayer As Integer = 0
    Public applyfirefox As Integer = 0
    Public applyjava As Integer = 0
    Public applyjava64 As Integer = 0
    Public applyquicktime As Integer = 0
    Public applyshockwave As Integer = 0
    Public applyair As Integer = 0
    Public applysilverlight As Integer = 0
    Public applyitunes As Integer = 0
    Public applyskype As Integer = 0
    Public applyccleaner As Integer = 0

    ''' <summary>
    ''' The skip group covers the same 14 products as the apply group plus skipacrobat, 15 fields in
    ''' all, so adding a product to this update set means adding one field to each of the apply,
    ''' skip and unchecked_ groups.
    ''' </summary>
    Public skipchrome As Integer = 0
    Public skipreader As Integer = 0
    Public skipflashplugin As Integer = 0
    Public skipflashplayer As Integer = 0
    Public skipfirefox As Integer = 0
    Public skipjava As Integer = 0
    Public skipjava64 As Integer = 0
    Public skipquicktime As Integer = 0
    Public skipshockwave As Integer = 0
    Public skipair As Integer = 0
    Public skipsilverlight As Integer = 0
    Public skipitunes As Integer = 0
    ''' <summary>
    ''' skipacrobat is the only skip flag in this module with no apply or unchecked_ counterpart.
    ''' </summary>
    Public skipacrobat As Integer = 0
    Public skipskype As Integer = 0
    Public skipccleaner As Integer = 0

    ''' <summary>
    ''' Casing is mixed, for example unchecked_CCleaner beside unchecked_chrome. VB identifiers are
    ''' case-insensitive, so references compile whatever casing the call site uses.
    ''' </summary>
    Public unchecked_CCleaner As Integer = 0
    Public unchecked_chrome As Integer = 0
    Public unchecked_skype As Integer = 0
    Public unchecked_silverlight As Integer = 0
    Public unchecked_itunes As Integer = 0
    Public unchecked_quicktime As Integer = 0
    Public unchecked_javax64 As Integer = 0
    Public unchecked_javax86 As Integer = 0
    Public unchecked_Firefox As Integer = 0
    Public unchecked_shockwave As Integer = 0
    Public unchecked_air As Integer = 0
    Public unchecked_FlashPlayer As Integer = 0
    Public unchecked_FlashPlugin As Integer = 0
    Public unchecked_Reader As Integer = 0

    ' Software versions and names
    Public ReaderName As String
    ''' <summary>
    ''' Each product has a Name/Ver pair, and both start as Nothing. The declarations do not tie the
    ''' two together, so each one has to be assigned separately.
    ''' </summary>
    Public ReaderVer As String
    Public FlashPluginName As String
    Public FlashPluginVer As String
    Public FlashPlayerName As String
    Public FlashPlayerVer As String
    Public ShockWaveName As String
    Public ShockWaveVer As String
    Public JavaName As String
    Public JavaVer As String
    Public JavaX64Name As String
    Public JavaX64Ver As String
    Public QuicktimeName As String
    Public QuicktimeVer As String
    Public SilverlightName As String
    Public SilverlightVer As String
    Public FeedDemonName As String
    Public FeedDemonVer As String
    Public SafariName As String
    Public SafariVer As String
    Public PicasaName As String
    Public PicasaVer As String
    Public SpeccyName As String
    Public SpeccyVer As String
    Public DefragglerName As String
    Public DefragglerVer As String
    Public PowerISOName As String
    Public PowerISOVer As String
    Public AnyVideoName As String
    Public AnyVideoVer As String
    Public AuslogicsDiskName As String
    Public AuslogicsDiskVer As String
    Public AvantBrowserName As String
    Public AvantBrowserVer As String
    Public CDisplayExName As String
    Public CDisplayExVer As String
    Public DaemonName As String
    Public DaemonVer As String
    Public FTPRushName As String
    Public FTPRushVer As String
    Public FreeDownloadManagerName As String
    Public FreeDownloadManagerVer As String
    Public GoogleDesktopName As String
    Public GoogleDesktopVer As String
    Public GoogleSketchUpName As String
    Public GoogleSketchUpVer As String
    Public InpaintName As String
    Public InpaintVer As String
    Public LaunchyName As String
    Public LaunchyVer As String
    Public MSEName As String
    Public MSEVer As String
    Public MacriumReflectFreeName As String
    Public MacriumReflectFreeVer As String
    Public MagicISOName As String
    Public MagicISOVer As String
    Public MalwarebytesAEName As String
    Public MalwarebytesAEVer As String
    Public NokiaOVIName As String
    Public NokiaOVIVer As String
    Public NokiaPCName As String
    Public NokiaPCVer As String
    Public RealPlayerName As String
    Public RealPlayerVer As String
    Public SCCM2007TookitName As String
    Public SCCM2007TookitVer As String
    Public SandboxieName As String
    Public SandboxieVer As String
    Public StartupDelayerName As String
    Public StartupDelayerVer As String
    Public UTorrentName As String
    Public UTorrentVer As String
    Public VuzeName As String
    Public VuzeVer As String
    ''' <summary>
    ''' A third Java Name/Ver pair, kept apart from JavaName/JavaVer and JavaX64Name/JavaX64Ver, so
    ''' three Java entries can be held at the same time.
    ''' </summary>
    Public JavaNameOld As String
    Public JavaVerOld As String

    Public ReaderDownload As String
    Public FlashPluginDownload As String
    Public FlashAXDownload As String
    ''' <summary>
    ''' 64-bit downloads have their own fields here and in SilverLight64BitDownload and
    ''' MSE64BitDownload, which makes four products with a 64-bit counterpart. Java's 64-bit
    ''' download sits under the JavaX64 naming instead.
    ''' </summary>
    Public FlashPlugin64BitDownload As String
    Public FlashAX64BitDownload As String
    Public ShockWaveDownload As String
    Public JavaDownload As String
    Public JavaX64Download As String
    Public QuicktimeDownload As String
    Public SilverLightDownload As String
    Public SilverLight64BitDownload As String
    Public DefragglerDownload As String
    Public FeedDemonDownload As String
    Public MSEDownload As String
    Public MSE64BitDownload As String
    Public picasaDownload As String
    Public PowerISODownload As String
    Public RealPlayerDownload As String
    Public SafariDownload As String
    Public SpeccyDownload As String
    ''' <summary>
    ''' YahooMSGDownload, FlashAXDownload and ASCDownload are the only entries in this group with no
    ''' Name/Ver pair of the same prefix in this module.
    ''' </summary>
    Public YahooMSGDownload As String
    Public AnyVideoDownload As String
    Public AuslogicsDiskDownload As String
    Public AvantBrowserDownload As String
    Public CDisplayExDownload As String
    Public DaemonDownload As String
    Public FTPRushDownload As String
    Public FreeDownloadManagerDownload As String
    Public GoogleDesktopDownload As String
    Public GoogleSketchUpDownload As String
    Public InpaintDownload As String
    Public LaunchyDownload As String
    Public MacriumReflectFreeDownload As String
    Public MagicISODownload As String
    Public MalwarebytesAEDownload As String
    Public NokiaOVIDownload As String
    Public NokiaPCDownload As String
    Public SCCM2007TookitDownload As String
    Public SandboxieDownload As String
    Public StartupDelayerDownload As String
    Public UTorrentDownload As String
    Public VuzeDownload As String
    Public ASCDownload As String

End Module
