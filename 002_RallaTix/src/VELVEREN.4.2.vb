Imports System.Xml

Partial Public Class VELVEREN
    Inherits Form

    ''' <summary>
    ''' Reads the definitions feed and copies each recognised element into its field or form
    ''' control. Nothing is cleared first, so a field whose element is absent from the feed keeps
    ''' its previous value. ComboBox_Options_Language and is64bit are tested per element during the read and
    ''' must already hold their final values.
    ''' </summary>
    Sub GetDefinitions()
        ' The current definitions, read first: each field of Variables that the feed names. The reader
        ' below then has the last word, so its x64 downloads stand on 64-bit unless "Install 32-bit
        ' apps when available" is ticked. In debug mode the file is the one beside the program;
        ' otherwise it is downloaded to the working folder.
        Dim definitionFile As String = My.Application.Info.DirectoryPath & "\definitions.xml"
        ' DebugMode is tested twice in this method. Here it picks the local file and decides
        ' whether to fetch it; below, it picks the source of the element loop. Both tests read the
        ' same flag. With debug mode off, the call uses the working-folder file and the online
        ' feed; with it on, it uses the file beside the executable for both.
        If DebugMode = False Then
            ' Path.Combine adds a directory separator only when the folder string lacks one, so
            ' the file sits directly inside the working folder either way. This replaces the
            ' executable-folder path given at the declaration, so that path stays in effect only
            ' in debug mode.
            definitionFile = System.IO.Path.Combine(FileSystemUtil.GetWorkingFolder, "definitions.xml")
            ' DownloadDefinitionFile is handed the same path that ReadDefinitionFile is handed
            ' next, so in this mode the first read works from whatever this call leaves at the
            ' working-folder path. Because the call is inside the If, debug mode never attempts a
            ' download.
            DefinitionReader.DownloadDefinitionFile(definitionFile)
        End If
        ' Runs in both modes and always before the element loop. For any field that both this call
        ' and the loop assign, the loop's value is the one left at the end. Nothing here catches
        ' errors, so if this call throws, GetDefinitions ends before the loop and no field is
        ' taken from the XML feed in that call.
        DefinitionReader.ReadDefinitionFile(definitionFile)
      ' The online feed is the default source; debug mode replaces it below.
      Dim reader As XmlTextReader = New XmlTextReader("https://definitions.example/freeupdater/definitions/definitions.xml")
    ' In debug mode the source becomes definitions.xml in the application's folder, and the online
    ' reader created above is never read.
    If DebugMode = True Then
        ' DirectoryPath is the folder of the executable, not the current working directory, so the
        ' file is found there however the program is started.
        reader = New XmlTextReader(My.Application.Info.DirectoryPath & "\definitions.xml")
    End If
        ' Set before the first Read, so the parse never fetches external DTDs or entities named in
        ' the feed; only the one source is read.
        reader.XmlResolver = Nothing
        ' Reads the feed from start to end in a single pass. Nothing here catches errors: an
        ' unreachable feed, a missing debug file or malformed XML raises an exception out of this
        ' method. Fields assigned from elements that came before the failure keep their new
        ' values, while later ones keep their old values.
        While (reader.Read())
            ' Only element start tags are acted on. Text, whitespace, comments and end tags
            ' reached through Read fall through this Select untouched.
            Select Case reader.NodeType
                ' Each ReadInnerXml call below consumes the whole element. It leaves the reader on
                ' the node after that element's end tag, so every later check in this same pass
                ' tests that following node, not the element that entered this Case. The next Read
                ' then steps past that node. In an indented feed the following node is whitespace
                ' with an empty Name, so nothing else matches and the next element is read
                ' normally. If two elements sit back to back with no whitespace between them, the
                ' second is caught only when its check comes further down this chain than the
                ' first's. Otherwise Read steps over it and its field keeps its old value.
                Case XmlNodeType.Element
                    ' reader.Name is the qualified name, so an element carrying a namespace prefix
                    ' matches none of these checks. Names are compared as exact strings, so
                    ' renaming an element in the feed requires renaming it here. Attributes are
                    ' never read.
                    If reader.Name = "RallaTixVersion" Then
                        ' ReadInnerXml returns the content as markup, not as decoded text. A URL
                        ' containing &amp; keeps the escaped form, and CDATA markers and child
                        ' tags stay in the string. An empty element yields an empty string, which
                        ' replaces any value set earlier.
                        RallaTixProVersion = reader.ReadInnerXml.ToString()
                    End If
                    ' With the two elements back to back in the order
                    ' <RallaTixVersion>1</RallaTixVersion><RallaTixBetaVersion>2</RallaTixBetaVersion>,
                    ' reading the first leaves the reader on the beta start tag. This check comes
                    ' later in the chain, so it reads that element in the same pass, and the two
                    ' fields end up as 1 and 2.
                    If reader.Name = "RallaTixBetaVersion" Then
                        ' In the opposite order,
                        ' <RallaTixBetaVersion>2</RallaTixBetaVersion><RallaTixVersion>1</RallaTixVersion>
                        ' with nothing between, reading the beta element leaves the reader on the
                        ' RallaTixVersion start tag. That check has already been passed, so
                        ' RallaTixProVersion keeps its old value and only the beta field becomes
                        ' 2.
                        RallaTixBetaVersion = reader.ReadInnerXml.ToString()
                    End If
                    ' News keeps the element's raw inner markup, so any tags placed inside it in
                    ' the feed reach the field unchanged.
                    If reader.Name = "News" Then
                        ' Nothing trims the result. If a News element's text starts on the line
                        ' after its start tag, the stored string keeps that leading newline and
                        ' indentation, and the same holds for trailing whitespace before the end
                        ' tag.
                        news = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "WebsiteURL" Then
                        WebsiteURL = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "UpdateNeeded" Then
                        ' No check limits the value to a set of words. Whatever the element holds
                        ' is assigned as it stands, so <UpdateNeeded>maybe</UpdateNeeded> hands
                        ' the text maybe to UpdateNeeded.
                        UpdateNeeded = reader.ReadInnerXml.ToString()
                    End If
                    ' The regular and beta update links are separate elements and separate fields.
                    If reader.Name = "VELVERENUpdateDownload" Then
                        ' The plain and beta update links never overwrite each other, so after one
                        ' read both can be present at once. This method does not decide which of
                        ' them is used.
                        VELVERENUpdateDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "VELVERENUpdateDownloadBeta" Then
                        VELVERENUpdateDownloadBeta = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "WinUpdateDownload" Then
                        ' WinUpdateDownload and TaskSchedulerDownload each take one link, with no
                        ' language or is64bit variant. Every machine and every dropdown choice
                        ' therefore gets the same value from the feed.
                        WinUpdateDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "TaskSchedulerDownload" Then
                        TaskSchedulerDownload = reader.ReadInnerXml.ToString()

                    End If
                    ' Feed text becomes the checkbox captions directly. Windows Forms controls may
                    ' only be touched from the thread that created them, so this method has to run
                    ' on the UI thread. A label element missing from the feed leaves the caption
                    ' as it was.
                    If reader.Name = "FirefoxLabel" Then
                        ' Assigning Text raises the checkbox's TextChanged event when the new
                        ' caption differs. Any handler on that event therefore runs inside this
                        ' loop, once for each label element read.
                        Chk_MozillaFirefox.Text = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "Java8Label" Then
                        ' The Java 8 x86 checkbox is captioned from Java8Label, which has no x86
                        ' suffix. The x64 checkbox takes Java8X64Label, and each caption is set
                        ' only from its own element.
                        Chk_Java8x86.Text = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "Java8X64Label" Then
                        Chk_Java8x64.Text = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "iTunesLabel" Then
                        Chk_iTunes.Text = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "SkypeLabel" Then
                        Chk_MSSkype.Text = reader.ReadInnerXml.ToString()

                    End If
                    If reader.Name = "ChromeLabel" Then
                        ' Label elements only set checkbox captions; no label writes a field. So
                        ' ChromeName holds what the ChromeName element held, whatever caption
                        ' ChromeLabel gave the checkbox.
                        Chk_GoogleChrome.Text = reader.ReadInnerXml.ToString()

                    End If
                    If reader.Name = "CCleanerLabel" Then
                        ' VB identifiers ignore case, so CHk_CCleaner names the same control
                        ' however its declaration is capitalised. Only the quoted element names
                        ' compared with = are case-sensitive, under the default Option Compare
                        ' Binary.
                        CHk_CCleaner.Text = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "ReaderName" Then
                        ReaderName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "ReaderVer" Then
                        ' Name and Ver elements fill separate fields, and each Ver check sits just
                        ' below its Name check. For a pair written back to back, Name first is
                        ' read in full. Ver first loses the Name, because when the reader lands on
                        ' the Name start tag its check has already been passed.
                        ReaderVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "FlashPluginName" Then
                        FlashPluginName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "FlashPluginVer" Then
                        FlashPluginVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "FlashPlayerName" Then
                        ' No FlashPlayerDownload element is read in this method. The Flash links
                        ' read further down are FlashPluginDownload and FlashAXDownload and their
                        ' 64-bit forms.
                        FlashPlayerName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "FlashPlayerVer" Then
                        FlashPlayerVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "AirName" Then
                        AirName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "AirVer" Then
                        AirVer = reader.ReadInnerXml.ToString()
                    End If
                    ' XML names are case-sensitive. The Shockwave name and version elements use a
                    ' lowercase w, while the download element at ShockWaveDownload uses a capital
                    ' W.
                    If reader.Name = "ShockwaveName" Then
                        ShockWaveName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "ShockwaveVer" Then
                        ShockWaveVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "FirefoxName" Then
                        FirefoxName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "FirefoxVer" Then
                        FirefoxVer = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "JavaName" Then
                        JavaName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "JavaVer" Then
                        JavaVer = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "Java8Name" Then
                        Java8Name = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "Java8Ver" Then
                        Java8Ver = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "JavaNameOld" Then
                        ' Three Java pairs are read: JavaName and JavaVer, Java8Name and Java8Ver,
                        ' and JavaNameOld and JavaVerOld, where Old comes after Name and Ver
                        ' rather than before. Each fills its own field, so the feed may carry any
                        ' subset and the others keep their previous values.
                        JavaNameOld = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "JavaVerOld" Then
                        JavaVerOld = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "QuicktimeName" Then
                        QuicktimeName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "QuicktimeVer" Then
                        QuicktimeVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "iTunesName" Then
                        ' iTunesName and iTunesVer begin with a lowercase i in the feed. The
                        ' iTunes checkbox caption is set separately, from iTunesLabel higher in
                        ' the chain.
                        iTunesName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "iTunesVer" Then
                        iTunesVer = reader.ReadInnerXml.ToString()
                    End If

                    ' The elements are spelled SilverLight with a capital L, while the fields are
                    ' SilverlightName and SilverlightVer.
                    If reader.Name = "SilverLightName" Then
                        SilverlightName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "SilverLightVer" Then
                        SilverlightVer = reader.ReadInnerXml.ToString()

                    End If
                    If reader.Name = "SkypeName" Then
                        ' Skype's caption comes from SkypeLabel, higher in the chain, and its name
                        ' from here. SkypeLabel followed directly by SkypeName is therefore read
                        ' in full in one pass, while SkypeName followed directly by SkypeLabel
                        ' leaves the caption unchanged.
                        SkypeName = reader.ReadInnerXml.ToString()

                    End If
                    If reader.Name = "SkypeVer" Then
                        SkypeVer = reader.ReadInnerXml.ToString()

                    End If
                    If reader.Name = "ChromeName" Then
                        ChromeName = reader.ReadInnerXml.ToString()

                    End If
                    If reader.Name = "ChromeVer" Then
                        ' Chrome's version is one element on every machine. Only the download link
                        ' further down distinguishes 32-bit from 64-bit.
                        ChromeVer = reader.ReadInnerXml.ToString()

                    End If
                    If reader.Name = "CCleanerName" Then
                        CCleanerName = reader.ReadInnerXml.ToString()

                    End If
                    If reader.Name = "CCleanerVer" Then
                        CCleanerVer = reader.ReadInnerXml.ToString()

                    End If
                    If reader.Name = "AudacityName" Then
                        AudacityName = reader.ReadInnerXml.ToString()

                    End If
                    ' The element is AudacityVersion, not AudacityVer like the other products.
                    If reader.Name = "AudacityVersion" Then
                        ' A feed element called AudacityVer matches no check in this chain. The
                        ' loop steps into its text and end tag without assigning anything, so
                        ' AudacityVer changes only through AudacityVersion.
                        AudacityVer = reader.ReadInnerXml.ToString()

                    End If
                    If reader.Name = "AutoHotkeyName" Then
                        AutoHotkeyName = reader.ReadInnerXml.ToString()

                    End If
                    If reader.Name = "AutoHotkeyVer" Then
                        AutoHotkeyVer = reader.ReadInnerXml.ToString()

                    End If
                    If reader.Name = "AnyVideoName" Then
                        AnyVideoName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "AnyVideoVer" Then
                        AnyVideoVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "AuslogicsDiskName" Then
                        AuslogicsDiskName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "AuslogicsDiskVer" Then
                        AuslogicsDiskVer = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "CDBurnerXPName" Then
                        CDBurnerXPName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "CDBurnerXPVer" Then
                        CDBurnerXPVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "ClassicShellName" Then
                        ClassicShellName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "ClassicShellVer" Then
                        ClassicShellVer = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "DefragglerName" Then
                        DefragglerName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "DefragglerVer" Then
                        DefragglerVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "FeedDemonName" Then
                        FeedDemonName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "FeedDemonVer" Then
                        FeedDemonVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "SevenZipName" Then
                        SevenZipName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "SevenZipVer" Then
                        SevenZipVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "EvernoteName" Then
                        EvernoteName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "EvernoteVer" Then
                        EvernoteVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "GimpName" Then
                        GimpName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "GimpVer" Then
                        GimpVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "KeePassName" Then
                        KeePassName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "KeePassVer" Then
                        KeePassVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "Foobar2000Name" Then
                        Foobar2000Name = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "Foobar2000Ver" Then
                        Foobar2000Ver = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "SafariName" Then
                        SafariName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "SafariVer" Then
                        SafariVer = reader.ReadInnerXml.ToString()
                    End If
                    ' The elements start with a lowercase i (iCloudName, iCloudVer), while the
                    ' fields start with a capital I.
                    If reader.Name = "iCloudName" Then
                        ' VB ignores case in identifiers, so IcloudName and a field spelled
                        ' iCloudName would be one and the same. Only the quoted element name on
                        ' the If has to match in case.
                        IcloudName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "iCloudVer" Then
                        IcloudVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "ImgBurnName" Then
                        ImgBurnName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "ImgBurnVer" Then
                        ImgBurnVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "IrfanViewName" Then
                        ' IrfanViewName and IrfanViewVer start with a capital I. Both IrfanView
                        ' download elements read further down start with a lowercase i, so the
                        ' feed must use both casings.
                        IrfanViewName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "IrfanViewVer" Then
                        IrfanViewVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "LibreOfficeName" Then
                        LibreOfficeName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "LibreOfficeVer" Then
                        LibreOfficeVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "FileZillaName" Then
                        FileZillaName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "FileZillaVer" Then
                        FileZillaVer = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "MediaInfoName" Then
                        MediaInfoName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "MediaInfoVer" Then
                        MediaInfoVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "HotspotName" Then
                        HotspotName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "HotspotVer" Then
                        HotspotVer = reader.ReadInnerXml.ToString()
                    End If
                    ' The name element is plain MPC with no Name suffix; its version element is
                    ' MPCVer.
                    If reader.Name = "MPC" Then
                        ' The field holding this product's name is MPC itself. A feed element
                        ' spelled MPCName matches no check and is skipped.
                        MPC = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "MPCVer" Then
                        MPCVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "MSEName" Then
                        ' MSE's name and version come from single elements, whatever the dropdown
                        ' holds. Only its download links further down vary by language.
                        MSEName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "MSEVer" Then
                        MSEVer = reader.ReadInnerXml.ToString()
                    End If


                    If reader.Name = "VLCName" Then
                        VLCName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "VLCVer" Then
                        VLCVer = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "PidginName" Then
                        PidginName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "PidginVer" Then
                        PidginVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "PaintName" Then
                        PaintName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "PaintVer" Then
                        PaintVer = reader.ReadInnerXml.ToString()
                    End If

                    ' The version data uses GoogleEarthName and GoogleEarthVer, but the link comes
                    ' from the EarthDownload element.
                    If reader.Name = "GoogleEarthName" Then
                        GoogleEarthName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "GoogleEarthVer" Then
                        GoogleEarthVer = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "GoogleDesktopName" Then
                        GoogleDesktopName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "GoogleDesktopVer" Then
                        GoogleDesktopVer = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "PicasaName" Then
                        PicasaName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "PicasaVer" Then
                        PicasaVer = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "MalwarebytesName" Then
                        ' Each check compares the whole name, never a prefix. MalwarebytesName
                        ' does not catch MalwarebytesAEName, and JavaName does not catch
                        ' Java8Name; each element reaches only the check spelled exactly like it.
                        MalwarebytesName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "MalwarebytesVer" Then
                        MalwarebytesVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "MalwarebytesAEName" Then
                        MalwarebytesAEName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "MalwarebytesAEVer" Then
                        MalwarebytesAEVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "FoxitReaderName" Then
                        FoxitReaderName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "FoxitReaderVer" Then
                        FoxitReaderVer = reader.ReadInnerXml.ToString()

                    End If
                    If reader.Name = "OpenOfficeName" Then
                        OpenOfficeName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "OpenOfficeVer" Then
                        OpenOfficeVer = reader.ReadInnerXml.ToString()

                    End If
                    If reader.Name = "OperaName" Then
                        OperaName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "OperaVer" Then
                        OperaVer = reader.ReadInnerXml.ToString()

                    End If
                    If reader.Name = "StartupDelayerName" Then
                        StartupDelayerName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "StartupDelayerVer" Then
                        StartupDelayerVer = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "RevoName" Then
                        RevoName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "RevoVer" Then
                        RevoVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "SimpleSystemTweakerName" Then
                        SimpleSystemTweakerName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "SimpleSystemTweakerVer" Then
                        SimpleSystemTweakerVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "SpybotName" Then
                        SpybotName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "SpybotVer" Then
                        SpybotVer = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "SuperAntiSpywareName" Then
                        SuperAntiSpywareName = reader.ReadInnerXml.ToString()

                    End If
                    If reader.Name = "SuperAntiSpywareVer" Then
                        SuperAntiSpywareVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "WinRARName" Then
                        WinRARName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "WinRARVer" Then
                        WinRARVer = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "NotepadPlusName" Then
                        NotepadPlusName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "NotepadPlusVer" Then
                        NotepadPlusVer = reader.ReadInnerXml.ToString()
                    End If


                    If reader.Name = "RealPlayerName" Then
                        RealPlayerName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "RealPlayerVer" Then
                        RealPlayerVer = reader.ReadInnerXml.ToString()
                    End If

                    ' The element names use the spelling TeamVeiwer, and the feed must match it
                    ' exactly.
                    If reader.Name = "TeamVeiwerName" Then
                        TeamVeiwerName = reader.ReadInnerXml.ToString()

                    End If
                    If reader.Name = "TeamVeiwerVer" Then
                        TeamVeiwerVer = reader.ReadInnerXml.ToString()

                    End If

                    If reader.Name = "ThunderbirdName" Then
                        ' Thunderbird's name and version are read without regard to the dropdown,
                        ' even though its download link further down is chosen by language.
                        ThunderbirdName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "ThunderbirdVer" Then
                        ThunderbirdVer = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "VirtualBoxName" Then
                        VirtualBoxName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "VirtualBoxVer" Then
                        VirtualBoxVer = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "WireSharkName" Then
                        ' All three WireShark element names use a capital S. Under the default
                        ' binary comparison, a feed using Wireshark matches none of them.
                        WireSharkName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "WireSharkVer" Then
                        WireSharkVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "WindowsRepairName" Then
                        WindowsRepairName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "WindowsRepairVer" Then
                        WindowsRepairVer = reader.ReadInnerXml.ToString()
                    End If


                    If reader.Name = "UTorrentName" Then
                        UTorrentName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "UTorrentVer" Then
                        UTorrentVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "GlaryUtilitiesName" Then
                        GlaryUtilitiesName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "GlaryUtilitiesVer" Then
                        GlaryUtilitiesVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "NoteTabLightName" Then
                        NoteTabLightName = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "NoteTabLightVer" Then
                        NoteTabLightVer = reader.ReadInnerXml.ToString()

                    End If
                    If reader.Name = "WinDirStatName" Then
                        WinDirStatName = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "WinDirStatVer" Then
                        WinDirStatVer = reader.ReadInnerXml.ToString()

                    End If
                    If reader.Name = "ZonerPhotoName" Then
                        ZonerPhotoName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "ZonerPhotoVer" Then
                        ZonerPhotoVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "CoreFTPName" Then
                        CoreFTPName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "CoreFTPVer" Then
                        CoreFTPVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "LaunchyName" Then
                        LaunchyName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "LaunchyVer" Then
                        LaunchyVer = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "PeaZipName" Then
                        PeaZipName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "PeaZipVer" Then
                        PeaZipVer = reader.ReadInnerXml.ToString()

                    End If
                    If reader.Name = "FTPRushName" Then
                        FTPRushName = reader.ReadInnerXml.ToString()

                    End If
                    If reader.Name = "FTPRushVer" Then
                        FTPRushVer = reader.ReadInnerXml.ToString()

                    End If
                    If reader.Name = "GoogleSketchUpName" Then
                        GoogleSketchUpName = reader.ReadInnerXml.ToString()

                    End If
                    If reader.Name = "GoogleSketchUpVer" Then
                        GoogleSketchUpVer = reader.ReadInnerXml.ToString()

                    End If
                    If reader.Name = "FreeDownloadManagerName" Then
                        FreeDownloadManagerName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "FreeDownloadManagerVer" Then
                        FreeDownloadManagerVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "MagicISOName" Then
                        MagicISOName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "MagicISOVer" Then
                        MagicISOVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "SMPlayerName" Then
                        SMPlayerName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "SMPlayerVer" Then
                        SMPlayerVer = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "MacriumReflectFreeName" Then
                        MacriumReflectFreeName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "MacriumReflectFreeVer" Then
                        MacriumReflectFreeVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "PureSyncName" Then
                        PureSyncName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "PureSyncVer" Then
                        PureSyncVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "avastAntivirusName" Then
                        ' The avastAntivirus element names begin with a lowercase a, and so does
                        ' the download element further down. Under the default binary comparison,
                        ' AvastAntivirusName would be skipped.
                        avastAntivirusName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "avastAntivirusVer" Then
                        avastAntivirusVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "EditPadLiteName" Then
                        EditPadLiteName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "EditPadLiteVer" Then
                        EditPadLiteVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "SCCM2007TookitName" Then
                        ' The element names spell SCCM2007Tookit. The feed must use exactly that
                        ' spelling for the name, the version and the download to be read.
                        SCCM2007TookitName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "SCCM2007TookitVer" Then
                        SCCM2007TookitVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "PdfeditName" Then
                        PdfeditName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "PdfeditVer" Then
                        PdfeditVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "PNotesName" Then
                        PNotesName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "PNotesVer" Then
                        PNotesVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "ProcessHackerName" Then
                        ProcessHackerName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "ProcessHackerVer" Then
                        ProcessHackerVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "PdfeditName" Then
                        PdfeditName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "PdfeditVer" Then
                        PdfeditVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "DavMailName" Then
                        DavMailName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "DavMailVer" Then
                        DavMailVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "WinSCPName" Then
                        WinSCPName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "WinSCPVer" Then
                        WinSCPVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "TortoiseSVNName" Then
                        TortoiseSVNName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "TortoiseSVNVer" Then
                        TortoiseSVNVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "UncheckyName" Then
                        UncheckyName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "UncheckyVer" Then
                        UncheckyVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "WiseRegistryCleanerName" Then
                        WiseRegistryCleanerName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "WiseRegistryCleanerVer" Then
                        WiseRegistryCleanerVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "WorldWideTelescopeName" Then
                        WorldWideTelescopeName = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "WorldWideTelescopeVer" Then
                        WorldWideTelescopeVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "WhoCrashedName" Then
                        WhoCrashedName = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "WhoCrashedVer" Then
                        WhoCrashedVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "CDisplayExName" Then
                        CDisplayExName = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "CDisplayExVer" Then
                        CDisplayExVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "CPUZName" Then
                        CPUZName = reader.ReadInnerXml.ToString()

                    End If

                    If reader.Name = "CPUZVer" Then
                        CPUZVer = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "DaemonName" Then
                        DaemonName = reader.ReadInnerXml.ToString()

                    End If

                    If reader.Name = "DaemonVer" Then
                        DaemonVer = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "HWMonitorName" Then
                        HWMonitorName = reader.ReadInnerXml.ToString()

                    End If

                    If reader.Name = "HWMonitorVer" Then
                        HWMonitorVer = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "InpaintName" Then
                        InpaintName = reader.ReadInnerXml.ToString()

                    End If

                    If reader.Name = "InpaintVer" Then
                        InpaintVer = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "KliteName" Then
                        KliteName = reader.ReadInnerXml.ToString()

                    End If

                    If reader.Name = "KliteVer" Then
                        KliteVer = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "NokiaOVIName" Then
                        NokiaOVIName = reader.ReadInnerXml.ToString()

                    End If

                    If reader.Name = "NokiaOVIVer" Then
                        NokiaOVIVer = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "OriginName" Then
                        OriginName = reader.ReadInnerXml.ToString()

                    End If

                    If reader.Name = "OriginVer" Then
                        OriginVer = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "PotPlayerName" Then
                        PotPlayerName = reader.ReadInnerXml.ToString()

                    End If

                    If reader.Name = "PotPlayerVer" Then
                        PotPlayerVer = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "qBittorrentName" Then
                        ' The qBittorrent element names begin with a lowercase q, here and in the
                        ' download element further down, and must match that case.
                        qBittorrentName = reader.ReadInnerXml.ToString()

                    End If

                    If reader.Name = "qBittorrentVer" Then
                        qBittorrentVer = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "SamsungKies3Name" Then
                        SamsungKies3Name = reader.ReadInnerXml.ToString()

                    End If

                    If reader.Name = "SamsungKies3Ver" Then
                        SamsungKies3Ver = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "SandboxieName" Then
                        SandboxieName = reader.ReadInnerXml.ToString()

                    End If

                    If reader.Name = "SandboxieVer" Then
                        SandboxieVer = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "SonyPCName" Then
                        SonyPCName = reader.ReadInnerXml.ToString()

                    End If

                    If reader.Name = "SonyPCVer" Then
                        SonyPCVer = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "SteamName" Then
                        SteamName = reader.ReadInnerXml.ToString()

                    End If

                    If reader.Name = "SteamVer" Then
                        ' SteamName and SteamVer sit among the name checks, while SteamDownload
                        ' sits far below among the downloads. A SteamDownload element written
                        ' straight after SteamVer is therefore still read in the same pass.
                        SteamVer = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "UPlayName" Then
                        UPlayName = reader.ReadInnerXml.ToString()

                    End If

                    If reader.Name = "UPlayVer" Then
                        UPlayVer = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "WinampName" Then
                        WinampName = reader.ReadInnerXml.ToString()

                    End If

                    If reader.Name = "WinampVer" Then
                        WinampVer = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "NokiaPCName" Then
                        NokiaPCName = reader.ReadInnerXml.ToString()

                    End If

                    If reader.Name = "NokiaPCVer" Then
                        NokiaPCVer = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "AvantBrowserName" Then
                        AvantBrowserName = reader.ReadInnerXml.ToString()

                    End If

                    If reader.Name = "AvantBrowserVer" Then
                        AvantBrowserVer = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "AVGName" Then
                        ' AVGName and AVGVer are read on every machine. Only the choice of AVG
                        ' download link depends on is64bit, further down.
                        AVGName = reader.ReadInnerXml.ToString()

                    End If

                    If reader.Name = "AVGVer" Then
                        AVGVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "SumatraPDFName" Then
                        SumatraPDFName = reader.ReadInnerXml.ToString()

                    End If

                    If reader.Name = "SumatraPDFVer" Then
                        SumatraPDFVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "TeamSpeakName" Then
                        TeamSpeakName = reader.ReadInnerXml.ToString()

                    End If

                    If reader.Name = "TeamSpeakVer" Then
                        TeamSpeakVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "Mp3tagName" Then
                        Mp3tagName = reader.ReadInnerXml.ToString()

                    End If

                    If reader.Name = "Mp3tagVer" Then
                        Mp3tagVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "JetAudioName" Then
                        JetAudioName = reader.ReadInnerXml.ToString()

                    End If

                    If reader.Name = "JetAudioVer" Then
                        JetAudioVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "GOMPlayerName" Then
                        GOMPlayerName = reader.ReadInnerXml.ToString()

                    End If

                    If reader.Name = "GOMPlayerVer" Then
                        GOMPlayerVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "eMuleName" Then
                        ' The eMule element names begin with a lowercase e, here and in the
                        ' download element, and must appear in the feed with that case.
                        eMuleName = reader.ReadInnerXml.ToString()

                    End If

                    If reader.Name = "eMuleVer" Then
                        eMuleVer = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "VuzeName" Then
                        VuzeName = reader.ReadInnerXml.ToString()

                    End If

                    If reader.Name = "VuzeVer" Then
                        VuzeVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "owncloudName" Then
                        ' The owncloud element names are all lowercase up to Name, Ver or
                        ' Download. A feed spelled OwnCloudName matches nothing.
                        owncloudName = reader.ReadInnerXml.ToString()

                    End If

                    If reader.Name = "owncloudVer" Then
                        owncloudVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "PuTTYName" Then
                        PuTTYName = reader.ReadInnerXml.ToString()

                    End If

                    If reader.Name = "PuTTYVer" Then
                        PuTTYVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "DriverBootserName" Then
                        ' The element names spell DriverBootser. The feed must carry exactly that
                        ' spelling for the name, version and download.
                        DriverBootserName = reader.ReadInnerXml.ToString()

                    End If

                    If reader.Name = "DriverBootserVer" Then
                        DriverBootserVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "TeraCopyName" Then
                        TeraCopyName = reader.ReadInnerXml.ToString()

                    End If

                    If reader.Name = "TeraCopyVer" Then
                        TeraCopyVer = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "WinUAEName" Then
                        WinUAEName = reader.ReadInnerXml.ToString()

                    End If

                    If reader.Name = "WinUAEVer" Then
                        ' These are the last name and version checks. The language-dependent and
                        ' 64-bit download checks follow in the same chain, so the back-to-back
                        ' rule also holds between a version element and any download element that
                        ' follows it.
                        WinUAEVer = reader.ReadInnerXml.ToString()
                    End If

                    ' ComboBox_Options_Language.Text is compared against each language name exactly, so at
                    ' most one of these four runs. Any other selection, Dutch and Spanish
                    ' included, leaves ReaderDownload with its earlier value. The dropdown is read
                    ' for every element, so the language must be chosen before this method runs,
                    ' and changing it later has no effect until the feed is read again.
                    If ComboBox_Options_Language.Text = "German" And reader.Name = "ReaderDownload_DE" Then
                        ' Dropdown German, feed holding both ReaderDownload_DE and ReaderDownload:
                        ' only the _DE check can pass, so ReaderDownload gets the German link. The
                        ' unsuffixed element is passed over because the English check fails. And
                        ' evaluates both sides, so the dropdown text is fetched for every element
                        ' reaching this check.
                        ReaderDownload = reader.ReadInnerXml.ToString()
                    End If
                    If ComboBox_Options_Language.Text = "French" And reader.Name = "ReaderDownload_FR" Then
                        ReaderDownload = reader.ReadInnerXml.ToString()
                    End If
                    If ComboBox_Options_Language.Text = "Japanese" And reader.Name = "ReaderDownload_JP" Then
                        ' Japanese reads the _JP element. Reader has no Dutch or Spanish element,
                        ' yet those two choices still switch Firefox, MSE, TeamVeiwer and
                        ' Thunderbird. After one read, the Reader link and the other links can
                        ' therefore belong to different languages.
                        ReaderDownload = reader.ReadInnerXml.ToString()
                    End If
                    If ComboBox_Options_Language.Text = "English" And reader.Name = "ReaderDownload" Then
                        ReaderDownload = reader.ReadInnerXml.ToString()
                    End If
                    ' The plugin, ActiveX and 64-bit Flash links each go to their own field. No
                    ' is64bit test is made here.
                    If reader.Name = "FlashPluginDownload" Then
                        FlashPluginDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "FlashAXDownload" Then
                        ' FlashAXDownload and FlashAX64BitDownload are a pair separate from the
                        ' plugin links. All four Flash fields can be filled in one read, on any
                        ' machine.
                        FlashAXDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "FlashPlugin64BitDownload" Then
                        FlashPlugin64BitDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "FlashAX64BitDownload" Then
                        FlashAX64BitDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "AirDownload" Then
                        AirDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "ShockWaveDownload" Then
                        ShockWaveDownload = reader.ReadInnerXml.ToString()
                    End If
                    ' Six language names map to six Firefox elements, with Dutch reading the _DA
                    ' element and Spanish the _es-ES one. Any other dropdown text leaves
                    ' FirefoxDownload unchanged.
                    If ComboBox_Options_Language.Text = "English" And reader.Name = "FirefoxDownload" Then
                        FirefoxDownload = reader.ReadInnerXml.ToString()
                    End If
                    If ComboBox_Options_Language.Text = "Dutch" And reader.Name = "FirefoxDownload_DA" Then
                        ' Dropdown Dutch, feed with FirefoxDownload and FirefoxDownload_DA: only
                        ' this check can pass, so FirefoxDownload ends up with the _DA link. The
                        ' unsuffixed element is passed over because the English check fails.
                        FirefoxDownload = reader.ReadInnerXml.ToString()
                    End If
                    If ComboBox_Options_Language.Text = "French" And reader.Name = "FirefoxDownload_FR" Then
                        FirefoxDownload = reader.ReadInnerXml.ToString()
                    End If
                    If ComboBox_Options_Language.Text = "German" And reader.Name = "FirefoxDownload_DE" Then
                        FirefoxDownload = reader.ReadInnerXml.ToString()
                    End If
                    If ComboBox_Options_Language.Text = "Japanese" And reader.Name = "FirefoxDownload_JP" Then
                        FirefoxDownload = reader.ReadInnerXml.ToString()
                    End If

                    If ComboBox_Options_Language.Text = "Spanish" And reader.Name = "FirefoxDownload_es-ES" Then
                        ' XML allows a hyphen inside names, so FirefoxDownload_es-ES is one name
                        ' and must match in full. A feed element spelled FirefoxDownload_ES is
                        ' skipped.
                        FirefoxDownload = reader.ReadInnerXml.ToString()
                    End If

                    ' The Java and Java 8 links for x86 and x64 are kept in four separate fields
                    ' whatever is64bit holds.
                    If reader.Name = "JavaDownload" Then
                        ' JavaDownload and JavaX64Download fill separate fields. Unlike the Chrome
                        ' pair, their order in the feed does not change the result.
                        JavaDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "JavaX64Download" Then
                        JavaX64Download = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "Java8Download" Then
                        ' The four Java download checks come in the order JavaDownload,
                        ' JavaX64Download, Java8Download, Java8X64Download. A run of these
                        ' elements written back to back in that same order is read completely in
                        ' one pass.
                        Java8Download = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "Java8X64Download" Then
                        Java8X64Download = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "QuicktimeDownload" Then
                        QuicktimeDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "iTunesDownload" Then
                        iTunesDownload = reader.ReadInnerXml.ToString()
                    End If
                    ' The 64-bit iTunes link has its own field and does not overwrite
                    ' iTunesDownload.
                    If reader.Name = "iTunes64BitDownload" Then
                        iTunes64BitDownload = reader.ReadInnerXml.ToString()
                    End If
                    ' The two Silverlight checks exclude each other, so their order in the feed
                    ' does not matter. If is64bit is neither 0 nor 1, neither runs and
                    ' SilverLightDownload keeps its earlier value.
                    If is64bit = 0 AndAlso reader.Name = "SilverLightDownload" Then
                        SilverLightDownload = reader.ReadInnerXml.ToString()
                    End If
                    If is64bit = 1 AndAlso Not Chk_Options_Install32BitWhenAvailable.Checked AndAlso reader.Name = "SilverLight64BitDownload" Then
                        ' Worked cases. With is64bit 0, SilverLightDownload is read. With is64bit
                        ' 1 and the box clear, SilverLight64BitDownload is read. With is64bit 1
                        ' and the box ticked, neither check passes, so the field keeps its earlier
                        ' value instead of taking the 32-bit link as the Chrome pair does.
                        SilverLightDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "SkypeDownload" Then
                        SkypeDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "ChromeDownload" Then
                        ' With is64bit not 1, or with the 32-bit box ticked, this is the only
                        ' check that can set ChromeDownload.
                        ChromeDownload = reader.ReadInnerXml.ToString()
                    End If
                    ' On 64-bit this check and the plain ChromeDownload check both write
                    ' ChromeDownload. Assignments happen in the order the elements appear in the
                    ' feed, not the order of these checks, so the last one in the feed wins. The
                    ' 64-bit link survives only if its element comes after the plain one. When
                    ' is64bit is not 1 the 64-bit element is ignored.
                    If is64bit = 1 AndAlso Not Chk_Options_Install32BitWhenAvailable.Checked AndAlso reader.Name = "Chrome64bitDownload" Then
                        ' Worked cases, with the plain element first in the feed. With is64bit 1
                        ' and the box clear, ChromeDownload ends with the 64-bit link. With the
                        ' box ticked, or with is64bit 0, it ends with the plain link. With the
                        ' 64-bit element first, is64bit 1 and the box clear, it still ends with
                        ' the plain link, because the later plain element overwrites it.
                        ChromeDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "CCleanerDownload" Then
                        CCleanerDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "AudacityDownload" Then
                        ' The download element keeps the usual Download ending, even though this
                        ' product's version element is AudacityVersion.
                        AudacityDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "AutoHotkeyDownload" Then
                        AutoHotkeyDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "AnyVideoDownload" Then
                        AnyVideoDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "ASCDownload" Then
                        ' ASCDownload is read as a link only; no ASC name or version element is
                        ' read in this method.
                        ASCDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "AuslogicsDiskDownload" Then
                        AuslogicsDiskDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "CDBurnerXPDownload" Then
                        CDBurnerXPDownload = reader.ReadInnerXml.ToString()
                    End If
                    ' Same rule as Chrome: on 64-bit the later of the two CDBurnerXP elements in
                    ' the feed decides CDBurnerXPDownload.
                    If is64bit = 1 AndAlso Not Chk_Options_Install32BitWhenAvailable.Checked AndAlso reader.Name = "CDBurnerXPx64Download" Then
                        CDBurnerXPDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "DefragglerDownload" Then
                        DefragglerDownload = reader.ReadInnerXml.ToString()
                    End If
                    ' The element is FeedDownload, but it fills FeedDemonDownload.
                    If reader.Name = "FeedDownload" Then
                        ' A feed element named FeedDemonDownload matches nothing here and is
                        ' skipped.
                        FeedDemonDownload = reader.ReadInnerXml.ToString()
                    End If
                    ' This element name is all lowercase, unlike the Foobar2000Name and
                    ' Foobar2000Ver elements.
                    If reader.Name = "foobar2000download" Then
                        ' The field shares the all-lowercase spelling. Because VB ignores case in
                        ' identifiers, it is the same field however it is declared.
                        foobar2000download = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "FileZillaDownload" Then
                        FileZillaDownload = reader.ReadInnerXml.ToString()
                    End If
                    ' On 64-bit, FileZillaDownload ends up holding whichever FileZilla element
                    ' appears last in the feed.
                    If is64bit = 1 AndAlso Not Chk_Options_Install32BitWhenAvailable.Checked AndAlso reader.Name = "FileZillax64Download" Then
                        FileZillaDownload = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "iCloudDownload" Then
                        IcloudDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "EvernoteDownload" Then
                        EvernoteDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "FoxitReaderDownload" Then
                        FoxitReaderDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "EarthDownload" Then
                        ' EarthDownload fills a field of that same name. No GoogleEarthDownload
                        ' element is read here.
                        EarthDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "GimpDownload" Then
                        GimpDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "GoogleDesktopDownload" Then
                        GoogleDesktopDownload = reader.ReadInnerXml.ToString()
                    End If
                    ' irfranViewDownoad and irfanViewDownload are two distinct element names
                    ' feeding two distinct fields. A feed that carries only one of them fills only
                    ' its own field.
                    If reader.Name = "irfranViewDownoad" Then
                        irfranViewDownoad = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "HotspotDownload" Then
                        HotspotDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "ImgburnDownload" Then
                        ' The element is ImgburnDownload with a lowercase b, while the name and
                        ' version elements are ImgBurnName and ImgBurnVer. The feed must match
                        ' each spelling.
                        ImgburnDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "KeePassDownload" Then
                        KeePassDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "LibreOfficeDownload" Then
                        LibreOfficeDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "MalwarebytesDownload" Then
                        MalwarebytesDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "MalwarebytesAEDownload" Then
                        MalwarebytesAEDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "MediaInfoDownload" Then
                        MediaInfoDownload = reader.ReadInnerXml.ToString()
                    End If
                    ' On 64-bit, MediaInfoDownload ends up holding whichever MediaInfo element
                    ' appears last in the feed.
                    If is64bit = 1 AndAlso Not Chk_Options_Install32BitWhenAvailable.Checked AndAlso reader.Name = "MediaInfoDownloadx64" Then
                        ' Here the x64 suffix comes after Download (MediaInfoDownloadx64), whereas
                        ' most 64-bit elements put it before, as in VLCx64Download. The feed must
                        ' use this exact order.
                        MediaInfoDownload = reader.ReadInnerXml.ToString()
                    End If

                    ' The two MLC checks exclude each other. Any is64bit value other than 0 or 1
                    ' leaves MLCDownload unchanged.
                    If is64bit = 1 AndAlso Not Chk_Options_Install32BitWhenAvailable.Checked AndAlso reader.Name = "MLCx64Download" Then
                        ' Worked cases. With is64bit 1 and the box clear, MLCx64Download is read.
                        ' With is64bit 0, MLCDownload is read. With is64bit 1 and the box ticked,
                        ' neither is read, so MLCDownload keeps its previous value. The two checks
                        ' never both pass, so feed order does not decide the result.
                        MLCDownload = reader.ReadInnerXml.ToString()
                    End If
                    If is64bit = 0 AndAlso reader.Name = "MLCDownload" Then
                        MLCDownload = reader.ReadInnerXml.ToString()
                    End If
                    ' Each supported language name picks one MSE element below. Dropdown text not
                    ' listed leaves MSEDownload unchanged.
                    If ComboBox_Options_Language.Text = "English" And reader.Name = "MSEDownload" Then
                        ' Dropdown French reads MSEDownload_FR into MSEDownload, and in the block
                        ' below MSE64BitDownload_FR into MSE64BitDownload. Both MSE fields
                        ' therefore switch language together.
                        MSEDownload = reader.ReadInnerXml.ToString()
                    End If
                    If ComboBox_Options_Language.Text = "Dutch" And reader.Name = "MSEDownload_DA" Then
                        MSEDownload = reader.ReadInnerXml.ToString()
                    End If
                    If ComboBox_Options_Language.Text = "French" And reader.Name = "MSEDownload_FR" Then
                        MSEDownload = reader.ReadInnerXml.ToString()
                    End If
                    If ComboBox_Options_Language.Text = "German" And reader.Name = "MSEDownload_DE" Then
                        MSEDownload = reader.ReadInnerXml.ToString()
                    End If
                    If ComboBox_Options_Language.Text = "Japanese" And reader.Name = "MSEDownload_JP" Then
                        MSEDownload = reader.ReadInnerXml.ToString()
                    End If

                    If ComboBox_Options_Language.Text = "Spanish" And reader.Name = "MSEDownload_es-ES" Then
                        MSEDownload = reader.ReadInnerXml.ToString()
                    End If
                    ' The 64-bit MSE link is chosen by language alone; is64bit plays no part. It
                    ' goes to its own field rather than overwriting MSEDownload.
                    If ComboBox_Options_Language.Text = "English" And reader.Name = "MSE64BitDownload" Then
                        MSE64BitDownload = reader.ReadInnerXml.ToString()
                    End If
                    If ComboBox_Options_Language.Text = "Dutch" And reader.Name = "MSE64BitDownload_DA" Then
                        MSE64BitDownload = reader.ReadInnerXml.ToString()
                    End If
                    If ComboBox_Options_Language.Text = "French" And reader.Name = "MSE64BitDownload_FR" Then
                        MSE64BitDownload = reader.ReadInnerXml.ToString()
                    End If
                    If ComboBox_Options_Language.Text = "German" And reader.Name = "MSE64BitDownload_DE" Then
                        MSE64BitDownload = reader.ReadInnerXml.ToString()
                    End If
                    If ComboBox_Options_Language.Text = "Japanese" And reader.Name = "MSE64BitDownload_JP" Then
                        MSE64BitDownload = reader.ReadInnerXml.ToString()
                    End If
                    If ComboBox_Options_Language.Text = "Spanish" And reader.Name = "MSE64BitDownload_es-ES" Then
                        MSE64BitDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "NotepadDownload" Then
                        ' The download element is NotepadDownload, while the name and version
                        ' elements are NotepadPlusName and NotepadPlusVer. The feed must use each
                        ' of these names exactly.
                        NotepadDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "OpenOfficeDownload" Then
                        OpenOfficeDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "OperaDownload" Then
                        OperaDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "PaintDownload" Then
                        PaintDownload = reader.ReadInnerXml.ToString()
                    End If
                    ' The element name starts with a lowercase p, unlike PicasaName and PicasaVer.
                    If reader.Name = "picasaDownload" Then
                        picasaDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "PidginDownload" Then
                        PidginDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "RealPlayerDownload" Then
                        RealPlayerDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "SafariDownload" Then
                        SafariDownload = reader.ReadInnerXml.ToString()
                    End If
                    ' The element name is spelled SimpleSystemTweakerDownoad; the feed must use
                    ' exactly this spelling.
                    If reader.Name = "SimpleSystemTweakerDownoad" Then
                        SimpleSystemTweakerDownoad = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "StartupDelayerDownload" Then
                        StartupDelayerDownload = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "RevoDownload" Then
                        RevoDownload = reader.ReadInnerXml.ToString()
                    End If
                    ' TeamViewer's Dutch and Japanese elements end in _NL and _JA, while the
                    ' Firefox and Thunderbird ones end in _DA and _JP. Each element name here must
                    ' match the feed exactly.
                    If ComboBox_Options_Language.Text = "English" And reader.Name = "TeamVeiwerDownload" Then
                        ' Dropdown Japanese: only TeamVeiwerDownload_JA matches here, while
                        ' Firefox, MSE and Thunderbird read their _JP elements. A feed supplying
                        ' TeamVeiwerDownload_JP is skipped.
                        TeamVeiwerDownload = reader.ReadInnerXml.ToString()
                    End If
                    If ComboBox_Options_Language.Text = "Dutch" And reader.Name = "TeamVeiwerDownload_NL" Then
                        TeamVeiwerDownload = reader.ReadInnerXml.ToString()
                    End If
                    If ComboBox_Options_Language.Text = "French" And reader.Name = "TeamVeiwerDownload_FR" Then
                        TeamVeiwerDownload = reader.ReadInnerXml.ToString()
                    End If
                    If ComboBox_Options_Language.Text = "German" And reader.Name = "TeamVeiwerDownload_DE" Then
                        TeamVeiwerDownload = reader.ReadInnerXml.ToString()
                    End If
                    If ComboBox_Options_Language.Text = "Japanese" And reader.Name = "TeamVeiwerDownload_JA" Then
                        TeamVeiwerDownload = reader.ReadInnerXml.ToString()
                    End If
                    If ComboBox_Options_Language.Text = "Spanish" And reader.Name = "TeamVeiwerDownload_es-ES" Then
                        TeamVeiwerDownload = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "SpybotDownload" Then
                        SpybotDownload = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "Mp3tagDownload" Then
                        Mp3tagDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "JetAudioDownload" Then
                        JetAudioDownload = reader.ReadInnerXml.ToString()
                    End If
                    ' Thunderbird uses the same suffixes as Firefox. Text outside the six names
                    ' leaves ThunderbirdDownload unchanged.
                    If ComboBox_Options_Language.Text = "English" And reader.Name = "ThunderbirdDownload" Then
                        ' Dropdown Spanish sets ThunderbirdDownload from
                        ' ThunderbirdDownload_es-ES. With English, the unsuffixed element is taken
                        ' and every suffixed one is passed over.
                        ThunderbirdDownload = reader.ReadInnerXml.ToString()
                    End If
                    If ComboBox_Options_Language.Text = "Dutch" And reader.Name = "ThunderbirdDownload_DA" Then
                        ThunderbirdDownload = reader.ReadInnerXml.ToString()
                    End If
                    If ComboBox_Options_Language.Text = "French" And reader.Name = "ThunderbirdDownload_FR" Then
                        ThunderbirdDownload = reader.ReadInnerXml.ToString()
                    End If
                    If ComboBox_Options_Language.Text = "German" And reader.Name = "ThunderbirdDownload_DE" Then
                        ThunderbirdDownload = reader.ReadInnerXml.ToString()
                    End If
                    If ComboBox_Options_Language.Text = "Japanese" And reader.Name = "ThunderbirdDownload_JP" Then
                        ThunderbirdDownload = reader.ReadInnerXml.ToString()
                    End If
                    If ComboBox_Options_Language.Text = "Spanish" And reader.Name = "ThunderbirdDownload_es-ES" Then
                        ThunderbirdDownload = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "SuperAntiSpywareDownload" Then
                        SuperAntiSpywareDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "VLCDownload" Then
                        VLCDownload = reader.ReadInnerXml.ToString()
                    End If
                    ' On 64-bit, VLCDownload ends up holding whichever VLC element appears last in
                    ' the feed.
                    If is64bit = 1 AndAlso Not Chk_Options_Install32BitWhenAvailable.Checked AndAlso reader.Name = "VLCx64Download" Then
                        ' Feed with VLCDownload then VLCx64Download back to back, is64bit 1, box
                        ' clear: reading the plain element leaves the reader on the x64 start tag.
                        ' This check, just below, reads it at once, so VLCDownload ends with the
                        ' x64 link.
                        VLCDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "WinRARDownload" Then
                        ' WinRARDownload is read on every machine. Its 64-bit link goes to its own
                        ' field below, so the two WinRAR elements may come in either order.
                        WinRARDownload = reader.ReadInnerXml.ToString()
                    End If


                    ' The 64-bit WinRAR link has its own field and does not overwrite
                    ' WinRARDownload.
                    If reader.Name = "WinRAR64BitDownload" Then
                        WinRAR64BitDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "YahooMSGDownload" Then
                        ' YahooMSGDownload is read with no matching name or version element in
                        ' this method.
                        YahooMSGDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "VirtualBoxDownload" Then
                        VirtualBoxDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "WireSharkDownload" Then
                        WireSharkDownload = reader.ReadInnerXml.ToString()
                    End If
                    ' On 64-bit, WireSharkDownload ends up holding whichever WireShark element
                    ' appears last in the feed.
                    If is64bit = 1 AndAlso Not Chk_Options_Install32BitWhenAvailable.Checked AndAlso reader.Name = "WireSharkx64Download" Then
                        WireSharkDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "WindowsRepairDownload" Then
                        WindowsRepairDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "SevenZipDownload" Then
                        SevenZipDownload = reader.ReadInnerXml.ToString()
                    End If
                    ' On 64-bit, SevenZipDownload ends up holding whichever 7-Zip element appears
                    ' last in the feed.
                    If is64bit = 1 AndAlso Not Chk_Options_Install32BitWhenAvailable.Checked AndAlso reader.Name = "SevenZipx64Download" Then
                        ' Feed order SevenZipx64Download then SevenZipDownload, with is64bit 1 and
                        ' the box clear: the x64 link is read first and then overwritten by the
                        ' plain one. SevenZipDownload ends with the plain link.
                        SevenZipDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "UTorrentDownload" Then
                        UTorrentDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "GlaryUtilitiesDownload" Then
                        GlaryUtilitiesDownload = reader.ReadInnerXml.ToString()
                    End If
                    ' The element ends in lowercase download; the feed must use exactly this case.
                    If reader.Name = "NoteTabLightdownload" Then
                        NoteTabLightdownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "WinDirStatDownload" Then
                        WinDirStatDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "ZonerPhotoDownload" Then
                        ZonerPhotoDownload = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "CoreFTPDownload" Then
                        CoreFTPDownload = reader.ReadInnerXml.ToString()
                    End If
                    ' The element ends in lowercase download; the feed must use exactly this case.
                    If reader.Name = "GoogleSketchUpdownload" Then
                        GoogleSketchUpdownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "FTPRushDownload" Then
                        FTPRushDownload = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "LaunchyDownload" Then
                        LaunchyDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "PeaZipDownload" Then
                        PeaZipDownload = reader.ReadInnerXml.ToString()
                    End If
                    ' On 64-bit, PeaZipDownload ends up holding whichever PeaZip element appears
                    ' last in the feed.
                    If is64bit = 1 AndAlso Not Chk_Options_Install32BitWhenAvailable.Checked AndAlso reader.Name = "PeaZipx64Download" Then
                        PeaZipDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "FreeDownloadManagerDownload" Then
                        FreeDownloadManagerDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "MagicISODownload" Then
                        MagicISODownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "SMPlayerDownload" Then
                        SMPlayerDownload = reader.ReadInnerXml.ToString()
                    End If
                    ' On 64-bit, SMPlayerDownload ends up holding whichever SMPlayer element
                    ' appears last in the feed.
                    If is64bit = 1 AndAlso Not Chk_Options_Install32BitWhenAvailable.Checked AndAlso reader.Name = "SMPlayerx64Download" Then
                        SMPlayerDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "MacriumReflectFreeDownload" Then
                        MacriumReflectFreeDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "PureSyncDownload" Then
                        PureSyncDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "avastAntivirusDownload" Then
                        avastAntivirusDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "EditPadLiteDownload" Then
                        EditPadLiteDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "SCCM2007TookitDownload" Then
                        SCCM2007TookitDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "SteamDownload" Then
                        SteamDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "PdfeditDownload" Then
                        PdfeditDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "PNotesDownload" Then
                        PNotesDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "ProcessHackerDownload" Then
                        ProcessHackerDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "DavMailDownload" Then
                        DavMailDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "WinSCPDownload" Then
                        WinSCPDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "TortoiseSVNDownload" Then
                        TortoiseSVNDownload = reader.ReadInnerXml.ToString()
                    End If
                    ' On 64-bit, TortoiseSVNDownload ends up holding whichever TortoiseSVN element
                    ' appears last in the feed.
                    If is64bit = 1 AndAlso Not Chk_Options_Install32BitWhenAvailable.Checked AndAlso reader.Name = "TortoiseSVNDownloadx64" Then
                        ' As with MediaInfo, the x64 suffix here comes after Download
                        ' (TortoiseSVNDownloadx64). A feed spelled TortoiseSVNx64Download matches
                        ' nothing.
                        TortoiseSVNDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "UncheckyDownload" Then
                        UncheckyDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "WiseRegistryCleanerDownload" Then
                        WiseRegistryCleanerDownload = reader.ReadInnerXml.ToString()
                    End If
                    ' The element name is spelled WorldWideTelescopeDownoad; the feed must use
                    ' exactly this spelling.
                    If reader.Name = "WorldWideTelescopeDownoad" Then
                        WorldWideTelescopeDownoad = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "WhoCrashedDownload" Then
                        WhoCrashedDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "CDisplayExDownload" Then
                        CDisplayExDownload = reader.ReadInnerXml.ToString()
                    End If
                    ' On 64-bit, CDisplayExDownload ends up holding whichever CDisplayEx element
                    ' appears last in the feed.
                    If is64bit = 1 AndAlso Not Chk_Options_Install32BitWhenAvailable.Checked AndAlso reader.Name = "CDisplayEx64Download" Then
                        ' This 64-bit element uses 64 with no x (CDisplayEx64Download). A feed
                        ' spelled CDisplayExx64Download is skipped.
                        CDisplayExDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "irfanViewDownload" Then
                        irfanViewDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "CPUZDownload" Then
                        CPUZDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "DaemonDownload" Then
                        DaemonDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "HWMonitorDownload" Then
                        HWMonitorDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "InpaintDownload" Then
                        InpaintDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "KliteDownload" Then
                        KliteDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "NokiaOVIDownload" Then
                        NokiaOVIDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "OriginDownload" Then
                        OriginDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "PotPlayerDownload" Then
                        PotPlayerDownload = reader.ReadInnerXml.ToString()
                    End If
                    ' On 64-bit, PotPlayerDownload ends up holding whichever PotPlayer element
                    ' appears last in the feed.
                    If is64bit = 1 AndAlso Not Chk_Options_Install32BitWhenAvailable.Checked AndAlso reader.Name = "PotPlayerx64Download" Then
                        PotPlayerDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "qBittorrentDownload" Then
                        qBittorrentDownload = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "SamsungKies3Download" Then
                        SamsungKies3Download = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "SandboxieDownload" Then
                        SandboxieDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "SonyPCDownload" Then
                        SonyPCDownload = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "UPlayDownload" Then
                        UPlayDownload = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "WinampDownload" Then
                        WinampDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "NokiaPCDownload" Then
                        NokiaPCDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "ClassicShellDownload" Then
                        ClassicShellDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "AvantBrowserDownload" Then
                        AvantBrowserDownload = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "AVGDownload" Then
                        AVGDownload = reader.ReadInnerXml.ToString()
                    End If
                    ' This test is is64bit <> 0, where most others test = 1, so any non-zero value
                    ' selects the 64-bit AVG link. The last of the two elements in the feed still
                    ' wins.
                    If is64bit <> 0 AndAlso reader.Name = "AVGx64Download" Then
                        ' Worked case: is64bit 2. The Chrome, VLC and similar 64-bit checks fail
                        ' because they need exactly 1, but this one passes, so AVGDownload can end
                        ' with the 64-bit link. The checkbox is not tested here, so ticking the
                        ' 32-bit box has no effect on AVG.
                        AVGDownload = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "TeamSpeakDownload" Then
                        TeamSpeakDownload = reader.ReadInnerXml.ToString()
                    End If
                    ' As with AVG, any non-zero is64bit selects the 64-bit TeamSpeak link, and the
                    ' later TeamSpeak element in the feed wins.
                    If is64bit <> 0 AndAlso reader.Name = "TeamSpeakx64Download" Then
                        ' As with AVG, this check does not test
                        ' Chk_Options_Install32BitWhenAvailable. The 64-bit TeamSpeak link can be
                        ' taken even when 32-bit installs are requested.
                        TeamSpeakDownload = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "SumatraPDFDownload" Then
                        SumatraPDFDownload = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "GOMPlayerDownload" Then
                        GOMPlayerDownload = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "eMuleDownload" Then
                        eMuleDownload = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "VuzeDownload" Then
                        VuzeDownload = reader.ReadInnerXml.ToString()
                    End If
                    ' Same as the AndAlso form used elsewhere: the 64-bit Vuze element is read
                    ' only when is64bit is 1, and the later element in the feed wins.
                    If is64bit = 1 Then
                        ' Chk_Options_Install32BitWhenAvailable is not tested for Vuze. With
                        ' is64bit 1 and the box ticked, a Vuzex64Download element still replaces
                        ' VuzeDownload when it comes after the plain one in the feed.
                        If reader.Name = "Vuzex64Download" Then
                            VuzeDownload = reader.ReadInnerXml.ToString()
                        End If
                    End If

                    If reader.Name = "owncloudDownload" Then
                        owncloudDownload = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "PuTTYDownload" Then
                        PuTTYDownload = reader.ReadInnerXml.ToString()
                    End If

                    If reader.Name = "DriverBootserDownload" Then
                        DriverBootserDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "TeraCopyDownload" Then
                        TeraCopyDownload = reader.ReadInnerXml.ToString()
                    End If
                    If reader.Name = "WinUAEDownload" Then
                        ' This is the last check in the chain. After a WinUAEDownload element is
                        ' read, no check follows, so an element written straight after it is
                        ' always stepped over, and the next Read moves into that element's
                        ' content.
                        WinUAEDownload = reader.ReadInnerXml.ToString()
                    End If

            End Select
        End While
    End Sub

End Class
