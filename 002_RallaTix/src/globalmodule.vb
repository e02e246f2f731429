Imports Microsoft.Win32


Module globalmodule

    Public updatebuttonclicked = 0
    Public ipaddresstosring As String

    ' Set if a software update is available
    Public updateavaiableinteger As Integer = 0

    ' Set if a common update is needed after a software update
    ' Also set if reader needs update
    Public commonupdate As Integer = 0
    ' Set if a optional update is needed after a software update
    Public optionalupdate As Integer = 0

    Public news As String
    Public RallaTixVersion As String
    Public LogPath As String
    Public UpdateNeeded As String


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

    ' Set when the update is finished
    Public check As Integer = 0

    ' Set if the updates are automatically applied
    Public autoclose As Integer = 0

    ' Flag used by setup.exe to decide to move the CMD to the startup menu
    Public openrallatixnet As Integer = 0

    Public is64bit As Integer = 0

    ' Sets if the updates have already been applied
    Public updateapplied As Integer = 0
    Public optionalupdateapplied As Integer = 0

    ' Set if the updates are automatically applied
    Public runsilently As Integer = 0

    Private adobefound As Integer = 0
    Public acrobatfound As Integer = 0

    Public appleapsupport As Integer = 0

    'Reader alt download is used to switch/ set the adobe reader download server for download
    Public ReaderAltDownload As Integer = 0
    Public FirefoxAltDownload As Integer = 0
    Public ThunderbirdAltDownload As Integer = 0
    Public WinrarAltDownload As Integer = 0

    ' Common Update flags
    Public msechecked As Integer = 0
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
    Public autoupdateswitch As Integer = 0
    Public wiresharkchecked As Integer = 0

    Public count As Integer = 0

    ' Optional Flags
    Public firstcriticalupdatescan As Integer = 0
    Public firstoptionalupdatescan As Integer = 0
    Public secondcriticalupdatescan As Integer = 0
    Public secondoptionalupdatescan As Integer = 0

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
    Public skipacrobat As Integer = 0
    Public skipskype As Integer = 0
    Public skipccleaner As Integer = 0

    ' Software versions and names
    Public ChromeName As String
    Public ChromeVer As String
    Public ReaderName As String
    Public ReaderVer As String
    Public FlashPluginName As String
    Public FlashPluginVer As String
    Public FlashPlayerName As String
    Public FlashPlayerVer As String
    Public AirName As String
    Public AirVer As String
    Public ShockWaveName As String
    Public ShockWaveVer As String
    Public FirefoxName As String
    Public FirefoxVer As String
    Public JavaName As String
    Public JavaVer As String
    Public JavaX64Name As String
    Public JavaX64Ver As String
    Public QuicktimeName As String
    Public QuicktimeVer As String
    Public iTunesName As String
    Public iTunesVer As String
    Public SilverlightName As String
    Public SilverlightVer As String
    Public SkypeName As String
    Public SkypeVer As String
    Public CCleanerName As String
    Public CCleanerVer As String
    Public SevenZipName As String
    Public SevenZipVer As String
    Public FeedDemonName As String
    Public FeedDemonVer As String
    Public SafariName As String
    Public SafariVer As String
    Public ImgBurnName As String
    Public ImgBurnVer As String
    Public FileZillaName As String
    Public FileZillaVer As String
    Public VLCName As String
    Public VLCVer As String
    Public PidginName As String
    Public PidginVer As String
    Public GoogleEarthName As String
    Public GoogleEarthVer As String
    Public PicasaName As String
    Public PicasaVer As String
    Public MalwarebytesName As String
    Public MalwarebytesVer As String
    Public FoxitReaderName As String
    Public FoxitReaderVer As String
    Public OperaName As String
    Public OperaVer As String
    Public SpybotName As String
    Public SpybotVer As String
    Public SpeccyName As String
    Public SpeccyVer As String
    Public DefragglerName As String
    Public DefragglerVer As String
    Public WinRARName As String
    Public WinRARVer As String
    Public NotepadPlusName As String
    Public NotepadPlusVer As String
    Public PowerISOName As String
    Public PowerISOVer As String
    Public ThunderbirdName As String
    Public ThunderbirdVer As String
    Public WireSharkName As String
    Public WireSharkVer As String

    Public ReaderDownload As String
    Public FlashPluginDownload As String
    Public FlashAXDownload As String
    Public FlashPlugin64BitDownload As String
    Public FlashAX64BitDownload As String
    Public AirDownload As String
    Public ShockWaveDownload As String
    Public FirefoxDownload As String
    Public JavaDownload As String
    Public JavaX64Download As String
    Public QuicktimeDownload As String
    Public iTunesDownload As String
    Public iTunes64BitDownload As String
    Public SilverLightDownload As String
    Public SilverLight64BitDownload As String
    Public SkypeDownload As String
    Public ChromeDownload As String
    Public CCleanerDownload As String
    Public SevenZipDownload As String
    Public AudacityDownload As String
    Public DefragglerDownload As String
    Public DropboxDownload As String
    Public FeedDemonDownload As String
    Public FileZillaDownload As String
    Public FoxitReaderDownload As String
    Public EarthDownload As String
    Public ImgburnDownload As String
    Public KeePassDownload As String
    Public MalwarebytesDownload As String
    Public MSEDownload As String
    Public MSE64BitDownload As String
    Public NotepadDownload As String
    Public OperaDownload As String
    Public picasaDownload As String
    Public PidginDownload As String
    Public PowerISODownload As String
    Public RealPlayerDownload As String
    Public SafariDownload As String
    Public SpeccyDownload As String
    Public SpybotDownload As String
    Public ThunderbirdDownload As String
    Public VLCDownload As String
    Public WinRARDownload As String
    Public WinRAR64BitDownload As String
    Public YahooMSGDownload As String
    Public WireSharkDownload As String

End Module
