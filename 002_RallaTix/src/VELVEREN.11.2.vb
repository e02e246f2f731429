Imports System.ComponentModel
Imports System.Net

Partial Public Class VELVEREN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works through one app on the background worker that owns updater. It closes or waits out the
    ''' app's processes, waits until at most one msiexec instance runs, probes the URL for the file
    ''' size and downloads the file to DownloadPath\LocalFile. It then runs the installer, waits for
    ''' it, and removes desktop shortcuts if that option is ticked. Each failure sets
    ''' Variables.DidUpdateFail to 1, puts a text in Variables.ExitCode and leaves with Exit Sub,
    ''' which also skips the closing rescan. A cancelled run skips all the work but still rescans.
    ''' </summary>
    Public Sub InstallSub(ByVal ProcessPath As String, ByVal ProcessSwitch As String, ByVal AppName As String, ByVal Download As String, ByVal MSI As Boolean, ByVal LocalFile As String, ByVal OptionUpdate As Boolean, ByVal Shortcut As String, ByVal Process As String)

        ' Checked before anything is closed or downloaded; a second check after the download stops
        ' only the install step.
        If updater.CancellationPending <> True Then
            'Check for running process (example outlook) then close if the option is enabled/disabled
            CheckProcess(Process)
            ' "browsers" is a group name: besides the lookup by that literal name, the four
            ' browser process names are each closed or waited on in turn.
            If Process = "browsers" Then
                CheckProcess("iexplore")
                CheckProcess("Chrome")
                CheckProcess("Firefox")
                CheckProcess("opera")
            End If
            'Checks to see if any installers are running ( stops a new installer from starting while another is running )
            'I.E: several apps will start at the same time since only the check for the process install is implemented by the thread count this function allows the threads to "back up" so
            'all programs are installed in the order they are checked
            Wininstaller("Msiexec")
            ' ContentLength is a Long; storing it in this Integer throws OverflowException for
            ' sizes above Integer.MaxValue, which the outer Catch reports as a failed verify.
            Dim filesize As Integer
            updater.ReportProgress(30, "Verifying " & AppName & " Download URL And Size")
            Try
                If Variables.DebugMode Then updater.ReportProgress(30, "DEBUG: URL " & Download)
                If Download.ToUpper.Contains("FTP://") Then
                    Dim request As System.Net.FtpWebRequest = System.Net.FtpWebRequest.Create(Download)
                    request.Method = System.Net.WebRequestMethods.Ftp.GetFileSize

                    Dim response As System.Net.FtpWebResponse = request.GetResponse()
                    filesize = response.ContentLength
                    request.Abort()
                    response.Close()

                Else
                    Dim request As WebRequest = WebRequest.Create(Download)
                    request.Method = "GET"
                    Dim response As WebResponse = request.GetResponse()
                    filesize = response.ContentLength
                    request.Abort()
                    response.Close()
                End If
                updater.ReportProgress(30, "Successfully Verified " & AppName & " Download URL And Size")
                Try
                    ' With DebugMode on and a Passcode containing SKIPDOWNLOAD, the sub stops
                    ' after the size check, so nothing is downloaded, installed or rescanned. The
                    ' Catch turns any exception here, such as a Passcode of Nothing, into a
                    ' failed-filesize result.
                    If Variables.Passcode.ToUpper.Contains("SKIPDOWNLOAD") = True And Variables.DebugMode = True Then
                        updater.ReportProgress(30, "DEBUG: Skip download enabled")
                        updater.ReportProgress(30, "DEBUG: Filesize (" & Math.Round(filesize / 1048576, 2) & " MB)")
                        Exit Sub
                    End If
                Catch ex As Exception

                    Variables.DidUpdateFail = 1
                    Variables.ExitCode = "DEBUG: Failed to check Filesize"
                    updater.ReportProgress(16, "DEBUG: Failed to check Filesize")
                    Exit Sub
                End Try
                ' Report Progress 30 = Downloading ProgramName
                Try
                    Dim Psize As String
                    ' Sizes are shown in MB of 1048576 bytes, rounded to two places; e.g. 52428800
                    ' bytes gives " (50 MB)" and 1500000 bytes gives " (1.43 MB)".
                    Psize = " (" & Math.Round(filesize / 1048576, 2) & " MB)"
                    updater.ReportProgress(30, "Downloading " & AppName & Psize)
                    ' Empty user name and password, no progress dialog, a 5000 ms connection
                    ' timeout and overwrite set to True, so a file left under the same LocalFile
                    ' by an earlier run is replaced.
                    My.Computer.Network.DownloadFile(Download, DownloadPath & "\" & LocalFile, "", "", False, 5000, True)
                    ' Report Progress 16 = Program Downloaded
                    updater.ReportProgress(16, "" & AppName & " Downloaded Successfully")

                Catch failed As Exception
                    updater.ReportProgress(16, "Download Failed")
                    Variables.DidUpdateFail = 1
                    Variables.ExitCode = "Download Failed"
                    Exit Sub

                End Try
                ' Download-only mode keeps the file in DownloadPath and runs no installer, but the
                ' shortcut step below still runs.
                If Me.Chk_Options_DownloadOnlyMode.Checked = True Then
                    updater.ReportProgress(16, Translate("DownloadOnlyModeEnabledSkippingInstall"))
                ElseIf updater.CancellationPending = False Then
                    Try
                        ' Report Progress 16 = Program Installing
                        ' The app's own menu can disable its silent install: Manual_Install_<check box name> "1".
                        Dim ManualInstall As Boolean = False
                        ' Matches the app by check box Text (AppName) across every group box in
                        ' FlowLayoutPanel_AppsMain and reads Manual_Install_ plus that box's Name.
                        ' The ?. makes a missing Options key give Nothing, which leaves
                        ' ManualInstall False.
                        For Each GroupBox As Control In FlowLayoutPanel_AppsMain.Controls
                            For Each App As Control In GroupBox.Controls
                                If TypeOf App Is CheckBox AndAlso App.Text = AppName AndAlso Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\RallaTix\Options")?.GetValue("Manual_Install_" & App.Name) = "1" Then ManualInstall = True
                            Next
                        Next
                        ' An empty switch lets the installer show its own interface; for an .msi,
                        ' only the /i part added below is left.
                        If Me.Chk_Options_DisableSilentInstallOfApps.Checked = True Or ManualInstall = True Then
                            updater.ReportProgress(16, "Installing " & AppName & " Manually")
                            ProcessSwitch = ""
                        Else
                            updater.ReportProgress(16, "Installing " & AppName & " Please Wait")
                        End If

                        If MSI = True Then
                            ' For an .msi, the caller's ProcessPath (msiexec) stays and the
                            ' package goes into the arguments; e.g. DownloadPath "C:\Temp",
                            ' LocalFile "app.msi" and switch "/qn" give /i "C:\Temp\app.msi" /qn.
                            ' Any other file is itself the program started, with the switch as its
                            ' arguments.
                            ProcessSwitch = " /i """ & DownloadPath & "\" & LocalFile & """ " & ProcessSwitch
                        Else
                            ProcessPath = DownloadPath & "\" & LocalFile
                        End If

                        Dim proc As New ProcessStartInfo
                        proc.FileName = ProcessPath
                        If Variables.DebugMode Then updater.ReportProgress(30, "DEBUG: installer path is: " & ProcessPath)
                        If Variables.DebugMode Then updater.ReportProgress(30, "DEBUG: Switch is: " & ProcessSwitch)
                        proc.Arguments = " " & ProcessSwitch
                        Dim exe As New Process
                        exe.EnableRaisingEvents = True
                        exe.StartInfo = proc
                        exe.Start()
                        'While process is running wait for exit
                        While Not exe.HasExited
                            Application.DoEvents()
                            Threading.Thread.Sleep(250)
                        End While

                        If MSI = True Then
                            ' Adds one extra second after an msiexec run, before the exit code is
                            ' read and the next step starts.
                            Threading.Thread.Sleep(1000)
                        End If
                        ' ExitCode also holds the failure texts set elsewhere in this sub, so it
                        ' carries either a number or a message.
                        Variables.ExitCode = exe.ExitCode

                        ' 0 and 3010 (Windows Installer's success with a restart required) count
                        ' as success. Any other code, e.g. 1603, marks the run failed but does not
                        ' stop the shortcut step or the rescan.
                        If 0 = Variables.ExitCode Or 3010 = Variables.ExitCode Then
                            'Do Nothing
                        Else
                            Variables.DidUpdateFail = 1
                        End If

                        ' Set whether or not the exit code counted as success;
                        ' PerformInstallations always passes False, so each install it runs sets
                        ' this.
                        If OptionUpdate = False Then Variables.updateapplied = 1

                        updater.ReportProgress(16, "Install Complete Exit Code " & exe.ExitCode & System.Environment.NewLine)


                    Catch installfailed As Exception
                        ' Report Progress 16 = Failed To Install
                        updater.ReportProgress(16, "" & AppName & " Failed to start installation of " & DownloadPath & "\" & LocalFile)
                        ' Reached when the installer cannot be started, e.g. when the downloaded
                        ' file is missing; leaving here skips the shortcut step and the rescan.
                        Variables.DidUpdateFail = 1
                        Variables.ExitCode = "Failed To Start Install"
                        Exit Sub
                    End Try
                Else
                    updater.ReportProgress(16, "Skipping " & AppName & " since update process is cancelling")
                End If
                Try
                    ' Removes Shortcut & ".Lnk" from up to three desktop locations. SevenDesktop
                    ' and XPDesktop are joined to the name with no separator, so they must already
                    ' end in one, while the Desktop folder gets "\" added.
                    If Me.Chk_Options_DeleteDesktopShortcuts.Checked = True Then
                        If My.Computer.FileSystem.FileExists(SevenDesktop & Shortcut & ".Lnk") Then My.Computer.FileSystem.DeleteFile(SevenDesktop & Shortcut & ".Lnk")
                        If My.Computer.FileSystem.FileExists(XPDesktop & Shortcut & ".Lnk") Then My.Computer.FileSystem.DeleteFile(XPDesktop & Shortcut & ".Lnk")
                        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.Desktop & "\" & Shortcut & ".Lnk") Then My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.SpecialDirectories.Desktop & "\" & Shortcut & ".Lnk")

                        SHChangeNotify(134217728, 0, 0, 0)
                    End If
                Catch updatefailed As Exception
                    ' Any failure to delete counts as a failed update and skips the rescan.
                    updater.ReportProgress(16, "" & AppName & " Failed to delete the desktop shortcut")
                    Variables.DidUpdateFail = 1
                    Variables.ExitCode = "Failed To Delete Desktop Shortcut"
                    Exit Sub
                End Try

            Catch failed As Exception
                ' Catches what the inner Try blocks do not, chiefly failures of the URL and size
                ' probe.
                updater.ReportProgress(16, "Failed to verify file Size from URL")
                Variables.DidUpdateFail = 1
                Variables.ExitCode = "Download Verify Failed"
                Exit Sub

            End Try

        Else
            updater.ReportProgress(16, "Skipping " & AppName & " since update process is cancelling")

        End If
        ' The rescan paints the boxes, their group headers and the log box, which belong to the
        ' window's thread.
        Invoke(Sub()
                   ' True makes check a rescan (Variables.ReScan), so it recolours and unticks
                   ' boxes without rebuilding the sorted lists or the log text.
                   check(True)
                   SetAppGroupForeColor()
               End Sub)
    End Sub

    ''' <summary>
    ''' Adds a ticked app to the apps of this update run; the seven strings are those of
    ''' InstallationInfo.
    ''' </summary>
    Public Sub EnrollAppForInstallation(ByVal AppCheckBoxName As String, ByVal ProcessSwitch As String, ByVal AppName As String, ByVal Download As String, ByVal LocalFile As String, ByVal Shortcut As String, ByVal Process As String)
        ' Only stores the entry; no download or install starts here.
        _installationInfoCollection.Add(New InstallationInfo(AppCheckBoxName, ProcessSwitch, AppName, Download, LocalFile, Shortcut, Process))
    End Sub

    ''' <summary>
    ''' Runs each enrolled app through InstallSub in the list's order; an .msi goes through
    ''' msiexec. An app set to install manually (Manual_Install_ plus its check box name, set from
    ''' the app menu) gets no silent switch.
    ''' </summary>
    Friend Sub PerformInstallations(ByVal Installations As List(Of InstallationInfo))
        ' Opened read-only once for the whole list; it is Nothing when the key is absent, which
        ' the check below allows for.
        Dim RegistryOptionsPath As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\RallaTix\Options", False)
        For Each Installation As InstallationInfo In Installations
            Dim ProcessSwitch As String = Installation.ProcessSwitch
            ' A value of exactly "1" empties the switch so the app installs with its own
            ' interface; InstallSub looks the app up again by check box Text and empties the
            ' switch there as well.
            If RegistryOptionsPath IsNot Nothing AndAlso RegistryOptionsPath.GetValue("Manual_Install_" & Installation.AppCheckBoxName) = "1" Then ProcessSwitch = ""
            ' msiexec under winRoot is passed for every app, but InstallSub uses it only when
            ' LocalFile ends in .msi in any letter case (e.g. "Setup.Msi"). For other files,
            ' InstallSub starts the downloaded file itself.
            InstallSub(winRoot & "msiexec.exe", ProcessSwitch, Installation.AppName, Installation.Download, Installation.LocalFile.ToUpper.EndsWith(".MSI"), Installation.LocalFile, False, Installation.Shortcut, Installation.Process)
        Next
    End Sub

    ''' <summary>
    ''' Downloads a portable app into the portable-app folder and records its version under
    ''' RallaTixPortableApps\AppName (the key DeletePortableAppKey deletes).
    ''' </summary>
    Public Sub PortableAppSub(ByVal AppName As String, ByVal Version As String, ByVal Download As String, ByVal LocalFile As String, ByVal PortablePath As String)
        ' Unlike InstallSub, a cancelled run leaves without a rescan.
        If updater.CancellationPending = True Then
            updater.ReportProgress(16, "Skipping " & AppName & " since update process is cancelling")
            Exit Sub
        End If
        Try
            updater.ReportProgress(30, "Downloading " & AppName & " " & Version)
            If Variables.DebugMode Then updater.ReportProgress(30, "DEBUG: URL " & Download)
            ' Uses the same download settings as InstallSub: a 5000 ms connection timeout and
            ' overwrite of an existing file.
            My.Computer.Network.DownloadFile(Download, PortablePath & "\" & LocalFile, "", "", False, 5000, True)
            ' CreateSubKey opens the key or creates it, so a repeat download just rewrites
            ' Version. The version is recorded only after the download succeeds, and a failure to
            ' write under HKLM is reported as a failed download.
            Using PortableAppKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\RallaTixPortableApps\" & AppName)
                PortableAppKey.SetValue("Version", Version)
            End Using
            updater.ReportProgress(16, Translate("PortableDownloadSuccessfully") & ": " & AppName & " " & Version)
        Catch failed As Exception
            ' No rescan follows a portable download, whether it worked or not.
            updater.ReportProgress(16, AppName & " Download Failed")
            Variables.DidUpdateFail = 1
            Variables.ExitCode = "Download Failed"
        End Try
    End Sub

    ''' <summary>
    ''' With NoTextOutput False, each scan pass (outdated, then updated) leaves its lines in RTB.
    ''' Those lines are deduplicated, sorted into Variables.OutdatedAppsSorted or UpdatedAppsSorted,
    ''' and cleared, and the log is rebuilt with the outdated list in red and the updated list in
    ''' green. With True, it sets Variables.ReScan and only runs the scans,
    ''' DisableSkippedAppsCheckbox and the unticking of up-to-date boxes.
    ''' </summary>
    Public Sub check(ByVal NoTextOutput As Boolean)

        If NoTextOutput = True Then Variables.ReScan = True
        If NoTextOutput = False Then Variables.ReScan = False

        ' A 4-byte IntPtr means a 32-bit process, which scans only the native Uninstall key.
        ' Unlike the 64-bit branch, this branch does not clear RTB before the outdated pass.
        If IntPtr.Size = 4 Then
            'If 32 bit
            CheckApps("SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\", "Outdated")
            CheckHKCUApps("Outdated")
            If Variables.ReScan = False Then
                ' Distinct drops repeated lines, and the split then drops blank ones; e.g.
                ' "A","A","","B" becomes "A","","B" and then "A" and "B" joined by CRLF. The split
                ' treats CR and LF as separate separator characters.
                Dim strings As New List(Of String)(RTB.Lines)
                RTB.Lines = (From s As String In strings Select s).Distinct.ToArray

                'Remove Duplicate Lines
                Dim arrLines() As String = Me.RTB.Text.Split(vbCrLf.ToCharArray, StringSplitOptions.RemoveEmptyEntries)
                Me.RTB.Text = String.Join(vbCrLf, arrLines)

                ' List.Sort uses the default culture-aware string order, so the list comes out
                ' alphabetical rather than in scan order.
                Variables.OutdatedAppsSorted = CType(RTB.Lines, IEnumerable(Of String)).ToList

                Variables.OutdatedAppsSorted.Sort()
                RTB.Text = ""
            End If
            CheckApps("SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\", "Updated")
            CheckHKCUApps("Updated")
            'Find Skip Apps
            DisableSkippedAppsCheckbox()
            If Variables.ReScan = False Then
                Dim strings As New List(Of String)(RTB.Lines)
                RTB.Lines = (From s As String In strings Select s).Distinct.ToArray

                'Remove Duplicate Lines
                Dim arrLines() As String = Me.RTB.Text.Split(vbCrLf.ToCharArray, StringSplitOptions.RemoveEmptyEntries)
                Me.RTB.Text = String.Join(vbCrLf, arrLines)

                Variables.UpdatedAppsSorted = CType(RTB.Lines, IEnumerable(Of String)).ToList

                Variables.UpdatedAppsSorted.Sort()
                RTB.Text = ""
                ' In debug mode, this note leads the rebuilt log.
                If Variables.DebugMode = True Then RTB.AppendText("Local definition file being used" & System.Environment.NewLine & System.Environment.NewLine)
                ' Boxes whose ForeColor is UpdatedColor are unticked so up-to-date apps are not
                ' installed; the next loop counts what is still ticked.
                For Each ctrl As Control In Panel_MainApps.Controls
                    If TypeOf ctrl Is CheckBox And ctrl.ForeColor = UpdatedColor Then
                        CType(ctrl, CheckBox).Checked = False
                    End If
                Next

                For Each ctrl As Control In Panel_MainApps.Controls
                    If TypeOf ctrl Is CheckBox Then
                        If CType(ctrl, CheckBox).Checked = True Then
                            ' AppsToInstall is only added to here, never reset in this method.
                            Variables.AppsToInstall += 1
                        End If
                    End If
                Next

                RTB.SelectionColor = Color.OrangeRed
                ' Warns when Variables.AppsHKLM plus AppsHKCU exceeds the ticked count, e.g. 3
                ' against 2. The warning appears in OrangeRed because SelectionColor applies to
                ' text appended after it is set.
                If (Variables.AppsHKLM + Variables.AppsHKCU) > Variables.AppsToInstall Then RTB.AppendText("You might have more than one version installed of the program(s) listed in red. Please use the uninstall tab to uninstall the older version(s) of those programs" & System.Environment.NewLine & System.Environment.NewLine)
                RTB.SelectionColor = Color.Red
                ' Entries are joined with carriage returns only.
                RTB.AppendText(String.Join(vbCr, Variables.OutdatedAppsSorted.ToArray))
                ' Tests the whole log, so the break is added whenever the debug note, the warning
                ' or the red list wrote anything.
                If Me.RTB.Text <> "" Then
                    RTB.AppendText(System.Environment.NewLine)
                End If
                RTB.SelectionColor = Color.DarkGreen
                RTB.AppendText(String.Join(vbCr, Variables.UpdatedAppsSorted.ToArray))

            End If
        Else
            'If 64 bit
            If Variables.ReScan = False Then RTB.Text = ""
            ' Runs the same two passes as the 32-bit branch, but DisableSkippedAppsCheckbox runs
            ' only after the log is rebuilt.
            CheckApps("SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\", "Outdated")
            ' Wow6432Node holds the uninstall entries of 32-bit programs on 64-bit Windows; it is
            ' scanned only when Variables.is64bit is 1.
            If Variables.is64bit = 1 Then CheckApps("SOFTWARE\Wow6432Node\Microsoft\Windows\CurrentVersion\Uninstall\", "Outdated")
            CheckHKCUApps("Outdated")
            If Variables.ReScan = False Then
                Dim strings As New List(Of String)(RTB.Lines)
                RTB.Lines = (From s As String In strings Select s).Distinct.ToArray

                'Remove Duplicate Lines
                Dim arrLines() As String = Me.RTB.Text.Split(vbCrLf.ToCharArray, StringSplitOptions.RemoveEmptyEntries)
                Me.RTB.Text = String.Join(vbCrLf, arrLines)

                Variables.OutdatedAppsSorted = CType(RTB.Lines, IEnumerable(Of String)).ToList
                Variables.OutdatedAppsSorted.Sort()
                RTB.Text = ""
            End If
            CheckApps("SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\", "Updated")
            If Variables.is64bit = 1 Then CheckApps("SOFTWARE\Wow6432Node\Microsoft\Windows\CurrentVersion\Uninstall\", "Updated")
            CheckHKCUApps("Updated")
            If Variables.ReScan = False Then

                Dim strings As New List(Of String)(RTB.Lines)
                RTB.Lines = (From s As String In strings Select s).Distinct.ToArray
                'Remove Duplicate Lines
                Dim arrLines() As String = Me.RTB.Text.Split(vbCrLf.ToCharArray, StringSplitOptions.RemoveEmptyEntries)
                Me.RTB.Text = String.Join(vbCrLf, arrLines)

                Variables.UpdatedAppsSorted = CType(RTB.Lines, IEnumerable(Of String)).ToList
                Variables.UpdatedAppsSorted.Sort()
                RTB.Text = ""


                If Variables.DebugMode = True Then RTB.AppendText("Local definition file being used" & System.Environment.NewLine & System.Environment.NewLine)
                For Each ctrl As Control In Panel_MainApps.Controls
                    If TypeOf ctrl Is CheckBox And ctrl.ForeColor = UpdatedColor Then
                        CType(ctrl, CheckBox).Checked = False
                    End If
                Next

                For Each ctrl As Control In Panel_MainApps.Controls
                    If TypeOf ctrl Is CheckBox Then
                        If CType(ctrl, CheckBox).Checked = True Then
                            Variables.AppsToInstall += 1
                        End If
                    End If
                Next

                RTB.SelectionColor = Color.OrangeRed
                If Variables.AppsHKLM + Variables.AppsHKCU > Variables.AppsToInstall Then RTB.AppendText("You might have more than one version installed of the program(s) listed in red. Please use the uninstall tab to uninstall the older version(s) of those programs" & System.Environment.NewLine & System.Environment.NewLine)
                RTB.SelectionColor = Color.Red
                RTB.AppendText(String.Join(vbCr, Variables.OutdatedAppsSorted.ToArray))
                If Me.RTB.Text <> "" Then
                    RTB.AppendText(System.Environment.NewLine)
                End If
                RTB.SelectionColor = Color.DarkGreen
                RTB.AppendText(String.Join(vbCr, Variables.UpdatedAppsSorted.ToArray))

            End If


            'Find Skip Apps
            DisableSkippedAppsCheckbox()

        End If

        ' Runs in both modes, so a rescan also unticks up-to-date boxes.
        For Each ctrl As Control In Panel_MainApps.Controls
            If TypeOf ctrl Is CheckBox And ctrl.ForeColor = UpdatedColor Then
                CType(ctrl, CheckBox).Checked = False
            End If
        Next

    End Sub


    ''' <summary>
    ''' Loops until no process named processtocheck is left running. With Variables.KillPrograms
    ''' True, each match is killed and reported and the loop ends after one pass. With it False, any
    ''' match sets itcount to 2, so the user is warned once and the name is checked again every 2 s
    ''' until they close it. A kill that throws is not caught here and reaches the caller.
    ''' </summary>
    Public Sub CheckProcess(ByVal processtocheck As String)
        Dim count As Integer = 1
        Dim openwarning As Integer = 1

        While count <> 0


            Dim oProcess As Process
            Dim iCount As Integer = 0
            Dim itcount As Integer = 0
            'Using process name here like outlook ( filename exe)

            For Each oProcess In Process.GetProcessesByName(processtocheck)

                If Variables.KillPrograms = True Then
                    oProcess.Kill()
                    updater.ReportProgress(32, processtocheck & " was closed")
                Else
                    itcount = 2
                End If

            Next
            ' itcount is set, not added to, so two running copies still give 2; with none running,
            ' count is 0 and the loop ends at once.
            count = itcount + iCount

            If count = 1 Then count = 0

            If count >= 1 Then
                If openwarning = 1 Then
                    updater.ReportProgress(32, System.Environment.NewLine & "This update requires " & processtocheck & " to be closed. Please close " & processtocheck & " and update process will begin." & System.Environment.NewLine)
                    openwarning += 1
                End If
                Threading.Thread.Sleep(2000)
            End If


        End While


    End Sub
    ''' <summary>
    ''' Kills every process with the name, with no report and no wait for it to end.
    ''' </summary>
    Public Sub KillProcess(ByVal ProcessToKill As String)
        Dim oProcess As Process

        For Each oProcess In Process.GetProcessesByName(ProcessToKill)

            oProcess.Kill()
        Next
    End Sub
    ''' <summary>
    ''' Starts the program without waiting, and silently skips a missing file; SelfUpdate relies on
    ''' this returning before it ends the application.
    ''' </summary>
    Public Sub startprocessGO(ByVal ProcessPath As String, ByVal ProcessArguments As String)
        'This is for updating the updater
        Dim proc As New ProcessStartInfo
        If My.Computer.FileSystem.FileExists(ProcessPath) Then
            proc.FileName = ProcessPath
            proc.Arguments = ProcessArguments


            Process.Start(proc)

        End If

    End Sub
    ''' <summary>
    ''' Waits until at most one msiexec process is running. Each instance adds 2, so one instance
    ''' gives 2, which is reset to 0 and ends the loop. Two instances give 4, which is above 3 and
    ''' brings a 4 s wait and a single timed notice.
    ''' </summary>
    Public Sub Wininstaller(ByVal processtocheck As String)
        Dim count As Integer = 1
        Dim openwarning As Integer = 1

        While count <> 0


            Dim oProcess As Process
            Dim iCount As Integer = 0
            'Using process name here like outlook ( filename exe)

            For Each oProcess In Process.GetProcessesByName(processtocheck)
                iCount += 2
            Next
            count = iCount
            If count = 1 Or count = 2 Then count = 0

            If count > 3 Then
                If openwarning = 1 Then
                    updater.ReportProgress(32, "Another install is running please wait " & TimeOfDay)
                    openwarning += 1
                End If
                Threading.Thread.Sleep(4000)
            End If


        End While
        ' The finish line is written only when a wait notice was shown.
        If openwarning > 1 Then updater.ReportProgress(32, "Install finished " & TimeOfDay & System.Environment.NewLine)

    End Sub


    ''' <summary>
    ''' Starts the program with a hidden window and blocks until it exits; does nothing if the file
    ''' is missing.
    ''' </summary>
    Public Sub startprocess(ByVal ProcessPath As String, ByVal ProcessArguments As String)



        Dim proc As New ProcessStartInfo

        If My.Computer.FileSystem.FileExists(ProcessPath) Then
            proc.FileName = ProcessPath
            proc.Arguments = ProcessArguments
            proc.WindowStyle = ProcessWindowStyle.Hidden
            Process.Start(proc).WaitForExit()

        End If

    End Sub

    ''' <summary>
    ''' Hidden only sets the window style; both branches then start the same way, waiting only if
    ''' WaitForExit is True.
    ''' </summary>
    Public Sub startprocess(ByVal ProcessPath As String, ByVal ProcessArguments As String, ByVal WaitForExit As Boolean, ByVal Hidden As Boolean)



        Dim proc As New ProcessStartInfo

        If My.Computer.FileSystem.FileExists(ProcessPath) Then

            proc.FileName = ProcessPath
            proc.Arguments = ProcessArguments
            If Hidden Then
                proc.WindowStyle = ProcessWindowStyle.Hidden

                If WaitForExit Then
                    Process.Start(proc).WaitForExit()
                Else
                    Process.Start(proc)
                End If
            Else
                If WaitForExit Then
                    Process.Start(proc).WaitForExit()
                Else
                    Process.Start(proc)
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Uses the beta version and download when betas are enabled, otherwise the Pro ones; the two
    ''' halves are otherwise the same. An update counts as needed when CompareVersions of the
    ''' running version against the published one is below zero. If Variables.PMPCAUTOUPDATE is
    ''' True, the updater is downloaded to path and started with this program's own command line,
    ''' and End then stops this program at once.
    ''' </summary>
    Sub SelfUpdate()

        If Me.Chk_Options_EnableRallaTixBetas.Checked Then
            If CompareVersions(My.Application.Info.Version.ToString(), Variables.RallaTixBetaVersion) < 0 Then updater.ReportProgress(12, Variables.UpdateNeeded & System.Environment.NewLine)
            ' And binds tighter than Or, so /AUTO in the command line takes this branch even when
            ' the self-updater is disabled, while /S needs it enabled. Contains also matches any
            ' longer text holding /S.
            If Command().ToUpper.ToString.Contains("/AUTO") Or Command().ToUpper.ToString.Contains("/S") = True And Me.Chk_Options_DisableRallaTixSelfUpdater.Checked = False Then
                ' Set on every silent start, whether or not an update follows.
                Variables.runsilently = 1
                If CompareVersions(My.Application.Info.Version.ToString(), Variables.RallaTixBetaVersion) < 0 And Variables.PMPCAUTOUPDATE = True Then
                    IO.Directory.CreateDirectory(path)
                    ' There is no Try here, so a failed download throws out of SelfUpdate.
                    My.Computer.Network.DownloadFile(Variables.VELVERENUpdateDownloadBeta, path & "\RallaTixUpdaterBeta.exe")
                    Threading.Thread.Sleep(500)
                    startprocessGO(path & "\RallaTixUpdaterBeta.exe", Command)
                    ' The pauses come before End, which stops the process without raising the
                    ' usual form closing events.
                    Threading.Thread.Sleep(100)
                    End
                End If
            ElseIf CompareVersions(My.Application.Info.Version.ToString(), Variables.RallaTixBetaVersion) < 0 And Me.Chk_Options_DisableRallaTixSelfUpdater.Checked = False Then
                ' An interactive start does the same download and launch, without the pauses.
                If Variables.PMPCAUTOUPDATE = True Then
                    If Not IO.Directory.Exists(path) Then
                        IO.Directory.CreateDirectory(path)
                    End If
                    My.Computer.Network.DownloadFile(Variables.VELVERENUpdateDownloadBeta, path & "\RallaTixUpdaterBeta.exe")
                    startprocessGO(path & "\RallaTixUpdaterBeta.exe", Command)
                    End
                End If
            End If

        Else
            ' Same steps as the beta half, with RallaTixProVersion and the non-beta updater file.
            If CompareVersions(My.Application.Info.Version.ToString(), Variables.RallaTixProVersion) < 0 Then updater.ReportProgress(12, Variables.UpdateNeeded & System.Environment.NewLine)
            If Command().ToUpper.ToString.Contains("/AUTO") Or Command().ToUpper.ToString.Contains("/S") = True And Me.Chk_Options_DisableRallaTixSelfUpdater.Checked = False Then
                Variables.runsilently = 1
                If CompareVersions(My.Application.Info.Version.ToString(), Variables.RallaTixProVersion) < 0 And Variables.PMPCAUTOUPDATE = True Then
                    IO.Directory.CreateDirectory(path)
                    My.Computer.Network.DownloadFile(Variables.VELVERENUpdateDownload, path & "\RallaTixUpdater.exe")
                    Threading.Thread.Sleep(500)
                    startprocessGO(path & "\RallaTixUpdater.exe", Command)
                    Threading.Thread.Sleep(100)
                    End
                End If
            ElseIf CompareVersions(My.Application.Info.Version.ToString(), Variables.RallaTixProVersion) < 0 And Me.Chk_Options_DisableRallaTixSelfUpdater.Checked = False Then
                If Variables.PMPCAUTOUPDATE = True Then
                    If Not IO.Directory.Exists(path) Then
                        IO.Directory.CreateDirectory(path)
                    End If
                    My.Computer.Network.DownloadFile(Variables.VELVERENUpdateDownload, path & "\RallaTixUpdater.exe")
                    startprocessGO(path & "\RallaTixUpdater.exe", Command)
                    End
                End If
            End If
        End If

    End Sub
End Class
