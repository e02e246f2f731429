''' <summary>
''' A Module's members are shared: one copy per process, visible across the project without
''' qualification. Nothing here synchronizes access, so a value written on a background thread and
''' read on the UI thread needs its own ordering. Integers start at 0, Booleans at False and Strings
''' at Nothing, unless a value is given below.
''' </summary>
Module Variables

    Public AppsHKLM As Integer
    Public AppsHKCU As Integer

    ''' <summary>
    ''' These counters live for the whole process, so they carry over from one scan to the next
    ''' unless reset.
    ''' </summary>
    Public TotalUpdates As Integer
    Public AppsToInstall As Integer


    Public updatesneeded As Integer

    Public ExitCode As String

    Public KillPrograms As Boolean
    Public DebugMode As Boolean
    ' The text typed at the password prompt
    Public Passcode As String = ""
    ''' <summary>
    ''' An explicit 0 is also the default for an Integer. Because this is an Integer and not a
    ''' Boolean, any whole number can be stored in it. A test written as is64bit = 1 and a test
    ''' written as is64bit &lt;&gt; 0 therefore disagree for a stored value of 2.
    ''' </summary>
    Public is64bit As Integer = 0
    ''' <summary>
    ''' Win8orHigher and XPorLower are independent Booleans, and both start False. Nothing here
    ''' keeps them consistent with each other or with is64bit. Any code that reads them before they
    ''' are set sees both as False at the same time.
    ''' </summary>
    Public Win8orHigher As Boolean
    Public XPorLower As Boolean
    ''' <summary>
    ''' check, commonupdate and optionalupdate are Integers that start at 0. Module members are
    ''' visible across the project without qualification. A local variable named check inside a
    ''' method therefore hides this field there, and Variables.check is still the way to reach the
    ''' shared one from that method.
    ''' </summary>
    Public check As Integer
    Public commonupdate As Integer
    Public optionalupdate As Integer
    ''' <summary>
    ''' DisableInitialScan and RestorePointCreate both start False. Code that reads them before any
    ''' setting is assigned sees False, and each keeps its value until the process ends.
    ''' </summary>
    Public DisableInitialScan As Boolean
    Public RestorePointCreate As Boolean
    ''' <summary>
    ''' v4, v45 and RequireV4 are three separate Integers, each starting at 0. Nothing here derives
    ''' one from another, so code that needs them to agree has to write all three.
    ''' </summary>
    Public v4 As Integer
    Public v45 As Integer
    Public RequireV4 As Integer

    ''' <summary>
    ''' DisableLogs starts False. RallaTixLogFolder and RallaTixLogFile further down get their
    ''' values when the module is first touched, whatever this flag holds.
    ''' </summary>
    Public DisableLogs As Boolean
    Public ViewWindowsUpdates As Boolean
    ''' <summary>
    ''' firstcriticalupdatescan, firstoptionalupdatescan, secondcriticalupdatescan and
    ''' secondoptionalupdatescan are four unrelated Integers, all starting at 0. A change between a
    ''' first and a second value is not stored anywhere. For example, 7 and 3 give a drop of 4 only
    ''' if the reader subtracts them itself.
    ''' </summary>
    Public firstcriticalupdatescan As Integer
    Public firstoptionalupdatescan As Integer
    Public AdobeAirreported As Boolean

    ''' <summary>
    ''' WebsiteURL is Nothing until it is assigned. Joining Nothing with &amp; yields only the other
    ''' operand, so "x" &amp; WebsiteURL gives "x". Constructing a Uri from Nothing throws
    ''' ArgumentNullException.
    ''' </summary>
    Public WebsiteURL As String

    Public secondcriticalupdatescan As Integer
    Public secondoptionalupdatescan As Integer

    ''' <summary>
    ''' MinimizeToTray and MinimizeToTrayUpdates are separate Booleans. Setting one leaves the other
    ''' at its own value, which is False to begin with.
    ''' </summary>
    Public MinimizeToTray As Boolean
    Public MinimizeToTrayUpdates As Boolean
    Public UninstallViewShown As Boolean
    Public KeepContent As Boolean
    ''' <summary>
    ''' PortableAppPath and RallaTixAppDataPath start as Nothing, like CustomDownloadPath below,
    ''' unlike DownloadPath, which has a value from module start. Path.Combine throws
    ''' ArgumentNullException when given Nothing, so these need a value before they are combined
    ''' with a file name that way.
    ''' </summary>
    Public PortableAppPath As String
    Public RallaTixAppDataPath As String
    ''' <summary>
    ''' The four v4 link fields are independent Strings that start as Nothing. TaskSchedulerDownload
    ''' further down is another separate field, so assigning TaskSchedulerv4Download does not give
    ''' TaskSchedulerDownload a value.
    ''' </summary>
    Public Gacutilv4Download As String
    Public Gacutilconfigv4Download As String
    Public Gacutlrcv4Download As String
    Public TaskSchedulerv4Download As String
    ''' <summary>
    ''' RescanButtonCheck and ReScan are different fields despite their similar names, so setting
    ''' one does not set the other. NoDLMode and RestorePointComplete, declared between them, also
    ''' start False.
    ''' </summary>
    Public RescanButtonCheck As Boolean
    Public NoDLMode As Boolean
    Public RestorePointComplete As Boolean
    ''' <summary>
    ''' CustomDownloadPath does not replace DownloadPath by itself. Both fields exist side by side,
    ''' and which one a download uses is up to the code that reads them.
    ''' </summary>
    Public CustomDownloadPath As String
    Public ReScan As Boolean
    ''' <summary>
    ''' Mid with start 1 and length 3 keeps only the drive root of the Windows system folder. For
    ''' example, "C:\Windows\system32" gives "C:\", so the result is "C:\RallaTixUpdates". The
    ''' folder follows whichever drive Windows is on, not the drive the tool was started from. The
    ''' value is computed once, when the module is first touched, and nothing here refreshes it
    ''' afterwards.
    ''' </summary>
    Public DownloadPath As String = Mid(System.Environment.GetFolderPath(Environment.SpecialFolder.System), 1, 3) + "RallaTixUpdates"
    ''' <summary>
    ''' Starts True, unlike most Booleans in this module, which default to False.
    ''' </summary>
    Public FirstCheck As Boolean = True
    ''' <summary>
    ''' Color is a structure, so a control given this value keeps its own copy. Changing the field
    ''' later does not recolour controls that already have it.
    ''' </summary>
    Public UpdatedColor As Drawing.Color = Drawing.Color.Green
    ''' <summary>
    ''' Color equality compares the colour's name and known-colour state as well as its ARGB value.
    ''' OutdatedColor = Color.FromArgb(255, 0, 0) is therefore False even though both are pure red.
    ''' Comparing ToArgb() values checks the shade alone.
    ''' </summary>
    Public OutdatedColor As Drawing.Color = Drawing.Color.Red
    ''' <summary>
    ''' Both fonts are created once and shared by every user of the module. The size is in points.
    ''' If Calibri is not installed, GDI+ substitutes another family rather than failing. Disposing
    ''' either font while a control still uses it breaks that control's painting.
    ''' </summary>
    Public BoldFont As New Drawing.Font("Calibri", 12.75F, FontStyle.Bold)
    ''' <summary>
    ''' A Font's size and style are read-only once created. Changing the weight or size means
    ''' assigning a new Font to this field, and controls already given the old Font keep drawing
    ''' with it until they are given the new one.
    ''' </summary>
    Public NormalFont As New Drawing.Font("Calibri", 12.75F, FontStyle.Regular)
    Public TaskSchedulerDownload As String
    ''' <summary>
    ''' LogSavePath starts as Nothing. It is separate from RallaTixLogFile, which has a value from
    ''' module start, and from LogPath further down, so writing one of these three leaves the other
    ''' two unchanged.
    ''' </summary>
    Public LogSavePath As String
    ''' <summary>
    ''' updateapplied and optionalupdateapplied are Integer counters starting at 0. Integer
    ''' arithmetic is overflow-checked by default in Visual Basic, so going past 2,147,483,647
    ''' throws OverflowException unless the project removes those checks.
    ''' </summary>
    Public updateapplied As Integer
    Public optionalupdateapplied As Integer


    ''' <summary>
    ''' runsilently and appleapsupport are Integers, not Booleans. A bare If on either, allowed when
    ''' strict typing is off, treats every non-zero value as True.
    ''' </summary>
    Public runsilently As Integer
    Public appleapsupport As Integer

    ''' <summary>
    ''' news, RallaTixBetaVersion and RallaTixProVersion start as Nothing. If either version text is
    ''' passed to Version.Parse, Nothing throws ArgumentNullException. A single-part value such as
    ''' "5" throws ArgumentException, because at least a major and a minor part are required.
    ''' </summary>
    Public news As String
    Public RallaTixBetaVersion As String
    Public RallaTixProVersion As String
    ''' <summary>
    ''' Starts True, so this setting is on unless something turns it off.
    ''' </summary>
    Public PMPCAUTOUPDATE As Boolean = True
    ''' <summary>
    ''' Declared without As, so the field is typed Object and holds a String. It starts as the
    ''' folder the executable was started from, not a per-user location.
    ''' </summary>
    Public RallaTixLogFolder = My.Application.Info.DirectoryPath
    ''' <summary>
    ''' This initializer reads RallaTixLogFolder, so it must stay below that line, because module
    ''' field initializers run in declaration order. The path is built once. For a program folder of
    ''' "D:\Tools" it is "D:\Tools\RallaTix.log", and a later change to RallaTixLogFolder does not
    ''' change this value.
    ''' </summary>
    Public RallaTixLogFile = RallaTixLogFolder & "\RallaTix.log"
    ''' <summary>
    ''' Starts True, like FirstCheck.
    ''' </summary>
    Public FirstOptionsCheck As Boolean = True
    ''' <summary>
    ''' LogPath starts as Nothing. Because RallaTixLogFile is fixed at module start, assigning
    ''' LogPath has no effect on that field.
    ''' </summary>
    Public LogPath As String
    ''' <summary>
    ''' UpdateNeeded holds text, so tests against it are string comparisons. Under the default
    ''' Option Compare Binary these are case-sensitive, so "A" and "a" are different values.
    ''' </summary>
    Public UpdateNeeded As String


    ''' <summary>
    ''' winupdateyes is an Integer starting at 0, not a Boolean. A stored 1 and a stored 2 are
    ''' distinct values to an = test.
    ''' </summary>
    Public winupdateyes As Integer

    ''' <summary>
    ''' AutoOptionalSW and LanguageChange are independent Booleans that start False. Assigning
    ''' Language does not set LanguageChange on its own.
    ''' </summary>
    Public AutoOptionalSW As Boolean
    Public LanguageChange As Boolean

    ''' <summary>
    ''' This is the default until a language is chosen.
    ''' </summary>
    Public Language As String = "English"

    'If software is not found, can skip doing a useless rescan
    Public LastFoundSearchInPortable As Boolean
    ''' <summary>
    ''' NoDefinitionReloadHTTP starts False and, like every field here, lasts for the whole process
    ''' once set.
    ''' </summary>
    Public NoDefinitionReloadHTTP As Boolean

    ''' <summary>
    ''' Declared without As, so the field is typed Object and starts out holding a boxed Integer 0.
    ''' Any value can be stored in it, and comparisons against it are resolved at run time rather
    ''' than checked when compiling.
    ''' </summary>
    Public DidUpdateFail = 0

    ''' <summary>
    ''' List(Of String) keeps insertion order and allows duplicates, and despite the names nothing
    ''' here sorts either list. Both lists are created once and live for the whole process. A rescan
    ''' that adds names without clearing them first therefore lists each name twice.
    ''' </summary>
    Public UpdatedAppsSorted As New List(Of String)
    ''' <summary>
    ''' List(Of T) is not synchronized. Adding to either list on one thread while another thread
    ''' walks it with For Each can throw InvalidOperationException, and so can changing a list
    ''' inside its own For Each loop.
    ''' </summary>
    Public OutdatedAppsSorted As New List(Of String)

#Region "Software Defintions"
    ''' <summary>
    ''' Each application has a Name and a Ver string kept side by side. Ver is raw text; the scans
    ''' compare it through CompareVersions, or through the matching VerConverted field further down,
    ''' so that "10.0" ranks above "9.0".
    ''' Every field here is Nothing until filled, and Version.Parse throws on Nothing, so a version
    ''' has to be read before it is converted.
    ''' </summary>
    Public AirName As String
    ''' <summary>
    ''' Version.Parse accepts two to four dot-separated numeric parts. "1" and "1.2.3.4.5" both
    ''' throw ArgumentException, and a part with letters, such as "2b", throws FormatException. Text
    ''' like that has to be reduced to digits and dots before conversion.
    ''' </summary>
    Public AirVer As String
    Public CCleanerName As String
    Public CCleanerVer As String
    Public ChromeName As String
    Public ChromeVer As String
    Public GimpName As String
    Public GimpVer As String
    Public FirefoxName As String
    Public FirefoxVer As String
    ''' <summary>
    ''' Java8Name and Java8Ver go with Java8VerConverted. JavaVerConvered, declared further down, is
    ''' a different Version field, so filling one leaves the other at 0.0.
    ''' </summary>
    Public Java8Name As String
    Public Java8Ver As String
    Public iTunesName As String
    Public iTunesVer As String
    Public SkypeName As String
    Public SkypeVer As String
    Public RevoName As String
    Public RevoVer As String
    ''' <summary>
    ''' FirefoxESRName and FirefoxESRVer are stored apart from FirefoxName and FirefoxVer. They have
    ''' their own FirefoxESRVerConverted field and two FirefoxESR link fields, so the two pairs
    ''' never overwrite each other.
    ''' </summary>
    Public FirefoxESRName As String
    Public FirefoxESRVer As String
    Public AvastAntivirusName As String
    Public AvastAntivirusVer As String
    Public CDBurnerXPName As String
    Public CDBurnerXPVer As String
    Public ImgBurnName As String
    Public ImgBurnVer As String
    Public EvernoteName As String
    Public EvernoteVer As String
    Public OperaName As String
    Public OperaVer As String
    Public FileZillaName As String
    Public FileZillaVer As String
    Public IrfanViewName As String
    Public IrfanViewVer As String
    Public FoxitReaderName As String
    Public FoxitReaderVer As String
    Public IcloudName As String
    Public IcloudVer As String
    Public LibreOfficeName As String
    Public LibreOfficeVer As String
    Public Foobar2000Name As String
    Public Foobar2000Ver As String
    Public GoogleEarthName As String
    Public GoogleEarthVer As String
    Public PaintName As String
    Public PaintVer As String
    ''' <summary>
    ''' PaintDownload is declared here among the name and version fields rather than in the
    ''' Downloads region. A search limited to that region will not find it.
    ''' </summary>
    Public PaintDownload As String
    Public MediaInfoName As String
    Public MediaInfoVer As String
    ''' <summary>
    ''' The name field of this pair is plainly MPC, with no Name suffix. Its companions are MPCVer
    ''' and MPCVerConverted.
    ''' </summary>
    Public MPC As String
    Public MPCVer As String
    Public PidginName As String
    Public PidginVer As String
    Public VLCName As String
    Public VLCVer As String
    Public NotepadPlusName As String
    Public NotepadPlusVer As String
    Public OpenOfficeName As String
    Public OpenOfficeVer As String
    Public WinRARName As String
    Public WinRARVer As String
    Public MalwarebytesName As String
    Public MalwarebytesVer As String
    Public SpybotName As String
    Public SpybotVer As String
    Public AudacityName As String
    Public AudacityVer As String
    Public SevenZipName As String
    Public SevenZipVer As String
    Public SimpleSystemTweakerName As String
    Public SimpleSystemTweakerVer As String
    ''' <summary>
    ''' Every field for this entry uses the spelling TeamVeiwer, as in TeamVeiwerVer,
    ''' TeamVeiwerVerConverted and TeamVeiwerDownload. Code must use that spelling to reach them.
    ''' </summary>
    Public TeamVeiwerName As String
    Public TeamVeiwerVer As String
    Public ThunderbirdName As String
    Public ThunderbirdVer As String
    Public WindowsRepairName As String
    Public WindowsRepairVer As String
    Public WireSharkName As String
    Public WireSharkVer As String
    Public VirtualBoxName As String
    Public VirtualBoxVer As String
    Public KeePassName As String
    Public KeePassVer As String
    Public PdfeditName As String
    Public PdfeditVer As String
    Public ProcessHackerName As String
    Public ProcessHackerVer As String
    Public PNotesName As String
    Public PNotesVer As String
    Public DavMailName As String
    Public DavMailVer As String
    Public WinSCPName As String
    Public WinSCPVer As String
    Public TortoiseSVNName As String
    Public TortoiseSVNVer As String
    Public WhoCrashedName As String
    Public WhoCrashedVer As String
    Public PureSyncName As String
    Public PureSyncVer As String
    Public EditPadLiteName As String
    Public EditPadLiteVer As String
    Public SMPlayerName As String
    Public SMPlayerVer As String
    Public WorldWideTelescopeName As String
    Public WorldWideTelescopeVer As String
    Public WiseRegistryCleanerName As String
    Public WiseRegistryCleanerVer As String
    Public PeaZipName As String
    Public PeaZipVer As String
    Public WinDirStatName As String
    Public WinDirStatVer As String
    Public NoteTabLightName As String
    Public NoteTabLightVer As String
    Public ZonerPhotoName As String
    Public ZonerPhotoVer As String
    Public GlaryUtilitiesName As String
    Public GlaryUtilitiesVer As String
    Public CoreFTPName As String
    Public CoreFTPVer As String
    Public CPUZName As String
    Public CPUZVer As String
    Public HWMonitorName As String
    Public HWMonitorVer As String
    Public KliteName As String
    Public KliteVer As String
    Public OriginName As String
    Public OriginVer As String
    Public PotPlayerName As String
    Public PotPlayerVer As String
    Public qBittorrentName As String
    Public qBittorrentVer As String
    Public SamsungKies3Name As String
    Public SamsungKies3Ver As String
    ''' <summary>
    ''' The Version field that goes with this pair is named SandboxieVerConverted, without Plus. A
    ''' search on the SandboxiePlus prefix misses it, while SandboxiePlusDownload keeps the longer
    ''' name.
    ''' </summary>
    Public SandboxiePlusName As String
    Public SandboxiePlusVer As String
    Public SonyPCName As String
    Public SonyPCVer As String
    Public UPlayName As String
    Public UPlayVer As String
    Public WinampName As String
    Public WinampVer As String
    Public SuperAntiSpywareName As String
    Public SuperAntiSpywareVer As String
    Public AutoHotkeyName As String
    Public AutoHotkeyVer As String
    Public UncheckyName As String
    Public UncheckyVer As String
    Public ClassicShellName As String
    Public ClassicShellVer As String
    Public AVGName As String
    Public AVGVer As String
    Public SumatraPDFName As String
    Public SumatraPDFVer As String
    Public TeamSpeakName As String
    Public TeamSpeakVer As String
    ''' <summary>
    ''' Visual Basic identifiers ignore case, so Mp3tag here and MP3tag in MP3tagVerConverted match
    ''' under any spelling of case. Likewise KeePass and Keepass refer to the same identifier stem.
    ''' A new field that differs from an existing one only in letter case will not compile.
    ''' </summary>
    Public Mp3tagName As String
    Public Mp3tagVer As String
    Public JetAudioName As String
    Public JetAudioVer As String
    Public GOMPlayerName As String
    Public GOMPlayerVer As String
    Public eMuleName As String
    Public eMuleVer As String
    Public owncloudName As String
    Public owncloudVer As String
    Public PuTTYName As String
    Public PuTTYVer As String
    ''' <summary>
    ''' This pair and DriverBootserDownload use the stem DriverBootser. The Version field is
    ''' DriverBoosterVerConverted, so the two stems have to be searched separately.
    ''' </summary>
    Public DriverBootserName As String
    Public DriverBootserVer As String
    Public TeraCopyName As String
    Public TeraCopyVer As String
    Public WinUAEName As String
    Public WinUAEVer As String
    Public WiseCare365Name As String
    Public WiseCare365Ver As String
    Public WiseProgramUninstallerName As String
    Public WiseProgramUninstallerVer As String
    Public CamStudioName As String
    Public CamStudioVer As String
    Public WaterfoxName As String
    Public WaterfoxVer As String
    Public ViberName As String
    Public ViberVer As String
    Public PaleMoonName As String
    Public PaleMoonVer As String
    Public WiseFolderHiderName As String
    Public WiseFolderHiderVer As String
    Public ProcessLassoName As String
    Public ProcessLassoVer As String
    Public AcrobatReaderDCName As String
    Public AcrobatReaderDCVer As String
    Public CalibreName As String
    Public CalibreVer As String
    Public ThreeSixtyTotalSecurityName As String
    Public ThreeSixtyTotalSecurityVer As String
    Public GoogleDriveName As String
    Public GoogleDriveVer As String
    Public AIMP3Name As String
    Public AIMP3Ver As String
    Public EightGadgetName As String
    Public EightGadgetVer As String
    Public FreeStudioName As String
    Public FreeStudioVer As String
    Public NvidiaPhysxName As String
    Public NvidiaPhysxVer As String
    Public SFXMakerName As String
    Public SFXMakerVer As String
    Public DiscordName As String
    Public DiscordVer As String
    Public AutoRunOrganizerName As String
    Public AutoRunOrganizerVer As String
    Public RegOrganizerName As String
    Public RegOrganizerVer As String
    Public RegistryLifeName As String
    Public RegistryLifeVer As String
    Public SoftOrganizerName As String
    Public SoftOrganizerVer As String
    Public HashTabName As String
    Public HashTabVer As String
    Public PicPickName As String
    Public PicPickVer As String
    Public StereoscopicPlayerName As String
    Public StereoscopicPlayerVer As String
    Public SyncBackFreeName As String
    Public SyncBackFreeVer As String
    Public MediaMonkeyName As String
    Public MediaMonkeyVer As String
    Public DiskCheckupName As String
    Public DiskCheckupVer As String
    Public FrhedName As String
    Public FrhedVer As String
    ''' <summary>
    ''' HWiNFO32 and HWiNFO64 each have their own Name, Ver, VerConverted and Download field. Values
    ''' for one never flow into the other.
    ''' </summary>
    Public HWiNFO32Name As String
    Public HWiNFO32Ver As String
    Public HWiNFO64Name As String
    Public HWiNFO64Ver As String
    Public WhatsAppName As String
    Public WhatsAppVer As String
    Public SubtitleEditName As String
    Public SubtitleEditVer As String
    ''' <summary>
    ''' Fields ending in Portable are separate from installed-program fields with a similar stem.
    ''' CCleanerNamePortable, AnyDeskNamePortable, RogueKillerx86NamePortable and
    ''' WindowsRepairNamePortable all stand apart from CCleanerName, AnyDeskName, RogueKillerName
    ''' and WindowsRepairName. Assigning one leaves the other as it was.
    ''' </summary>
    Public AdwCleanerNamePortable As String
    Public AdwCleanerVerPortable As String
    Public ComboFixNamePortable As String
    Public ComboFixVerPortable As String
    Public DOSBoxNamePortable As String
    Public DOSBoxVerPortable As String
    Public GPUZNamePortable As String
    Public GPUZVerPortable As String
    ''' <summary>
    ''' The x86 and x64 builds each have a name, but there is only one version field,
    ''' RogueKillerVerPortable, so both builds are checked against the same version.
    ''' </summary>
    Public RogueKillerx86NamePortable As String
    Public RogueKillerx64NamePortable As String
    Public RogueKillerVerPortable As String
    Public SpeedyFoxNamePortable As String
    Public SpeedyFoxVerPortable As String
    Public SubtitleWorkshopNamePortable As String
    Public SubtitleWorkshopVerPortable As String
    Public DDUNamePortable As String
    Public DDUVerPortable As String
    Public TDSSKillerNamePortable As String
    Public TDSSKillerVerPortable As String
    Public RKillNamePortable As String
    Public RKillVerPortable As String
    Public SysinternalsSuiteNamePortable As String
    Public SysinternalsSuiteVerPortable As String
    Public WindowsRepairNamePortable As String
    Public WindowsRepairVerPortable As String
    Public DropboxName As String
    Public DropboxVer As String
    Public WinMergeName As String
    Public WinMergeVer As String
    Public GreenshotName As String
    Public GreenshotVer As String
    Public CodeblocksName As String
    Public CodeblocksVer As String
    Public TelegramName As String
    Public TelegramVer As String
    Public CopyHandlerName As String
    Public CopyHandlerVer As String
    Public FreemakeVideoConverterName As String
    Public FreemakeVideoConverterVer As String
    Public PDFSamBasicName As String
    Public PDFSamBasicVer As String
    Public CMakeName As String
    Public CMakeVer As String
    Public GitName As String
    Public GitVer As String
    Public MultiCommanderName As String
    Public MultiCommanderVer As String
    Public AdvancedSystemCareName As String
    Public AdvancedSystemCareVer As String
    Public CrystalDiskInfoName As String
    Public CrystalDiskInfoVer As String
    Public CrystalDiskMarkName As String
    Public CrystalDiskMarkVer As String
    Public FastStoneImageViewerName As String
    Public FastStoneImageViewerVer As String
    Public GlassWireName As String
    Public GlassWireVer As String
    Public LogitechSetPointName As String
    Public LogitechSetPointVer As String
    Public MusicBeeName As String
    Public MusicBeeVer As String
    Public PDFViewerName As String
    Public PDFViewerVer As String
    Public UnlockerName As String
    Public UnlockerVer As String
    Public OOShutUpNamePortable As String
    Public OOShutUpVerPortable As String
    Public AmazonMusicName As String
    Public AmazonMusicVer As String
    Public BracketsName As String
    Public BracketsVer As String
    Public ExactAudioCopyName As String
    Public ExactAudioCopyVer As String
    Public FiddlerName As String
    Public FiddlerVer As String
    Public GOGGalaxyName As String
    Public GOGGalaxyVer As String
    Public mRemoteNGName As String
    Public mRemoteNGVer As String
    Public PDFXChangeEditorName As String
    Public PDFXChangeEditorVer As String
    Public PrivacyEraserName As String
    Public PrivacyEraserVer As String
    Public RStudioName As String
    Public RStudioVer As String
    Public UltraDefragName As String
    Public UltraDefragVer As String
    Public XnViewName As String
    Public XnViewVer As String
    Public XnViewMPName As String
    Public XnViewMPVer As String
    Public HandBrakeName As String
    Public HandBrakeVer As String
    Public WindowsUpdateMiniToolNamePortable As String
    Public WindowsUpdateMiniToolVerPortable As String
    Public WSUSOfflineUpdatesNamePortable As String
    Public WSUSOfflineUpdatesVerPortable As String
    Public AdvancedIPScannerName As String
    Public AdvancedIPScannerVer As String
    Public AngryIPScannerName As String
    Public AngryIPScannerVer As String
    Public NVDAScreenReaderName As String
    Public NVDAScreenReaderVer As String
    Public OpenVPNName As String
    Public OpenVPNVer As String
    Public PrivaZerName As String
    Public PrivaZerVer As String
    Public TreeSizeFreeName As String
    Public TreeSizeFreeVer As String
    Public HostsManName As String
    Public HostsManVer As String
    Public LibreCADName As String
    Public LibreCADVer As String
    Public eMClientName As String
    Public eMClientVer As String
    Public Gpg4winName As String
    Public Gpg4winVer As String
    Public MumbleName As String
    Public MumbleVer As String
    Public WPSOfficeName As String
    Public WPSOfficeVer As String
    Public XMediaRecodeName As String
    Public XMediaRecodeVer As String
    Public BlenderName As String
    Public BlenderVer As String
    Public BOINCName As String
    Public BOINCVer As String
    Public EraserName As String
    Public EraserVer As String
    Public ResilioSyncName As String
    Public ResilioSyncVer As String
    Public UltraSearchName As String
    Public UltraSearchVer As String
    Public ASSSDBenchmarkNamePortable As String
    Public ASSSDBenchmarkVerPortable As String
    ''' <summary>
    ''' The x86 and x64 builds each have a name, but they share DesktopOKVerPortable, so both are
    ''' checked against one version.
    ''' </summary>
    Public DesktopOKNamePortable As String
    Public DesktopOKx64NamePortable As String
    Public DesktopOKVerPortable As String
    Public DShutdownNamePortable As String
    Public DShutdownVerPortable As String
    Public RufusNamePortable As String
    Public RufusVerPortable As String
    Public TorBrowserNamePortable As String
    Public TorBrowserVerPortable As String
    Public UltimateWindowsTweakerNamePortable As String
    Public UltimateWindowsTweakerVerPortable As String
    Public InkscapeName As String
    Public InkscapeVer As String
    Public WiseDiskCleanerName As String
    Public WiseDiskCleanerVer As String
    Public DoNotSpy10Name As String
    Public DoNotSpy10Ver As String
    Public SUMoName As String
    Public SUMoVer As String
    Public DriverEasyName As String
    Public DriverEasyVer As String
    Public MSIAfterburnerName As String
    Public MSIAfterburnerVer As String
    Public MaxthonName As String
    Public MaxthonVer As String
    Public BandizipName As String
    Public BandizipVer As String
    Public VMwareHCName As String
    Public VMwareHCVer As String
    Public NextcloudName As String
    Public NextcloudVer As String
    Public ProtonVPNName As String
    Public ProtonVPNVer As String
    Public BraveName As String
    Public BraveVer As String
    Public GeekUninstallerNamePortable As String
    Public GeekUninstallerVerPortable As String
    Public InSpectreNamePortable As String
    Public InSpectreVerPortable As String
    Public DefragglerNamePortable As String
    Public DefragglerVerPortable As String
    Public RecuvaNamePortable As String
    Public RecuvaVerPortable As String
    Public SpeccyNamePortable As String
    Public SpeccyVerPortable As String
    Public CCleanerNamePortable As String
    Public CCleanerVerPortable As String
    ''' <summary>
    ''' RogueKillerName and RogueKillerVer exist alongside the portable RogueKiller fields.
    ''' RogueKillerVerConverted is the only Version field for RogueKiller, so it can hold only one
    ''' converted value at a time.
    ''' </summary>
    Public RogueKillerName As String
    Public RogueKillerVer As String
    Public MyPhoneExplorerName As String
    Public MyPhoneExplorerVer As String
    Public OpenShotName As String
    Public OpenShotVer As String
    Public LMMSName As String
    Public LMMSVer As String
    Public EtcherName As String
    Public EtcherVer As String
    Public MKVToolNixName As String
    Public MKVToolNixVer As String
    Public IObitUninstallerName As String
    Public IObitUninstallerVer As String
    Public IObitMalwareFighterName As String
    Public IObitMalwareFighterVer As String
    Public SmartDefragName As String
    Public SmartDefragVer As String
    Public VivaldiName As String
    Public VivaldiVer As String
    Public AnyDeskName As String
    Public AnyDeskVer As String
    Public ImageGlassName As String
    Public ImageGlassVer As String
    Public SpeedCrunchName As String
    Public SpeedCrunchVer As String
    Public SABnzbdName As String
    Public SABnzbdVer As String
    Public BitdefenderARName As String
    Public BitdefenderARVer As String
    Public AuslogicsDiskDefragName As String
    Public AuslogicsDiskDefragVer As String
    Public BleachBitName As String
    Public BleachBitVer As String
    Public WindscribeName As String
    Public WindscribeVer As String
    Public WinaeroTweakerName As String
    Public WinaeroTweakerVer As String
    Public FreeplaneName As String
    Public FreeplaneVer As String
    Public VNCServerName As String
    Public VNCServerVer As String
    Public VNCViewerName As String
    Public VNCViewerVer As String
    Public GitHubDesktopName As String
    Public GitHubDesktopVer As String
    Public VisualStudioCodeName As String
    Public VisualStudioCodeVer As String
    Public EverythingName As String
    Public EverythingVer As String
    ''' <summary>
    ''' AnyDeskNamePortable and AnyDeskVerPortable are separate from AnyDeskName and AnyDeskVer. The
    ''' only Version field here for AnyDesk is AnyDeskVerConverted.
    ''' </summary>
    Public AnyDeskNamePortable As String
    Public AnyDeskVerPortable As String
    Public AeroAdminNamePortable As String
    Public AeroAdminVerPortable As String
    Public BitdefenderUSBNamePortable As String
    Public BitdefenderUSBVerPortable As String
    Public AtomName As String
    Public AtomVer As String
    Public OBSStudioName As String
    Public OBSStudioVer As String
    Public ShareXName As String
    Public ShareXVer As String
    Public MusicBrainzPicardName As String
    Public MusicBrainzPicardVer As String
    Public AdvancedUninstallerPROName As String
    Public AdvancedUninstallerPROVer As String
    Public ZoteroName As String
    Public ZoteroVer As String

    'Version Converted for comparing purposes
    Public AirVerConverted As New Version
    Public ReaderVerConverted As New Version
    ''' <summary>
    ''' Each New Version creates its own instance, so JavaVerConvered and Java8VerConverted start
    ''' equal in value, 0.0, but are different objects. The = operator on Version compares values
    ''' and gives True, while Is compares identity and gives False.
    ''' </summary>
    Public JavaVerConvered As New Version
    ''' <summary>
    ''' Like every field in this block, this starts as New Version, which is 0.0 with Build and
    ''' Revision unset (-1). A version that was never converted therefore compares lower than any
    ''' parsed one, even "0.0.0", since an unset Build of -1 is below 0. Version is a class, so
    ''' assigning one of these fields to another shares the same instance.
    ''' </summary>
    Public FileZilaVerConvered As New Version
    ''' <summary>
    ''' Version compares part by part, so "1.10" ranks above "1.9", and "1.02" equals "1.2". Unset
    ''' parts count as -1, so "1.2" ranks below "1.2.0" because its Build of -1 is less than 0.
    ''' </summary>
    Public GlaryUtilitiesVerCoverted As New Version
    Public PidginVerConverted As New Version
    Public TeamVeiwerVerConverted As New Version
    Public KliteVerConverted As New Version
    Public Java8VerConverted As New Version
    Public FirefoxVerConverted As New Version
    Public ThunderbirdVerConvered As New Version
    Public ChromeVerConverted As New Version
    Public SkypeVerConverted As New Version
    Public PureSyncVerConverted As New Version
    Public WiseCare365VerConverted As New Version
    Public WiseProgramUninstallerVerConverted As New Version
    Public CamStudioVerConverted As New Version
    Public WaterfoxVerConverted As New Version
    Public ViberVerConverted As New Version
    Public PaleMoonVerConverted As New Version
    Public WiseFolderHiderVerConverted As New Version
    Public ProcessLassoVerConverted As New Version
    Public AcrobatReaderDCVerConverted As New Version
    Public CalibreVerConverted As New Version
    Public ThreeSixtyTotalSecurityVerConverted As New Version
    Public GoogleDriveVerConverted As New Version
    Public ZonerPhotoVerConverted As New Version
    Public AIMP3VerConverted As New Version
    Public EightGadgetVerConverted As New Version
    Public FreeStudioVerConverted As New Version
    Public NvidiaPhysxVerConverted As New Version
    ''' <summary>
    ''' SevenZipNameConverted is a Version like its neighbours, not text. It is a separate instance
    ''' from SevenZipVerConverted, declared just after it, so the two do not share a value.
    ''' </summary>
    Public SevenZipNameConverted As New Version
    Public SevenZipVerConverted As New Version
    Public PaintVerConverted As New Version
    Public Foobar2000VerConverted As New Version
    Public qBittorrentVerConverted As New Version
    Public GOMPlayerVerConverted As New Version
    Public WindowsRepairVerConverted As New Version
    Public SFXMakerVerConverted As New Version
    Public DiscordVerConverted As New Version
    Public AutoRunOrganizerVerConverted As New Version
    Public RegOrganizerVerConverted As New Version
    Public RegistryLifeVerConverted As New Version
    Public SoftOrganizerVerConverted As New Version
    Public HashTabVerConverted As New Version
    Public PicPickVerConverted As New Version
    Public StereoscopicPlayerVerConverted As New Version
    Public SyncBackFreeVerConverted As New Version
    Public MediaMonkeyVerConverted As New Version
    Public AvastAntivirusVerConverted As New Version
    Public DiskCheckupVerConverted As New Version
    Public FrhedVerConverted As New Version
    Public HWiNFO32VerConverted As New Version
    Public HWiNFO64VerConverted As New Version
    Public WhatsAppVerConverted As New Version
    Public MP3tagVerConverted As New Version
    Public AVGVerConverted As New Version
    Public OperaVerConverted As New Version
    Public AudacityVerConverted As New Version
    Public iTunesVerConverted As New Version
    Public JetAudioVerConverted As New Version
    Public MPCVerConverted As New Version
    Public MediaInfoVerConverted As New Version
    Public PotPlayerVerConverted As New Version
    Public SMPlayerVerConverted As New Version
    Public VLCVerConverted As New Version
    Public WinampVerConverted As New Version
    Public GoogleEarthVerConverted As New Version
    Public WorldWideTelescopeVerConverted As New Version
    Public GIMPVerConverted As New Version
    Public irfanViewVerConverted As New Version
    Public LibreOfficeVerConverted As New Version
    Public SuperAntiSpywareVerConverted As New Version
    Public SpybotVerConverted As New Version
    Public KeepassVerConverted As New Version
    Public MalwarebytesVerConverted As New Version
    Public eMuleVerConverted As New Version
    Public IcloudVerConverted As New Version
    Public ownCloudVerConverted As New Version
    Public VirtualBoxVerConverted As New Version
    Public CoreFTPVerConverted As New Version
    Public EditPadLiteVerConverted As New Version
    Public NotepadPlusVerConverted As New Version
    Public NoteTabLightVerConverted As New Version
    Public PuTTYVerConverted As New Version
    Public SandboxieVerConverted As New Version
    Public TortoiseSVNVerConverted As New Version
    Public WinSCPVerConverted As New Version
    Public WireSharkVerConverted As New Version
    Public DavMailVerConverted As New Version
    Public TeamSpeakVerConverted As New Version
    Public CDBurnerXPVerConverted As New Version
    Public EvernoteVerConverted As New Version
    Public FoxitReaderVerConverted As New Version
    Public ImgBurnVerConverted As New Version
    Public OpenOfficeVerConverted As New Version
    Public PdfeditVerconverted As New Version
    Public PNotesVerConverted As New Version
    Public SumatraPDFVerConverted As New Version
    Public WinUAEVerConverted As New Version
    Public WinRARVerConverted As New Version
    Public UncheckyVerConverted As New Version
    Public SimpleSystemTweakerVerConverted As New Version
    Public RevoVerConverted As New Version
    Public ProcessHackerVerConverted As New Version
    ''' <summary>
    ''' The text fields this Version goes with, HotspotName and HotspotVer, are declared in the
    ''' Downloads region next to HotspotDownload, not among the other name and version pairs.
    ''' </summary>
    Public HotspotVerConverted As New Version
    Public DriverBoosterVerConverted As New Version
    Public ClassicShellVerConverted As New Version
    Public CCleanerVerConverted As New Version
    Public SonyPCVerConverted As New Version
    Public SubtitleEditVerConverted As New Version
    Public DropboxVerConverted As New Version
    Public WinMergeVerConverted As New Version
    Public GreenshotVerConverted As New Version
    Public CodeblocksVerConverted As New Version
    Public TelegramVerConverted As New Version
    Public CopyHandlerVerConverted As New Version
    Public FreemakeVideoConverterVerConverted As New Version
    Public PDFSamBasicVerConverted As New Version
    Public CMakeVerConverted As New Version
    Public GitVerConverted As New Version
    Public MultiCommanderVerConverted As New Version
    Public AdvancedSystemCareVerConverted As New Version
    Public CrystalDiskInfoVerConverted As New Version
    Public CrystalDiskMarkVerConverted As New Version
    Public FastStoneImageViewerVerConverted As New Version
    Public GlassWireVerConverted As New Version
    Public LogitechSetPointVerConverted As New Version
    Public MusicBeeVerConverted As New Version
    Public PDFViewerVerConverted As New Version
    Public UnlockerVerConverted As New Version
    Public AmazonMusicVerConverted As New Version
    Public BracketsVerConverted As New Version
    Public ExactAudioCopyVerConverted As New Version
    Public FiddlerVerConverted As New Version
    Public GOGGalaxyVerConverted As New Version
    Public mRemoteNGVerConverted As New Version
    Public PDFXChangeEditorVerConverted As New Version
    Public PrivacyEraserVerConverted As New Version
    Public RStudioVerConverted As New Version
    Public UltraDefragVerConverted As New Version
    Public XnViewVerConverted As New Version
    Public XnViewMPVerConverted As New Version
    Public HandBrakeVerConverted As New Version
    Public FirefoxESRVerConverted As New Version
    Public AdvancedIPScannerVerConverted As New Version
    Public AngryIPScannerVerConverted As New Version
    Public NVDAScreenReaderVerConverted As New Version
    Public OpenVPNVerConverted As New Version
    Public PrivaZerVerConverted As New Version
    Public TreeSizeFreeVerConverted As New Version
    Public HostsManVerConverted As New Version
    Public LibreCADVerConverted As New Version
    Public eMClientVerConverted As New Version
    Public Gpg4winVerConverted As New Version
    Public MumbleVerConverted As New Version
    Public WPSOfficeVerConverted As New Version
    Public XMediaRecodeVerConverted As New Version
    Public BlenderVerConverted As New Version
    Public BOINCVerConverted As New Version
    Public EraserVerConverted As New Version
    Public ResilioSyncVerConverted As New Version
    Public UltraSearchVerConverted As New Version
    Public InkscapeVerConverted As New Version
    Public WiseDiskCleanerVerConverted As New Version
    Public DoNotSpy10VerConverted As New Version
    Public SUMoVerConverted As New Version
    Public DriverEasyVerConverted As New Version
    Public MSIAfterburnerVerConverted As New Version
    Public MaxthonVerConverted As New Version
    Public BandizipVerConverted As New Version
    Public VMwareHCVerConverted As New Version
    Public NextcloudVerConverted As New Version
    Public ProtonVPNVerConverted As New Version
    Public BraveVerConverted As New Version
    Public RogueKillerVerConverted As New Version
    Public MyPhoneExplorerVerConverted As New Version
    Public OpenShotVerConverted As New Version
    Public LMMSVerConverted As New Version
    Public EtcherVerConverted As New Version
    Public MKVToolNixVerConverted As New Version
    Public CPUZVerConverted As New Version
    Public HWmonitorVerConverted As New Version
    Public IObitUninstallerVerConverted As New Version
    Public IObitMalwareFighterVerConverted As New Version
    Public SmartDefragVerConverted As New Version
    Public VivaldiVerConverted As New Version
    Public AnyDeskVerConverted As New Version
    Public ImageGlassVerConverted As New Version
    Public SpeedCrunchVerConverted As New Version
    Public SABnzbdVerConverted As New Version
    Public BitdefenderARVerConverted As New Version
    Public AuslogicsDiskDefragVerConverted As New Version
    Public BleachBitVerConverted As New Version
    Public WindscribeVerConverted As New Version
    Public WinaeroTweakerVerConverted As New Version
    Public FreeplaneVerConverted As New Version
    Public VNCServerVerConverted As New Version
    Public VNCViewerVerConverted As New Version
    Public GitHubDesktopVerConverted As New Version
    Public VisualStudioCodeVerConverted As New Version
    Public EverythingVerConverted As New Version
    Public AtomVerConverted As New Version
    Public OBSStudioVerConverted As New Version
    Public ShareXVerConverted As New Version
    Public MusicBrainzPicardVerConverted As New Version
    Public AdvancedUninstallerPROVerConverted As New Version
    Public ZoteroVerConverted As New Version
    ''' <summary>
    ''' Redist2022x86VerConverted and Redist2022x64VerConverted correspond to Redist2022x86Name,
    ''' Redist2017x86Ver, Redist2022x64Name and Redist2017x64Ver. Those text fields are declared at
    ''' the end of the Downloads region.
    ''' </summary>
    Public Redist2022x86VerConverted As New Version
    Public Redist2022x64VerConverted As New Version
    ''' <summary>
    ''' The fields for one application are spread across the regions of this module. TeraCopy's name
    ''' and version text sit in the definitions region above, this Version sits here, and
    ''' TeraCopyDownload is in the Downloads region. An addition or removal touches each place.
    ''' </summary>
    Public TeraCopyVerConverted As New Version

