Imports System
Imports System.Runtime.CompilerServices
Imports System.Diagnostics
Imports System.IO
Imports System.Threading
Imports System.ComponentModel
Imports System.Threading.Thread
Imports System.Security.Cryptography
Imports Microsoft.Win32.TaskScheduler
Imports System.ServiceProcess
Imports System.Collections.ObjectModel


Partial Public Class VELVEREN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on the updater BackgroundWorker's thread, so every control access goes through Invoke.
    ''' The run goes in this order: set the UI for a run, stop early when silent with nothing to do,
    ''' make sure the download folder exists, optionally wait for a restore point, then add each
    ''' checked installer to _installationInfoCollection. After that it sorts the collection, runs
    ''' it with PerformInstallations, hands each checked portable tool to PortableAppSub, reports
    ''' completion and unchecks the app boxes. An exception that escapes this method is caught by
    ''' BackgroundWorker and passed to RunWorkerCompleted through e.Error; it does not reach the UI
    ''' thread.
    ''' </summary>
    Private Sub updater_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles updater.DoWork
        ' Invoke blocks this worker until the UI thread has run the lambda, so the buttons and the
        ' apps panel are in their run state before any later step. WinForms controls may only be
        ' touched from the thread that created them, and DoWork never runs on that thread.
        Invoke(New MethodInvoker(Sub()
                                     UpdateBtnImage.Hide()
                                     CLOSEBTN.Enabled = True
                                     FlowLayoutPanel_AppsMain.Show()
                                     CHKBTN.Hide()
                                 End Sub))

        ' Both conditions are needed for the early exit: silent mode (runsilently = 1) and an
        ' updatesneeded count of zero. An interactive run with nothing to update still goes
        ' through the rest of the method and reaches the completion report.
        If runsilently = 1 AndAlso updatesneeded = 0 Then
            Log("No application updates or installations needed. RallaTix will now close.")
            ' Sleep is Thread.Sleep, imported through System.Threading.Thread. It blocks this
            ' worker thread, not the UI, so the message stays visible for 5000 ms before the form
            ' closes.
            Sleep(5000)
            ' Close must run on the UI thread, hence the Invoke. The Return then lets DoWork end
            ' without adding or installing anything, and the BackgroundWorker goes on to its
            ' completion event.
            Invoke(New MethodInvoker(Sub() Close()))
            Return
        End If

        ' The trailing backslash lets a file name be appended directly. With SystemRoot set to
        ' C:\Windows this gives C:\Windows\system32\, and the certificate step below becomes
        ' C:\Windows\system32\certutil.exe. If the variable is unset, GetEnvironmentVariable
        ' returns Nothing, and VB's & treats Nothing as an empty string, so the result is just
        ' \system32\.
        Dim WinDir As String = System.Environment.GetEnvironmentVariable("SystemRoot") & "\system32\"

        'begin running of installers                

        If Not System.IO.Directory.Exists(DownloadPath) Then System.IO.Directory.CreateDirectory(DownloadPath)

        Dim StartupFolder As String = Application.StartupPath

        ' Writes a header line: the assembly version, the text of LblRallaTixVersion and the
        ' current time, with a trailing newline. ReportProgress throws InvalidOperationException
        ' unless the updater worker has WorkerReportsProgress enabled, so that setting must be on
        ' for every report in this method.
        updater.ReportProgress(98, String.Format("RallaTix {0} | {1} | {2}{3}", My.Application.Info.Version, LblRallaTixVersion.Text, DateTime.Now, vbNewLine))

        ' Uses And, not AndAlso, so both sides are evaluated, which makes no difference with plain
        ' variables. A restore point is requested only when the option is on and AppsToInstall is
        ' at least 1; with zero selected apps none is made.
        If RestorePointCreate = True And AppsToInstall >= 1 Then
            ' The percentage argument only reaches the ProgressChanged handler. The values in this
            ' method (98, 55, 98, 40) do not rise in order, so any handler that uses them as a
            ' progress bar value would move backwards.
            updater.ReportProgress(55, String.Format("{0}{1}", Translate("CreatingRestorePoint"), vbNewLine))
            ' Reset before the worker starts, so a True left over from an earlier run cannot end
            ' the wait loop below at once.
            RestorePointComplete = False
            ' RunWorkerAsync throws InvalidOperationException if restorepoint is already busy.
            ' Once it returns, IsBusy is already True, so the loop below cannot end early because
            ' the worker has not started yet.
            restorepoint.RunWorkerAsync()
            ' Checks once per second and stops when the restore-point worker has finished or has
            ' set RestorePointComplete, whichever comes first. There is no time limit: if neither
            ' ever happens, this thread stays here and no installer runs.
            Do Until restorepoint.IsBusy = False Or RestorePointComplete = True
                Sleep(1000)
            Loop
        End If

        ' The value carries its own leading space so it can be appended to the OS name, which
        ' gives log text like "<OS name> x64". Is64bit decides the value; nothing else about the
        ' processor is read.
        Dim osinfox As String
        If (LocalMachineInfo.Is64bit) Then
            osinfox = " x64"
        Else
            osinfox = " x86"
        End If
        Dim commandparams As ReadOnlyCollection(Of String) = My.Application.CommandLineArgs
        ' Only in silent mode, reports the command-line arguments between two translated phrases.
        ' Command() returns everything after the program path, and ToUpper makes it upper case, so
        ' an argument written as /silent shows as /SILENT.
        If runsilently = 1 Then updater.ReportProgress(98, String.Format("{0} {1} {2}", Translate("RunWith"), Command().ToUpper(), Translate("Switch")))

        ' Any exception from reading OSFullName or from Log is swallowed by the empty Catch. A
        ' failure here only loses this one log line, and the run continues to the enrollments.
        Try
            Log("OS: " & My.Computer.Info.OSFullName & osinfox & vbNewLine)
        Catch

        End Try

        'this executes functions in the functions section based on what boxes are selected     
        Log(updatesneeded.ToString & " App(s) to install or update...")

        ' Clear the collection of installation information.
        _installationInfoCollection.Clear()

        ' Collect information about which applications to install.
        If (Chk_AdobeAir.Checked) Then
            ' Each checked box adds one entry to _installationInfoCollection; nothing is
            ' downloaded or run at this point. The arguments always come in this order: the
            ' checkbox Name, the installer's switch string, the checkbox Text, the download URL
            ' variable, the local file name, and two more strings that vary per app. The file name
            ' is built from the box's Text, so renaming or translating a caption also renames the
            ' saved installer. The order of these blocks does not set the install order, because
            ' the collection is sorted before PerformInstallations runs.
            EnrollAppForInstallation(Chk_AdobeAir.Name,
                                     "-silent",
                                     Chk_AdobeAir.Text,
                                     AirDownload,
                                     Chk_AdobeAir.Text & ".exe",
                                     "NoShortcut",
                                     "browsers")
        End If

        ' The x86 and x64 boxes are independent. If both are checked, two entries are added with
        ' the same switch string and the same last two strings, but with different download
        ' variables and with file names taken from each box's own Text.
        If (Chk_Java8x86.Checked) Then
            EnrollAppForInstallation(Chk_Java8x86.Name,
                                     "/s REMOVEOUTOFDATEJRES=1",
                                     Chk_Java8x86.Text,
                                     Java8Download,
                                     Chk_Java8x86.Text & ".exe",
                                     "NoShortcut",
                                     "browsers")
        End If

        ' Mirrors the x86 block; only the checkbox and Java8X64Download differ. The switch string
        ' and the trailing "NoShortcut" and "browsers" are identical in both, and the Chk_AdobeAir
        ' entry uses the same trailing pair.
        If (Chk_Java8x64.Checked) Then
            EnrollAppForInstallation(Chk_Java8x64.Name,
                                     "/s REMOVEOUTOFDATEJRES=1",
                                     Chk_Java8x64.Text,
                                     Java8X64Download,
                                     Chk_Java8x64.Text & ".exe",
                                     "NoShortcut",
                                     "browsers")
        End If
        ' Passes an empty switch string, so nothing from this call gives the installer any
        ' command-line options. Chk_iTunes, Chk_WhatsApp, Chk_Atom and Chk_GitHubDesktop do the
        ' same.
        If Chk_Brave.Checked Then
            EnrollAppForInstallation(Chk_Brave.Name,
                                     "",
                                     Chk_Brave.Text,
                                     BraveDownload,
                                     Chk_Brave.Text & ".exe",
                                     "Brave",
                                     "brave")
        End If        

        ' ChromeIsx86 decides which of the two inner calls runs: 1 selects the first and 0 the
        ' second. Any other value adds nothing, even though the box is checked.
        If (Chk_GoogleChrome.Checked) Then
            If ChromeIsx86 = 1 Then
                EnrollAppForInstallation(Chk_GoogleChrome.Name,
                                         "/silent /install",
                                         Chk_GoogleChrome.Text,
                                         ChromeDownload,
                                         Chk_GoogleChrome.Text & ".exe",
                                         "Google Chrome",
                                         "blankprocessdontcheck")
            End If
            If ChromeIsx86 = 0 Then
                EnrollAppForInstallation(Chk_GoogleChrome.Name,
                                         "/silent /install",
                                         Chk_GoogleChrome.Text,
                                         ChromeDownload,
                                         Chk_GoogleChrome.Text & ".exe",
                                         "Google Chrome",
                                          "blankprocessdontcheck")
            End If
        End If

        ' Uses the double-dash form "--silent". Each installer family has its own switch syntax,
        ' which is why the switch strings are written out for each app and not shared.
        If (Chk_Maxthon.Checked) Then
            EnrollAppForInstallation(Chk_Maxthon.Name,
                                     "--silent",
                                      Chk_Maxthon.Text,
                                      MaxthonDownload,
                                      Chk_Maxthon.Text & ".exe",
                                      "Maxthon",
                                      "Maxthon")
        End If

        ' "-ms" is this installer family's silent switch. The same string appears in the
        ' Chk_MozillaFirefoxESR and Chk_Thunderbird entries.
        If (Chk_MozillaFirefox.Checked) Then
            EnrollAppForInstallation(Chk_MozillaFirefox.Name,
                                     "-ms",
                                     Chk_MozillaFirefox.Text,
                                     FirefoxDownload,
                                     Chk_MozillaFirefox.Text & ".exe",
                                     "Firefox",
                                     "Firefox")
        End If

        ' Both trailing strings are "Firefox", the same as in the entry above. If both boxes are
        ' checked, the collection holds two entries that differ only in Name, Text and download
        ' variable.
        If (Chk_MozillaFirefoxESR.Checked) Then
            EnrollAppForInstallation(Chk_MozillaFirefoxESR.Name,
                                     "-ms",
                                     Chk_MozillaFirefoxESR.Text,
                                     FirefoxESRDownload,
                                     Chk_MozillaFirefoxESR.Text & ".exe",
                                     "Firefox",
                                     "Firefox")
        End If

        ' One string sets several installer options at once: silent mode, language, not launching
        ' afterwards, desktop and start-menu shortcuts, not becoming the default browser, and an
        ' all-users install. The user has no say in these.
        If (Chk_Opera.Checked) Then
            EnrollAppForInstallation(Chk_Opera.Name,
                                     "/runimmediately /silent /language=en-us /launchopera=0 /desktopshortcut=1 /setdefaultbrowser=0 /startmenushortcut=1 /allusers",
                                     Chk_Opera.Text,
                                     OperaDownload,
                                     Chk_Opera.Text & ".exe",
                                     "Opera",
                                     "opera")
        End If

        ' "/S" is the NSIS silent switch, and NSIS reads it case-sensitively. Entries that pass
        ' "/s" in lower case rely on their own installer's rules instead.
        If (Chk_PaleMoon.Checked) Then
            EnrollAppForInstallation(Chk_PaleMoon.Name,
                                     "/S",
                                     Chk_PaleMoon.Text,
                                     PaleMoonDownload,
                                     Chk_PaleMoon.Text & ".exe",
                                     "Pale Moon",
                                     "PaleMoon")
        End If

        ' Three switches are passed as written: silent install, no launch of the program
        ' afterwards, and a system-level install.
        If (Chk_Vivaldi.Checked) Then
            EnrollAppForInstallation(Chk_Vivaldi.Name,
                                     "--vivaldi-silent --do-not-launch-chrome --system-level",
                                      Chk_Vivaldi.Text,
                                      VivaldiDownload,
                                      Chk_Vivaldi.Text & ".exe",
                                      "Vivaldi",
                                      "Vivaldi")
        End If

        ' A single download variable is used here. Unlike the Chk_iTunes block, no bitness test
        ' picks between two files.
        If (Chk_Waterfox.Checked) Then
            EnrollAppForInstallation(Chk_Waterfox.Name,
                                    "/S",
                                     Chk_Waterfox.Text,
                                     Waterfox64bitDownload,
                                     Chk_Waterfox.Text & ".exe",
                                     "Waterfox",
                                     "Waterfox")
        End If

        ' "/Auto" and "/SILENT" are passed together in the order written.
        If (Chk_AIMP.Checked) Then
            EnrollAppForInstallation(Chk_AIMP.Name,
                                     "/Auto /SILENT",
                                     Chk_AIMP.Text,
                                     AIMP3Download,
                                     Chk_AIMP.Text & ".exe",
                                     "AIMP",
                                     "AIMP")
        End If

        ' "--unattendedmodeui none" is an option with a value, and it relies on the space between
        ' the two tokens. The last two strings ("AmazonMusic", "Amazon Music") show that they need
        ' not match each other or the box's Text.
        If (Chk_AmazonMusic.Checked) Then
            EnrollAppForInstallation(Chk_AmazonMusic.Name,
                                     "--unattendedmodeui none",
                                     Chk_AmazonMusic.Text,
                                     AmazonMusicDownload,
                                     Chk_AmazonMusic.Text & ".exe",
                                     "AmazonMusic",
                                     "Amazon Music")
        End If

        ' This uses the Inno Setup switch set. /VERYSILENT hides the wizard and the progress
        ' window, /SP- skips the opening prompt, /NORESTART stops a reboot, and
        ' /NOCLOSEAPPLICATIONS with /NORESTARTAPPLICATIONS keep the installer from closing and
        ' restarting running programs.
        If (Chk_Audacity.Checked) Then
            EnrollAppForInstallation(Chk_Audacity.Name,
                                    "/VERYSILENT /SP- /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART",
                                     Chk_Audacity.Text,
                                     AudacityDownload,
                                     Chk_Audacity.Text & ".exe",
                                     "Audacity",
                                     "audacity")
        End If

        ' The variable foobar2000download is in lower case. VB identifiers are case-insensitive,
        ' so it binds to the member whatever case it was declared in.
        If (Chk_Foobar2000.Checked) Then
            EnrollAppForInstallation(Chk_Foobar2000.Name,
                                     "/S",
                                     Chk_Foobar2000.Text,
                                     foobar2000download,
                                     Chk_Foobar2000.Text & ".exe",
                                     "foobar2000",
                                     "foobar2000")
        End If

        ' Another NSIS-style "/S" entry. Its last string, "GOM", is shorter than both the Text and
        ' the sixth string.
        If (Chk_GOMPlayer.Checked) Then
            EnrollAppForInstallation(Chk_GOMPlayer.Name,
                                     "/S",
                                     Chk_GOMPlayer.Text,
                                     GOMPlayerDownload,
                                     Chk_GOMPlayer.Text & ".exe",
                                     "GOM Player",
                                     "GOM")
        End If

        ' These helper processes are killed right away, while entries are still being collected,
        ' so they are gone before any installer runs. GetProcessesByName takes names without
        ' ".exe" and returns an empty array when none are running, so the loop then does nothing.
        ' Kill can throw, for example when access is denied, and nothing here catches it; such an
        ' exception ends DoWork.
        If (Chk_iTunes.Checked) Then
            For Each proc As Process In Process.GetProcessesByName("iTunesHelper")
                proc.Kill()
            Next
            ' Same as the loop above, for the second helper. Every running instance with that name
            ' is ended, not just the first.
            For Each proc As Process In Process.GetProcessesByName("AppleMobileDeviceService")
                proc.Kill()
            Next
            ' The third helper, ended the same way. All three loops run before the bitness test
            ' below.
            For Each proc As Process In Process.GetProcessesByName("AppleMobileDeviceHelper")
                proc.Kill()
            Next
            ' Bitness picks both the download variable and the file name suffix. A 64-bit machine
            ' gets iTunes64BitDownload saved as "<Text>_x64.exe"; any other machine gets
            ' iTunesDownload saved as "<Text>_x86.exe".
            If Not LocalMachineInfo.Is64bit Then
                EnrollAppForInstallation(Chk_iTunes.Name,
                    "",
                    Chk_iTunes.Text,
                    iTunesDownload,
                    Chk_iTunes.Text & "_x86.exe",
                    "iTunes",
                    "iTunes")
            Else
                EnrollAppForInstallation(Chk_iTunes.Name,
                    "",
                    Chk_iTunes.Text,
                    iTunes64BitDownload,
                    Chk_iTunes.Text & "_x64.exe",
                    "iTunes",
                    "iTunes")
            End If
        End If

        ' An NSIS-style silent entry. The Text, the sixth string and the last string are written
        ' with different capitalisation.
        If (Chk_jetAudioBasic.Checked) Then
            EnrollAppForInstallation(Chk_jetAudioBasic.Name,
                                     "/S",
                                     Chk_jetAudioBasic.Text,
                                     JetAudioDownload,
                                     Chk_jetAudioBasic.Text & ".exe",
                                     "jetAudio",
                                     "JetAudio")
        End If

        ' The Inno Setup set plus /SUPPRESSMSGBOXES, which makes the installer answer message
        ' boxes with their default choice. Its last string, "mpc-hc64", differs from the "mpc-hc"
        ' used by the Chk_MPC entry.
        If (Chk_Klite.Checked) Then
            EnrollAppForInstallation(Chk_Klite.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                     Chk_Klite.Text,
                                     KliteDownload,
                                     Chk_Klite.Text & ".exe",
                                     "K-Lite Mega Codec",
                                     "mpc-hc64")
        End If

        ' Inno Setup switches without /SP- or /SUPPRESSMSGBOXES. "NoShortcut" is passed as the
        ' sixth string.
        If (Chk_MediaMonkey.Checked) Then
            EnrollAppForInstallation(Chk_MediaMonkey.Name,
                                    "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART",
                                     Chk_MediaMonkey.Text,
                                     MediaMonkeyDownload,
                                     Chk_MediaMonkey.Text & ".exe",
                                     "NoShortcut",
                                     "MediaMonkey")
        End If

        ' The file name puts MPCVer between Text and ".exe". If Text is "MPC" and MPCVer is "2.0",
        ' the saved file is "MPC2.0.exe", so a change to MPCVer changes the file name too.
        If (Chk_MPC.Checked) Then
            EnrollAppForInstallation(Chk_MPC.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                     Chk_MPC.Text,
                                     MLCDownload,
                                     Chk_MPC.Text & MPCVer & ".exe",
                                     "MPC",
                                     "mpc-hc")
        End If

        ' An NSIS "/S" entry whose last two strings are the same as each other.
        If (Chk_MediaInfo.Checked) Then
            EnrollAppForInstallation(Chk_MediaInfo.Name,
                                     "/S",
                                     Chk_MediaInfo.Text,
                                     MediaInfoDownload,
                                     Chk_MediaInfo.Text & ".exe",
                                     "MediaInfo",
                                     "MediaInfo")
        End If

        ' The Text drives the file name, while "MP3Tag" and "Mp3tag" are passed as separate
        ' strings in different cases.
        If (Chk_MP3Tag.Checked) Then
            EnrollAppForInstallation(Chk_MP3Tag.Name,
                                     "/S",
                                      Chk_MP3Tag.Text,
                                      Mp3tagDownload,
                                      Chk_MP3Tag.Text & ".exe",
                                      "Mp3tag",
                                      "MP3Tag")
        End If

        ' A "/S" entry with "NoShortcut" as the sixth string.
        If (Chk_MusicBee.Checked) Then
            EnrollAppForInstallation(Chk_MusicBee.Name,
                                     "/S",
                                     Chk_MusicBee.Text,
                                     MusicBeeDownload,
                                     Chk_MusicBee.Text & ".exe",
                                     "NoShortcut",
                                     "MusicBee")
        End If

        ' The last string, "PotPlayerMini", is not the Text; these trailing strings are written
        ' independently of the caption.
        If (Chk_PotPlayer.Checked) Then
            EnrollAppForInstallation(Chk_PotPlayer.Name,
                                     "/S",
                                     Chk_PotPlayer.Text,
                                     PotPlayerDownload,
                                     Chk_PotPlayer.Text & ".exe",
                                     "PotPlayer",
                                     "PotPlayerMini")
        End If

        ' A plain "/S" install with matching sixth and seventh strings apart from their case.
        If (Chk_SMPlayer.Checked) Then
            EnrollAppForInstallation(Chk_SMPlayer.Name,
                                     "/S",
                                     Chk_SMPlayer.Text,
                                     SMPlayerDownload,
                                     Chk_SMPlayer.Text & ".exe",
                                     "SMPlayer",
                                     "smplayer")
        End If

        ' A "/S" entry; its last string, "StereoPlayer", has no space, while the sixth string
        ' does.
        If (Chk_StereoscopicPlayer.Checked) Then
            EnrollAppForInstallation(Chk_StereoscopicPlayer.Name,
                                     "/S",
                                     Chk_StereoscopicPlayer.Text,
                                     StereoscopicPlayerDownload,
                                     Chk_StereoscopicPlayer.Text & ".exe",
                                     "Stereoscopic Player",
                                     "StereoPlayer")
        End If

        ' A "/S" entry; "vlc" is passed in lower case as the last string.
        If (Chk_VLCPlayer.Checked) Then
            EnrollAppForInstallation(Chk_VLCPlayer.Name,
                                     "/S",
                                     Chk_VLCPlayer.Text,
                                     VLCDownload,
                                     Chk_VLCPlayer.Text & ".exe",
                                     "VLC media player",
                                     "vlc")
        End If

        ' Same pattern as the entry above.
        If (Chk_WinAMP.Checked) Then
            EnrollAppForInstallation(Chk_WinAMP.Name,
                                     "/S",
                                     Chk_WinAMP.Text,
                                     WinampDownload,
                                     Chk_WinAMP.Text & ".exe",
                                     "Winamp",
                                     "winamp")
        End If

        ' The installer type is decided from the URL text, without regard to case because of
        ' ToUpper. A URL containing ".msi" gets Windows Installer options and a ".msi" file name;
        ' one containing ".exe" gets "/S". Contains matches anywhere, query string included, so a
        ' URL with both adds two entries and one with neither adds none. SevenZipDownload is read
        ' before the checkbox test, so a Nothing value throws NullReferenceException even when the
        ' box is unchecked.
        If SevenZipDownload.ToUpper().Contains(".MSI") AndAlso Chk_7Zip.Checked Then
            EnrollAppForInstallation(Chk_7Zip.Name,
                                     "/qn REBOOT=REALLYSUPPRESS MSIRMSHUTDOWN=2",
                                     Chk_7Zip.Text,
                                     SevenZipDownload,
                                     Chk_7Zip.Text & ".msi",
                                     "NoShortcut",
                                     "7zFM")
        End If

        ' The ".exe" counterpart of the block above. Both branches add entries under the same
        ' checkbox Name, Text and trailing strings.
        If SevenZipDownload.ToUpper().Contains(".EXE") AndAlso Chk_7Zip.Checked Then
            EnrollAppForInstallation(Chk_7Zip.Name,
                                     "/S",
                                     Chk_7Zip.Text,
                                     SevenZipDownload,
                                     Chk_7Zip.Text & ".exe",
                                     "NoShortcut",
                                     "7zFM")
        End If

        ' An NSIS-style "/S" entry.
        If (Chk_Bandizip.Checked) Then
            EnrollAppForInstallation(Chk_Bandizip.Name,
                                     "/S",
                                     Chk_Bandizip.Text,
                                     BandizipDownload,
                                     Chk_Bandizip.Text & ".exe",
                                     "Bandizip",
                                     "Bandizip")
        End If

        ' The Inno Setup set, with /SUPPRESSMSGBOXES given twice; the installer receives the
        ' string exactly as written.
        If (Chk_PeaZip.Checked) Then
            EnrollAppForInstallation(Chk_PeaZip.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES /SUPPRESSMSGBOXES",
                                     Chk_PeaZip.Text,
                                     PeaZipDownload,
                                     Chk_PeaZip.Text & ".exe",
                                     "PeaZip",
                                     "PeaZip")
        End If

        ' Uses a lower-case "/s" and "NoShortcut" as the sixth string.
        If (Chk_Winrar.Checked) Then
            EnrollAppForInstallation(Chk_Winrar.Name,
                                     "/s",
                                     Chk_Winrar.Text,
                                     WinRARDownload,
                                     Chk_Winrar.Text & ".exe",
                                     "NoShortcut",
                                     "Winrar")
        End If

        ' "/qn" asks Windows Installer for no user interface, and REBOOT=ReallySuppress stops it
        ' from restarting the machine. This fits the ".msi" file name used here.
        If (Chk_8GadgetPack.Checked) Then
            EnrollAppForInstallation(Chk_8GadgetPack.Name,
                                     "/qn REBOOT=ReallySuppress",
                                     Chk_8GadgetPack.Text,
                                     EightGadgetDownload,
                                     Chk_8GadgetPack.Text & ".msi",
                                     "8GadgetPack",
                                     "8GadgetPack")
        End If

        ' Inno Setup switches without /SP- or /SUPPRESSMSGBOXES, so the opening prompt is not
        ' explicitly skipped and message boxes are not suppressed by switch.
        If (Chk_AdvancedIPScanner.Checked) Then
            EnrollAppForInstallation(Chk_AdvancedIPScanner.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART",
                                     Chk_AdvancedIPScanner.Text,
                                     AdvancedIPScannerDownload,
                                     Chk_AdvancedIPScanner.Text & ".exe",
                                     "Advanced IP Scanner",
                                     "advanced_ip_scanner")
        End If

        ' A "/S" entry whose sixth string contains spaces and whose last string does not.
        If (Chk_AngryIPScanner.Checked) Then
            EnrollAppForInstallation(Chk_AngryIPScanner.Name,
                                     "/S",
                                     Chk_AngryIPScanner.Text,
                                     AngryIPScannerDownload,
                                     Chk_AngryIPScanner.Text & ".exe",
                                     "Angry IP Scanner",
                                     "AngryIPScanner")
        End If

        ' The Inno Setup set with a repeated /SUPPRESSMSGBOXES, the same string as the Chk_PeaZip
        ' entry.
        If (Chk_AdvancedSystemCare.Checked) Then
            EnrollAppForInstallation(Chk_AdvancedSystemCare.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES /SUPPRESSMSGBOXES",
                                     Chk_AdvancedSystemCare.Text,
                                     AdvancedSystemCareDownload,
                                     Chk_AdvancedSystemCare.Text & ".exe",
                                     "Advanced SystemCare",
                                     "ASC")
        End If

        ' The Inno Setup switches in a different order (/SP- before /NORESTART). Their order
        ' within the string does not matter to Inno Setup.
        If (Chk_AdvancedUninstallerPRO.Checked) Then
            EnrollAppForInstallation(Chk_AdvancedUninstallerPRO.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /SP- /NORESTART",
                                     Chk_AdvancedUninstallerPRO.Text,
                                     AdvancedUninstallerPRODownload,
                                     Chk_AdvancedUninstallerPRO.Text & ".exe",
                                     "Advanced Uninstaller PRO 12",
                                    "uninstaller")
        End If

        ' Four Inno Setup switches: very silent, and no closing, restarting of applications or
        ' rebooting.
        If (Chk_AuslogicsDiskDefrag.Checked) Then
            EnrollAppForInstallation(Chk_AuslogicsDiskDefrag.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART",
                                     Chk_AuslogicsDiskDefrag.Text,
                                     AuslogicsDiskDefragDownload,
                                     Chk_AuslogicsDiskDefrag.Text & ".exe",
                                     "Auslogics Disk Defrag",
                                     "DiskDefrag")
        End If

        ' A "/S" entry; its last string, "hh", is much shorter than the Text.
        If (Chk_autohotkey.Checked) Then
            EnrollAppForInstallation(Chk_autohotkey.Name,
                                     "/S",
                                     Chk_autohotkey.Text,
                                     AutoHotkeyDownload,
                                     Chk_autohotkey.Text & ".exe",
                                     "AutoHotkey",
                                     "hh")
        End If

        ' The full Inno Setup set with /SUPPRESSMSGBOXES.
        If (Chk_AutoRunOrganizer.Checked) Then
            EnrollAppForInstallation(Chk_AutoRunOrganizer.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                     Chk_AutoRunOrganizer.Text,
                                     AutoRunOrganizerDownload,
                                     Chk_AutoRunOrganizer.Text & ".exe",
                                     "Autorun Organizer",
                                     "AutoRunOrganizer")
        End If

        ' "/allusers" follows "/S"; both tokens reach the installer in this order.
        If (Chk_BleachBit.Checked) Then
            EnrollAppForInstallation(Chk_BleachBit.Name,
                                     "/S /allusers",
                                     Chk_BleachBit.Text,
                                     BleachBitDownload,
                                     Chk_BleachBit.Text & ".exe",
                                     "BleachBit",
                                     "bleachbit")
        End If

        ' "/v" passes "/qn" on to an embedded Windows Installer package. "/v" and its value are
        ' written without a space, as that form requires.
        If (Chk_BOINC.Checked) Then
            EnrollAppForInstallation(Chk_BOINC.Name,
                                     "/S /v/qn",
                                     Chk_BOINC.Text,
                                     BOINCDownload,
                                     Chk_BOINC.Text & ".exe",
                                     "...",
                                     "boincmgr")
        End If

        ' The arguments are indented differently from the neighbouring blocks, but the order is
        ' the same: the full Inno Setup set, with "Recorder" as the last string.
        If (Chk_CamStudio.Checked) Then
            EnrollAppForInstallation(Chk_CamStudio.Name,
                "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                Chk_CamStudio.Text,
                CamStudioDownload,
                Chk_CamStudio.Text & ".exe",
                "CamStudio",
                "Recorder")
        End If

        ' The last string is "CCleaner64", with a bitness suffix that the Text lacks.
        If (Chk_CCleaner.Checked) Then
            EnrollAppForInstallation(Chk_CCleaner.Name,
                                     "/S",
                                     Chk_CCleaner.Text,
                                     CCleanerDownload,
                                     Chk_CCleaner.Text & ".exe",
                                     "CCleaner",
                                     "CCleaner64")
        End If

        ' Windows Installer style options, but the file name is built with ".exe"; the switch
        ' string reaches the installer as written.
        If (Chk_OpenShell.Checked) Then
            EnrollAppForInstallation(Chk_OpenShell.Name,
                                    "/qn REBOOT=ReallySuppress",
                                     Chk_OpenShell.Text,
                                     ClassicShellDownload,
                                      Chk_OpenShell.Text & ".exe",
                                     "Classic Shell",
                                      "ClassicShell")
        End If

        ' Inno Setup switches with no /SUPPRESSMSGBOXES, in the order /VERYSILENT, /NORESTART,
        ' /NOCLOSEAPPLICATIONS, /SP-.
        If (Chk_CopyHandler.Checked) Then
            EnrollAppForInstallation(Chk_CopyHandler.Name,
                                     "/VERYSILENT /NORESTART /NOCLOSEAPPLICATIONS /SP-",
                                     Chk_CopyHandler.Text,
                                     CopyHandlerDownload,
                                     Chk_CopyHandler.Text & ".exe",
                                     "NoShortcut",
                                     "ch64")
        End If

        ' The full Inno Setup silent set.
        If (Chk_DoNotSpy10.Checked) Then
            EnrollAppForInstallation(Chk_DoNotSpy10.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                     Chk_DoNotSpy10.Text,
                                     DoNotSpy10Download,
                                     Chk_DoNotSpy10.Text & ".exe",
                                     "...",
                                     "DoNotSpy10")
        End If

        ' A ".msi" file with /qn and suppressed reboot.
        If (Chk_Eraser.Checked) Then
            EnrollAppForInstallation(Chk_Eraser.Name,
                                     "/qn REBOOT=ReallySuppress",
                                     Chk_Eraser.Text,
                                     EraserDownload,
                                     Chk_Eraser.Text & ".msi",
                                     "Eraser",
                                     "Eraser")
        End If

        ' A "/S" install with matching sixth and seventh strings.
        If (Chk_Everything.Checked) Then
            EnrollAppForInstallation(Chk_Everything.Name,
                                     "/S",
                                     Chk_Everything.Text,
                                     EverythingDownload,
                                     Chk_Everything.Text & ".exe",
                                     "Everything",
                                     "Everything")
        End If

        ' A "/S" entry with "NoShortcut" as the sixth string.
        If (Chk_Fiddler.Checked) Then
            EnrollAppForInstallation(Chk_Fiddler.Name,
                                     "/S",
                                     Chk_Fiddler.Text,
                                     FiddlerDownload,
                                     Chk_Fiddler.Text & ".exe",
                                     "NoShortcut",
                                     "Fiddler")
        End If

        ' The sixth string includes a version number, while the Text and the file name come from
        ' the checkbox.
        If (Chk_GlaryUtilities.Checked) Then
            EnrollAppForInstallation(Chk_GlaryUtilities.Name,
                                     "/S",
                                     Chk_GlaryUtilities.Text,
                                     GlaryUtilitiesDownload,
                                     Chk_GlaryUtilities.Text & ".exe",
                                     "Glary Utilities 5",
                                     "Integrator")
        End If

        ' The full Inno Setup set.
        If (Chk_Greenshot.Checked) Then
            EnrollAppForInstallation(Chk_Greenshot.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                     Chk_Greenshot.Text,
                                     GreenshotDownload,
                                     Chk_Greenshot.Text & ".exe",
                                     "NOShortcut",
                                     "Greenshot")
        End If

        ' A "/S" entry with "NoShortcut" as the sixth string.
        If (Chk_HashTab.Checked) Then
            EnrollAppForInstallation(Chk_HashTab.Name,
                                     "/S",
                                     Chk_HashTab.Text,
                                     HashTabDownload,
                                     Chk_HashTab.Text & ".exe",
                                     "NoShortcut",
                                     "HashTab")
        End If

        ' The full Inno Setup set; the last string is "hm".
        If (Chk_HostsMan.Checked) Then
            EnrollAppForInstallation(Chk_HostsMan.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                     Chk_HostsMan.Text,
                                      HostsManDownload,
                                      Chk_HostsMan.Text & ".exe",
                                      "HostsMan",
                                      "hm")
        End If

        ' A "/S" entry; the last string is "HSSCP".
        If (Chk_HotspotShield.Checked) Then
            EnrollAppForInstallation(Chk_HotspotShield.Name,
                                     "/S",
                                     Chk_HotspotShield.Text,
                                     HotspotDownload,
                                     Chk_HotspotShield.Text & ".exe",
                                     "Hotspot Shield",
                                     "HSSCP")
        End If

        ' Inno Setup reads switches without regard to case, so "/sp- /verysilent
        ' /suppressmsgboxes" works the same as the upper-case form used elsewhere.
        If (Chk_SmartDefrag.Checked) Then
            EnrollAppForInstallation(Chk_SmartDefrag.Name,
                                     "/sp- /verysilent /suppressmsgboxes",
                                     Chk_SmartDefrag.Text,
                                     SmartDefragDownload,
                                     Chk_SmartDefrag.Text & ".exe",
                                     "Smart Defrag ",
                                     "SmartDefrag")
        End If

        ' The same three lower-case Inno Setup switches as Chk_SmartDefrag, plus "/install_start".
        If (Chk_IObitUninstaller.Checked) Then
            EnrollAppForInstallation(Chk_IObitUninstaller.Name,
                                     "/sp- /verysilent /suppressmsgboxes /install_start",
                                     Chk_IObitUninstaller.Text,
                                     IObitUninstallerDownload,
                                     Chk_IObitUninstaller.Text & ".exe",
                                     "IObit Uninstaller",
                                     "IObitUninstaller")
        End If

        ' A "/S" entry with "NoShortcut" and "NoProcess" as the two trailing strings.
        If (Chk_LogitechSetPoint.Checked) Then
            EnrollAppForInstallation(Chk_LogitechSetPoint.Name,
                                     "/S",
                                     Chk_LogitechSetPoint.Text,
                                     LogitechSetPointDownload,
                                     Chk_LogitechSetPoint.Text & ".exe",
                                     "NoShortcut",
                                     "NoProcess")
        End If

        ' A "/S" entry with matching trailing strings.
        If (Chk_MultiCommander.Checked) Then
            EnrollAppForInstallation(Chk_MultiCommander.Name,
                                     "/S",
                                     Chk_MultiCommander.Text,
                                     MultiCommanderDownload,
                                     Chk_MultiCommander.Text & ".exe",
                                     "MultiCommander",
                                     "MultiCommander")
        End If

        ' "--install-silent" is a single token; no separate "/S" is added.
        If (Chk_NVDAScreenReader.Checked) Then
            EnrollAppForInstallation(Chk_NVDAScreenReader.Name,
                                     "--install-silent",
                                     Chk_NVDAScreenReader.Text,
                                     NVDAScreenReaderDownload,
                                     Chk_NVDAScreenReader.Text & ".exe",
                                     "NVDA",
                                     "NVDAScreenReader")
        End If

        If (Chk_OpenVPN.Checked) Then
            EnrollAppForInstallation(Chk_OpenVPN.Name,
                                     "/qn REBOOT=ReallySuppress",
                                     Chk_OpenVPN.Text,
                                     OpenVPNDownload,
                                     Chk_OpenVPN.Text & ".msi",
                                     "OpenVPN GUI",
                                     "XXX")
        End If

        ' A "/S" entry.
        If (Chk_PicPick.Checked) Then
            EnrollAppForInstallation(Chk_PicPick.Name,
                                     "/S",
                                     Chk_PicPick.Text,
                                     PicPickDownload,
                                     Chk_PicPick.Text & ".exe",
                                     "PicPick",
                                     "PicPick")
        End If

        ' Inno Setup switches without /SUPPRESSMSGBOXES.
        If (Chk_PrivacyEraser.Checked) Then
            EnrollAppForInstallation(Chk_PrivacyEraser.Name,
                                     "/VERYSILENT /NORESTART /NOCLOSEAPPLICATIONS /SP-",
                                     Chk_PrivacyEraser.Text,
                                     PrivacyEraserDownload,
                                     Chk_PrivacyEraser.Text & ".exe",
                                     "Privacy Eraser",
                                     "PrivacyEraser")
        End If

        If (Chk_PrivaZer.Checked) Then
            EnrollAppForInstallation(Chk_PrivaZer.Name,
                                     "-silent",
                                     Chk_PrivaZer.Text,
                                     PrivaZerDownload,
                                     Chk_PrivaZer.Text & ".exe",
                                     "PrivaZer",
                                     "XXX")
        End If

        ' The full Inno Setup silent set.
        If (Chk_ProcessHacker.Checked) Then
            EnrollAppForInstallation(Chk_ProcessHacker.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                     Chk_ProcessHacker.Text,
                                     ProcessHackerDownload,
                                     Chk_ProcessHacker.Text & ".exe",
                                     "Process Hacker 2",
                                     "ProcessHacker")
        End If

        ' A "/S" entry.
        If (Chk_ProcessLasso.Checked) Then
            EnrollAppForInstallation(Chk_ProcessLasso.Name,
                                     "/S",
                                     Chk_ProcessLasso.Text,
                                     ProcessLassoDownload,
                                     Chk_ProcessLasso.Text & ".exe",
                                     "Process Lasso",
                                     "ProcessLasso")
        End If

        ' "/exenoui" is combined with the Windows Installer options "/qn" and
        ' REBOOT=ReallySuppress in one string, for a file saved as ".exe".
        If (Chk_ProtonVPN.Checked) Then
            EnrollAppForInstallation(Chk_ProtonVPN.Name,
                                     "/exenoui /qn REBOOT=ReallySuppress",
                                     Chk_ProtonVPN.Text,
                                     ProtonVPNDownload,
                                     Chk_ProtonVPN.Text & ".exe",
                                     "ProtonVPN",
                                     "ProtonVPN")
        End If

        ' Windows Installer options for a file saved as ".exe".
        If (Chk_PureSync.Checked) Then
            EnrollAppForInstallation(Chk_PureSync.Name,
                                     "/qn REBOOT=REALLYSUPPRESS",
                                     Chk_PureSync.Text,
                                      PureSyncDownload,
                                      Chk_PureSync.Text & ".exe",
                                      "PureSync",
                                      "PureSync")
        End If

        ' Adds "/NoRun /NoOpenBrowser" to the full Inno Setup set. The same string is used by the
        ' Chk_SoftOrganizer and Chk_SUMo entries.
        If (Chk_RegOrganizer.Checked) Then
            EnrollAppForInstallation(Chk_RegOrganizer.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES /NoRun /NoOpenBrowser",
                                     Chk_RegOrganizer.Text,
                                     RegOrganizerDownload,
                                     Chk_RegOrganizer.Text & ".exe",
                                     "Reg Organizer",
                                     "RegOrganizer")
        End If

        ' The full Inno Setup set.
        If (Chk_RegistryLife.Checked) Then
            EnrollAppForInstallation(Chk_RegistryLife.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                     Chk_RegistryLife.Text,
                                      RegistryLifeDownload,
                                      Chk_RegistryLife.Text & ".exe",
                                      "Registry Life",
                                      "RegistryLife")
        End If

        ' The full Inno Setup set; the last string, "RevoUnin", is a shortened form of the Text.
        If (Chk_Revo.Checked) Then
            EnrollAppForInstallation(Chk_Revo.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                     Chk_Revo.Text,
                                     RevoDownload,
                                     Chk_Revo.Text & ".exe",
                                     "Revo Uninstaller",
                                     "RevoUnin")
        End If

        ' A "/S" entry.
        If (Chk_SABnzbd.Checked) Then
            EnrollAppForInstallation(Chk_SABnzbd.Name,
                                     "/S",
                                     Chk_SABnzbd.Text,
                                     SABnzbdDownload,
                                     Chk_SABnzbd.Text & ".exe",
                                     "SABnzbd",
                                     "SABnzbd")
        End If

        ' The full Inno Setup set; this block is indented differently but keeps the same argument
        ' order.
        If (Chk_SFXMaker.Checked) Then
            EnrollAppForInstallation(Chk_SFXMaker.Name,
                                   "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                   Chk_SFXMaker.Text,
                                   SFXMakerDownload,
                                   Chk_SFXMaker.Text & ".exe",
                                   "SFXMaker",
                                   "SFXMaker")
        End If

        ' Inno Setup switches with /SP- placed before /NORESTART.
        If (Chk_ShareX.Checked) Then
            EnrollAppForInstallation(Chk_ShareX.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /SP- /NORESTART",
                                     Chk_ShareX.Text,
                                     ShareXDownload,
                                     Chk_ShareX.Text & ".exe",
                                     "ShareX",
                                     "ShareX")
        End If

        ' The variable name SimpleSystemTweakerDownoad is used exactly as declared elsewhere. The
        ' sixth string carries a long prefixed title.
        If (Chk_SimpleSystemTweaker.Checked) Then
            EnrollAppForInstallation(Chk_SimpleSystemTweaker.Name,
                                     "/S",
                                     Chk_SimpleSystemTweaker.Text,
                                     SimpleSystemTweakerDownoad,
                                     Chk_SimpleSystemTweaker.Text & ".exe",
                                     "Tweaking.com - Simple System Tweaker",
                                     "Simple_System_Tweaker")
        End If

        ' The same extended Inno Setup string as the Chk_RegOrganizer entry.
        If (Chk_SoftOrganizer.Checked) Then
            EnrollAppForInstallation(Chk_SoftOrganizer.Name,
                                    "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES /NoRun /NoOpenBrowser",
                                     Chk_SoftOrganizer.Text,
                                     SoftOrganizerDownload,
                                     Chk_SoftOrganizer.Text & ".exe",
                                     "Soft Organizer",
                                      "SoftOrganizer")
        End If

        ' The full Inno Setup set.
        If (Chk_SubtitleEdit.Checked) Then
            EnrollAppForInstallation(Chk_SubtitleEdit.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                     Chk_SubtitleEdit.Text,
                                     SubtitleEditDownload,
                                     Chk_SubtitleEdit.Text & ".exe",
                                     "Subtitle Edit",
                                     "SubtitleEdit")
        End If

        ' The full Inno Setup set.
        If (Chk_SyncBackFree.Checked) Then
            EnrollAppForInstallation(Chk_SyncBackFree.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                     Chk_SyncBackFree.Text,
                                     SyncBackFreeDownload,
                                     Chk_SyncBackFree.Text & ".exe",
                                     "SyncBackFree",
                                     "SyncBackFree")
        End If

        ' The extended Inno Setup string with "/NoRun /NoOpenBrowser".
        If (Chk_SUMo.Checked) Then
            EnrollAppForInstallation(Chk_SUMo.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES /NoRun /NoOpenBrowser",
                                     Chk_SUMo.Text,
                                     SUMoDownload,
                                     Chk_SUMo.Text & ".exe",
                                     "SUMo",
                                     "SUMo")
        End If

        ' "/exenoui /qn /norestart" combines a bootstrapper option with Windows Installer quiet
        ' and no-restart switches.
        If (Chk_TeraCopy.Checked) Then
            EnrollAppForInstallation(Chk_TeraCopy.Name,
                                     "/exenoui /qn /norestart",
                                     Chk_TeraCopy.Text,
                                     TeraCopyDownload,
                                     Chk_TeraCopy.Text & ".exe",
                                     "TeraCopy",
                                     "TeraCopy")
        End If

        If (Chk_TreeSizeFree.Checked) Then
            EnrollAppForInstallation(Chk_TreeSizeFree.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART",
                                     Chk_TreeSizeFree.Text,
                                     TreeSizeFreeDownload,
                                     Chk_TreeSizeFree.Text & ".exe",
                                     "TreeSize Free",
                                     "XXX")
        End If

        ' A "/S" entry.
        If (Chk_UltraDefrag.Checked) Then
            EnrollAppForInstallation(Chk_UltraDefrag.Name,
                                     "/S",
                                     Chk_UltraDefrag.Text,
                                     UltraDefragDownload,
                                     Chk_UltraDefrag.Text & ".exe",
                                     "UltraDefrag",
                                     "UltraDefrag")
        End If

        ' Four Inno Setup switches, without /SP- or /SUPPRESSMSGBOXES.
        If (Chk_UltraSearch.Checked) Then
            EnrollAppForInstallation(Chk_UltraSearch.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART",
                                     Chk_UltraSearch.Text,
                                      UltraSearchDownload,
                                      Chk_UltraSearch.Text & ".exe",
                                      "...",
                                      "UltraSearch")
        End If

        ' "-install" is the only switch passed.
        If (Chk_Unchecky.Checked) Then
            EnrollAppForInstallation(Chk_Unchecky.Name,
                                     "-install",
                                     Chk_Unchecky.Text,
                                     UncheckyDownload,
                                     Chk_Unchecky.Text & ".exe",
                                     "Unchecky",
                                     "unchecky_bg")
        End If

        ' A ".msi" file with /qn and suppressed reboot, and "NoShortcut" as the sixth string.
        If (Chk_Unlocker.Checked) Then
            EnrollAppForInstallation(Chk_Unlocker.Name,
                                     "/qn REBOOT=ReallySuppress",
                                     Chk_Unlocker.Text,
                                     UnlockerDownload,
                                     Chk_Unlocker.Text & ".msi",
                                     "NoShortcut",
                                     "Unlocker")
        End If

        ' The full Inno Setup set.
        If (Chk_WhoCrashed.Checked) Then
            EnrollAppForInstallation(Chk_WhoCrashed.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                     Chk_WhoCrashed.Text,
                                     WhoCrashedDownload,
                                     Chk_WhoCrashed.Text & " .exe",
                                     "WhoCrashed",
                                     "WhoCrashedEx")
        End If

        ' Inno Setup switches with /SP- before /NORESTART.
        If (Chk_WinaeroTweaker.Checked) Then
            EnrollAppForInstallation(Chk_WinaeroTweaker.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /SP- /NORESTART",
                                     Chk_WinaeroTweaker.Text,
                                     WinaeroTweakerDownload,
                                     Chk_WinaeroTweaker.Text & ".exe",
                                     "Winaero Tweaker",
                                     "WinaeroTweaker")
        End If

        ' A "/S" entry whose sixth string is a long prefixed title.
        If (Chk_WindowsRepair.Checked) Then
            EnrollAppForInstallation(Chk_WindowsRepair.Name,
                                     "/S",
                                     Chk_WindowsRepair.Text,
                                     WindowsRepairDownload,
                                     Chk_WindowsRepair.Text & ".exe",
                                     "Tweaking.com - Windows Repair (All In One)",
                                     "Repair_Windows")
        End If

        ' The full Inno Setup set with "NoShortcut"; the arguments after the switch string are
        ' indented one column further.
        If (Chk_WinMerge.Checked) Then
            EnrollAppForInstallation(Chk_WinMerge.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                      Chk_WinMerge.Text,
                                      WinMergeDownload,
                                      Chk_WinMerge.Text & ".exe",
                                      "NoShortcut",
                                      "WinMergeU")
        End If

        ' A ".msi" file with /qn and suppressed reboot.
        If (Chk_WinUAE.Checked) Then
            EnrollAppForInstallation(Chk_WinUAE.Name,
                                     "/qn REBOOT=ReallySuppress",
                                     Chk_WinUAE.Text,
                                     WinUAEDownload,
                                     Chk_WinUAE.Text & ".msi",
                                     "WinUAE",
                                     "winuae")
        End If

        ' The full Inno Setup silent set.
        If (Chk_WiseCare365.Checked) Then
            EnrollAppForInstallation(Chk_WiseCare365.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                     Chk_WiseCare365.Text,
                                     WiseCare365Download,
                                     Chk_WiseCare365.Text & ".exe",
                                     "Wise Care 365",
                                     "WiseCare365")
        End If

        ' The full Inno Setup silent set.
        If (Chk_WiseDiskCleaner.Checked) Then
            EnrollAppForInstallation(Chk_WiseDiskCleaner.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                     Chk_WiseDiskCleaner.Text,
                                     WiseDiskCleanerDownload,
                                     Chk_WiseDiskCleaner.Text & ".exe",
                                     "Wise Disk Cleaner",
                                     "WiseDiskCleaner")
        End If

        ' The full Inno Setup silent set.
        If (Chk_WiseFolderHider.Checked) Then
            EnrollAppForInstallation(Chk_WiseFolderHider.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                     Chk_WiseFolderHider.Text,
                                     WiseFolderHiderDownload,
                                     Chk_WiseFolderHider.Text & ".exe",
                                     "Wise Folder Hider",
                                     "WiseFolderHider")
        End If

        ' Uses WiseProgramUninstallerDownload; the checkbox name is shorter than the variable
        ' name.
        If (Chk_WiseProgramUninstall.Checked) Then
            EnrollAppForInstallation(Chk_WiseProgramUninstall.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                     Chk_WiseProgramUninstall.Text,
                                     WiseProgramUninstallerDownload,
                                     Chk_WiseProgramUninstall.Text & ".exe",
                                     "Wise Program Uninstaller",
                                     "WiseProgramUninstaller")
        End If

        ' The full Inno Setup set; the last string shortens "Registry" to "Reg".
        If (Chk_WiseRegistryCleaner.Checked) Then
            EnrollAppForInstallation(Chk_WiseRegistryCleaner.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                     Chk_WiseRegistryCleaner.Text,
                                     WiseRegistryCleanerDownload,
                                     Chk_WiseRegistryCleaner.Text & ".exe",
                                     "Wise Registry Cleaner",
                                     "WiseRegCleaner")
        End If

        ' A "/S" entry.
        If (Chk_Zotero.Checked) Then
            EnrollAppForInstallation(Chk_Zotero.Name,
                                     "/S",
                                     Chk_Zotero.Text,
                                     ZoteroDownload,
                                     Chk_Zotero.Text & ".exe",
                                     "Zotero",
                                     "Zotero")
        End If


        ' The full Inno Setup set; the last string is the lower-case "cpuz".
        If (Chk_CPUZ.Checked) Then
            EnrollAppForInstallation(Chk_CPUZ.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                     Chk_CPUZ.Text,
                                     CPUZDownload,
                                     Chk_CPUZ.Text & ".exe",
                                     "CPUID CPU-Z",
                                     "cpuz")
        End If

        ' The full Inno Setup set; the last string carries a "32" suffix.
        If (Chk_CrystalDiskInfo.Checked) Then
            EnrollAppForInstallation(Chk_CrystalDiskInfo.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                      Chk_CrystalDiskInfo.Text,
                                      CrystalDiskInfoDownload,
                                      Chk_CrystalDiskInfo.Text & ".exe",
                                      "CrystalDiskInfo",
                                      "DiskInfo32")
        End If

        ' The full Inno Setup set; the last string carries a "64" suffix.
        If (Chk_CrystalDiskMark.Checked) Then
            EnrollAppForInstallation(Chk_CrystalDiskMark.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                      Chk_CrystalDiskMark.Text,
                                      CrystalDiskMarkDownload,
                                      Chk_CrystalDiskMark.Text & ".exe",
                                      "CrystalDiskMark",
                                      "DiskMark64")
        End If

        ' The full Inno Setup set.
        If (Chk_DiskCheckup.Checked) Then
            EnrollAppForInstallation(Chk_DiskCheckup.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                      Chk_DiskCheckup.Text,
                                      DiskCheckupDownload,
                                      Chk_DiskCheckup.Text & ".exe",
                                      "DiskCheckup",
                                      "DiskCheckup")
        End If

        ' The variable DriverBootserDownload is used exactly as declared elsewhere; the sixth
        ' string ends with a space.
        If (Chk_DriverBooster.Checked) Then
            EnrollAppForInstallation(Chk_DriverBooster.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                      Chk_DriverBooster.Text,
                                      DriverBootserDownload,
                                      Chk_DriverBooster.Text & ".exe",
                                      "Driver Booster ",
                                      "DriverBooster")
        End If

        ' The full Inno Setup set.
        If (Chk_DriverEasy.Checked) Then
            EnrollAppForInstallation(Chk_DriverEasy.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                      Chk_DriverEasy.Text,
                                      DriverEasyDownload,
                                      Chk_DriverEasy.Text & ".exe",
                                      "Driver Easy",
                                      "DriverEasy")
        End If

        ' The 32-bit and 64-bit boxes are separate entries, each with its own download variable
        ' and last string. Nothing here checks the machine's bitness for them.
        If (Chk_HWiNFO32.Checked) Then
            EnrollAppForInstallation(Chk_HWiNFO32.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                     Chk_HWiNFO32.Text,
                                     HWiNFO32Download,
                                     Chk_HWiNFO32.Text & ".exe",
                                     "NoShortcut",
                                     "HWiNFO32")
        End If

        ' The 64-bit counterpart of the entry above, with the same switches and "NoShortcut".
        If (Chk_HWiNFO64.Checked) Then
            EnrollAppForInstallation(Chk_HWiNFO64.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                     Chk_HWiNFO64.Text,
                                     HWiNFO64Download,
                                     Chk_HWiNFO64.Text & ".exe",
                                     "NoShortcut",
                                     "HWiNFO64")
        End If

        ' The full Inno Setup set.
        If (Chk_CPUIDHWMonitor.Checked) Then
            EnrollAppForInstallation(Chk_CPUIDHWMonitor.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                      Chk_CPUIDHWMonitor.Text,
                                      HWMonitorDownload,
                                      Chk_CPUIDHWMonitor.Text & ".exe",
                                      "CPUID HWMonitor",
                                      "HWMonitor")
        End If

        ' A "/S" entry.
        If (Chk_MSIAfterburner.Checked) Then
            EnrollAppForInstallation(Chk_MSIAfterburner.Name,
                                     "/S",
                                     Chk_MSIAfterburner.Text,
                                     MSIAfterburnerDownload,
                                     Chk_MSIAfterburner.Text & ".exe",
                                     "MSI Afterburner",
                                     "MSIAfterburner")
        End If

        ' Installer switches ("/sAll /rs /rps /norestart") and the Windows Installer public
        ' properties ALLUSERS=1 and EULA_ACCEPT=YES share one string.
        If (Chk_AdobeReader.Checked) Then
            EnrollAppForInstallation(Chk_AdobeReader.Name,
                                     "/sAll /rs /rps /norestart ALLUSERS=1 EULA_ACCEPT=YES",
                                     Chk_AdobeReader.Text,
                                     AcrobatReaderDCDownload,
                                     Chk_AdobeReader.Text & ".exe",
                                     "Acrobat Reader DC",
                                     "AcroRd32")
        End If

        ' A ".msi" file with /qn and suppressed reboot.
        If (Chk_Calibre.Checked) Then
            EnrollAppForInstallation(Chk_Calibre.Name,
                                     "/qn REBOOT=ReallySuppress",
                                     Chk_Calibre.Text,
                                     CalibreDownload,
                                     Chk_Calibre.Text & ".msi",
                                     "calibre",
                                     "calibre")
        End If

        ' A "/S" entry.
        If (Chk_Evernote.Checked) Then
            EnrollAppForInstallation(Chk_Evernote.Name,
                                     "/S",
                                     Chk_Evernote.Text,
                                     EvernoteDownload,
                                     Chk_Evernote.Text & ".exe",
                                     "Evernote",
                                     "Evernote")
        End If

        ' The full Inno Setup set; the last two arguments are indented one column further.
        If (Chk_FoxitReader.Checked) Then
            EnrollAppForInstallation(Chk_FoxitReader.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                     Chk_FoxitReader.Text,
                                     FoxitReaderDownload,
                                     Chk_FoxitReader.Text & ".exe",
                                      "Foxit PDF Reader",
                                      "FoxitPDFReader")
        End If

        ' The last string is "soffice", the same as the Chk_OpenOffice entry, so the two entries
        ' share that value.
        If (Chk_LibreOffice.Checked) Then
            EnrollAppForInstallation(Chk_LibreOffice.Name,
                                     "/qn REBOOT=ReallySuppress",
                                     Chk_LibreOffice.Text,
                                     LibreOfficeDownload,
                                     Chk_LibreOffice.Text & ".msi",
                                     "LibreOffice",
                                     "soffice")
        End If

        ' "/S" is combined with "/GUILEVEL=qn" and REBOOT=ReallySuppress for a file saved as
        ' ".exe".
        If (Chk_OpenOffice.Checked) Then
            EnrollAppForInstallation(Chk_OpenOffice.Name,
                                     "/S /GUILEVEL=qn REBOOT=ReallySuppress",
                                     Chk_OpenOffice.Text,
                                     OpenOfficeDownload,
                                     Chk_OpenOffice.Text & ".exe",
                                     "OpenOffice",
                                     "soffice")
        End If

        ' A ".msi" file with /qn and suppressed reboot.
        If (Chk_PDFedit.Checked) Then
            EnrollAppForInstallation(Chk_PDFedit.Name,
                                     "/qn REBOOT=ReallySuppress",
                                     Chk_PDFedit.Text,
                                      PdfeditDownload,
                                      Chk_PDFedit.Text & ".msi",
                                      "Pdfedit",
                                      "pdfedit")
        End If

        ' A ".msi" file with /qn and suppressed reboot.
        If (Chk_PDFSamBasic.Checked) Then
            EnrollAppForInstallation(Chk_PDFSamBasic.Name,
                                     "/qn REBOOT=ReallySuppress",
                                     Chk_PDFSamBasic.Text,
                                       PDFSamBasicDownload,
                                       Chk_PDFSamBasic.Text & ".msi",
                                       "PDFsam Basic",
                                       "PDFSam")
        End If

        ' The full Inno Setup set.
        If (Chk_PDFViewer.Checked) Then
            EnrollAppForInstallation(Chk_PDFViewer.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                     Chk_PDFViewer.Text,
                                     PDFViewerDownload,
                                     Chk_PDFViewer.Text & ".exe",
                                     "PDF-Viewer",
                                     "PDFXCviewer")
        End If

        ' Uses "/quiet /norestart" in place of the "/qn" form used by most other entries.
        If (Chk_PDFXChangeEditor.Checked) Then
            EnrollAppForInstallation(Chk_PDFXChangeEditor.Name,
                                     "/quiet /norestart",
                                     Chk_PDFXChangeEditor.Text,
                                     PDFXChangeEditorDownload,
                                     Chk_PDFXChangeEditor.Text & ".exe",
                                     "PDF-XChange Editor",
                                     "PDFXEdit")
        End If

        ' The full Inno Setup set.
        If (Chk_PNotes.Checked) Then
            EnrollAppForInstallation(Chk_PNotes.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                     Chk_PNotes.Text,
                                     PNotesDownload,
                                     Chk_PNotes.Text & ".exe",
                                     "PNotes",
                                     "PNotes")
        End If

        ' Two tokens, "-install" and "/S", are passed in this order.
        If (Chk_SumatraPDF.Checked) Then
            EnrollAppForInstallation(Chk_SumatraPDF.Name,
                                     "-install /S",
                                     Chk_SumatraPDF.Text,
                                     SumatraPDFDownload,
                                     Chk_SumatraPDF.Text & ".exe",
                                     "SumatraPDF",
                                     "SumatraPDF")
        End If

        ' A "/S" entry.
        If (Chk_WPSOffice.Checked) Then
            EnrollAppForInstallation(Chk_WPSOffice.Name,
                                     "/S",
                                     Chk_WPSOffice.Text,
                                     WPSOfficeDownload,
                                     Chk_WPSOffice.Text & ".exe",
                                     "WPS ",
                                     "wps")
        End If

        ' The full Inno Setup set; the last string is "cdbxpp".
        If (Chk_CDBurnerXP.Checked) Then
            EnrollAppForInstallation(Chk_CDBurnerXP.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                      Chk_CDBurnerXP.Text,
                                      CDBurnerXPDownload,
                                      Chk_CDBurnerXP.Text & ".exe",
                                      "CDBurnerXP",
                                      "cdbxpp")
        End If

        ' A "/S" entry.
        If (Chk_Etcher.Checked) Then
            EnrollAppForInstallation(Chk_Etcher.Name,
                                     "/S",
                                     Chk_Etcher.Text,
                                      EtcherDownload,
                                      Chk_Etcher.Text & ".exe",
                                      "Etcher",
                                      "Etcher")
        End If

        ' A "/S" entry; the last string, "EAC", is an abbreviation of the Text.
        If (Chk_ExactAudioCopy.Checked) Then
            EnrollAppForInstallation(Chk_ExactAudioCopy.Name,
                                     "/S",
                                     Chk_ExactAudioCopy.Text,
                                     ExactAudioCopyDownload,
                                     Chk_ExactAudioCopy.Text & ".exe",
                                     "Exact Audio Copy",
                                     "EAC")
        End If

        ' The full Inno Setup set.
        If (Chk_FreeStudio.Checked) Then
            EnrollAppForInstallation(Chk_FreeStudio.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                      Chk_FreeStudio.Text,
                                      FreeStudioDownload,
                                      Chk_FreeStudio.Text & ".exe",
                                      "DVDVideoSoft Free Studio",
                                      "FreeStudioManager")
        End If

        ' Inno Setup switches in a shorter set without /SUPPRESSMSGBOXES.
        If (Chk_FreemakeVideoConverter.Checked) Then
            EnrollAppForInstallation(Chk_FreemakeVideoConverter.Name,
                                     "/VERYSILENT /NORESTART /NOCLOSEAPPLICATIONS /SP-",
                                      Chk_FreemakeVideoConverter.Text,
                                      FreemakeVideoConverterDownload,
                                      Chk_FreemakeVideoConverter.Text & ".exe",
                                      "Freemake Video Converter",
                                      "FreemakeVC")
        End If

        ' A "/S" entry.
        If (Chk_HandBrake.Checked) Then
            EnrollAppForInstallation(Chk_HandBrake.Name,
                                     "/S",
                                     Chk_HandBrake.Text,
                                     HandBrakeDownload,
                                     Chk_HandBrake.Text & ".exe",
                                     "HandBrake",
                                     "HandBrake")
        End If

        ' A "/S" entry.
        If (Chk_Imgburn.Checked) Then
            EnrollAppForInstallation(Chk_Imgburn.Name,
                                     "/S",
                                     Chk_Imgburn.Text,
                                     ImgburnDownload,
                                     Chk_Imgburn.Text & ".exe",
                                     "ImgBurn",
                                     "ImgBurn")
        End If

        ' A "/S" entry with "NoShortcut" as the sixth string.
        If (Chk_LMMS.Checked) Then
            EnrollAppForInstallation(Chk_LMMS.Name,
                                     "/S",
                                     Chk_LMMS.Text,
                                     LMMSDownload,
                                     Chk_LMMS.Text & ".exe",
                                     "NoShortcut",
                                     "LMMS")
        End If

        ' A "/S" entry with "NoShortcut" as the sixth string.
        If (Chk_MKVToolNix.Checked) Then
            EnrollAppForInstallation(Chk_MKVToolNix.Name,
                                      "/S",
                                       Chk_MKVToolNix.Text,
                                       MKVToolNixDownload,
                                       Chk_MKVToolNix.Text & ".exe",
                                       "NoShortcut",
                                       "MKVToolNix")
        End If

        If (Chk_MusicBrainzPicard.Checked) Then
            EnrollAppForInstallation(Chk_MusicBrainzPicard.Name,
                                     "/S",
                                      Chk_MusicBrainzPicard.Text,
                                      MusicBrainzPicardDownload,
                                      Chk_MusicBrainzPicard.Text & ".exe",
                                      "...",
                                      "picard")
        End If

        ' A "/S" entry; the last string includes a bitness suffix.
        If (Chk_OBSStudio.Checked) Then
            EnrollAppForInstallation(Chk_OBSStudio.Name,
                                     "/S",
                                     Chk_OBSStudio.Text,
                                     OBSStudioDownload,
                                     Chk_OBSStudio.Text & ".exe",
                                      "OBS Studio",
                                      "obs64")
        End If

        If (Chk_OpenShot.Checked) Then
            EnrollAppForInstallation(Chk_OpenShot.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                     Chk_OpenShot.Text,
                                     OpenShotDownload,
                                     Chk_OpenShot.Text & ".exe",
                                     "...",
                                     "...")
        End If

        If (Chk_XMediaRecode.Checked) Then
            EnrollAppForInstallation(Chk_XMediaRecode.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART",
                                     Chk_XMediaRecode.Text,
                                     XMediaRecodeDownload,
                                     Chk_XMediaRecode.Text & ".exe",
                                     "...",
                                     "XMedia Recode")
        End If

        ' The shorter Inno Setup set, the same string as the Chk_XnViewMP entry below.
        If (Chk_XnView.Checked) Then
            EnrollAppForInstallation(Chk_XnView.Name,
                                     "/VERYSILENT /NORESTART /NOCLOSEAPPLICATIONS /SP-",
                                     Chk_XnView.Text,
                                     XnViewDownload,
                                     Chk_XnView.Text & ".exe",
                                     "XnView",
                                     "XnView")
        End If

        ' Same switches as Chk_XnView; only the checkbox, the download variable and the trailing
        ' strings differ.
        If (Chk_XnViewMP.Checked) Then
            EnrollAppForInstallation(Chk_XnViewMP.Name,
                                     "/VERYSILENT /NORESTART /NOCLOSEAPPLICATIONS /SP-",
                                      Chk_XnViewMP.Text,
                                      XnViewMPDownload,
                                      Chk_XnViewMP.Text & ".exe",
                                      "XnViewMP",
                                      "XnViewMP")
        End If

        ' A "/S" entry.
        If (Chk_DavMail.Checked) Then
            EnrollAppForInstallation(Chk_DavMail.Name,
                                     "/S",
                                     Chk_DavMail.Text,
                                     DavMailDownload,
                                     Chk_DavMail.Text & ".exe",
                                     "DavMail",
                                     "davmail")
        End If

        ' A "/S" entry.
        If (Chk_Discord.Checked) Then
            EnrollAppForInstallation(Chk_Discord.Name,
                                     "/S",
                                     Chk_Discord.Text,
                                     DiscordDownload,
                                     Chk_Discord.Text & ".exe",
                                     "Discord",
                                     "Discord")
        End If

        ' A ".msi" file with /qn and suppressed reboot; the last string is "MailClient".
        If (Chk_eMClient.Checked) Then
            EnrollAppForInstallation(Chk_eMClient.Name,
                                     "/qn REBOOT=ReallySuppress",
                                     Chk_eMClient.Text,
                                     eMClientDownload,
                                     Chk_eMClient.Text & ".msi",
                                     "eMClient",
                                     "MailClient")
        End If

        ' The trailing strings, "Kleopatra" and "kleopatra", do not match the checkbox Text, which
        ' shows they are set independently.
        If (Chk_Gpg4win.Checked) Then
            EnrollAppForInstallation(Chk_Gpg4win.Name,
                                     "/S",
                                     Chk_Gpg4win.Text,
                                     Gpg4winDownload,
                                     Chk_Gpg4win.Text & ".exe",
                                     "Kleopatra",
                                     "kleopatra")
        End If

        ' "-ms", the same silent switch as the Chk_MozillaFirefox and Chk_MozillaFirefoxESR
        ' entries.
        If (Chk_Thunderbird.Checked) Then
            EnrollAppForInstallation(Chk_Thunderbird.Name,
                                     "-ms",
                                     Chk_Thunderbird.Text,
                                     ThunderbirdDownload,
                                     Chk_Thunderbird.Text & ".exe",
                                     "Thunderbird",
                                     "thunderbird")
        End If

        ' A ".msi" file with /qn and suppressed reboot.
        If (Chk_Mumble.Checked) Then
            EnrollAppForInstallation(Chk_Mumble.Name,
                                     "/qn REBOOT=ReallySuppress",
                                     Chk_Mumble.Text,
                                     MumbleDownload,
                                     Chk_Mumble.Text & ".msi",
                                     "Mumble",
                                     "mumble")
        End If

        ' A "/S" entry with "NoShortcut" as the sixth string.
        If (Chk_Pidgin.Checked) Then
            EnrollAppForInstallation(Chk_Pidgin.Name,
                                     "/S",
                                     Chk_Pidgin.Text,
                                     PidginDownload,
                                     Chk_Pidgin.Text & ".exe",
                                     "NoShortcut",
                                     "pidgin")
        End If

        ' Adds "/NOCANCEL" (the user cannot cancel during the install) and "/NOLAUNCH" to Inno
        ' Setup silent switches.
        If (Chk_MSSkype.Checked) Then
            EnrollAppForInstallation(Chk_MSSkype.Name,
                                     "/VERYSILENT /SP- /NOCANCEL /NORESTART /SUPPRESSMSGBOXES /NOLAUNCH",
                                     Chk_MSSkype.Text,
                                     SkypeDownload,
                                     Chk_MSSkype.Text & ".exe",
                                     "Skype",
                                     "Skype")
        End If

        ' A "/S" entry; the last string is "ts3client_win32".
        If (Chk_TeamSpeak.Checked) Then
            EnrollAppForInstallation(Chk_TeamSpeak.Name,
                                     "/S",
                                     Chk_TeamSpeak.Text,
                                     TeamSpeakDownload,
                                     Chk_TeamSpeak.Text & ".exe",
                                     "TeamSpeak 3 Client",
                                     "ts3client_win32")
        End If

        ' The full Inno Setup set.
        If (Chk_Telegram.Checked) Then
            EnrollAppForInstallation(Chk_Telegram.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                     Chk_Telegram.Text,
                                     TelegramDownload,
                                     Chk_Telegram.Text & ".exe",
                                     "Telegram",
                                     "Telegram")
        End If

        ' A "/S" entry.
        If (Chk_Viber.Checked) Then
            EnrollAppForInstallation(Chk_Viber.Name,
                                     "/S",
                                     Chk_Viber.Text,
                                     ViberDownload,
                                     Chk_Viber.Text & ".exe",
                                     "Viber",
                                     "Viber")
        End If

        ' An empty switch string, with WhatsAppX86Download as the download variable.
        If (Chk_WhatsApp.Checked) Then
            EnrollAppForInstallation(Chk_WhatsApp.Name,
                                    "",
                                     Chk_WhatsApp.Text,
                                     WhatsAppX86Download,
                                     Chk_WhatsApp.Text & ".exe",
                                     "WhatsApp",
                                     "WhatsApp")
        End If

        ' An empty switch string.
        If (Chk_Atom.Checked) Then
            EnrollAppForInstallation(Chk_Atom.Name,
                                     "",
                                       Chk_Atom.Text,
                                       AtomDownload,
                                       Chk_Atom.Text & ".exe",
                                      "Atom",
                                       "Atom")
        End If

        ' "/exenoui /qn ACCEPT_EULA=1" combines a bootstrapper option with Windows Installer quiet
        ' mode and a property.
        If (Chk_Brackets.Checked) Then
            EnrollAppForInstallation(Chk_Brackets.Name,
                                     "/exenoui /qn ACCEPT_EULA=1",
                                     Chk_Brackets.Text,
                                     BracketsDownload,
                                     Chk_Brackets.Text & ".exe",
                                     "NoShortcut",
                                     "Brackets")
        End If

        ' A ".msi" file with /qn and suppressed reboot.
        If (Chk_CMake.Checked) Then
            EnrollAppForInstallation(Chk_CMake.Name,
                                     "/qn REBOOT=ReallySuppress",
                                     Chk_CMake.Text,
                                      CMakeDownload,
                                      Chk_CMake.Text & ".msi",
                                      "CMake",
                                      "CMake-gui")
        End If

        ' A "/S" entry.
        If (Chk_Codeblocks.Checked) Then
            EnrollAppForInstallation(Chk_Codeblocks.Name,
                                     "/S",
                                     Chk_Codeblocks.Text,
                                     CodeblocksDownload,
                                     Chk_Codeblocks.Text & ".exe",
                                     "CodeBlocks",
                                     "Codeblocks")
        End If

        ' ALLUSERS=2 lets Windows Installer install per machine when the process has administrator
        ' rights and per user otherwise. Here it is combined with /qn and suppressed reboot.
        If (Chk_CoreFTP.Checked) Then
            EnrollAppForInstallation(Chk_CoreFTP.Name,
                                     "/qn REBOOT=ReallySuppress ALLUSERS=2",
                                     Chk_CoreFTP.Text,
                                     CoreFTPDownload,
                                     Chk_CoreFTP.Text & ".msi",
                                     "Core FTP LE",
                                     "coreftp")
        End If

        ' "/silent" is the only switch passed.
        If (Chk_EditPadLite.Checked) Then
            EnrollAppForInstallation(Chk_EditPadLite.Name,
                                     "/silent",
                                     Chk_EditPadLite.Text,
                                     EditPadLiteDownload,
                                     Chk_EditPadLite.Text & ".exe",
                                     "EditPad Lite",
                                     "EditPadLite7")
        End If

        ' A "/S" entry with "NoShortcut" as the sixth string.
        If (Chk_FileZilla.Checked) Then
            EnrollAppForInstallation(Chk_FileZilla.Name,
                                     "/S",
                                     Chk_FileZilla.Text,
                                     FileZillaDownload,
                                     Chk_FileZilla.Text & ".exe",
                                     "NoShortcut",
                                     "filezilla")
        End If

        ' Inno Setup switches with /SP- before /NORESTART.
        If (Chk_Freeplane.Checked) Then
            EnrollAppForInstallation(Chk_Freeplane.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /SP- /NORESTART",
                                     Chk_Freeplane.Text,
                                     FreeplaneDownload,
                                     Chk_Freeplane.Text & ".exe",
                                     "Freeplane",
                                     "Freeplane")
        End If

        ' A "/S" entry.
        If (Chk_Frhed.Checked) Then
            EnrollAppForInstallation(Chk_Frhed.Name,
                                     "/S",
                                     Chk_Frhed.Text,
                                     FrhedDownload,
                                     Chk_Frhed.Text & ".exe",
                                     "Frhed",
                                     "Frhed")
        End If

        ' The shorter Inno Setup set with "NoShortcut"; the last string is "wish".
        If (Chk_Git.Checked) Then
            EnrollAppForInstallation(Chk_Git.Name,
                                     "/VERYSILENT /NORESTART /NOCLOSEAPPLICATIONS /SP-",
                                     Chk_Git.Text,
                                     GitDownload,
                                     Chk_Git.Text & ".exe",
                                     "NoShortcut",
                                     "wish")
        End If

        ' An empty switch string and the x64 download variable.
        If (Chk_GitHubDesktop.Checked) Then
            EnrollAppForInstallation(Chk_GitHubDesktop.Name,
                                     "",
                                      Chk_GitHubDesktop.Text,
                                      GitHubDesktopx64Download,
                                      Chk_GitHubDesktop.Text & ".exe",
                                      "GitHub Desktop",
                                      "GitHubDesktop")
        End If        

        ' A "/S" entry with "NoShortcut"; the last string contains "++".
        If (Chk_NotePad.Checked) Then
            EnrollAppForInstallation(Chk_NotePad.Name,
                                     "/S",
                                     Chk_NotePad.Text,
                                     NotepadDownload,
                                     Chk_NotePad.Text & ".exe",
                                     "NoShortcut",
                                     "notepad++")
        End If

        ' The checkbox is named chk_NoteTabLight in lower case and the variable
        ' NoteTabLightdownload. VB binds both whatever case they were declared in.
        If (chk_NoteTabLight.Checked) Then
            EnrollAppForInstallation(chk_NoteTabLight.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                     chk_NoteTabLight.Text,
                                     NoteTabLightdownload,
                                     chk_NoteTabLight.Text & ".exe",
                                     "NoShortcut",
                                     "NoteTab")
        End If

        ' A ".msi" file with /qn and suppressed reboot.
        If (Chk_Putty.Checked) Then
            EnrollAppForInstallation(Chk_Putty.Name,
                                     "/qn REBOOT=ReallySuppress",
                                     Chk_Putty.Text,
                                     PuTTYDownload,
                                     Chk_Putty.Text & ".msi",
                                     "PuTTY",
                                     "PuTTY")
        End If

        ' A "/S" entry with "NoShortcut" as the sixth string.
        If (Chk_RStudio.Checked) Then
            EnrollAppForInstallation(Chk_RStudio.Name,
                                     "/S",
                                     Chk_RStudio.Text,
                                     RStudioDownload,
                                     Chk_RStudio.Text & ".exe",
                                     "NoShortcut",
                                     "RStudio")
        End If

        ' The full Inno Setup set with SandboxiePlusDownload; the checkbox is spelled
        ' Chk_SanBoxie.
        If (Chk_SanBoxie.Checked) Then
            EnrollAppForInstallation(Chk_SanBoxie.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                     Chk_SanBoxie.Text,
                                     SandboxiePlusDownload,
                                     Chk_SanBoxie.Text & ".exe",
                                     "Sandboxie-Plus",
                                     "SandMan")
        End If

        ' The sixth string is empty here, where most entries pass a name or "NoShortcut".
        If (Chk_SpeedCrunch.Checked) Then
            EnrollAppForInstallation(Chk_SpeedCrunch.Name,
                                     "/S",
                                     Chk_SpeedCrunch.Text,
                                     SpeedCrunchDownload,
                                     Chk_SpeedCrunch.Text & ".exe",
                                     "",
                                     "speedcrunch")
        End If

        ' A ".msi" file with /qn and suppressed reboot.
        If (Chk_TortoiseSVN.Checked) Then
            EnrollAppForInstallation(Chk_TortoiseSVN.Name,
                                     "/qn REBOOT=ReallySuppress",
                                     Chk_TortoiseSVN.Text,
                                     TortoiseSVNDownload,
                                     Chk_TortoiseSVN.Text & ".msi",
                                     "TortoiseSVN",
                                    "TortoiseProc")
        End If

        ' "/MERGETASKS=!runcode" is an Inno Setup task option; the leading "!" deselects the task
        ' named runcode. It is added to the usual silent set.
        If (Chk_VisualStudioCode.Checked) Then
            EnrollAppForInstallation(Chk_VisualStudioCode.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /SP- /NORESTART /MERGETASKS=!runcode",
                                     Chk_VisualStudioCode.Text,
                                     VisualStudioCodeDownload,
                                     Chk_VisualStudioCode.Text & ".exe",
                                     "...",
                                     "...")
        End If

        ' A "/S" entry with "NoShortcut" as the sixth string.
        If (Chk_WinDirStat.Checked) Then
            EnrollAppForInstallation(Chk_WinDirStat.Name,
                                     "/S",
                                     Chk_WinDirStat.Text,
                                     WinDirStatDownload,
                                     Chk_WinDirStat.Text & ".exe",
                                     "NoShortcut",
                                     "windirstat")
        End If

        ' The full Inno Setup set; a blank line sits before End If, which has no effect.
        If (Chk_WinSCP.Checked) Then
            EnrollAppForInstallation(Chk_WinSCP.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                     Chk_WinSCP.Text,
                                     WinSCPDownload,
                                     Chk_WinSCP.Text & ".exe",
                                     "WinSCP",
                                     "WinSCP")

        End If

        ' A "/S" entry with "NoShortcut" as the sixth string.
        If (Chk_Wireshark.Checked) Then
            EnrollAppForInstallation(Chk_Wireshark.Name,
                                     "/S",
                                     Chk_Wireshark.Text,
                                     WireSharkDownload,
                                     Chk_Wireshark.Text & ".exe",
                                     "NoShortcut",
                                     "Wireshark")
        End If

        ' "/install /quiet /norestart" asks for a silent install without a reboot.
        If (Chk_Redist2022x86.Checked) Then
            EnrollAppForInstallation(Chk_Redist2022x86.Name,
                                     "/install /quiet /norestart",
                                     Chk_Redist2022x86.Text,
                                     Redist2017x86Download,
                                     Chk_Redist2022x86.Text & ".exe",
                                     "NoShortcut",
                                     "...")
        End If

        ' The x64 counterpart of the entry above, with the same switches.
        If (Chk_Redist2022x64.Checked) Then
            EnrollAppForInstallation(Chk_Redist2022x64.Name,
                                     "/install /quiet /norestart",
                                     Chk_Redist2022x64.Text,
                                     Redist2017x64Download,
                                     Chk_Redist2022x64.Text & ".exe",
                                     "NoShortcut",
                                     "...")
        End If

        ' The doubled quotes put a quoted folder path inside the string, so the installer receives
        ' "C:\Program Files\AnyDesk" as one argument despite the space.
        If (Chk_AnyDesk.Checked) Then
            EnrollAppForInstallation(Chk_AnyDesk.Name,
                                     "--install ""C:\Program Files\AnyDesk""",
                                     Chk_AnyDesk.Text,
                                     AnyDeskDownload,
                                     Chk_AnyDesk.Text & ".exe",
                                     "NoShortcut",
                                     "AnyDesk")
        End If

        ' The only file name here not built from the checkbox Text: a fixed prefix plus
        ' GoogleDriveVer plus ".msi". If GoogleDriveVer is "3.1", the file is
        ' "BackupAndSyncSetup_3.1.msi".
        If (Chk_GoogleDrive.Checked) Then
            EnrollAppForInstallation(Chk_GoogleDrive.Name,
                                     "/qn REBOOT=ReallySuppress",
                                     Chk_GoogleDrive.Text,
                                     GoogleDriveDownload,
                                     "BackupAndSyncSetup_" & GoogleDriveVer & ".msi",
                                     "Google ",
                                     "googledrivesync")
        End If

        ' A "/S" entry with "NoShortcut" as the sixth string.
        If (Chk_Dropbox.Checked) Then
            EnrollAppForInstallation(Chk_Dropbox.Name,
                                     "/S",
                                     Chk_Dropbox.Text,
                                     DropboxDownload,
                                     Chk_Dropbox.Text & ".exe",
                                     "NoShortcut",
                                     "Dropbox")
        End If

        ' A "/S" entry with "NoShortcut" as the sixth string.
        If (Chk_eMule.Checked) Then
            EnrollAppForInstallation(Chk_eMule.Name,
                                     "/S",
                                     Chk_eMule.Text,
                                     eMuleDownload,
                                     Chk_eMule.Text & ".exe",
                                     "NoShortcut",
                                     "eMule")
        End If

        ' Windows Installer options for a file saved as ".exe".
        If (Chk_Icloud.Checked) Then
            EnrollAppForInstallation(Chk_Icloud.Name,
                                     "/qn REBOOT=ReallySuppress",
                                     Chk_Icloud.Text,
                                     IcloudDownload,
                                     Chk_Icloud.Text & ".exe",
                                      "iCloud",
                                     "iCloud")
        End If

        ' A ".msi" file with /qn and suppressed reboot.
        If (Chk_mRemoteNG.Checked) Then
            EnrollAppForInstallation(Chk_mRemoteNG.Name,
                                     "/qn REBOOT=ReallySuppress",
                                     Chk_mRemoteNG.Text,
                                      mRemoteNGDownload,
                                      Chk_mRemoteNG.Text & ".msi",
                                      "mRemoteNG",
                                       "mRemoteNG")
        End If

        ' A ".msi" file with /qn and suppressed reboot.
        If (Chk_Nextcloud.Checked) Then
            EnrollAppForInstallation(Chk_Nextcloud.Name,
                                     "/qn REBOOT=ReallySuppress",
                                     Chk_Nextcloud.Text,
                                     NextcloudDownload,
                                     Chk_Nextcloud.Text & ".msi",
                                     "Nextcloud",
                                     "Nextcloud")
        End If

        ' A ".msi" file; the variable owncloudDownload is in lower case and binds whatever case it
        ' was declared in.
        If (Chk_OwnCloud.Checked) Then
            EnrollAppForInstallation(Chk_OwnCloud.Name,
                                     "/qn REBOOT=ReallySuppress",
                                     Chk_OwnCloud.Text,
                                     owncloudDownload,
                                     Chk_OwnCloud.Text & ".msi",
                                      "ownCloud",
                                       "ownCloud")
        End If

        ' A "/S" entry.
        If (Chk_QBTorrent.Checked) Then
            EnrollAppForInstallation(Chk_QBTorrent.Name,
                                     "/S",
                                     Chk_QBTorrent.Text,
                                     qBittorrentDownload,
                                     Chk_QBTorrent.Text & ".exe",
                                     "qbittorrent",
                                      "qbittorrent")
        End If

        ' A "/S" entry whose last string contains a space.
        If (Chk_ResilioSync.Checked) Then
            EnrollAppForInstallation(Chk_ResilioSync.Name,
                                     "/S",
                                     Chk_ResilioSync.Text,
                                     ResilioSyncDownload,
                                     Chk_ResilioSync.Text & ".exe",
                                      "Resilio Sync",
                                      "Resilio Sync")
        End If

        ' The variable TeamVeiwerDownload is used exactly as declared elsewhere.
        If (Chk_TeamViewer.Checked) Then
            EnrollAppForInstallation(Chk_TeamViewer.Name,
                                     "/S",
                                     Chk_TeamViewer.Text,
                                     TeamVeiwerDownload,
                                     Chk_TeamViewer.Text & ".exe",
                                     "TeamViewer",
                                     "teamviewer")
        End If

        ' Before the entry is added, a certificate is downloaded and added to a certificate store,
        ' so this block does work during collection and not only in PerformInstallations.
        If (Chk_VirtualBox.Checked) Then
            Try
                ' DownloadFileAsync returns at once, and it throws if globaldownload is already
                ' busy; the Catch below swallows that.
                globaldownload.DownloadFileAsync(New Uri("https://updates.example/freeupdater/updates/java/oracle.cer"), DownloadPath & "\oracle.cer")
                ' Checks every 100 ms until the download is finished, so the certificate file is
                ' on disk before certutil runs.
                Do While globaldownload.IsBusy
                    Sleep(100)
                Loop

                ' certutil -addstore TrustedPublisher adds the certificate to the local machine's
                ' TrustedPublisher store. The path is wrapped in quotes so a DownloadPath
                ' containing spaces stays one argument.
                startprocess(WinDir & "certutil.exe", " -addstore TrustedPublisher """ & DownloadPath & "\oracle.cer""", False, True)

            Catch

            End Try

            ' Added whether or not the certificate step worked, because the empty Catch above
            ' swallows any download or certutil failure. "--msiparams" passes
            ' REBOOT=ReallySuppress on to the inner package.
            EnrollAppForInstallation(Chk_VirtualBox.Name,
                                     "--silent --msiparams REBOOT=ReallySuppress",
                                     Chk_VirtualBox.Text,
                                      VirtualBoxDownload,
                                     Chk_VirtualBox.Text & ".exe",
                                     "Oracle VM VirtualBox",
                                     "VirtualBox")


        End If

        ' "/silent /install /norestart" are passed together.
        If (Chk_VMwareHC.Checked) Then
            EnrollAppForInstallation(Chk_VMwareHC.Name,
                                     "/silent /install /norestart",
                                     Chk_VMwareHC.Text,
                                     VMwareHCDownload,
                                     Chk_VMwareHC.Name & ".exe",
                                     "VMware Horizon Client",
                                     "...")
        End If

        ' "/qn /norestart" is passed for a file saved as ".exe".
        If (Chk_VNCServer.Checked) Then
            EnrollAppForInstallation(Chk_VNCServer.Name,
                                     "/qn /norestart",
                                     Chk_VNCServer.Text,
                                     VNCServerDownload,
                                     Chk_VNCServer.Text & ".exe",
                                     "NoShortcut",
                                     "VNCServer")
        End If

        ' "/qn" alone.
        If (Chk_VNCViewer.Checked) Then
            EnrollAppForInstallation(Chk_VNCViewer.Name,
                                     "/qn",
                                     Chk_VNCViewer.Text,
                                     VNCViewerDownload,
                                     Chk_VNCViewer.Text & ".exe",
                                     "NoShortcut",
                                     "VNCViewer")
        End If

        ' "-silent" is the only switch passed.
        If (Chk_Windscribe.Checked) Then
            EnrollAppForInstallation(Chk_Windscribe.Name,
                                     "-silent",
                                     Chk_Windscribe.Text,
                                     WindscribeDownload,
                                     Chk_Windscribe.Text & ".exe",
                                     "Windscribe",
                                     "Windscribe")
        End If


        ' A ".msi" file with /qn and suppressed reboot.
        If (Chk_Blender.Checked) Then
            EnrollAppForInstallation(Chk_Blender.Name,
                                     "/qn REBOOT=ReallySuppress",
                                      Chk_Blender.Text,
                                      BlenderDownload,
                                      Chk_Blender.Text & ".msi",
                                      "blender",
                                      "blender")
        End If

        ' A "/S" entry; the last string is "FSViewer".
        If (Chk_FastStoneImageViewer.Checked) Then
            EnrollAppForInstallation(Chk_FastStoneImageViewer.Name,
                                     "/S",
                                     Chk_FastStoneImageViewer.Text,
                                     FastStoneImageViewerDownload,
                                     Chk_FastStoneImageViewer.Text & ".exe",
                                     "FastStone Image Viewer",
                                     "FSViewer")
        End If

        ' The full Inno Setup set; the last string includes a version.
        If (Chk_Gimp.Checked) Then
            EnrollAppForInstallation(Chk_Gimp.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                     Chk_Gimp.Text,
                                     GimpDownload,
                                     Chk_Gimp.Text & ".exe",
                                     "GIMP",
                                     "gimp-2.8")
        End If

        ' A ".msi" file with /qn and suppressed reboot.
        If (Chk_ImageGlass.Checked) Then
            EnrollAppForInstallation(Chk_ImageGlass.Name,
                                     "/qn REBOOT=ReallySuppress",
                                     Chk_ImageGlass.Text,
                                     ImageGlassDownload,
                                     Chk_ImageGlass.Text & ".msi",
                                     "ImageGlass",
                                     "ImageGlass")
        End If

        ' Chooses the installer type by URL text, as the Chk_7Zip pair does, but with And, so both
        ' sides are always evaluated. InkscapeUninstall runs right here, during collection, before
        ' any installer in the collection runs.
        If InkscapeDownload.ToUpper().Contains(".MSI") And Chk_Inkscape.Checked Then
            InkscapeUninstall()

            EnrollAppForInstallation(Chk_Inkscape.Name,
                                     "/qn REBOOT=ReallySuppress",
                                     Chk_Inkscape.Text,
                                     InkscapeDownload,
                                     Chk_Inkscape.Text & ".msi",
                                     "Inkscape",
                                     "Inkscape")
        End If

        ' The ".exe" counterpart. If the URL contains both ".MSI" and ".EXE", InkscapeUninstall
        ' runs twice and two entries are added. A Nothing InkscapeDownload throws at ToUpper even
        ' when the box is unchecked.
        If InkscapeDownload.ToUpper().Contains(".EXE") And Chk_Inkscape.Checked Then
            InkscapeUninstall()

            EnrollAppForInstallation(Chk_Inkscape.Name,
                                     "/S",
                                     Chk_Inkscape.Text,
                                     InkscapeDownload,
                                     Chk_Inkscape.Text & ".exe",
                                     "Inkscape",
                                     "Inkscape")
        End If

        ' "/desktop=1 /allusers=0" are option=value pairs, each written as one token; the
        ' arguments after Text are indented differently.
        If (Chk_IrFanView.Checked) Then
            EnrollAppForInstallation(Chk_IrFanView.Name,
                                    "/silent /desktop=1 /allusers=0",
                                     Chk_IrFanView.Text,
                             irfanViewDownload,
                             Chk_IrFanView.Text & ".exe",
                             "IrfanView",
                             "i_view32")
        End If

        ' A "/S" entry.
        If (Chk_LibreCAD.Checked) Then
            EnrollAppForInstallation(Chk_LibreCAD.Name,
                                     "/S",
                                     Chk_LibreCAD.Text,
                                     LibreCADDownload,
                                     Chk_LibreCAD.Text & ".exe",
                                     "LibreCAD",
                                     "LibreCAD")
        End If

        ' "/auto" is the only switch passed.
        If (Chk_Paint.Checked) Then
            EnrollAppForInstallation(Chk_Paint.Name,
                 "/auto",
                  Chk_Paint.Text,
                  PaintDownload,
                  Chk_Paint.Text & ".exe",
                  "paint.net",
                  "PaintDotNet")
        End If

        ' The full Inno Setup set; the last string is "Zps".
        If (Chk_Zoner.Checked) Then
            EnrollAppForInstallation(Chk_Zoner.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                     Chk_Zoner.Text,
                                      ZonerPhotoDownload,
                                      Chk_Zoner.Text & ".exe",
                                      "Zoner Photo",
                                      "Zps")
        End If

        ' A "/S" entry whose checkbox and variable names spell out the leading digits.
        If (Chk_360TotalSecurity.Checked) Then
            EnrollAppForInstallation(Chk_360TotalSecurity.Name,
                                     "/S",
                                     Chk_360TotalSecurity.Text,
                                     ThreeSixtyTotalSecurityDownload,
                                     Chk_360TotalSecurity.Text & ".exe",
                                     "360 Total Security",
                                     "360TotalSecurity")
        End If

        ' The last string is empty; the Chk_AVG entry does the same.
        If (Chk_AvastAntivirus.Checked) Then
            EnrollAppForInstallation(Chk_AvastAntivirus.Name,
                                     "/silent",
                                     Chk_AvastAntivirus.Text,
                                     AvastAntivirusDownload,
                                     Chk_AvastAntivirus.Text & ".exe",
                                     "Avast",
                                     "")
        End If

        ' Several switches, including "/max_runs-2", are passed as one string, with an empty last
        ' string.
        If (Chk_AVG.Checked) Then
            EnrollAppForInstallation(Chk_AVG.Name,
                                     "/norestart /skipask /silent /selfremove /max_runs-2",
                                     Chk_AVG.Text,
                                     AVGDownload,
                                     Chk_AVG.Text & ".exe",
                                     "AVG",
                                     "")
        End If

        ' Inno Setup switches with "NoShortcut" as the sixth string.
        If (Chk_BitdefenderAR.Checked) Then
            EnrollAppForInstallation(Chk_BitdefenderAR.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /SP- /NORESTART",
                                     Chk_BitdefenderAR.Text,
                                     BitdefenderARDownload,
                                     Chk_BitdefenderAR.Text & ".exe",
                                     "NoShortcut",
                                     "BDAntiRansomware")
        End If

        ' A "/S" entry.
        If (Chk_GlassWire.Checked) Then
            EnrollAppForInstallation(Chk_GlassWire.Name,
                                     "/S",
                                     Chk_GlassWire.Text,
                                     GlassWireDownload,
                                     Chk_GlassWire.Text & ".exe",
                                     "GlassWire",
                                     "GlassWire")
        End If

        ' Inno Setup switches with /SP- before /NORESTART.
        If (Chk_IObitMalwareFighter.Checked) Then
            EnrollAppForInstallation(Chk_IObitMalwareFighter.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /SP- /NORESTART",
                                     Chk_IObitMalwareFighter.Text,
                                     IObitMalwareFighterDownload,
                                     Chk_IObitMalwareFighter.Text & ".exe",
                                     "IObit Malware Fighter",
                                     "IMF")
        End If

        ' Four Inno Setup switches, with "NoShortcut" as the sixth string.
        If (Chk_KeePass.Checked) Then
            EnrollAppForInstallation(Chk_KeePass.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART",
                                     Chk_KeePass.Text,
                                     KeePassDownload,
                                     Chk_KeePass.Text & ".exe",
                                     "NoShortcut",
                                     "KeePass")
        End If

        ' The condition is written without parentheses, which behaves the same as the
        ' parenthesised form used above.
        If Chk_Malwarebytes.Checked Then
            EnrollAppForInstallation(Chk_Malwarebytes.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                     Chk_Malwarebytes.Text,
                                     MalwarebytesDownload,
                                     Chk_Malwarebytes.Text & ".exe",
                                     "Malwarebytes",
                                     "SampleProcessProc")
        End If

        ' The full Inno Setup set.
        If Chk_RogueKiller.Checked Then
            EnrollAppForInstallation(Chk_RogueKiller.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                     Chk_RogueKiller.Text,
                                     RogueKillerDownload,
                                     Chk_RogueKiller.Text & ".exe",
                                     "RogueKiller",
                                     "RogueKiller")
        End If

        ' The full Inno Setup set; the sixth string contains "&", which in a plain string is only
        ' a character.
        If Chk_Spybot.Checked Then
            EnrollAppForInstallation(Chk_Spybot.Name,
                                     "/VERYSILENT /NOCLOSEAPPLICATIONS /NORESTARTAPPLICATIONS /NORESTART /SP- /SUPPRESSMSGBOXES",
                                     Chk_Spybot.Text,
                                     SpybotDownload,
                                     Chk_Spybot.Text & ".exe",
                                     "Spybot-S&D",
                                     "Spybot")
        End If

        ' "/silent" is the only switch passed.
        If Chk_SUPERAntiSpyware.Checked Then
            EnrollAppForInstallation(Chk_SUPERAntiSpyware.Name,
                                    "/silent",
                                     Chk_SUPERAntiSpyware.Text,
                                     SuperAntiSpywareDownload,
                                     Chk_SUPERAntiSpyware.Text & ".exe",
                                     "SUPERAntiSpyware Free Edition",
                                     "SUPERAntiSpyware")
        End If

        ' "OMAHA=1" is a property-style argument with no slash.
        If Chk_GoogleEarth.Checked Then
            EnrollAppForInstallation(Chk_GoogleEarth.Name,
                                     "OMAHA=1",
                                     Chk_GoogleEarth.Text,
                                     EarthDownload,
                                     Chk_GoogleEarth.Text & ".exe",
                                     "Google Earth Pro",
                                     "googleearth")
        End If

        ' A "/S" entry.
        If Chk_MyPhoneExplorer.Checked Then
            EnrollAppForInstallation(Chk_MyPhoneExplorer.Name,
                                     "/S",
                                     Chk_MyPhoneExplorer.Text,
                                     MyPhoneExplorerDownload,
                                     Chk_MyPhoneExplorer.Text & ".exe",
                                     "MyPhoneExplorer",
                                     "MyPhoneExplorer")
        End If

        ' A "/S" entry with SamsungKies3Download.
        If Chk_SamsungKies.Checked Then
            EnrollAppForInstallation(Chk_SamsungKies.Name,
                                     "/S",
                                     Chk_SamsungKies.Text,
                                     SamsungKies3Download,
                                     Chk_SamsungKies.Text & ".exe",
                                     "Samsung Kies 3",
                                     "Kies3")
        End If

        ' The variable WorldWideTelescopeDownoad is used exactly as declared elsewhere; the file
        ' is an ".msi" with /qn.
        If Chk_WorldWideTelescope.Checked Then
            EnrollAppForInstallation(Chk_WorldWideTelescope.Name,
                                     "/qn REBOOT=ReallySuppress",
                                     Chk_WorldWideTelescope.Text,
                                     WorldWideTelescopeDownoad,
                                     Chk_WorldWideTelescope.Text & ".msi",
                                     "WorldWide Telescope",
                                     "WWTExplorer")
        End If

        ' "/v /qb" passes "/qb" on to the inner Windows Installer package, a basic-UI level
        ' instead of the silent "/qn".
        If Chk_SonyPC.Checked Then
            EnrollAppForInstallation(Chk_SonyPC.Name,
                                     "/s /a /s /v /qb",
                                     Chk_SonyPC.Text,
                                     SonyPCDownload,
                                     Chk_SonyPC.Text & ".exe",
                                     "Xperia Companion",
                                     "PCCompanion")
        End If

        ' The shorter Inno Setup set.
        If Chk_GOGGalaxy.Checked Then
            EnrollAppForInstallation(Chk_GOGGalaxy.Name,
                                     "/VERYSILENT /NORESTART /NOCLOSEAPPLICATIONS /SP-",
                                     Chk_GOGGalaxy.Text,
                                     GOGGalaxyDownload,
                                     Chk_GOGGalaxy.Text & ".exe",
                                     "GOG Galaxy",
                                     "GalaxyClient")
        End If

        ' A lower-case "/s" entry.
        If (Chk_NvidiaPhysX.Checked) Then
            EnrollAppForInstallation(Chk_NvidiaPhysX.Name,
                                     "/s",
                                     Chk_NvidiaPhysX.Text,
                                     NvidiaPhysxDownload,
                                     Chk_NvidiaPhysX.Text & ".exe",
                                     "Nvidia PhysX",
                                     "NvidiaPhysX")
        End If

        ' Uses OriginDownload and the strings "Origin" for the Chk_EAApp box.
        If Chk_EAApp.Checked Then
            EnrollAppForInstallation(Chk_EAApp.Name,
                                     "/S",
                                     Chk_EAApp.Text,
                                     OriginDownload,
                                     Chk_EAApp.Text & ".exe",
                                     "Origin",
                                     "Origin")
        End If

        ' A "/S" entry.
        If Chk_Steam.Checked Then
            EnrollAppForInstallation(Chk_Steam.Name,
                                     "/S",
                                     Chk_Steam.Text,
                                     SteamDownload,
                                     Chk_Steam.Text & ".exe",
                                     "Steam",
                                     "steam")
        End If

        ' A "/S" entry; the last string is "upc".
        If Chk_Uplay.Checked Then
            EnrollAppForInstallation(Chk_Uplay.Name,
                                     "/S",
                                     Chk_Uplay.Text,
                                     UPlayDownload,
                                     Chk_Uplay.Text & ".exe",
                                     "Ubisoft Connect",
                                     "upc")
        End If

        ' Sort the collection of installation information.
        _installationInfoCollection.Sort()
        ' Perform the installations, in order.
        PerformInstallations(_installationInfoCollection)

        'PORTABLE APPLICATIONS PORTION
        Log(String.Format("Checking portable App path in: {0}", PortableAppPath))

        ' Portable tools do not go into the installation collection. Each checked one is handed
        ' straight to PortableAppSub, in the order of these blocks, after PerformInstallations has
        ' returned. The arguments are a label, a version variable, a download variable, a file
        ' name made of Text plus "_Portable" and ".exe" or ".zip", and the shared PortableAppPath.
        If (Chk_PortableAdwCleaner.Checked) Then
            PortableAppSub("AdwCleaner",
                            AdwCleanerVerPortable,
                            AdwCleanerDownloadPortable,
                            Chk_PortableAdwCleaner.Text & "_Portable.exe",
                            PortableAppPath)
        End If

        ' The file name ends in ".zip" here, where the entry above ends in ".exe"; the extension
        ' is chosen per tool.
        If (Chk_PortableASSSDBenchmark.Checked) Then
            PortableAppSub("AS SSD Benchmark",
                           ASSSDBenchmarkVerPortable,
                           ASSSDBenchmarkDownloadPortable,
                           Chk_PortableASSSDBenchmark.Text & "_Portable.zip",
                           PortableAppPath)
        End If

        ' A ".zip" file; the label includes the word "Portable".
        If (Chk_PortableCCleaner.Checked) Then
            PortableAppSub("CCleaner Portable",
                            CCleanerVerPortable,
                            CCleanerDownloadPortable,
                            Chk_PortableCCleaner.Text & "_Portable.zip",
                            PortableAppPath)
        End If

        ' An ".exe" file.
        If (Chk_PortableComboFix.Checked) Then
            PortableAppSub("ComboFix",
                            ComboFixVerPortable,
                            ComboFixDownloadPortable,
                            Chk_PortableComboFix.Text & "_Portable.exe",
                            PortableAppPath)
        End If

        ' A ".zip" file.
        If (Chk_PortableDefraggler.Checked) Then
            PortableAppSub("Defraggler Portable",
                           DefragglerVerPortable,
                           DefragglerDownloadPortable,
                           Chk_PortableDefraggler.Text & "_Portable.zip",
                           PortableAppPath)
        End If

        ' The x86 and x64 boxes use the same version variable, DesktopOKVerPortable, with
        ' different download variables.
        If (Chk_PortableDesktopOK.Checked) Then
            PortableAppSub("DesktopOK (x86)",
                           DesktopOKVerPortable,
                           DesktopOKDownloadPortable,
                           Chk_PortableDesktopOK.Text & "_Portable.zip",
                           PortableAppPath)
        End If

        ' The x64 counterpart; its label differs only in the bitness in parentheses.
        If (Chk_PortableDesktopOKx64.Checked) Then
            PortableAppSub("DesktopOK (x64)",
                           DesktopOKVerPortable,
                           DesktopOKx64DownloadPortable,
                           Chk_PortableDesktopOKx64.Text & "_Portable.zip",
                           PortableAppPath)
        End If

        ' An ".exe" file.
        If (Chk_PortableDDU.Checked) Then
            PortableAppSub("Display Driver Uninstaller",
                           DDUVerPortable,
                           DDUDownloadPortable,
                           Chk_PortableDDU.Text & "_Portable.exe",
                           PortableAppPath)
        End If

        ' An ".exe" file.
        If (Chk_PortableDOSBox.Checked) Then
            PortableAppSub("DOSBox",
                           DOSBoxVerPortable,
                           DOSBoxDownloadPortable,
                           Chk_PortableDOSBox.Text & "_Portable.exe",
                           PortableAppPath)
        End If

        ' A ".zip" file.
        If (Chk_PortableDShutdown.Checked) Then
            PortableAppSub("DShutdown",
                           DShutdownVerPortable,
                           DShutdownDownloadPortable,
                           Chk_PortableDShutdown.Text & "_Portable.zip",
                           PortableAppPath)
        End If

        ' A ".zip" file.
        If (Chk_PortableGeekUninstaller.Checked) Then
            PortableAppSub("Geek Uninstaller",
                           GeekUninstallerVerPortable,
                           GeekUninstallerDownloadPortable,
                           Chk_PortableGeekUninstaller.Text & "_Portable.zip",
                           PortableAppPath)
        End If

        ' An ".exe" file.
        If (Chk_PortableGPUZ.Checked) Then
            PortableAppSub("GPU-Z",
                           GPUZVerPortable,
                           GPUZDownloadPortable,
                           Chk_PortableGPUZ.Text & "_Portable.exe",
                           PortableAppPath)
        End If

        ' An ".exe" file.
        If (Chk_PortableInSpectre.Checked) Then
            PortableAppSub("InSpectre",
                           InSpectreVerPortable,
                           InSpectreDownloadPortable,
                           Chk_PortableInSpectre.Text & "_Portable.exe",
                           PortableAppPath)
        End If

        ' Uses TDSSKillerVerPortable and TDSSKillerDownloadPortable, whose names are shorter than
        ' the checkbox name.
        If (Chk_PortableKasperskyTDSSKiller.Checked) Then
            PortableAppSub("Kaspersky TDSSKiller",
                           TDSSKillerVerPortable,
                           TDSSKillerDownloadPortable,
                           Chk_PortableKasperskyTDSSKiller.Text & "_Portable.exe",
                           PortableAppPath)
        End If

        ' An ".exe" file.
        If (Chk_PortableOOShutUp.Checked) Then
            PortableAppSub("OOShutUp10",
                           OOShutUpVerPortable,
                           OOShutUpDownloadPortable,
                           Chk_PortableOOShutUp.Text & "_Portable.exe",
                           PortableAppPath)
        End If

        ' A ".zip" file.
        If (Chk_PortableRecuva.Checked) Then
            PortableAppSub("Recuva Portable",
                           RecuvaVerPortable,
                           RecuvaDownloadPortable,
                           Chk_PortableRecuva.Text & "_Portable.zip",
                           PortableAppPath)
        End If

        ' An ".exe" file.
        If (Chk_PortableRKill.Checked) Then
            PortableAppSub("RKill",
                           RKillVerPortable,
                           RKillDownloadPortable,
                           Chk_PortableRKill.Text & "_Portable.exe",
                           PortableAppPath)
        End If

        ' The x86 and x64 boxes share RogueKillerVerPortable and differ in download variable and
        ' label.
        If (Chk_PortableRogueKillerx86.Checked) Then
            PortableAppSub("RogueKiller Portable (x86)",
                           RogueKillerVerPortable,
                           RogueKillerx86DownloadPortable,
                           Chk_PortableRogueKillerx86.Text & "_Portable.exe",
                           PortableAppPath)
        End If

        ' The x64 counterpart of the entry above.
        If (Chk_PortableRogueKillerx64.Checked) Then
            PortableAppSub("RogueKiller Portable (x64)",
                           RogueKillerVerPortable,
                           RogueKillerx64DownloadPortable,
                           Chk_PortableRogueKillerx64.Text & "_Portable.exe",
                           PortableAppPath)
        End If

        ' An ".exe" file.
        If (Chk_PortableRufus.Checked) Then
            PortableAppSub("Rufus",
                           RufusVerPortable,
                           RufusDownloadPortable,
                           Chk_PortableRufus.Text & "_Portable.exe",
                           PortableAppPath)
        End If

        ' A ".zip" file.
        If (Chk_PortableSpeccy.Checked) Then
            PortableAppSub("Speccy Portable",
                           SpeccyVerPortable,
                           SpeccyDownloadPortable,
                           Chk_PortableSpeccy.Text & "_Portable.zip",
                           PortableAppPath)
        End If

        ' An ".exe" file.
        If (Chk_PortableSpeedyFox.Checked) Then
            PortableAppSub("SpeedyFox",
                           SpeedyFoxVerPortable,
                           SpeedyFoxDownloadPortable,
                           Chk_PortableSpeedyFox.Text & "_Portable.exe",
                           PortableAppPath)
        End If

        ' A ".zip" file.
        If (Chk_PortableSubtitleWorkshop.Checked) Then
            PortableAppSub("Subtitle Workshop Portable",
                           SubtitleWorkshopVerPortable,
                           SubtitleWorkshopDownloadPortable,
                           Chk_PortableSubtitleWorkshop.Text & "_Portable.zip",
                           PortableAppPath)
        End If

        ' A ".zip" file.
        If (Chk_PortableSysinternalsSuite.Checked) Then
            PortableAppSub("Sysinternals Suite",
                           SysinternalsSuiteVerPortable,
                           SysinternalsSuiteDownloadPortable,
                           Chk_PortableSysinternalsSuite.Text & "_Portable.zip",
                           PortableAppPath)
        End If

        ' An ".exe" file.
        If (Chk_PortableTorBrowser.Checked) Then
            PortableAppSub("Tor Browser",
                           TorBrowserVerPortable,
                           TorBrowserDownloadPortable,
                           Chk_PortableTorBrowser.Text & "_Portable.exe",
                           PortableAppPath)
        End If

        ' A ".zip" file.
        If (Chk_PortableUltimateWindowsTweaker.Checked) Then
            PortableAppSub("Ultimate Windows Tweaker",
                           UltimateWindowsTweakerVerPortable,
                           UltimateWindowsTweakerDownloadPortable,
                           Chk_PortableUltimateWindowsTweaker.Text & "_Portable.zip",
                           PortableAppPath)
        End If

        ' A ".zip" file.
        If (Chk_PortableWindowsRepair.Checked) Then
            PortableAppSub("Windows Repair Portable",
                           WindowsRepairVerPortable,
                           WindowsRepairDownloadPortable,
                           Chk_PortableWindowsRepair.Text & "_Portable.zip",
                           PortableAppPath)
        End If

        ' A ".zip" file.
        If (Chk_PortableWindowsUpdateMiniTool.Checked) Then
            PortableAppSub("Windows Update MiniTool",
                           WindowsUpdateMiniToolVerPortable,
                           WindowsUpdateMiniToolDownloadPortable,
                           Chk_PortableWindowsUpdateMiniTool.Text & "_Portable.zip",
                           PortableAppPath)
        End If

        ' A ".zip" file.
        If (Chk_PortableWSUSOfflineUpdates.Checked) Then
            PortableAppSub("WSUS Offline Updates",
                           WSUSOfflineUpdatesVerPortable,
                           WSUSOfflineUpdatesDownloadPortable,
                           Chk_PortableWSUSOfflineUpdates.Text & "_Portable.zip",
                           PortableAppPath)
        End If

        ' An ".exe" file.
        If (Chk_PortableAnyDeskPortable.Checked) Then
            PortableAppSub("AnyDesk Portable",
                           AnyDeskVerPortable,
                           AnyDeskDownloadPortable,
                           Chk_PortableAnyDeskPortable.Text & "_Portable.exe",
                           PortableAppPath)
        End If

        ' An ".exe" file.
        If (Chk_PortableAeroAdmin.Checked) Then
            PortableAppSub("AeroAdmin",
                           AeroAdminVerPortable,
                           AeroAdminDownloadPortable,
                           Chk_PortableAeroAdmin.Text & "_Portable.exe",
                           PortableAppPath)
        End If

        ' An ".exe" file; this is the last portable tool handled before the completion report.
        If (Chk_PortableBitdefenderUSB.Checked) Then
            PortableAppSub("Bitdefender USB Immunizer",
                           BitdefenderUSBVerPortable,
                           BitdefenderUSBDownloadPortable,
                           Chk_PortableBitdefenderUSB.Text & "_Portable.exe",
                           PortableAppPath)
        End If

        ' Only in silent mode, waits 2000 ms before the completion report; an interactive run
        ' reports at once.
        If (runsilently = 1) Then Thread.Sleep(2000)
        ' The leading newline sets the completion line apart from earlier output, followed by the
        ' translated text and the current time.
        updater.ReportProgress(40, String.Format("{0}{1} {2}", vbNewLine, Translate("PmpUpdateComplete"), DateTime.Now))

        ' Runs on the UI thread through Invoke, after all installs and portable tools are done, so
        ' the boxes are cleared only at the end of a run.
        Invoke(New MethodInvoker(Sub()
                                     For Each child As Control In FlowLayoutPanel_AppsMain.Controls
                                         ' Only Panel children whose Name does not contain
                                         ' "Header" are scanned, and Contains is case-sensitive.
                                         ' Only their direct CheckBox children are cleared, so
                                         ' checkboxes nested deeper or placed directly in
                                         ' FlowLayoutPanel_AppsMain keep their state.
                                         If TypeOf child Is Panel AndAlso Not child.Name.Contains("Header") Then
                                             For Each grandchild As Control In child.Controls

                                                 If TypeOf grandchild Is CheckBox Then
                                                     ' Setting Checked raises CheckedChanged only for
                                                     ' boxes that were checked, so any handler wired to
                                                     ' it runs once for each box cleared here.
                                                     CType(grandchild, CheckBox).Checked = False
                                                 End If
                                             Next
                                         End If
                                     Next
                                 End Sub))


    End Sub


End Class
