' Turns the definitions' version strings into System.Version values, saves option changes to the
' registry, checks at startup that the update server can be reached, and keeps the compliance
' labels and the update button in step with the app checkboxes. The app list is
' FlowLayoutPanel_AppsMain: every panel whose name lacks "Header" holds CheckBoxes, and each box's
' Checked state and ForeColor are the only inputs to the counts here. The TotalUpdates timer
' recounts the checked boxes on each tick and then calls ComplianceIcon, which counts them again
' by colour. CombinedOptions does nothing until the FirstOptionsCheck flag is False.
' CheckConnections ends the whole process when the server test fails.
Imports System.Net
Imports System.IO
Imports System.Security.Cryptography
Imports System.Xml
Imports Microsoft.Win32
Imports System.Runtime.InteropServices
Imports System.Drawing.Drawing2D
Imports System.ComponentModel.ComponentResourceManager
Imports Microsoft.Win32.TaskScheduler
Imports System.Runtime
Imports System.Reflection.Assembly
Imports Microsoft.Win32.TaskScheduler.TaskFolder

Partial Public Class VELVEREN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds comparable Version objects from the definition strings, so that later code can
    ''' compare versions by number rather than as text ("1.10" is newer than "1.9" as a Version but
    ''' sorts before it as a string).
    ''' </summary>
    Sub ConvertDefVersions()
        ' System.Version throws on Nothing, on a single number such as "5", on more than four
        ' parts and on non-numeric parts. Resume Next skips only the assignment that failed, so
        ' that field keeps its earlier value and the conversions after it still run.
        On Error Resume Next
        'App Definitions Vers
        AirVerConverted = New System.Version(AirVer)
        ' Each field is paired with its source variable by position, and several names differ in
        ' spelling between the pair. A new app therefore needs both its string variable and its
        ' Converted field added here.
        FileZilaVerConvered = New System.Version(FileZillaVer)
        GlaryUtilitiesVerCoverted = New System.Version(GlaryUtilitiesVer)
        PidginVerConverted = New System.Version(PidginVer)
        TeamVeiwerVerConverted = New System.Version(TeamVeiwerVer)
        KliteVerConverted = New System.Version(KliteVer)
        Java8VerConverted = New System.Version(Java8Ver)
        FirefoxVerConverted = New System.Version(FirefoxVer)
        FirefoxESRVerConverted = New System.Version(FirefoxESRVer)
        ThunderbirdVerConvered = New System.Version(ThunderbirdVer)
        ChromeVerConverted = New System.Version(ChromeVer)
        SkypeVerConverted = New System.Version(SkypeVer)
        PureSyncVerConverted = New System.Version(PureSyncVer)
        WiseCare365VerConverted = New System.Version(WiseCare365Ver)
        WiseProgramUninstallerVerConverted = New System.Version(WiseProgramUninstallerVer)
        CamStudioVerConverted = New System.Version(CamStudioVer)
        WaterfoxVerConverted = New System.Version(WaterfoxVer)
        ViberVerConverted = New System.Version(ViberVer)
        PaleMoonVerConverted = New System.Version(PaleMoonVer)
        WiseFolderHiderVerConverted = New System.Version(WiseFolderHiderVer)
        ProcessLassoVerConverted = New System.Version(ProcessLassoVer)
        AcrobatReaderDCVerConverted = New System.Version(AcrobatReaderDCVer)
        CalibreVerConverted = New System.Version(CalibreVer)
        ThreeSixtyTotalSecurityVerConverted = New System.Version(ThreeSixtyTotalSecurityVer)
        GoogleDriveVerConverted = New System.Version(GoogleDriveVer)
        ZonerPhotoVerConverted = New System.Version(ZonerPhotoVer)
        AIMP3VerConverted = New System.Version(AIMP3Ver)
        EightGadgetVerConverted = New System.Version(EightGadgetVer)
        FreeStudioVerConverted = New System.Version(FreeStudioVer)
        NvidiaPhysxVerConverted = New System.Version(NvidiaPhysxVer)
        SevenZipVerConverted = New System.Version(SevenZipVer)
        PaintVerConverted = New System.Version(PaintVer)
        Foobar2000VerConverted = New System.Version(Foobar2000Ver)
        qBittorrentVerConverted = New System.Version(qBittorrentVer)
        GOMPlayerVerConverted = New System.Version(GOMPlayerVer)
        WindowsRepairVerConverted = New System.Version(WindowsRepairVer)
        SFXMakerVerConverted = New System.Version(SFXMakerVer)
        DiscordVerConverted = New System.Version(DiscordVer)
        AutoRunOrganizerVerConverted = New System.Version(AutoRunOrganizerVer)
        RegOrganizerVerConverted = New System.Version(RegOrganizerVer)
        RegistryLifeVerConverted = New System.Version(RegistryLifeVer)
        SoftOrganizerVerConverted = New System.Version(SoftOrganizerVer)
        HashTabVerConverted = New System.Version(HashTabVer)
        PicPickVerConverted = New System.Version(PicPickVer)
        StereoscopicPlayerVerConverted = New System.Version(StereoscopicPlayerVer)
        SyncBackFreeVerConverted = New System.Version(SyncBackFreeVer)
        MediaMonkeyVerConverted = New System.Version(MediaMonkeyVer)
        AvastAntivirusVerConverted = New System.Version(AvastAntivirusVer)
        DiskCheckupVerConverted = New System.Version(DiskCheckupVer)
        FrhedVerConverted = New System.Version(FrhedVer)
        HWiNFO32VerConverted = New System.Version(HWiNFO32Ver)
        HWiNFO64VerConverted = New System.Version(HWiNFO64Ver)
        WhatsAppVerConverted = New System.Version(WhatsAppVer)
        AVGVerConverted = New System.Version(AVGVer)
        MP3tagVerConverted = New System.Version(Mp3tagVer)
        AudacityVerConverted = New System.Version(AudacityVer)
        OperaVerConverted = New System.Version(OperaVer)
        iTunesVerConverted = New System.Version(iTunesVer)
        MPCVerConverted = New System.Version(MPCVer)
        JetAudioVerConverted = New System.Version(JetAudioVer)
        MediaInfoVerConverted = New System.Version(MediaInfoVer)
        PotPlayerVerConverted = New System.Version(PotPlayerVer)
        SMPlayerVerConverted = New System.Version(SMPlayerVer)
        VLCVerConverted = New System.Version(VLCVer)
        WinampVerConverted = New System.Version(WinampVer)
        GoogleEarthVerConverted = New System.Version(GoogleEarthVer)
        WorldWideTelescopeVerConverted = New System.Version(WorldWideTelescopeVer)
        GIMPVerConverted = New System.Version(GimpVer)
        irfanViewVerConverted = New System.Version(IrfanViewVer)
        LibreOfficeVerConverted = New System.Version(LibreOfficeVer)
        SuperAntiSpywareVerConverted = New System.Version(SuperAntiSpywareVer)
        KeepassVerConverted = New System.Version(KeePassVer)
        SpybotVerConverted = New System.Version(SpybotVer)
        MalwarebytesVerConverted = New System.Version(MalwarebytesVer)
        eMuleVerConverted = New System.Version(eMuleVer)
        IcloudVerConverted = New System.Version(IcloudVer)
        ownCloudVerConverted = New System.Version(owncloudVer)
        VirtualBoxVerConverted = New System.Version(VirtualBoxVer)
        CoreFTPVerConverted = New System.Version(CoreFTPVer)
        EditPadLiteVerConverted = New System.Version(EditPadLiteVer)
        NotepadPlusVerConverted = New System.Version(NotepadPlusVer)
        NoteTabLightVerConverted = New System.Version(NoteTabLightVer)
        PuTTYVerConverted = New System.Version(PuTTYVer)
        SandboxieVerConverted = New System.Version(SandboxiePlusVer)
        TortoiseSVNVerConverted = New System.Version(TortoiseSVNVer)
        WinSCPVerConverted = New System.Version(WinSCPVer)
        WireSharkVerConverted = New System.Version(WireSharkVer)
        DavMailVerConverted = New System.Version(DavMailVer)
        TeamSpeakVerConverted = New System.Version(TeamSpeakVer)
        CDBurnerXPVerConverted = New System.Version(CDBurnerXPVer)
        EvernoteVerConverted = New System.Version(EvernoteVer)
        FoxitReaderVerConverted = New System.Version(FoxitReaderVer)
        ImgBurnVerConverted = New System.Version(ImgBurnVer)
        OpenOfficeVerConverted = New System.Version(OpenOfficeVer)
        PdfeditVerconverted = New System.Version(PdfeditVer)
        PNotesVerConverted = New System.Version(PNotesVer)
        SumatraPDFVerConverted = New System.Version(SumatraPDFVer)
        WinUAEVerConverted = New System.Version(WinUAEVer)
        WinRARVerConverted = New System.Version(WinRARVer)
        UncheckyVerConverted = New System.Version(UncheckyVer)
        SimpleSystemTweakerVerConverted = New System.Version(SimpleSystemTweakerVer)
        RevoVerConverted = New System.Version(RevoVer)
        ProcessHackerVerConverted = New System.Version(ProcessHackerVer)
        HotspotVerConverted = New System.Version(HotspotVer)
        DriverBoosterVerConverted = New System.Version(DriverBootserVer)
        ClassicShellVerConverted = New System.Version(ClassicShellVer)
        CCleanerVerConverted = New System.Version(CCleanerVer)
        SonyPCVerConverted = New System.Version(SonyPCVer)
        SubtitleEditVerConverted = New System.Version(SubtitleEditVer)
        DropboxVerConverted = New System.Version(DropboxVer)
        WinMergeVerConverted = New System.Version(WinMergeVer)
        GreenshotVerConverted = New System.Version(GreenshotVer)
        CodeblocksVerConverted = New System.Version(CodeblocksVer)
        TelegramVerConverted = New System.Version(TelegramVer)
        CopyHandlerVerConverted = New System.Version(CopyHandlerVer)
        FreemakeVideoConverterVerConverted = New System.Version(FreemakeVideoConverterVer)
        PDFSamBasicVerConverted = New System.Version(PDFSamBasicVer)
        CMakeVerConverted = New System.Version(CMakeVer)
        GitVerConverted = New System.Version(GitVer)
        MultiCommanderVerConverted = New System.Version(MultiCommanderVer)
        AdvancedSystemCareVerConverted = New System.Version(AdvancedSystemCareVer)
        CrystalDiskInfoVerConverted = New System.Version(CrystalDiskInfoVer)
        CrystalDiskMarkVerConverted = New System.Version(CrystalDiskMarkVer)
        FastStoneImageViewerVerConverted = New System.Version(FastStoneImageViewerVer)
        GlassWireVerConverted = New System.Version(GlassWireVer)
        LogitechSetPointVerConverted = New System.Version(LogitechSetPointVer)
        MusicBeeVerConverted = New System.Version(MusicBeeVer)
        PDFViewerVerConverted = New System.Version(PDFViewerVer)
        UnlockerVerConverted = New System.Version(UnlockerVer)
        AmazonMusicVerConverted = New System.Version(AmazonMusicVer)
        BracketsVerConverted = New System.Version(BracketsVer)
        ExactAudioCopyVerConverted = New System.Version(ExactAudioCopyVer)
        FiddlerVerConverted = New System.Version(FiddlerVer)
        GOGGalaxyVerConverted = New System.Version(GOGGalaxyVer)
        mRemoteNGVerConverted = New System.Version(mRemoteNGVer)
        PDFXChangeEditorVerConverted = New System.Version(PDFXChangeEditorVer)
        PrivacyEraserVerConverted = New System.Version(PrivacyEraserVer)
        RStudioVerConverted = New System.Version(RStudioVer)
        UltraDefragVerConverted = New System.Version(UltraDefragVer)
        XnViewVerConverted = New System.Version(XnViewVer)
        XnViewMPVerConverted = New System.Version(XnViewMPVer)
        HandBrakeVerConverted = New System.Version(HandBrakeVer)
        AdvancedIPScannerVerConverted = New System.Version(AdvancedIPScannerVer)
        AngryIPScannerVerConverted = New System.Version(AngryIPScannerVer)
        NVDAScreenReaderVerConverted = New System.Version(NVDAScreenReaderVer)
        OpenVPNVerConverted = New System.Version(OpenVPNVer)
        PrivaZerVerConverted = New System.Version(PrivaZerVer)
        TreeSizeFreeVerConverted = New System.Version(TreeSizeFreeVer)
        HostsManVerConverted = New System.Version(HostsManVer)
        LibreCADVerConverted = New System.Version(LibreCADVer)
        eMClientVerConverted = New System.Version(eMClientVer)
        Gpg4winVerConverted = New System.Version(Gpg4winVer)
        MumbleVerConverted = New System.Version(MumbleVer)
        WPSOfficeVerConverted = New System.Version(WPSOfficeVer)
        XMediaRecodeVerConverted = New System.Version(XMediaRecodeVer)
        BlenderVerConverted = New System.Version(BlenderVer)
        BOINCVerConverted = New System.Version(BOINCVer)
        EraserVerConverted = New System.Version(EraserVer)
        ResilioSyncVerConverted = New System.Version(ResilioSyncVer)
        UltraSearchVerConverted = New System.Version(UltraSearchVer)
        InkscapeVerConverted = New System.Version(InkscapeVer)
        WiseDiskCleanerVerConverted = New System.Version(WiseDiskCleanerVer)
        DoNotSpy10VerConverted = New System.Version(DoNotSpy10Ver)
        SUMoVerConverted = New System.Version(SUMoVer)
        DriverEasyVerConverted = New System.Version(DriverEasyVer)
        MSIAfterburnerVerConverted = New System.Version(MSIAfterburnerVer)
        MaxthonVerConverted = New System.Version(MaxthonVer)
        BandizipVerConverted = New System.Version(BandizipVer)
        VMwareHCVerConverted = New System.Version(VMwareHCVer)
        NextcloudVerConverted = New System.Version(NextcloudVer)
        ProtonVPNVerConverted = New System.Version(ProtonVPNVer)
        BraveVerConverted = New System.Version(BraveVer)
        RogueKillerVerConverted = New System.Version(RogueKillerVer)
        MyPhoneExplorerVerConverted = New System.Version(MyPhoneExplorerVer)
        OpenShotVerConverted = New System.Version(OpenShotVer)
        EtcherVerConverted = New System.Version(EtcherVer)
        LMMSVerConverted = New System.Version(LMMSVer)
        MKVToolNixVerConverted = New System.Version(MKVToolNixVer)
        HWmonitorVerConverted = New System.Version(HWMonitorVer)
        CPUZVerConverted = New System.Version(CPUZVer)
        IObitUninstallerVerConverted = New System.Version(IObitUninstallerVer)
        IObitMalwareFighterVerConverted = New System.Version(IObitMalwareFighterVer)
        SmartDefragVerConverted = New System.Version(SmartDefragVer)
        VivaldiVerConverted = New System.Version(VivaldiVer)
        EverythingVerConverted = New System.Version(EverythingVer)
        VisualStudioCodeVerConverted = New System.Version(VisualStudioCodeVer)
        AtomVerConverted = New System.Version(AtomVer)
        AdvancedUninstallerPROVerConverted = New System.Version(AdvancedUninstallerPROVer)
        AnyDeskVerConverted = New System.Version(AnyDeskVer)
        AuslogicsDiskDefragVerConverted = New System.Version(AuslogicsDiskDefragVer)
        BitdefenderARVerConverted = New System.Version(BitdefenderARVer)
        BleachBitVerConverted = New System.Version(BleachBitVer)
        FreeplaneVerConverted = New System.Version(FreeplaneVer)
        GitHubDesktopVerConverted = New System.Version(GitHubDesktopVer)
        ImageGlassVerConverted = New System.Version(ImageGlassVer)
        MusicBrainzPicardVerConverted = New System.Version(MusicBrainzPicardVer)
        OBSStudioVerConverted = New System.Version(OBSStudioVer)
        SABnzbdVerConverted = New System.Version(SABnzbdVer)
        ShareXVerConverted = New System.Version(ShareXVer)
        SpeedCrunchVerConverted = New System.Version(SpeedCrunchVer)
        VNCServerVerConverted = New System.Version(VNCServerVer)
        VNCViewerVerConverted = New System.Version(VNCViewerVer)
        WinaeroTweakerVerConverted = New System.Version(WinaeroTweakerVer)
        WindscribeVerConverted = New System.Version(WindscribeVer)
        ZoteroVerConverted = New System.Version(ZoteroVer)
        Redist2022x86VerConverted = New System.Version(Redist2017x86Ver)
        Redist2022x64VerConverted = New System.Version(Redist2017x64Ver)
        TeraCopyVerConverted = New System.Version(TeraCopyVer)
    End Sub

    ''' <summary>
    ''' Fires on every language selection change and every change of an option box that Options()
    ''' saves, but does nothing while FirstOptionsCheck is True.
    ''' </summary>
    Private Sub CombinedOptions(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox_Options_Language.SelectedIndexChanged, _
        Chk_Options_DeleteDesktopShortcuts.CheckedChanged, _
        Chk_Options_DisableSilentInstallOfApps.CheckedChanged, _
        Chk_Options_AutoCloseAppsBeforeUpdate.CheckedChanged, _
        Chk_Options_EnableRallaTixBetas.CheckedChanged, _
        Chk_Options_DisableRallaTixSelfUpdater.CheckedChanged, _
        Chk_Options_MinimizeToTrayWhenMinimized.CheckedChanged, _
        Chk_Options_MinimizeWhenPerformingUpdates.CheckedChanged, _
        Chk_Options_CreateRestorePoint.CheckedChanged, _
        Chk_Options_DisableLogFile.CheckedChanged, _
        Chk_Options_DontDeleteAppInstallers.CheckedChanged, _
        Chk_Options_MinimizeToTrayWhenClosed.CheckedChanged, _
        Chk_Options_EnableVerboseLogging.CheckedChanged, _
        Chk_Options_DownloadOnlyMode.CheckedChanged, _
        Chk_Options_Install32BitWhenAvailable.CheckedChanged, _
        Chk_Options_AutoStartUpdateOnOpen.CheckedChanged, _
        Chk_Options_DisableAutoCollapsingOfGroups.CheckedChanged, _
        Chk_Options_DisableAutoUpdatingAllApps.CheckedChanged, _
        Chk_Options_AppendComputerNameToLog.CheckedChanged, _
        Chk_Options_CreateDesktopShortcut.CheckedChanged, _
        Chk_Options_LogSaveFolder.CheckedChanged
        ' Skipping the whole body while the flag is set stops the registry writes and the language
        ' check from firing once for each control as its value is set.
        If FirstOptionsCheck = False Then
            AutoOptionalSW = False
            Dim oRegistryKey As Microsoft.Win32.RegistryKey
            ' This key is under HKLM and is opened for writing. OpenSubKey returns Nothing when
            ' the key does not exist, and that case is handled just below.
            oRegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\RallaTix\Options", True)
            If oRegistryKey Is Nothing Then
                oRegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE", True)
                ' The key returned by CreateSubKey is thrown away and oRegistryKey still points at
                ' SOFTWARE, which is why the Options key is opened again on the next step.
                oRegistryKey.CreateSubKey("RallaTix\Options")
            End If
            ' From this point oRegistryKey is the writable Options key, whether it already existed
            ' or was just created.
            oRegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\RallaTix\Options", True)
            ' The stored Language value is compared with the text now in the combo box. Any
            ' difference, including the first time a language is picked, flags a language change
            ' before Options() runs.
            If (oRegistryKey.GetValue("Language") = ComboBox_Options_Language.Text) = False Then
                ' Options() clears LanguageChange once the definitions are read again.
                LanguageChange = True
            End If
            ' Options() comes before DisableSkippedAppsCheckbox so that the second call sees the
            ' newly saved settings.
            Options()
            DisableSkippedAppsCheckbox()
        End If
    End Sub

    ''' <summary>
    ''' Runs before any download. A local definitions.xml next to the executable lets the user enter
    ''' flags for a test run, and then a request to the update server either confirms the connection
    ''' or ends the application.
    ''' </summary>
    Sub CheckConnections()
        If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\definitions.xml") Then
            Dim result As String
            ' InputBox gives back an empty string when cancelled, so the ToUpper and Contains
            ' calls below still work and simply set no flags.
            result = InputBox(Translate("Msg_LocalDefinitionFileDetected"), Translate("Msg_EnterPassword"))
            result = result.ToUpper
            ' Flags are matched as substrings of the upper-cased input, so "nodl debug" turns on
            ' both modes and the match ignores case.
            If result.Contains("NODL") = True Then
                NoDLMode = True
            End If
            If result.Contains("DEBUG") = True Then
                DebugMode = True
                ' Debug mode returns before the network test, so no connection check, log line or
                ' exit happens. NODL on its own still goes on to the test.
                Exit Sub
            End If
        End If
        Try
            Log("Checking connection to updates.example")
            ' A GET for a small text file serves as the reachability probe. The body is never
            ' read; only the fact that a response arrived matters.
            Dim req As HttpWebRequest = CType(WebRequest.Create("https://updates.example/freeupdater/connectiontest.txt"), HttpWebRequest)
            req.UserAgent = ("RallaTix/Get Update FileSize")
            Dim resp As HttpWebResponse = CType(req.GetResponse, HttpWebResponse)
            ' GetResponse throws a WebException for error statuses such as 404 or 500, so in
            ' practice this branch logs success and failures reach the Catch blocks.
            If resp.StatusCode = HttpStatusCode.OK Then
                Log("Verified connection to updates.example. Status Code: " & resp.StatusCode)
            End If
            ' Closing the response frees the connection even though nothing was read from it.
            resp.Close()
        Catch ex As Net.WebException
            ' With runsilently set to 1 there is no user to show a dialog to, so the failure is
            ' sent through updater.ReportProgress with percentage 12 and logged. End then stops
            ' the process straight away.
            If runsilently = 1 Then
                updater.ReportProgress(12, Translate("Msg_UnableToConnectToVELVEREN"))
                Log("Unable to connection to updates.example. Please verify you have internet connection And try to browse to https://updates.example. Error: " & ex.Status)
                End
            End If
            ' In interactive mode the error is logged, then shown in a critical message box, and
            ' the application ends when the box is closed. No retry is possible from here.
            Log("Unable to connect to updates.example. Please verify you have internet connection And try to browse to https://updates.example. Error: " & ex.Message)
            MsgBox(Translate("Msg_UnableToConnectToVELVEREN") & " " & ex.Message, MsgBoxStyle.Critical, "Connection Error")
            End
        Catch ex As Exception
            ' Covers failures other than WebException, such as a bad URI or a cast error. It
            ' handles them exactly like the network case but logs ex.Message, where the silent
            ' WebException path logs ex.Status.
            If runsilently = 1 Then
                updater.ReportProgress(12, Translate("Msg_UnableToConnectToVELVEREN"))
                Log("Unable to connection to updates.example. Please verify you have internet connection And try to browse to https://updates.example. Error: " & ex.Message)
                End
            End If
            Log("Unable to connect to updates.example. Please verify you have internet connection And try to browse to https://updates.example. Error: " & ex.Message)
            MsgBox(Translate("Msg_UnableToConnectToVELVEREN") & " " & ex.Message, MsgBoxStyle.Critical, "Connection Error")
            End
        End Try
    End Sub

    ''' <summary>
    ''' Counts the app checkboxes three ways (selected, up to date, outdated) and writes the results
    ''' to the compliance icon, the compliance label and the "x/y up to date" text.
    ''' </summary>
    Sub ComplianceIcon()
        ' updatesneeded is a shared field, not a local. It is reset here so that repeated calls do
        ' not pile up counts from earlier runs.
        updatesneeded = 0
        Dim updatedsoftware As Integer = 0
        Dim missingsoftware As Integer = 0

        ' Only CheckBoxes that are direct children of non-header panels are counted. Header panels
        ' are skipped by a case-sensitive match on "Header" in the control name, and checkboxes
        ' nested deeper are not seen.
        For Each ctrl As Control In Me.FlowLayoutPanel_AppsMain.Controls
            If TypeOf ctrl Is Panel Then
                If ctrl.Name.Contains("Header") = False Then
                    For Each cbx As Control In ctrl.Controls
                        If TypeOf cbx Is CheckBox Then
                            Dim checkboxname As CheckBox = DirectCast(cbx, CheckBox)
                            If checkboxname.Checked Then
                                updatesneeded = updatesneeded + 1
                            Else
                                'do nothing 
                            End If
                        End If
                    Next
                End If
            End If
        Next

        ' Second pass: a box counts as up to date only when its ForeColor equals UpdatedColor
        ' exactly. Whether it is checked does not matter.
        For Each ctrl As Control In Me.FlowLayoutPanel_AppsMain.Controls
            If TypeOf ctrl Is Panel Then
                If ctrl.Name.Contains("Header") = False Then
                    For Each cbx As Control In ctrl.Controls
                        If TypeOf cbx Is CheckBox Then
                            Dim checkboxname As CheckBox = DirectCast(cbx, CheckBox)
                            If checkboxname.ForeColor = UpdatedColor Then
                                updatedsoftware = updatedsoftware + 1
                            Else
                                'do nothing 
                            End If
                        End If
                    Next
                End If
            End If
        Next

        ' Third pass counts boxes drawn in OutdatedColor. A box in any other colour lands in
        ' neither this count nor the one above.
        For Each ctrl As Control In Me.FlowLayoutPanel_AppsMain.Controls
            If TypeOf ctrl Is Panel Then
                If ctrl.Name.Contains("Header") = False Then
                    For Each cbx As Control In ctrl.Controls
                        If TypeOf cbx Is CheckBox Then
                            Dim checkboxname As CheckBox = DirectCast(cbx, CheckBox)
                            If checkboxname.ForeColor = OutdatedColor Then
                                missingsoftware = missingsoftware + 1
                            Else
                                'do nothing 
                            End If
                        End If
                    Next
                End If
            End If
        Next

        ' Singular and plural text are chosen from the checked count. For example, 1 checked box
        ' gives "1 " plus Msg_AppToInstall, 4 give "4 " plus Msg_AppsToInstall, and 0 shows the
        ' Good icon with Msg_NoAppsToInstall.
        If updatesneeded >= 1 Then
            UpdatesNeededIcon.Image = My.Resources.Fail
            If updatesneeded > 1 Then
                Label_Compliance.Text = updatesneeded & " " & Translate("Msg_AppsToInstall")
            Else
                Label_Compliance.Text = updatesneeded & " " & Translate("Msg_AppToInstall")
            End If
        Else
            UpdatesNeededIcon.Image = My.Resources.Good
            Label_Compliance.Text = Translate("Msg_NoAppsToInstall")
        End If

        ' The denominator counts only the boxes drawn in one of the two colours. For example, 3
        ' UpdatedColor boxes and 2 OutdatedColor boxes give "3/5", whatever the number of other
        ' boxes.
        UpdatesInstalledText.Text = updatedsoftware & "/" & (missingsoftware + updatedsoftware) & " " & Translate("Msg_AppsUpToDate")

    End Sub

    ''' <summary>
    ''' Runs on each tick of the TotalUpdates timer. It recounts the checked boxes, sets
    ''' AppsToInstall, enables or disables the perform button and sets its text, and refreshes the
    ''' compliance display.
    ''' </summary>
    Private Sub TotalUpdates_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles TotalUpdates.Tick
        ' count is a local set to 1000 at the start of each tick, so the comparison further down
        ' is against 1000, not against the previous tick's total.
        Dim count As Integer = 1000
        Dim selectedupdates As Integer = 0
        ' AppsToInstall is a shared field and always ends the tick equal to selectedupdates,
        ' because both are incremented together for every checked box.
        AppsToInstall = 0

        For Each ctrl As Control In Me.FlowLayoutPanel_AppsMain.Controls
            If TypeOf ctrl Is Panel Then
                If ctrl.Name.Contains("Header") = False Then
                    For Each cbx As Control In ctrl.Controls
                        If TypeOf cbx Is CheckBox Then
                            Dim checkboxname As CheckBox = DirectCast(cbx, CheckBox)
                            If checkboxname.Checked Then
                                selectedupdates = selectedupdates + 1
                                AppsToInstall = AppsToInstall + 1
                            Else
                                'do nothing 
                            End If
                        End If
                    Next
                End If
            End If
        Next

        ' With nothing selected, the button is disabled and its text shows NoSoftwareSelected. The
        ' hand cursors are switched off here and back on in the Else branch, to match whether the
        ' icons can be acted on.
        If selectedupdates = 0 Then
            BtnPerformUpdates.Enabled = False
            BtnPerformUpdates.Text = Translate("NoSoftwareSelected")
            UpdateBtnImage.Image = My.Resources.Good
            UpdateBtnImage.Cursor = Cursors.Default
            Label_Compliance.Cursor = Cursors.Default
            UpdatesNeededIcon.Cursor = Cursors.Default
        Else
            UpdateBtnImage.Image = My.Resources.ListAppsToInstallNew
            UpdateBtnImage.Cursor = Cursors.Hand
            Label_Compliance.Cursor = Cursors.Hand
            UpdatesNeededIcon.Cursor = Cursors.Hand
            BtnPerformUpdates.Enabled = True
        End If

        ' The button caption for one or more selections is built as Btn_Perform, the number, then
        ' the singular or plural word. For example, 3 selected gives Btn_Perform & " 3 " &
        ' Btn_Updates.
        If selectedupdates = 1 Then
            BtnPerformUpdates.Text = Translate("Btn_Perform") & " " & selectedupdates & " " & Translate("Btn_Update")
        End If

        If selectedupdates > 1 Then
            BtnPerformUpdates.Text = Translate("Btn_Perform") & " " & selectedupdates & " " & Translate("Btn_Updates")
        End If

        ' Because count is 1000 here, ComplianceIcon runs on every tick unless exactly 1000 boxes
        ' are checked, so the compliance labels stay as current as the timer interval allows.
        If count = selectedupdates Then
        Else
            ComplianceIcon()
        End If

        count = selectedupdates

    End Sub

End Class