#End Region


#Region "Downloads"

    ''' <summary>
    ''' Download links start as Nothing. Applications with separate 32-bit and 64-bit installers
    ''' keep them in two fields, such as FirefoxDownload and FirefoxDownloadx64, so each
    ''' architecture's link is set and read independently.
    ''' </summary>
    Public AirDownload As String
    Public FirefoxDownload As String
    Public FirefoxDownloadx64 As String
    Public Java8Download As String
    Public Java8X64Download As String
    Public iTunesDownload As String
    Public iTunes64BitDownload As String
    Public FirefoxESRDownload As String
    Public FirefoxESRDownloadx64 As String
    Public SevenZipDownload As String
    Public AudacityDownload As String
    Public CDBurnerXPDownload As String
    Public EvernoteDownload As String
    Public FileZillaDownload As String
    ''' <summary>
    ''' foobar2000download is written in lower case, but names ignore case, so code can refer to it
    ''' as Foobar2000Download and reach this same field.
    ''' </summary>
    Public foobar2000download As String
    Public FoxitReaderDownload As String
    Public EarthDownload As String
    ''' <summary>
    ''' irfranViewDownoad and irfanViewDownload are two distinct fields, because their spelling
    ''' differs beyond letter case. Assigning one leaves the other as Nothing.
    ''' </summary>
    Public irfranViewDownoad As String
    Public ImgburnDownload As String
    Public EditPadLiteDownload As String
    Public KeePassDownload As String
    Public LibreOfficeDownload As String
    Public LibreOfficex64Download As String
    Public MalwarebytesDownload As String
    Public MediaInfoDownload As String
    Public MLCDownload As String
    Public NotepadDownload As String
    Public Notepadx64Download As String
    Public OpenOfficeDownload As String
    Public OperaDownload As String
    Public Operax64Download As String
    Public PidginDownload As String
    Public SkypeDownload As String
    Public ChromeDownload As String
    Public CCleanerDownload As String
    Public CPUZDownload As String
    Public HWMonitorDownload As String
    Public KliteDownload As String
    Public OriginDownload As String
    Public PotPlayerDownload As String
    Public PotPlayerDownloadx64 As String
    Public qBittorrentDownload As String
    ''' <summary>
    ''' This link field ends in _x64 with an underscore, unlike FirefoxDownloadx64 or
    ''' Operax64Download. A search on one suffix pattern misses the others.
    ''' </summary>
    Public qBittorrentDownload_x64 As String
    Public SamsungKies3Download As String
    Public SandboxiePlusDownload As String
    Public SonyPCDownload As String
    Public UPlayDownload As String
    Public WinampDownload As String
    ''' <summary>
    ''' PeaZipx64Download and PeaZipDownload are separate links. PeaZipIsx86, near the end of the
    ''' module, is a third independent field.
    ''' </summary>
    Public PeaZipx64Download As String
    Public GimpDownload As String
    Public IcloudDownload As String
    Public SimpleSystemTweakerDownoad As String
    Public SpybotDownload As String
    Public TeamVeiwerDownload As String
    Public ThunderbirdDownload As String
    Public ThunderbirdDownloadx64 As String
    Public VLCDownload As String
    Public WindowsRepairDownload As String
    Public WinRARDownload As String
    Public WinRAR64BitDownload As String
    Public WireSharkDownload As String
    Public SMPlayerDownload As String
    Public WhoCrashedDownload As String
    Public PureSyncDownload As String
    Public DuplicateCleanerDownload As String
    Public RevoDownload As String
    Public AvastAntivirusDownload As String
    Public WorldWideTelescopeDownoad As String
    Public VirtualBoxDownload As String
    ''' <summary>
    ''' VELVERENUpdateDownload, VELVERENConfigDownload and VELVERENUpdateDownloadBeta are
    ''' independent Strings, all Nothing at start. WinUpdateDownload is separate again.
    ''' </summary>
    Public VELVERENUpdateDownload As String
    Public VELVERENConfigDownload As String
    Public VELVERENUpdateDownloadBeta As String
    Public WinUpdateDownload As String
    Public PdfeditDownload As String
    Public PNotesDownload As String
    Public DavMailDownload As String
    Public WinSCPDownload As String
    Public TortoiseSVNDownload As String
    Public ProcessHackerDownload As String
    Public WiseRegistryCleanerDownload As String
    Public PeaZipDownload As String
    Public WinDirStatDownload As String
    Public NoteTabLightdownload As String
    Public GlaryUtilitiesDownload As String
    Public ZonerPhotoDownload As String

    Public CoreFTPDownload As String
    Public irfanViewDownload As String

    ''' <summary>
    ''' HotspotName, HotspotVer and HotspotDownload are declared together here rather than in the
    ''' definitions region. Their Version counterpart is HotspotVerConverted.
    ''' </summary>
    Public HotspotName As String
    Public HotspotVer As String
    Public HotspotDownload As String

    ''' <summary>
    ''' SteamDownload, SteamName and SteamVer are declared together in this region. No
    ''' SteamVerConverted is declared here.
    ''' </summary>
    Public SteamDownload As String
    Public SteamName As String
    Public SteamVer As String

    Public SuperAntiSpywareDownload As String


    Public AutoHotkeyDownload As String
    Public UncheckyDownload As String
    Public ClassicShellDownload As String
    Public AVGDownload As String
    Public AVGx64Download As String

    Public SumatraPDFDownload As String
    Public TeamSpeakDownload As String
    Public Mp3tagDownload As String
    Public JetAudioDownload As String
    Public GOMPlayerDownload As String
    Public eMuleDownload As String
    Public owncloudDownload As String
    Public PuTTYDownload As String

    Public DriverBootserDownload As String
    Public TeraCopyDownload As String
    Public WinUAEDownload As String
    Public WiseCare365Download As String
    Public WiseProgramUninstallerDownload As String
    Public CamStudioDownload As String
    ''' <summary>
    ''' Waterfox has only this 64-bit link field. Its architecture flag is spelled WaterFoxIs86,
    ''' without the x used by the other flags.
    ''' </summary>
    Public Waterfox64bitDownload As String
    Public ViberDownload As String
    Public PaleMoonDownload As String
    Public WiseFolderHiderDownload As String
    Public ProcessLassoDownload As String
    Public AcrobatReaderDCDownload As String
    Public CalibreDownload As String
    Public ThreeSixtyTotalSecurityDownload As String
    Public GoogleDriveDownload As String
    Public AIMP3Download As String
    Public EightGadgetDownload As String
    Public FreeStudioDownload As String
    Public NvidiaPhysxDownload As String
    Public SFXMakerDownload As String
    Public DiscordDownload As String
    Public AutoRunOrganizerDownload As String
    Public RegOrganizerDownload As String
    Public RegistryLifeDownload As String
    Public SoftOrganizerDownload As String
    Public HashTabDownload As String
    Public PicPickDownload As String
    Public StereoscopicPlayerDownload As String
    Public SyncBackFreeDownload As String
    Public MediaMonkeyDownload As String
    Public DiskCheckupDownload As String
    Public FrhedDownload As String
    Public HWiNFO32Download As String
    Public HWiNFO64Download As String
    ''' <summary>
    ''' WhatsAppX86Download and WhatsAppX64Download are independent. WhatsAppIsx86 is an Integer
    ''' flag declared among the other architecture flags.
    ''' </summary>
    Public WhatsAppX86Download As String
    Public WhatsAppX64Download As String
    Public SubtitleEditDownload As String
    Public AdwCleanerDownloadPortable As String
    Public ComboFixDownloadPortable As String
    Public DOSBoxDownloadPortable As String
    Public GPUZDownloadPortable As String
    Public RogueKillerx86DownloadPortable As String
    Public RogueKillerx64DownloadPortable As String
    Public SpeedyFoxDownloadPortable As String
    Public NextcloudDownload As String

    Public SubtitleWorkshopDownloadPortable As String
    Public DDUDownloadPortable As String
    Public TDSSKillerDownloadPortable As String
    Public RKillDownloadPortable As String
    Public SysinternalsSuiteDownloadPortable As String
    Public WindowsRepairDownloadPortable As String

    Public DropboxDownload As String
    Public WinMergeDownload As String
    Public GreenshotDownload As String
    Public CodeblocksDownload As String
    Public TelegramDownload As String
    Public CopyHandlerDownload As String
    Public FreemakeVideoConverterDownload As String
    Public PDFSamBasicDownload As String
    Public CMakeDownload As String
    Public GitDownload As String
    Public MultiCommanderDownload As String
    Public AdvancedSystemCareDownload As String
    Public CrystalDiskInfoDownload As String
    Public CrystalDiskMarkDownload As String
    Public FastStoneImageViewerDownload As String
    Public GlassWireDownload As String
    Public LogitechSetPointDownload As String
    Public MusicBeeDownload As String
    Public PDFViewerDownload As String
    Public UnlockerDownload As String

    Public OOShutUpDownloadPortable As String
    Public AmazonMusicDownload As String
    Public BracketsDownload As String
    Public ExactAudioCopyDownload As String
    Public FiddlerDownload As String
    Public GOGGalaxyDownload As String
    Public mRemoteNGDownload As String
    Public PDFXChangeEditorDownload As String
    Public PrivacyEraserDownload As String
    Public RStudioDownload As String
    Public UltraDefragDownload As String
    Public XnViewDownload As String
    Public XnViewMPDownload As String
    Public HandBrakeDownload As String
    Public WindowsUpdateMiniToolDownloadPortable As String
    Public WSUSOfflineUpdatesDownloadPortable As String
    Public AdvancedIPScannerDownload As String
    Public AngryIPScannerDownload As String
    Public NVDAScreenReaderDownload As String
    Public OpenVPNDownload As String
    Public PrivaZerDownload As String
    Public TreeSizeFreeDownload As String
    Public HostsManDownload As String
    Public LibreCADDownload As String
    Public eMClientDownload As String
    Public Gpg4winDownload As String
    Public MumbleDownload As String
    Public WPSOfficeDownload As String
    Public XMediaRecodeDownload As String
    Public BlenderDownload As String
    Public BOINCDownload As String
    Public EraserDownload As String
    Public ResilioSyncDownload As String
    Public UltraSearchDownload As String
    Public ASSSDBenchmarkDownloadPortable As String
    Public DesktopOKDownloadPortable As String
    Public DesktopOKx64DownloadPortable As String
    Public DShutdownDownloadPortable As String
    Public RufusDownloadPortable As String
    Public TorBrowserDownloadPortable As String
    Public UltimateWindowsTweakerDownloadPortable As String
    Public InkscapeDownload As String
    Public WiseDiskCleanerDownload As String
    Public DoNotSpy10Download As String
    Public SUMoDownload As String
    Public DriverEasyDownload As String
    Public MSIAfterburnerDownload As String
    Public MaxthonDownload As String
    Public BandizipDownload As String
    Public VMwareHCDownload As String
    Public ProtonVPNDownload As String
    Public BraveDownload As String
    Public GeekUninstallerDownloadPortable As String
    Public InSpectreDownloadPortable As String
    Public DefragglerDownloadPortable As String
    Public RecuvaDownloadPortable As String
    Public SpeccyDownloadPortable As String
    Public CCleanerDownloadPortable As String
    Public RogueKillerDownload As String
    Public MyPhoneExplorerDownload As String
    Public OpenShotDownload As String
    Public LMMSDownload As String
    Public EtcherDownload As String
    Public MKVToolNixDownload As String
    Public IObitUninstallerDownload As String
    Public IObitMalwareFighterDownload As String
    Public SmartDefragDownload As String
    Public VivaldiDownload As String
    Public AnyDeskDownload As String
    Public ImageGlassDownload As String
    Public SpeedCrunchDownload As String
    Public SABnzbdDownload As String
    Public BitdefenderARDownload As String
    Public AuslogicsDiskDefragDownload As String
    Public BleachBitDownload As String
    Public WindscribeDownload As String
    Public WinaeroTweakerDownload As String
    Public FreeplaneDownload As String
    Public VNCServerDownload As String
    Public VNCViewerDownload As String
    ''' <summary>
    ''' GitHubDesktopx64Download is the only link field for GitHubDesktop. No plain
    ''' GitHubDesktopDownload is declared alongside it.
    ''' </summary>
    Public GitHubDesktopx64Download As String
    Public VisualStudioCodeDownload As String
    Public EverythingDownload As String
    Public AnyDeskDownloadPortable As String
    Public AeroAdminDownloadPortable As String
    Public BitdefenderUSBDownloadPortable As String
    Public AtomDownload As String
    Public OBSStudioDownload As String
    Public ShareXDownload As String
    Public MusicBrainzPicardDownload As String
    Public AdvancedUninstallerPRODownload As String
    Public ZoteroDownload As String
    ''' <summary>
    ''' The x86 and x64 variants each have their own Name, Ver and Download field. The Name fields
    ''' carry 2022 in their names, while the Ver and Download fields carry 2017.
    ''' </summary>
    Public Redist2022x86Name As String
    Public Redist2017x86Ver As String
    Public Redist2017x86Download As String
    Public Redist2022x64Name As String
    Public Redist2017x64Ver As String
    Public Redist2017x64Download As String
#End Region

    ''' <summary>
    ''' ChromeOutput and ChromeUserLevel are independent Booleans that start False. ChromeIsx86,
    ''' further down, is an Integer and is set separately.
    ''' </summary>
    Public ChromeOutput As Boolean
    Public ChromeUserLevel As Boolean
    Public autoupdateswitch As Integer
    ''' <summary>
    ''' count is in scope everywhere without qualification. A local named count hides it inside that
    ''' method, and Variables.count still reaches this field from there. Members named Count, such
    ''' as List.Count, are reached through their object and are unaffected.
    ''' </summary>
    Public count As Integer
    Public acrobatfound As Integer
    ''' <summary>
    ''' ITCacheFirstCheckDone and openrallatixnet are Integers that start at 0, so a test for done
    ''' has to name the value it expects, such as 1.
    ''' </summary>
    Public ITCacheFirstCheckDone As Integer
    Public openrallatixnet As Integer

    ''' <summary>
    ''' X86AppX86OS, X86AppX64OS and X64AppX64OS are three separate Integers, each starting at 0.
    ''' Nothing here makes them exclusive, so more than one can be non-zero at once.
    ''' </summary>
    Public X86AppX86OS As Integer
    Public X86AppX64OS As Integer
    Public X64AppX64OS As Integer
    ''' <summary>
    ''' These per-application flags are stored as Integer, not Boolean, and all start at 0.
    ''' </summary>
    Public NotepadPlusIsx86 As Integer
    Public IrfanViewIsx86 As Integer
    Public CalibreIsx86 As Integer
    Public CDBurnerXPIsx86 As Integer
    Public CoreFTPIsx86 As Integer
    Public FileZillaIsx86 As Integer
    Public OperaIsx86 As Integer
    Public PeaZipIsx86 As Integer
    Public PotPlayerIsx86 As Integer
    Public ProcessLassoIsx86 As Integer
    Public qBittorrentIsx86 As Integer
    Public SevenZipIsx86 As Integer
    Public SMPlayerIsx86 As Integer
    Public SumatraPDFIsx86 As Integer
    Public TeamSpeakIsx86 As Integer
    Public VLCIsx86 As Integer
    Public WhatsAppIsx86 As Integer
    Public WireSharkIsx86 As Integer
    Public AVGIsx86 As Integer
    Public PaleMoonIsx86 As Integer
    Public ChromeIsx86 As Integer
    Public MLCIsx86 As Integer
    Public PuTTYIsx86 As Integer
    Public LibreOfficeIsx86 As Integer
    Public WinUAEIsx86 As Integer
    Public CMakeIsx86 As Integer
    Public GitIsx86 As Integer
    Public MultiCommanderIsx86 As Integer
    Public UltraDefragIsx86 As Integer
    Public XnViewMPIsx86 As Integer
    Public BOINCIsx86 As Integer
    Public EraserIsx86 As Integer
    Public ResilioSyncIsx86 As Integer
    Public UltraSearchIsx86 As Integer
    Public InkscapeIsx86 As Integer
    Public BraveIsx86 As Integer
    Public LMMSIsx86 As Integer
    Public MKVToolNixIsx86 As Integer
    Public GoogleEarthIsx86 As Integer
    Public VivaldiIsx86 As Integer
    Public FirefoxIsx86 As Integer
    Public FirefoxESRIsx86 As Integer
    ''' <summary>
    ''' The spelling WaterFoxIs86 lacks the x that the neighbouring flags have. A search for Isx86
    ''' will not find it, although it is declared in the same block and also starts at 0.
    ''' </summary>
    Public WaterFoxIs86 As Integer
    Public DavMailIsx86 As Integer
    Public EverythingIsx86 As Integer
    Public VisualStudioCodeIsx86 As Integer
    Public AtomIsx86 As Integer
    Public WinRarIsx86 As Integer
    Public ThunderbirdIsx86 As Integer

    ''' <summary>
    ''' Is7ZipEXE and IsInkscapeEXE are Integers separate from SevenZipIsx86 and InkscapeIsx86.
    ''' Setting one kind of flag leaves the other at 0.
    ''' </summary>
    Public Is7ZipEXE As Integer

    Public IsInkscapeEXE As Integer

    ''' <summary>
    ''' Both start at DateTime.MinValue. Subtracting start_time from stop_time gives a TimeSpan such
    ''' as elapsed_time: 10:00:00 to 10:02:30 gives 00:02:30. If stop_time was never set, the
    ''' difference is negative.
    ''' </summary>
    Public start_time As DateTime
    ''' <summary>
    ''' Assigning start_time or stop_time does not update any other field. Each holds only the
    ''' moment written to it.
    ''' </summary>
    Public stop_time As DateTime
    ''' <summary>
    ''' elapsed_time starts as TimeSpan.Zero, 00:00:00, and stays there until assigned. It is not
    ''' recomputed when start_time or stop_time change. For a difference of 00:02:30, TotalSeconds
    ''' is 150 and Seconds is 30.
    ''' </summary>
    Public elapsed_time As TimeSpan


End Module
