Imports System.Threading
Imports System.IO
Imports System.Diagnostics

Partial Public Class VELVEREN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on the UI thread once the updater worker finishes. It restores the buttons and stops
    ''' the progress display, then appends the log. After that it either re-arms the progress
    ''' display for a /update run or, in silent mode, waits and then terminates the program.
    ''' </summary>
    Private Sub updater_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles updater.RunWorkerCompleted
        BtnPerformUpdates.Show()
        CHKBTN.Show()
        updateprogressbar.Hide()
        progressbartimer.Stop()
        CLOSEBTN.Hide()
        ' WriteAllText is called with append set to True, so each run adds to the same
        ' computer-named .rtf file. If RallaTixLogFolder is set but the folder does not exist,
        ' nothing is written. Only an empty or null setting falls back to the root of C:.
        If DisableLogs = False Then
            If String.IsNullOrEmpty(RallaTixLogFolder) = False Then
                Dim dirExists As Boolean
                dirExists = My.Computer.FileSystem.DirectoryExists(RallaTixLogFolder)
                If dirExists = True Then
                    My.Computer.FileSystem.WriteAllText(RallaTixLogFolder & "\" & My.Computer.Name & ".rtf", RTB.Text, True)
                End If
            Else
                My.Computer.FileSystem.WriteAllText("C:\" & My.Computer.Name & ".rtf", RTB.Text, True)
            End If
        End If

        ' Command() returns the raw argument string, and Contains matches "/update" anywhere in
        ' it, including inside a longer switch.
        If Command().ToString.Contains("/update") Then
            CLOSEBTN.Show()
            RTB.ResetText()
            progressbartimer.Start()
            progressbartimer.Interval = 500
            updateprogressbar.Show()
        Else
            ' In silent mode this blocks the UI thread for 60 seconds before End stops the process
            ' outright. The lines after this block are then never reached.
            If runsilently = 1 Then
                Thread.Sleep(60000)
                End
            End If
        End If
        UpdateBtnImage.Show()
        CLOSEBTN.Text = "Cancel Updater..."
    End Sub

    Private Sub OptionsTab_MouseEnter(sender As System.Object, e As System.EventArgs) Handles OptionsTab.MouseEnter
        ActiveControl = OptionsTab
    End Sub
    ''' <summary>
    ''' Background worker that searches for pending updates, optionally installs them through a
    ''' downloaded script, and then rescans to judge the result. On Error Resume Next skips any
    ''' failing statement, so Err is inspected only after each search block.
    ''' </summary>
    Private Sub Winudpate_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles Winupdate.DoWork
        On Error Resume Next

        If System.IO.Directory.Exists(path) = False Then
            System.IO.Directory.CreateDirectory(path)
        End If

        ' DoWork does not run on the UI thread, so the buttons are hidden through Invoke, which
        ' runs Hide on the thread that owns them.
        BTN.Invoke(New MethodInvoker(AddressOf BTN.Hide))
        CHKBTN.Invoke(New MethodInvoker(AddressOf CHKBTN.Hide))
        ' Clears any error left by the directory creation or the Invoke calls so that the later
        ' Err check reflects only the update search.
        Err.Clear()

        ' Each ReportProgress call passes one log line as its user state, with a constant
        ' percentage of 1.
        Winupdate.ReportProgress(1, "Contacting Windows Update Server " & CDate(Date.Now) & " Please Wait..." & Environment.NewLine)

        ' Create an updateSession Object to search for update
        Dim updateSession = CreateObject("Microsoft.Update.Searcher")

        ' Create a search Object
        Dim SearchResult = updateSession.Search("IsInstalled=0 and Type='Software' and AutoSelectOnWebSites=1")

        ' Create a result Object
        Dim Updates = SearchResult.Updates
        ' One check covers CreateObject, Search and the Updates property, since a failure in any
        ' of them leaves Err set.
        If Err.Number <> 0 Then
            Winupdate.ReportProgress(1, Environment.NewLine & "Windows Update search failed: " & Err.Description)
            Exit Sub
        End If

        ' Check number of updates and display them to user
        Dim i As Integer = 0
        ' The loop index and every member access on Updates are late-bound. Each item matching
        ' both conditions raises the count; for example, three returned updates give i = 3.
        For index As Object = 0 To Updates.Count - 1
            If Updates.Item(index).IsInstalled = False And
             Updates.Item(index).AutoSelectOnWebSites = True Then
                i = i + 1
                Dim updatetype As String = "High Priority Update"
                Winupdate.ReportProgress(1, "Critical Update - " & Updates.Item(index).Title)
            End If
        Next
        Winupdate.ReportProgress(1, Environment.NewLine & "High Priority Updates: " & CStr(i))
        ' The string "1" is converted to a number for the comparison, so this branch runs whenever
        ' at least one update was found.
        If i >= "1" Then
            ' Kept so the rescan below can tell whether the number of pending updates went down.
            firstcriticalupdatescan = i
            If Command().ToString.Contains("/update") Or (AutoRunWindowsUpdates.Checked = True) Then
                winudpateyes = 1
                ' The script is saved under path, which the start of this method creates if it is
                ' missing.
                My.Computer.Network.DownloadFile(winupdatedownload, path & "\update.vbs")
                Winupdate.ReportProgress(1, Environment.NewLine & "Downloading and Installing Windows Updates please wait...")
                Dim pStartInfo As New ProcessStartInfo
                pStartInfo.FileName = path & "\update.vbs"
                pStartInfo.Arguments = ""
                Dim pProcess As New Process
                pProcess.EnableRaisingEvents = True
                pProcess.StartInfo = pStartInfo
                pProcess.Start()
                ' Polls every 250 ms until the script process exits, pumping messages between
                ' checks, so the rescan only starts after installation finishes.
                Do Until pProcess.HasExited()
                    Application.DoEvents()
                    System.Threading.Thread.Sleep(250)
                Loop
            Else
                ' MsgBox returns the clicked button, and only a Yes answer downloads and runs the
                ' same script as the automatic branch.
                Dim winupdates As Integer = MsgBox("Would you like RallaTix to perform " & CStr(i) & " Important Windows Updates", MsgBoxStyle.YesNo, "Windows Updates")
                If winupdates = vbYes Then
                    winudpateyes = 1
                    My.Computer.Network.DownloadFile(winupdatedownload, path & "\update.vbs")
                    Winupdate.ReportProgress(1, Environment.NewLine & "Downloading and installing Windows Updates please wait...")
                    Dim pStartInfo As New ProcessStartInfo
                    pStartInfo.FileName = path & "\update.vbs"
                    pStartInfo.Arguments = ""
                    Dim pProcess As New Process
                    pProcess.EnableRaisingEvents = True
                    pProcess.StartInfo = pStartInfo
                    pProcess.Start()
                    Do Until pProcess.HasExited()
                        Application.DoEvents()
                        System.Threading.Thread.Sleep(250)
                    Loop
                End If
            End If
            ' Rescans with the same criteria, so its count can be compared directly with
            ' firstcriticalupdatescan.
            If Command().ToString.Contains("/update") Or winudpateyes = 1 Then
                Winupdate.ReportProgress(1, Environment.NewLine & "Checking to see if updates were successfull")

                'LOOP UPDATE SCAN
                Err.Clear()
                Dim updateSession1 = CreateObject("Microsoft.Update.Searcher")

                ' Create a search Object
                Dim SearchResult1 = updateSession.Search("IsInstalled=0 and Type='Software' and AutoSelectOnWebSites=1")

                ' Create a result Object
                Dim Updates1 = SearchResult1.Updates
                If Err.Number <> 0 Then
                    Winupdate.ReportProgress(1, Environment.NewLine & "Windows Update search failed: " & Err.Description)
                    Exit Sub
                End If

                Dim y As Integer = 0
                Dim b As Integer = 0

                ' b counts pending items not auto-selected on websites, and y counts pending
                ' auto-selected ones. Only y feeds the comparison and the reboot decision.
                For index1 As Object = 0 To Updates1.Count - 1
                    If Updates1.Item(index1).IsInstalled = False And
                     Updates1.Item(index1).AutoSelectOnWebSites = False Then
                        b = b + 1
                        Dim updatetype5 As String = "Optional Update"
                    Else
                        If Updates1.Item(index1).IsInstalled = False And
                         Updates1.Item(index1).AutoSelectOnWebSites = True Then
                            y = y + 1
                            Dim updatetype As String = "High Priority Update"
                        End If
                    End If
                Next
                secondcriticalupdatescan = y
                'END LOOP UPDATE SCAN
                If secondcriticalupdatescan <> firstcriticalupdatescan Then
                    Winupdate.ReportProgress(1, Environment.NewLine & "Updates were Installed Successfully Exit Code " & ExitCode)
                End If
                ' If updates are still pending, this opens wuapp.exe from the system folder when
                ' that file exists. Otherwise it opens the Windows Update website in the default
                ' browser.
                If y >= "1" Then
                    Dim winudpaterestart As String
                    If y >= 1 Then
                        Winupdate.ReportProgress(1, Environment.NewLine & "There are still some Critical Updates needed a reboot is probably required before these can be installed. Windows Updater will be opened...")
                        Dim windowsupdateloc As String = Environment.GetFolderPath(Environment.SpecialFolder.System) & "\wuapp.exe"
                        Dim windowsupdatex As String = Environment.GetFolderPath(Environment.SpecialFolder.System) & "\wuapp.exe"
                        If File.Exists(windowsupdatex) Then
                            winudpaterestart = "1"
                        Else
                            winudpaterestart = "0"
                        End If
                        If File.Exists(windowsupdatex) Then
                            winudpaterestart = "1"
                        Else
                            winudpaterestart = "0"
                        End If
                        If winudpaterestart = "1" Then : Process.Start(windowsupdatex) : End If
                        If winudpaterestart = "0" Then : Process.Start("http://www.update.microsoft.com") : End If
                    End If
                Else
                    ' Reached only when the rescan finds no pending auto-selected updates.
                    Winupdate.ReportProgress(1, Environment.NewLine & "All updates applied sucessfully!")
                    updatelbl.Text = "Updates Compliant"
                End If
            Else
                Winupdate.ReportProgress(1, Environment.NewLine & "Windows Updates Skipped...")
            End If
        Else
            ' Reached when the first scan finds no pending auto-selected updates, so nothing is
            ' downloaded.
            Winupdate.ReportProgress(1, Environment.NewLine & "Windows updates are compliant")
        End If
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after the Windows Update worker. It restores the controls and appends
    ''' the log to LogSavePath, using the same fallback rules as the updater's handler. It then acts
    ''' on the shutdown, restart or silent options, each of which ends the program.
    ''' </summary>
    Private Sub winupdate_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles Winupdate.RunWorkerCompleted
        updateprogressbar.Hide()
        progressbartimer.Stop()
        updateprogressbar.Hide()
        CLOSEBTN.Hide()
        CHKBTN.Show()
        BTN.Show()
        If DisableLogs = False Then
            If String.IsNullOrEmpty(LogSavePath) = False Then
                Dim dirExists As Boolean
                dirExists = My.Computer.FileSystem.DirectoryExists(LogSavePath)
                If dirExists = True Then
                    My.Computer.FileSystem.WriteAllText(LogSavePath & "\" & My.Computer.Name & ".rtf", RTB.Text, True)
                End If
            Else
                My.Computer.FileSystem.WriteAllText("C:\" & My.Computer.Name & ".rtf", RTB.Text, True)
            End If
        End If
        ' Shutdown is tested first, and End stops execution, so when both boxes are checked only
        ' the shutdown command is issued. Both commands give a 30-second delay.
        If CHK_Shutdown.Checked = True Then
            startprocess(winRoot & "\shutdown.exe", "-s -t 30", False, True)
            End
        End If
        If CHK_Restart.Checked = True Then
            startprocess(winRoot & "\shutdown.exe", "-r -t 30", False, True)
            End
        End If
        If runsilently = 1 Then
            Thread.Sleep(60000)
            End
        End If
    End Sub

    ''' <summary>
    ''' Background check that only counts pending auto-selected updates to set the update label's
    ''' text. Nothing is installed here. If the search fails, the label reads "Update Check Failed"
    ''' and the method returns.
    ''' </summary>
    Private Sub winupdateload_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles winupdateload.DoWork
        On Error Resume Next
        ' Create an updateSession Object to search for update
        Dim updateSession = CreateObject("Microsoft.Update.Searcher")

        ' Create a search Object

        Dim SearchResult = updateSession.Search("IsInstalled=0 and Type='Software' and AutoSelectOnWebSites=1")
        ' Create a result Object

        Dim Updates = SearchResult.Updates
        If Err.Number <> 0 Then
            updatelbl.Text = "Update Check Failed"
            Exit Sub
        End If


        ' Check number of updates and display them to user
        Dim i As Integer = 0
        Dim y As Integer = 0

        For index As Object = 0 To Updates.Count - 1
            If Updates.Item(index).IsInstalled = False And
             Updates.Item(index).AutoSelectOnWebSites = True Then
                i = i + 1
                Dim updatetype As String = "High Priority Update"
            End If
        Next
        Dim wuappFound As String
        Dim windowsupdate As String = Environment.GetFolderPath(Environment.SpecialFolder.System) & "\wuapp.exe"
        If File.Exists(windowsupdate) Then
            wuappFound = "1"
        Else
            wuappFound = "0"
        End If

        ' y stays 0, so the label depends on i alone. For example, i = 1 gives "Install 1 Update",
        ' i = 4 gives "Install 4 Updates", and 0 gives "Updates Compliant".
        If i + y = "1" Then
            updatelbl.Text = "Install " & CStr(i) & " Update"
        End If
        If i + y > "1" Then
            updatelbl.Text = "Install " & CStr(i) & " Updates"
        End If
        If i + y < "1" Then
            updatelbl.Text = "Updates Compliant"
        End If
    End Sub
    ''' <summary>
    ''' Appends a line to RTB in a colour chosen by keyword: green first, then orange-red, red, dark
    ''' blue, and black otherwise. The first matching branch wins, so a line containing both
    ''' "SUCCESS" and "FAILED" comes out green. Most checks upper-case the text, but several phrases
    ''' are matched with their exact case.
    ''' </summary>
    Public Sub WriteTextOut(text)
        ' And binds tighter than Or, so the SelectionColor = Black test applies only to the last
        ' keyword of each chain. Short keywords such as "RED" also match inside longer words, so
        ' "REQUIRED" turns a line red.
        If text.ToString.ToUpper.Contains("SUCCESSFULLY") Or text.ToString.ToUpper.Contains("COMPLETE") Or text.ToString.ToUpper.Contains("RALLATIX OPTIONS:") Or text.ToString.ToUpper.Contains("SUCCESS") Or text.ToString.ToUpper.Contains("RALLATIX UPDATE COMPLETE") Or text.ToString.ToUpper.Contains("INSTALL COMPLETE") Or text.ToString.ToUpper.Contains("STARTED AT") Or text.ToString.ToUpper.Contains("OPERATING SYSTEM: ") Or text.ToString.ToUpper.Contains("NO OPTIONAL SOFTWARE CHECKED") Or text.ToString.ToUpper.Contains("SUCCESSFULL") Or text.ToString.ToUpper.Contains("GREEN") Or text.ToString.ToUpper.Contains("DOWNLOADING AND INSTALLING WINDOWS UPDATES") Or text.ToString.ToUpper.Contains("ALL UPDATES APPLIED SUCESSFULLY!") Or text.ToString.ToUpper.Contains("SOFTWARE CHECKED") Or text.ToString.ToUpper.Contains("SUCCESSFULL") Or text.ToString.ToUpper.Contains("GREEN") Or text.ToString.ToUpper.Contains("ALL WINDOWS UPDATES ARE COMPLIANT!") Or text.ToString.ToUpper.Contains("ALL UPDATES APPLIED SUCESSFULLY!") Or text.ToString.ToUpper.Contains("INSTALL FINISHED") Or text.ToString.ToUpper.Contains("CONTACTING WINDOWS UPDATE") Or text.ToString.ToUpper.Contains("COMMON UPDATES NEEDED") Or text.ToString.ToUpper.Contains("NEWS:") And RTB.SelectionColor = Color.Black Then
            RTB.SelectionColor = Color.DarkGreen
            RTB.AppendText(text)
        ElseIf text.ToString.ToUpper.Contains("DEBUG:") Or text.ToString.Contains("You might have more than one") Or text.ToString.Contains("Local definition file being used") Or text.ToString.ToUpper.Contains("THIS UPDATE HAS BEEN SKIPPED") And RTB.SelectionColor = Color.Black Then
            RTB.SelectionColor = Color.OrangeRed
            RTB.AppendText(text)
        ElseIf text.ToString.ToUpper.Contains("FAILED") Or text.ToString.Contains("Cancelling update process please wait...") Or text.ToString.Contains("since update process is cancelling") Or text.ToString.ToUpper.Contains("PROGRAM:") Or text.ToString.ToUpper.Contains("UNABLE TO FIND") Or text.ToString.ToUpper.Contains("CRITICAL UPDATE") Or text.ToString.ToUpper.Contains("RED") Or text.ToString.ToUpper.Contains("DETECTED ANOTHER INSTALLATION") Or text.ToString.ToUpper.Contains("PLEASE CLOSE") Or text.ToString.ToUpper.Contains("RALLATIX UPDATE NEEDED:") Or text.ToString.ToUpper.Contains("WINDOWS UPDATE SKIPPED") And RTB.SelectionColor = Color.Black Then
            RTB.SelectionColor = Color.Red
            RTB.AppendText(text)
        ElseIf text.ToString.ToUpper.Contains("SKIPPED BY USER") Or text.ToString.ToUpper.Contains("SAVING LOG TO") And RTB.SelectionColor = Color.Black Then
            RTB.SelectionColor = Color.DarkBlue
            RTB.AppendText(text)
        Else
            ' Resets the colour so that a colour set by a previous line does not carry over into
            ' plain text.
            If RTB.SelectionColor <> Color.Black Then
                RTB.SelectionColor = Color.Black
            End If
            RTB.AppendText(text)
        End If
        ' This parses as (text = "...") = False, so every line except that exact legend text gets
        ' a trailing newline.
        If text = "Black = Application Not Installed" = False Then
            RTB.AppendText(Environment.NewLine)
        End If
    End Sub

    ''' <summary>
    ''' Opens the web page in the default browser through the shell.
    ''' </summary>
    Private Sub LOGOICON_Click(sender As System.Object, e As System.EventArgs) Handles LOGOICON.Click
        Process.Start("https://www.vendor.example")
    End Sub


    ''' <summary>
    ''' Opens the web page in the default browser through the shell.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox2.Click
        Process.Start("https://twitter.com/ExampleVendorNews")
    End Sub

End Class
