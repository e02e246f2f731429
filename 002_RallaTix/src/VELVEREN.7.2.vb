Imports System.Net.WebClient
Imports System.Management
Imports System.IO
Imports System.Diagnostics
Imports System.Security.Cryptography
Imports System.Windows.Forms
Imports System.ComponentModel
Imports Microsoft.Win32
Imports System.Runtime.InteropServices
Imports System.Threading
Imports Microsoft.Win32.TaskScheduler

Partial Public Class VELVEREN
    Inherits Form


    ''' <summary>
    ''' Background-worker handler that runs the whole batch. It switches the form to its progress
    ''' view, optionally waits for a restore point, and logs a header. It then walks a fixed list of
    ''' products in source order, calling InstallSub for each product whose Chk_ box is ticked and
    ''' whose matching Skip box is not. Finally it logs completion and clears the AppPanel check
    ''' boxes. Any exception not caught here ends the handler early and reaches the worker's
    ''' RunWorkerCompleted through its Error property, so the steps after it do not run.
    ''' </summary>
    Private Sub updater_DoWork(sender As Object, e As DoWorkEventArgs) Handles updater.DoWork

        ' DoWork runs on a thread-pool thread, so these control changes are marshalled to the UI
        ' thread. Invoke is synchronous, so the panel is shown and the close button is enabled
        ' before the first install step starts.
        Me.Invoke(New MethodInvoker(Sub()
                                        UpdateBtnImage.Hide()
                                        CLOSEBTN.Enabled = True
                                        AppPanel.Show()
                                        CHKBTN.Hide()
                                    End Sub))

        ' Only a silent flag of exactly 1 adds this two-second pause; 0 or any other value goes
        ' straight on. The same test later writes the "/s switch" line to the log.
        If runsilently = 1 Then
            Threading.Thread.Sleep(2000)
        End If

        ' The path is built from the SystemRoot environment variable rather than a fixed drive.
        ' With SystemRoot set to "C:\Windows" the result is "C:\Windows\system32\", and the MSI
        ' steps append "msiexec.exe" to it. If the variable is missing, & treats Nothing as an
        ' empty string, so the result is "\system32\".
        Dim system32Path As String = Environment.GetEnvironmentVariable("SystemRoot") & "\system32\"

        ' The working folder must exist before any step saves into it; the VirtualBox step writes
        ' oracle.cer here. CreateDirectory also creates any missing parent folders.
        If Not IO.Directory.Exists(path) Then IO.Directory.CreateDirectory(path)

        ' The restore point is made on a second BackgroundWorker. RunWorkerAsync throws
        ' InvalidOperationException if that worker is still busy from an earlier start, and that
        ' exception would end this handler before any install.
        If RestorePointCreate = True Then
            ' The percentage is passed as the string "98", and implicit conversion turns it into
            ' the Integer ReportProgress expects. Every log line uses 98 except the final
            ' completion line, which sends 40.
            updater.ReportProgress("98", "Creating a system restore point please wait" + Environment.NewLine)
            restorepoint.RunWorkerAsync()

            ' This loop blocks this worker until the restore-point worker's IsBusy turns False, so
            ' no installer starts while the restore point is still being created.
            Do While restorepoint.IsBusy
                'loop till done
            Loop
        End If

        Dim startuppath = Application.StartupPath
        ' The value holds " x64" or " x86" with a leading space so it can be appended straight
        ' after the OS name in the log line below.
        Dim app2installproc As String

        ' The header line carries the application version, the current text of rallatixlabel and
        ' the start time. DateTime.Now is turned into text with the current culture's date format
        ' when joined with +.
        updater.ReportProgress("98", "RALLATIX " + My.Application.Info.Version.ToString + " | " + rallatixlabel.Text + " | Started At " + DateTime.Now)


        ' Only exactly 1 counts as 64-bit for this label. Later steps test bitness in two ways.
        ' The Flash and 7Zip steps check 0 and 1 separately, so a value such as 2 installs neither
        ' build. iTunes, WinRAR and MSE test 0 and send everything else to the x64 build.
        If is64bit = 1 Then
            app2installproc = " x64"
        Else
            app2installproc = " x86"
        End If

        If runsilently = 1 Then
            updater.ReportProgress("98", "Run with /s switch")
        End If

        ' If reading the OS name throws, the exception is swallowed and the run continues without
        ' this line. On success the log reads like "Operating System: <OS name> x64".
        Try
            updater.ReportProgress("98", "Operating System: " + My.Computer.Info.OSFullName + app2installproc + Environment.NewLine)
        Catch
        End Try

        ' The calls share one shape: a leading path string (a backslashed file name, or the full
        ' msiexec path), a switch string, a log name, a download field, a Boolean, the saved file
        ' name, a second Boolean and two product-specific strings. And evaluates both check boxes;
        ' only Checked True with Skip False runs the step.
        If Chk_AdobeAir.Checked = True And SkipAdobeAIR_CHK.Checked = False Then
            ' Air, Flash ActiveX, Shockwave, the four Java steps and Silverlight pass "browsers"
            ' as the final argument rather than one process name. The Flash plugin step passes
            ' "iexplore" in that position instead.
            InstallSub("\air.exe", "-silent", "Adobe Air", AirDownload, False, "air.exe", False, "", "browsers")
        End If

        If Chk_AdobeFlashPlugin.Checked = True And SkipAdobeFlashPlugin_CHK.Checked = False Then
            ' CheckProcess is called with "firefox" before the plugin installer. It is the only
            ' step in this handler that calls CheckProcess.
            CheckProcess("firefox")
            ' Two separate If tests choose the 64-bit or 32-bit download source. Both builds are
            ' saved as flashpluginlatest.exe, so only the source and nothing else differs between
            ' them.
            If is64bit = 1 Then
                InstallSub("\flashpluginlatest.exe", "-install", "Adobe Flash Plugin", FlashPlugin64BitDownload, False, "flashpluginlatest.exe", False, "", "iexplore")
            End If
            If is64bit = 0 Then
                InstallSub("\flashpluginlatest.exe", "-install", "Adobe Flash Plugin", FlashPluginDownload, False, "flashpluginlatest.exe", False, "", "iexplore")
            End If
        End If

        ' Flash ActiveX follows the same split as the plugin, with its own download fields and
        ' flashlatest.exe as the saved name. It skips the CheckProcess call.
        If Chk_AdobeFlashPlayer.Checked = True And SkipAdobeFlashActiveX_CHK.Checked = False Then
            If is64bit = 1 Then
                InstallSub("\flashlatest.exe", "-install", "Adobe Flash AX", FlashAX64BitDownload, False, "flashlatest.exe", False, "", "browsers")
            End If
            If is64bit = 0 Then
                InstallSub("\flashlatest.exe", "-install", "Adobe Flash AX", FlashAXDownload, False, "flashlatest.exe", False, "", "browsers")
            End If
        End If

        If Chk_AdobeReader.Checked = True And SkipAdobeReader_Chk.Checked = False Then
            ' Reader's switch string is passed as a single argument. The call is among the few
            ' early ones with a non-empty eighth argument, "Adobe Reader XI", alongside AcroRd32.
            InstallSub("\latestreader.exe", "/sAll /rs /rps /norestart ALLUSERS=1 EULA_ACCEPT=YES", "Adobe Reader", ReaderDownload, False, "latestreader.exe", False, "Adobe Reader XI", "AcroRd32")
        End If

        If Chk_AdobeShockwave.Checked = True And SkipAdobeShockwave_Chk.Checked = False Then
            ' Shockwave runs through msiexec: the first argument is the full msiexec.exe path, the
            ' first Boolean is True and the saved file is shockwave.msi. WinUAE, LibreOffice,
            ' Pdfedit, Core FTP LE, SCCM 2007, TortoiseSVN and WorldWide Telescope use the same
            ' shape.
            InstallSub(system32Path & "msiexec.exe", "/qn REBOOT=ReallySuppress", "Adobe Shockwave", ShockWaveDownload, True, "shockwave.msi", False, "", "browsers")
        End If

        ' The four Java steps are independent, so any mix of Java 7 or 8 and x86 or x64 can be
        ' chosen in one run. They always run in this order, each with "/s" and its own saved file
        ' name.
        If Chk_OracleJavax86.Checked = True And SkipJRE_Chk.Checked = False Then
            InstallSub("\javalatest.exe", "/s", "Java 7 x86", JavaDownload, False, "javalatest.exe", False, "", "browsers")
        End If

        If Chk_OracleJavax64.Checked = True And SkipJREx64_Chk.Checked = False Then
            InstallSub("\javalatest64.exe", "/s", "Java 7 x64", JavaX64Download, False, "javalatest64.exe", False, "", "browsers")
        End If

        If Chk_OracleJava8x86.Checked = True And SkipJRE8x86_Chk.Checked = False Then
            InstallSub("\java8latest.exe", "/s", "Java 8 x86", Java8Download, False, "java8latest.exe", False, "", "browsers")
        End If

        If Chk_OracleJava8x64.Checked = True And SkipJRE8x64_Chk.Checked = False Then
            InstallSub("\java8latest64.exe", "/s", "Java 8 x64", Java8X64Download, False, "java8latest64.exe", False, "", "browsers")
        End If

        If Chk_MSSilverlight.Checked = True And SkipSilverlight_CHK.Checked = False Then
            InstallSub("\silverlight.exe", "/q", "Silverlight", SilverLightDownload, False, "silverlight.exe", False, "", "browsers")
        End If

        ' Avant is the first call passing True as the seventh argument. Most later calls do the
        ' same, but Chrome, Firefox, iTunes, QuickTime, CCleaner and Skype pass False.
        If Chk_Avant.Checked = True And SkipAvant_chk.Checked = False Then
            InstallSub("\avantbrowser.exe", "/S", "Avant Browser", AvantBrowserDownload, False, "avantbrowser.exe", True, "Avant Browser", "Avant")
        End If

        If Chk_GoogleChrome.Checked = True And SkipChrome_Chk.Checked = False Then
            ' ChromeUserLevel changes only the saved file name (chrome.exe or chromeinstall.exe)
            ' and the log label. Both branches pass an empty switch string and the same
            ' ChromeDownload source.
            If ChromeUserLevel = True Then
                InstallSub("\chrome.exe", "", "Google Chrome (Current User Only)", ChromeDownload, False, "chrome.exe", False, "Google Chrome", "chrome")
            Else
                InstallSub("\chromeinstall.exe", "", "Google Chrome", ChromeDownload, False, "chromeinstall.exe", False, "Google Chrome", "chrome")
            End If
        End If

        If Chk_MozillaFirefox.Checked = True And SkipFirefox_Chk.Checked = False Then
            ' Firefox here and Thunderbird later both pass "-ms" as their switch string, and both
            ' give a "Mozilla" display string.
            InstallSub("\firefox.exe", "-ms", "Firefox", FirefoxDownload, False, "firefox.exe", False, "Mozilla Firefox", "Firefox")
        End If

        If Chk_Opera.Checked = True And SkipOpera_Chk.Checked = False Then
            InstallSub("\opera.exe", "/silent /launchopera 0 /desktopshortcut 1 /quicklaunchshortcut 0 /setdefaultbrowser 0 /allusers", "Opera", OperaDownload, False, "opera.exe", True, "Opera", "opera")
        End If

        If Chk_Safari.Checked = True And SkipSafari_Chk.Checked = False Then
            ' Safari passes "/qn" while still saving and naming an .exe file, with an empty eighth
            ' argument.
            InstallSub("\safari.exe", "/qn", "Safari", SafariDownload, False, "safari.exe", True, "", "safari")
        End If

        If Chk_AnyVideoConverter.Checked = True And SkipAnyVideoConverter_chk.Checked = False Then
            InstallSub("\AnyVideoConverter.exe", "/VERYSILENT", "Any Video Converter", AnyVideoDownload, False, "AnyVideoConverter.exe", True, "Any Video Converter", "AVCFree")
        End If

        If Chk_Audacity.Checked = True And SkipAudacity_Chk.Checked = False Then
            InstallSub("\audacity.exe", "/NORESTART /SILENT /SP-", "Audacity", AudacityDownload, False, "audacity.exe", True, "Audacity", "audacity")
        End If

        If Chk_Foobar2000.Checked = True And SkipFooBar_Chk.Checked = False Then
            InstallSub("\Foobar2000.exe", "/S", "Foobar2000", foobar2000download, False, "Foobar2000.exe", True, "foobar2000", "foobar2000")
        End If

        If Chk_GOMPlayer.Checked = True And SkipGOMPlayer.Checked = False Then
            InstallSub("\GOMPlayerInstall.exe", "/S", "GOM Player", GOMPlayerDownload, False, "GOMPlayerInstall.exe", True, "GOM Player", "GOM Player")
        End If

        ' Before iTunes runs, every process named iTunesHelper, AppleMobileDeviceService or
        ' AppleMobileDeviceHelper is killed. GetProcessesByName takes names without ".exe" and
        ' returns an empty array when nothing matches, so a loop with no matches does nothing. An
        ' exception from Kill, such as access denied or a process that already exited, is not
        ' caught and ends this handler.
        If Chk_AppleiTunes.Checked = True And SkipItunes_Chk.Checked = False Then
            Dim processlist() As Process
            processlist = Process.GetProcessesByName("iTunesHelper")
            For Each p As Process In processlist
                p.Kill()
            Next
            Dim processlist2() As Process
            processlist2 = Process.GetProcessesByName("AppleMobileDeviceService")
            For Each f As Process In processlist2
                f.Kill()
            Next
            Dim processlist3() As Process
            processlist3 = Process.GetProcessesByName("AppleMobileDeviceHelper")
            For Each g As Process In processlist3
                g.Kill()
            Next
            ' Here 0 picks the 32-bit installer and any other value picks the 64-bit one. Both
            ' branches pass an empty switch string.
            If is64bit = 0 Then
                InstallSub("\iTunesLatest.exe", "", "iTunes", iTunesDownload, False, "iTunesLatest.exe", False, "iTunes", "iTunes")
            Else
                InstallSub("\iTunesLatest64.exe", "", "iTunes x64", iTunes64BitDownload, False, "iTunesLatest64.exe", False, "iTunes", "iTunes")
            End If
        End If

        If Chk_jetAudioBasic.Checked = True And SkipJetAudio.Checked = False Then
            InstallSub("\jetAudioBasic.exe", "/S", "jetAudio", JetAudioDownload, False, "jetAudioBasic.exe", True, "jetAudio", "JetAudio")
        End If


        If Chk_Klite.Checked = True And SkipKlite_Chk.Checked = False Then
            InstallSub("\klite.exe", "/verysilent", "K-Lite Mega Codec", KliteDownload, False, "klite.exe", True, "K-Lite Mega Codec", "klite")
        End If

        If Chk_MPC.Checked = True And SkipMediaPC_Chk.Checked = False Then
            InstallSub("\MPC.exe", "/verysilent", "Media Player Classic - Home Cinema", MLCDownload, False, "MPC.exe", True, "MPC-HC x64", " mpc-hc64.exe")
        End If

        If Chk_MediaInfo.Checked = True And SkipMediaInfo_Chk.Checked = False Then
            InstallSub("\MediaInfo.exe", "/S", "MediaInfo", MediaInfoDownload, False, "MediaInfo.exe", True, "MediaInfo", "MediaInfo")
        End If

        If Chk_MP3Tag.Checked = True And SkipMP3Tag_Chk.Checked = False Then
            InstallSub("\MP3TagInstall.exe", "/S", "MP3Tag", Mp3tagDownload, False, "MP3TagInstall.exe", True, "MP3Tag", "MP3Tag")
        End If

        If Chk_PotPlayer.Checked = True And SkipPotPlayer_Chk.Checked = False Then
            InstallSub("\PotPlayer.exe", "/S", "PotPlayer", PotPlayerDownload, False, "PotPlayer.exe", True, "Daum Potplayer-64 Bits", "PotPlayerMini64")
        End If

        ' QuickTime, like iTunes and CCleaner, passes False as its second Boolean while naming a
        ' process in the last argument.
        If Chk_AppleQuicktime.Checked = True And SkipQuickTime_Chk.Checked = False Then
            InstallSub("\quicktimelatest.exe", "/qn", "Quicktime", QuicktimeDownload, False, "quicktimelatest.exe", False, "QuickTime Player", "QuickTimePlayer")
        End If


        If Chk_RealPlayer.Checked = True And SkipRealPlayer_Chk.Checked = False Then
            InstallSub("\realplayer.exe", "-s", "Real Player", RealPlayerDownload, False, "realplayer.exe", True, "RealPlayer Cloud", "realplay")
        End If


        If Chk_SMPlayer.Checked = True And SkipSMPlayer_Chk.Checked = False Then
            InstallSub("\SMPlayer.exe", "/S", "SMPlayer", SMPlayerDownload, False, "SMPlayer.exe", True, "SMPlayer", "smplayer")
        End If


        If Chk_VLCPlayer.Checked = True And SkipVLCMedia_Chk.Checked = False Then
            InstallSub("\vlcplayer.exe", "/S", "VLC Player", VLCDownload, False, "vlcplayer.exe", True, "VLC media player", "vlc")
        End If

        If Chk_WinAMP.Checked = True And SkipWinAMP_Chk.Checked = False Then
            InstallSub("\WinAMP.exe", "/S", "WinAMP", WinampDownload, False, "WinAMP.exe", True, "WinAMP", "winamp")
        End If


        ' 7Zip has two guarded steps sharing SevenZipDownload. When the bitness flag is 0, the
        ' step saves 7Zip.exe and passes /S. When it is 1, the step calls msiexec on 7Zipx64.msi.
        ' AndAlso tests bitness first, so the check boxes are read only when the bitness matches.
        If is64bit = 0 AndAlso (Chk_7Zip.Checked = True And Skip7Zip_Chk.Checked = False) Then
            InstallSub("\7Zip.exe", "/S", "7Zip", SevenZipDownload, False, "7Zip.exe", True, "", "7zFM")
        End If

        If is64bit = 1 AndAlso (Chk_7Zip.Checked = True And Skip7Zip_Chk.Checked = False) Then
            InstallSub(system32Path & "msiexec.exe", "/qn REBOOT=ReallySuppress", "7Zip", SevenZipDownload, False, "7Zipx64.msi", True, "", "7zFM")
        End If

        If Chk_autohotkey.Checked = True And SkipAutoHotKey_Chk.Checked = False Then
            InstallSub("AutoHotkey.exe", "/S", "AutoHotkey", AutoHotkeyDownload, False, "AutoHotkey.exe", True, "AutoHotkey", "AutoHotkey")
        End If


        If CHk_CCleaner.Checked = True And SkipCCleaner_CHK.Checked = False Then
            ' updateapplied is set before InstallSub is called. It therefore stays 1 even if that
            ' call throws, and it only records that CCleaner was selected.
            updateapplied = 1
            InstallSub("\ccleanerlatest.exe", "/S", "CCleaner", CCleanerDownload, False, "ccleanerlatest.exe", False, "CCleaner", "CCleaner64")
        End If

        If Chk_ClassicShell.Checked = True And SkipClassicShell_Chk.Checked = False Then
            InstallSub("ClassicShell.exe", "/quiet", "Classic Shell", ClassicShellDownload, False, "ClassicShell.exe", True, "Classic Shell", "...")
        End If


        If Chk_CPUZ.Checked = True And SkipCPU_Z_Chk.Checked = False Then
            InstallSub("CPUZ.exe", "/verysilent", "CPU-Z", CPUZDownload, False, "CPUZ.exe", True, "CPUID CPU-Z", "cpuz")
        End If


        If Chk_DriverBooster.Checked = True And SkipDriverBooster_Chk.Checked = False Then
            InstallSub("DriverBoosterInstall.exe", "/verysilent", "Driver Booster", DriverBootserDownload, False, "DriverBoosterInstall.exe", True, "Driver Booster 2", "DriverBooster")
        End If

        If Chk_FreeDownloadManager.Checked = True And SkipFreeDM_Chk.Checked = False Then
            InstallSub("\FreeDownloadManager.exe", "/verysilent", "Free Download Manager", FreeDownloadManagerDownload, False, "FreeDownloadManager.exe", True, "Free Download Manager", "fdm")
        End If

        If Chk_GlaryUtilities.Checked = True And SkipGlary_Chk.Checked = False Then
            InstallSub("\Glary.exe", "/S", "Glary Utilities", GlaryUtilitiesDownload, False, "Glary.exe", True, "Glary Utilities 5", "xxxxxx")
        End If

        If Chk_HotspotShield.Checked = True And SkipHOtspotSHield_Chk.Checked = False Then
            InstallSub("\HotspotShield.exe", "/S", "Hotspot Shield", HotspotDownload, False, "HotspotShield.exe", True, "Hotspot Shield", "HSSCP")
        End If


        If Chk_HWMonitor.Checked = True And SkipHWMonitor_Chk.Checked = False Then
            InstallSub("\HWMonitor.exe", "/verysilent", "HWMonitor", HWMonitorDownload, False, "HWMonitor.exe", True, "CPUID HWMonitor", "HWMonitor")
        End If

        If Chk_Launchy.Checked = True And SkipLaunchy_Chk.Checked = False Then
            InstallSub("Launchy.exe", "/verysilent", "Launchy", LaunchyDownload, False, "Launchy.exe", True, "Launchy", "Launchy")
        End If

        If Chk_PeaZip.Checked = True And SkipPeaZip.Checked = False Then
            InstallSub("\PeaZip.exe", "/verysilent", "PeaZip", PeaZipDownload, False, "PeaZip.exe", True, "PeaZip", "PeaZip")
        End If

        If Chk_PureSync.Checked = True And SkipPureSync_Chk.Checked = False Then
            InstallSub("\PureSync.exe", "/qn REBOOT=REALLYSUPPRESS", "PureSync", PureSyncDownload, False, "PureSync.exe", True, "PureSync", "PureSync")
        End If

        If Chk_ProcessHacker.Checked = True And SkipProcessHacker_Chk.Checked = False Then
            InstallSub("\ProcessHacker.exe", "/verysilent", "Process Hacker", ProcessHackerDownload, False, "ProcessHacker.exe", True, "Process Hacker 2", "ProcessHacker")
        End If

        If Chk_Revo.Checked = True And SkipRevo_Chk.Checked = False Then
            InstallSub("\Revo.exe", "/S", "Revo Uninstaller", RevoDownload, False, "Revo.exe", True, "Revo Uninstaller", "Revouninstaller")
        End If

        If Chk_TeraCopy.Checked = True And SkipTeraCopy_Chk.Checked = False Then
            InstallSub("\TeraCopyInstall.exe", "/verysilent /norestart", "TeraCopy", TeraCopyDownload, False, "TeraCopyInstall.exe", True, "TeraCopy", "TeraCopy")
        End If

        If Chk_SimpleSystemTweaker.Checked = True And SkipSST_Chk.Checked = False Then
            InstallSub("\sst.exe", "/S", "Tweaking.com - Simple System Tweaker", SimpleSystemTweakerDownoad, False, "sst.exe", True, "Tweaking.com - Simple System Tweaker", "Simple_System_Tweaker")
        End If

        If Chk_StartupDelayer.Checked = True And SkipStartupDelayer_Chk.Checked = False Then
            InstallSub("\StartupDelayer.exe", "/S", "Startup Delayer", StartupDelayerDownload, False, "StartupDelayer.exe", True, "Startup Delayer", "Startup Delayer")
        End If

        If Chk_Unchecky.Checked = True And SkipUnchecky_chk.Checked = False Then
            InstallSub("\Unchecky.exe", "-install", "Unchecky", UncheckyDownload, False, "Unchecky.exe", True, "Unchecky", "Unchecky")
        End If

        If Chk_WhoCrashed.Checked = True And SkipWhoCrashed_Chk.Checked = False Then
            InstallSub("\WhoCrashed.exe", "/verysilent", "WhoCrashed", WhoCrashedDownload, False, "WhoCrashed.exe", True, "WhoCrashed", "WhoCrashedEx")
        End If

        If Chk_WindowsRepair.Checked = True And SkipWindowsRepair_Chk.Checked = False Then
            InstallSub("\WindowsRepair.exe", "/S", "Tweaking.com - Windows Repair (All in One)", WindowsRepairDownload, False, "WindowsRepair.exe", True, "Tweaking.com - Windows Repair (All in One)", "Repair_Windows")
        End If

        If Chk_WiseRegistryCleaner.Checked = True And SkipWiseRegistry_Chk.Checked = False Then
            InstallSub("\wiseregistry.exe", "/verysilent", "Wise Registry Cleaner", WiseRegistryCleanerDownload, False, "wiseregistry.exe", True, "Wise Registry Cleaner", "Zps")
        End If


        ' WinRAR uses the 0-versus-else bitness rule. After either build, the worker pauses two
        ' seconds before the next product.
        If Chk_Winrar.Checked = True And SkipWinRAR_Chk.Checked = False Then

            If is64bit = 0 Then
                InstallSub("\winrar32.exe", "/s", "WinRAR", WinRARDownload, False, "winrar32.exe", True, "", "Winrar")
            Else
                InstallSub("\winrar64.exe", "/s", "WinRAR x64", WinRAR64BitDownload, False, "winrar64.exe", True, "", "Winrar")
            End If
            ' The pause blocks only this worker thread; the form keeps painting and responding
            ' while it waits.
            Threading.Thread.Sleep(2000)
        End If

        If Chk_WinUAE.Checked = True And SkipWinUAE_Chk.Checked = False Then
            InstallSub(system32Path & "msiexec.exe", "/qn REBOOT=ReallySuppress", "WinUAE", WinUAEDownload, True, "WinUAEInstall.msi", True, "WinUAE", "WinUAE")
        End If

        If Chk_CDBurnerXP.Checked = True And SkipCDBurnerXP_Chk.Checked = False Then
            InstallSub("\CDBurnerXP.exe", "/verysilent", "CDBurnerXP", CDBurnerXPDownload, False, "CDBurnerXP.exe", True, "CDBurnerXP", "cdbxpp")
        End If

        If Chk_DAEMONToolsLite.Checked = True And SkipDAEMON_Chk.Checked = False Then
            InstallSub("\daemon.exe", "/S", "Daemon Tools", DaemonDownload, False, "daemon.exe", True, "DAEMON Tools Lite", "DTLite")
        End If

        If Chk_Evernote.Checked = True And SkipEvernote_Chk.Checked = False Then
            InstallSub("\Evernote.exe", "/quiet", "Evernote", EvernoteDownload, False, "Evernote.exe", True, "Evernote", "Evernote")
        End If


        If Chk_FoxitReader.Checked = True And SkipFoxit_Chk.Checked = False Then
            InstallSub("\Foxit.exe", "/verysilent", "Foxit Reader", FoxitReaderDownload, False, "Foxit.exe", True, "Foxit Reader", "FoxitReader")
        End If


        If Chk_Imgburn.Checked = True And SkipIMGBurn_Chk.Checked = False Then
            InstallSub("\imageburn.exe", "/S", "Image Burn", ImgburnDownload, False, "imageburn.exe", True, "ImgBurn", "ImgBurn")
        End If


        If Chk_MagicISOCHK.Checked = True And SkipMagicISO_Chk.Checked = False Then
            InstallSub("\MagicISO.exe", "/S", "MagicISO", MagicISODownload, False, "MagicISO.exe", True, "MagicISO", "MagicISO")
        End If

        If Chk_FeedDemon.Checked = True And SkipFeedDemon_Chk.Checked = False Then
            InstallSub("\FeedDemon.exe", "/verysilent", "FeedDemon", FeedDemonDownload, False, "FeedDemon.exe", True, "", "FeedDemon")
        End If

        If Chk_LibreOffice.Checked = True And SkipLibreOffice_Chk.Checked = False Then
            InstallSub(system32Path & "msiexec.exe", "/qn REBOOT=ReallySuppress", "LibreOffice", LibreOfficeDownload, True, "LibreOffice.msi", True, "LibreOffice 4.4", "soffice")
        End If


        If Chk_OpenOffice.Checked = True And SkipOpenOffice_Chk.Checked = False Then
            InstallSub("\OpenOffice.exe", "/S /GUILEVEL=qn", "OpenOffice.org", OpenOfficeDownload, False, "OpenOffice.exe", True, "OpenOffice 4.1.1", "soffice")
        End If

        If Chk_PDFedit.Checked = True And SkipPDFEdit_Chk.Checked = False Then
            InstallSub(system32Path & "msiexec.exe", "/qn REBOOT=ReallySuppress", "Pdfedit", PdfeditDownload, True, "Pdfedit.msi", True, "Pdfedit", "pdfedit")
        End If

        If Chk_PNotes.Checked = True And SkipPnotes_chk.Checked = False Then
            InstallSub("\PNotes.exe", "/verysilent", "PNotes", PNotesDownload, False, "PNotes.exe", True, "PNotes", "PNotes")
        End If

        If Chk_SumatraPDF.Checked = True And skipSumatraPDF_Chk.Checked = False Then
            InstallSub("\SumatraPDF.exe", "/S", "SumatraPDF", SumatraPDFDownload, False, "SumatraPDF.exe", True, "SumatraPDF", "SumatraPDF")
        End If


        If Chk_DavMail.Checked = True And SkipDavMail_Chk.Checked = False Then
            InstallSub("\DavMailInstaller.exe", "/S", "DavMail", DavMailDownload, False, "DavMailInstaller.exe", True, "DavMail", "davmail")
        End If

        If Chk_Pidgin.Checked = True And SkipPidgin_Chk.Checked = False Then
            InstallSub("\pidgin.exe", "/S", "Pidgin", PidginDownload, False, "pidgin.exe", True, "", "pidgin")
        End If


        If CHk_MSSype.Checked = True And SkipSKype_Chk.Checked = False Then
            ' Skype passes False as its second Boolean and keeps "Skype" for both trailing
            ' strings.
            InstallSub("Skype.exe", "/verysilent", "Skype", SkypeDownload, False, "Skype.exe", False, "Skype", "Skype")
            ' This ten-second pause after Skype is the longest fixed wait in the run and adds to
            ' every run that selects Skype.
            Threading.Thread.Sleep(10000)
        End If


        If Chk_TeamSpeak.Checked = True And SkipTeamSPeak_chk.Checked = False Then
            InstallSub("\TeamSpeak.exe", "/S", "TeamSpeak", TeamSpeakDownload, False, "TeamSpeak.exe", True, "TeamSpeak", "TeamSpeak 3 Client")
        End If

        If Chk_Thunderbird.Checked = True And SkipThunderBird_Chk.Checked = False Then
            InstallSub("\thunderbird.exe", "-ms", "Thunderbird", ThunderbirdDownload, False, "thunderbird.exe", True, "Mozilla Thunderbird", "thunderbird")
        End If


        If Chk_YahooMessenger.Checked = True And SkipYahooMsg_Chk.Checked = False Then
            InstallSub("\yahoomsg.exe", "/S", "Yahoo Messenger", YahooMSGDownload, False, "yahoomsg.exe", True, "Yahoo! Messenger", "YahooMessenger")
        End If

        If Chk_CoreFTP.Checked = True And SkipCoreFTP_Chk.Checked = False Then
            ' Core FTP LE adds ALLUSERS=2 to the usual msiexec switches; the other MSI steps pass
            ' only /qn and REBOOT=ReallySuppress.
            InstallSub(system32Path & "msiexec.exe", "/qn REBOOT=ReallySuppress ALLUSERS=2", "Core FTP LE", CoreFTPDownload, True, "coreftp.msi", True, "Core FTP LE", "coreftp")
        End If

        If Chk_EditPadLite.Checked = True And SkipEditPad_Chk.Checked = False Then
            InstallSub("\EditPadLite.exe", "/silent", "EditPad Lite", EditPadLiteDownload, False, "EditPadLite.exe", True, "EditPad Lite 7", "EditPadLite7")
        End If

        If Chk_FileZilla.Checked = True And SkipFileZilla_Chk.Checked = False Then
            InstallSub("\filezilla.exe", "/S", "File Zilla", FileZillaDownload, False, "filezilla.exe", True, "", "filezilla")
        End If

        If Chk_FTPRush.Checked = True And SkipFTPRush_Chk.Checked = False Then
            InstallSub("\FTPRush.exe", "/verysilent", "FTPRush", FTPRushDownload, False, "FTPRush.exe", True, "FTPRush", "ftprush")
        End If

        If Chk_NotePad.Checked = True And SkipNotepadplus_Chk.Checked = False Then
            InstallSub("\notepadinstaller.exe", "/S", "Notepad", NotepadDownload, False, "notepadinstaller.exe", True, "", "notepad++")
        End If

        If chk_NoteTabLight.Checked = True And SkipNoteTab_Chk.Checked = False Then
            InstallSub("\NoteTabLight.exe", "/verysilent", "NoteTab Light ", NoteTabLightdownload, False, "NoteTabLight.exe", True, "NoteTab Light", "NoteTab")
        End If

        If Chk_Putty.Checked = True And SkipPutty_Chk.Checked = False Then
            InstallSub("\PuTTYInstall.exe", "/verysilent", "PuTTY ", PuTTYDownload, False, "PuTTYInstall.exe", True, "PuTTY", "PuTTY")
        End If

        If CHk_SanBoxie.Checked = True And SkipSandBoxie_Chk.Checked = False Then
            InstallSub("\sandboxie.exe", "/install /S", "Sandboxie", SandboxieDownload, False, "sandboxie.exe", True, "sandboxie", "sandboxie")
        End If

        If Chk_SCCM2007Tookit.Checked = True And SkipSCCM07_Chk.Checked = False Then
            InstallSub(system32Path & "msiexec.exe", "/qn REBOOT=ReallySuppress", "SCCM 2007 Tookit", SCCM2007TookitDownload, True, "configmgr2007.msi", True, "", "PlaceHolderProc")

        End If


        If Chk_TortoiseSVN.Checked = True And SkipToroiseSVN_Chk.Checked = False Then
            InstallSub(system32Path & "msiexec.exe", "/qn REBOOT=ReallySuppress", "TortoiseSVN", TortoiseSVNDownload, True, "TortoiseSVN.msi", True, "TortoiseSVN", "TortoiseSVN")

        End If

        If chk_WinDirStat.Checked = True And SkipWinDirStat_Chk.Checked = False Then
            InstallSub("\WinDirStat.exe", "/S", "WinDirStat", WinDirStatDownload, False, "WinDirStat.exe", True, "WinDirStat", "windirstat")
        End If

        If Chk_WinSCP.Checked = True And SkipWinSCP_Chk.Checked = False Then
            InstallSub("\WinSCP.exe", "/verysilent /NORESTART", "WinSCP", WinSCPDownload, False, "WinSCP.exe", True, "WinSCP", "WinSCP")
        End If

        If Chk_Wireshark.Checked = True And SkipWireShark_Chk.Checked = False Then
            InstallSub("\Wireshark.exe", "/S", "Wireshark", WireSharkDownload, False, "Wireshark.exe", True, "", "Wireshark")
        End If


        If Chk_eMule.Checked = True And SkipeMule.Checked = False Then
            InstallSub("\eMuleInstall.exe", "/S", "eMule", eMuleDownload, False, "eMuleInstall.exe", True, "eMule", "eMule")
        End If

        If Chk_Icloud.Checked = True And SkipiCloud_Chk.Checked = False Then
            InstallSub(system32Path & "msiexec.exe", "/qn REBOOT=ReallySuppress", "iCloud", IcloudDownload, False, "iCloud.exe", True, "iCloud", "iCloud")
        End If

        If Chk_OwnCloud.Checked = True And SkipownCloud.Checked = False Then
            InstallSub("\ownCloudInstall.exe", "/S", "ownCloud", owncloudDownload, False, "ownCloudInstall.exe", True, "ownCloud", "ownCloud")
        End If


        If Chk_QBTorrent.Checked = True And SkipQTorrect_Chk.Checked = False Then
            InstallSub("\qbittorrent.exe", "/S", "qbittorrent", qBittorrentDownload, False, "qbittorrent.exe", True, "qbittorrent", "qbittorrent")
        End If


        If Chk_TeamViewer.Checked = True And SkipTeamViewer_Chk.Checked = False Then
            InstallSub("\teamviewer.exe", "/S", "Team Viewer", TeamVeiwerDownload, False, "teamviewer.exe", True, "TeamViewer 10", "teamviewer")
        End If


        If Chk_VirtualBox.Checked = True And SkipVirtualBox_Chk.Checked = False Then
            ' Before VirtualBox, oracle.cer is downloaded into the working folder and added to the
            ' TrustedPublisher store with certutil. A failure in the download or in startprocess
            ' is swallowed. The VirtualBox installer step then runs either way.
            Try
                My.Computer.Network.DownloadFile("http://updates.example/freeupdater/updates/java/oracle.cer", path + "\oracle.cer")
                ' The certutil argument string starts with a space and joins the folder path
                ' without quoting. A folder path containing spaces therefore splits into several
                ' arguments.
                startprocess(system32Path & "certutil.exe", " -addstore TrustedPublisher " + path + "\oracle.cer")
            Catch
            End Try
            InstallSub("\VirtualBox.exe", "--silent", "Oracle VM VirtualBox", VirtualBoxDownload, False, "VirtualBox.exe", True, "Oracle VM VirtualBox", "VirtualBox")
        End If

        If Chk_Vuze.Checked = True And skipvuze_chk.Checked = False Then
            InstallSub("\VuzeInstall.exe", "-q", "Vuze", VuzeDownload, False, "VuzeInstall.exe", True, "Vuze", "Vuze")
        End If

        If Chk_Utorrent.Checked = True And SkipQTorrect_Chk.Checked = False Then
            InstallSub("\uTorrent.exe", "/S", "uTorrent", UTorrentDownload, False, "uTorrent.exe", True, "µTorrent", "uTorrent")
        End If
        'Pictures Sites and editing

        If Chk_Gimp.Checked = True And SkipGIMP_Chk.Checked = False Then
            ' The image-tool group (GIMP, IrfanView, Paint.NET, Picasa and Zoner) follows, each
            ' gated by its own Skip box. Their switch strings differ per installer and are passed
            ' through unchanged.
            InstallSub("\Gimp.exe", "/verysilent /norestart", "GIMP", GimpDownload, False, "Gimp.exe", True, "GIMP 2", "gimp-2.8")
        End If

        If Chk_IrFanView.Checked = True And SkipIrFanView_chk.Checked = False Then
            InstallSub("\IrFanView.exe", "/silent /desktop=1 /allusers=0", "IrFanView", irfanViewDownload, False, "IrFanView.exe", True, "IrfanView", "i_view32")
        End If

        If Chk_Paint.Checked = True And SkipPaintNET_Chk.Checked = False Then
            InstallSub("\Paint.exe", "/auto", "Paint.Net", PaintDownload, False, "Paint.exe", True, "paint.net", "PaintDotNet")
        End If

        If Chk_Picasa.Checked = True And SkipPicasa_Chk.Checked = False Then
            InstallSub("\picasa.exe", "/S /L", "Picasa", picasaDownload, False, "picasa.exe", True, "", "Picasa3")
        End If

        If Chk_Zoner.Checked = True And Skipzoner_chk.Checked = False Then
            InstallSub("\Zoner.exe", "/verysilent", "Zoner Photo Studio", ZonerPhotoDownload, False, "Zoner.exe", True, "Zoner Photo Studio 17", "Zoner Photo Studio")
        End If

        'Antivirus

        If Chk_AVGFree.Checked = True And skipAVGFree_chk.Checked = False Then
            ' The security group starts here. Each step uses the same two-check-box gate and runs
            ' in the order shown.
            InstallSub("\AVGFree.exe", "/UILevel=silent", "AVG Free", AVGDownload, False, "AVGFree.exe", True, "AVG 2015", "AVGFree")
        End If

        If Chk_Malwarebytes.Checked = True And SkipMalwareBytes_Chk.Checked = False Then
            InstallSub("\malwarebytes.exe", "/verysilent /norestart", "Malwarebytes", MalwarebytesDownload, False, "malwarebytes.exe", True, "Malwarebytes Anti-Malware", "SampleProcessProc")
        End If


        If Chk_MalwareBytesAntiExploit.Checked = True And SkipMalwarebytesAE_Chk.Checked = False Then
            InstallSub("\malwarebytesAE.exe", "/verysilent /norestart", "Malwarebytes Anti-Exploit", MalwarebytesAEDownload, False, "malwarebytesae.exe", True, "Malwarebytes Anti-Exploit", "...")
        End If


        If Chk_MSEAntivirus.Checked = True And SkipMSE_Chk.Checked = False Then
            ' MSE uses the 0-versus-else rule: 0 takes mse.exe, and any other value takes
            ' mse64.exe with the x64 log label.
            If is64bit = 0 Then
                InstallSub("\mse.exe", "/s /runwgacheck", "Microsoft Security Essentials", MSEDownload, False, "mse.exe", True, "", "SampleProcessProc")
            Else
                InstallSub("\mse64.exe", "/s /runwgacheck", "Microsoft Security Essentials x64", MSE64BitDownload, False, "mse64.exe", True, "", "SampleProcessProc")
            End If
        End If

        'anti spyware

        If Chk_KeePass.Checked = True And SkipKeePass_Chk.Checked = False Then
            InstallSub("\keypass.exe", "/VERYSILENT", "KeePass", KeePassDownload, False, "keypass.exe", True, "", "KeePass")
        End If

        If Chk_Spybot.Checked = True And SkipSpybot_Chk.Checked = False Then
            InstallSub("\spybot.exe", "/verysilent /norestart", "Spybot Search and Destoy", SpybotDownload, False, "spybot.exe", True, "Spybot-S&D Start Center", "Spybot")
        End If

        If Chk_SUPERAntiSpyware.Checked = True And SkipSUPERAntiSpyware_Chk.Checked = False Then
            InstallSub("\SuperAntiSpyware.exe", "/silent", "SuperAntiSpyware", SuperAntiSpywareDownload, False, "SuperAntiSpyware.exe", True, "SUPERAntiSpyware Free Edition", ".......")
        End If

        If Chk_GoogleEarth.Checked = True And SkipGoogleEarth_Chk.Checked = False Then
            InstallSub("\googleearth.exe", "", "Google Earth", EarthDownload, False, "googleearth.exe", True, "Google Earth", "googleerath")
        End If

        If Chk_Orgin.Checked = True And SkipOrgin_Chk.Checked = False Then
            InstallSub("\orgin.exe", "/S", "Orgin ", OriginDownload, False, "orgin.exe", True, "Origin", "orgin")
        End If

        If Chk_Steam.Checked = True And SkipSteam_Chk.Checked = False Then
            InstallSub("\steamexe", "/S", "Steam", SteamDownload, False, "steam.exe", True, "Steam", "steam")
        End If

        If Chk_Uplay.Checked = True And SkipUplayer_Chk.Checked = False Then
            InstallSub("\UPlay.exe", "/S", "UPlay", UPlayDownload, False, "UPlay.exe", True, "UPlay", "uplay")
        End If

        If Chk_WorldWideTelescope.Checked = True And SkipWorldWideTelescope_CHK.Checked = False Then
            InstallSub(system32Path & "msiexec.exe", "/qn REBOOT=ReallySuppress", "WorldWide Telescope", WorldWideTelescopeDownoad, True, "WorldWide.msi", True, "WorldWide Telescope", "WWTExplorer")
        End If


        If Chk_NokiaOVI.Checked = True And SkipNokiaOVI_CHk.Checked = False Then
            ' The doubled quotes inside this VB literal produce the single-quoted switch
            ' /SILENT="1" in the actual string; the Nokia PC Suite step passes the same switch.
            InstallSub("\nokiaovi.exe", "/SILENT=""1""", "Nokia OVI", NokiaOVIDownload, False, "nokieovi.exe", True, "Nokia Suite", "NokiaSuite")
        End If

        If Chk_NokiaPC.Checked = True And SkipNokiaPC_Chk.Checked = False Then
            InstallSub("\nokiapc.exe", "/SILENT=""1""", "Nokia PC Suite", NokiaPCDownload, False, "nokiapc.exe", True, "Nokia PC Suite", "PCSuite")
        End If

        If Chk_SamsungKies.Checked = True And SkipSamsungKIES_CHK.Checked = False Then
            InstallSub("\samsungkies3.exe", "/S", "Samsung Kies 3", SamsungKies3Download, False, "samsungkies3.exe", True, "Samsung Kies 3", "Kies3")
        End If

        If Chk_SonyPC.Checked = True And SkipSonyPC_Chk.Checked = False Then
            ' Sony PC Companion's switch string repeats /s and is passed exactly as written.
            InstallSub("\sonypc.exe", "/s /a /s /v /qb", "Sony PC Companion", SonyPCDownload, False, "sonypc.exe", True, "Sony PC Companion 2.1", "PCCompanion")
        End If

        ' The completion line is reported with percentage 40, converted from "40", and is framed
        ' by a leading newline and two trailing ones.
        updater.ReportProgress("40", Environment.NewLine + "RALLATIX UPDATE COMPLETE " + DateTime.Now + Environment.NewLine + Environment.NewLine)
        ' Unticks every CheckBox that is a direct child of AppPanel, so those products are skipped
        ' on a later run until ticked again. Controls lists only immediate children, so boxes
        ' inside nested containers are not reached.
        For Each Contol As Control In AppPanel.Controls
            If TypeOf Contol Is CheckBox Then
                ' Assigning a Control to a CheckBox relies on implicit narrowing; the TypeOf test
                ' just above guarantees the cast cannot fail.
                Dim chk As CheckBox = Contol
                chk.Checked = False
            End If
        Next
    End Sub
End Class
