' Prepares the updater window when the form loads. It stops at once unless the user holds the
' administrator role. It then imports saved registry settings, reads the options and clears the
' cache folder. Next it loads and renames the app definitions and runs a first check of the
' installed apps. Command-line switches decide how the run goes on: /AUTO places the window and
' starts updating, /S minimises it and updates silently, and /UPDATE alone shows a progress view.
Imports System.IO
Imports System.Threading
Imports System.ComponentModel
Imports System.Security.Principal
Partial Public Class VELVEREN
    Inherits System.Windows.Forms.Form

    Private Sub patch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Control.CheckForIllegalCrossThreadCalls = False
        ' End stops the whole process here, so no later step runs for an account without the
        ' administrator role.
        If Not My.User.IsInRole(ApplicationServices.BuiltInRole.Administrator) Then
            MsgBox("Your account does not have administrative privileges on this machine. RallaTix requires administrative rights to run correctly use a account with administrative rights to run RallaTix.", MsgBoxStyle.Exclamation, "RallaTix")
            End
        End If
        CheckConnections()

        Dim osVersion As Version = Environment.OSVersion.Version
        ' For example, Windows 8 reports 6.2 and Windows 10 reports 10.0, so Win8orHigher is set.
        If osVersion.Major > 6 OrElse (osVersion.Major = 6 And osVersion.Minor > 1) Then
            Win8orHigher = True
        ElseIf osVersion.Major <= 5 Then
            XPorLower = True
        End If

        Dim str1 As String = CStr(My.Application.Info.Version.MinorRevision)
        ' Only the digit count of MinorRevision is tested. A revision of 5 gives "5", one
        ' character, so the title says Stable; a revision of 12 gives "12", so it says Beta.
        If str1.Count >= 2 Then
            Text = "RallaTix Updater " & My.Application.Info.Version.ToString & " - Beta"
        Else
            Text = "RallaTix Updater " & My.Application.Info.Version.ToString & " - Stable"
        End If

        ComboBox_Options_Language.Text = "English"

        If My.Computer.FileSystem.FileExists(path & "\RallaTixUpdaterBeta.exe") Then My.Computer.FileSystem.DeleteFile(path & "\RallaTixUpdaterBeta.exe")
        If My.Computer.FileSystem.FileExists(path & "\RallaTixUpdater.exe") Then My.Computer.FileSystem.DeleteFile(path & "\RallaTixUpdater.exe")
        If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\RallaTix.settings") Then
            startprocess(winRoot & "reg.exe", " import " & Chr(34) & My.Application.Info.DirectoryPath & "\RallaTix.settings" & Chr(34), True, True)
        End If
        ' The options are read before the cache is cleared, so that KeepContent is already known.
        StartupOptions()
        ' The window opens with the size and place that closing saved; FormClosing empties TempFolder.
        Me.Size = My.Settings.CustomClientSize
        Me.Location = My.Settings.Location
        TempFolder = FileSystemUtil.GetWorkingFolder
        Try
            ' The cache folder and all its contents are removed only when KeepContent is False. A
            ' failure shows a message, and loading still goes on.
            If Directory.Exists(path) And KeepContent = False Then My.Computer.FileSystem.DeleteDirectory(path, FileIO.DeleteDirectoryOption.DeleteAllContents)
        Catch ex As Exception
            MsgBox("Unable to delete cache directory.", MsgBoxStyle.Exclamation, "RallaTix")
        End Try
        ' IntPtr.Size is 8 only in a 64-bit process, so is64bit and the x64 or x86 label follow
        ' this process's bitness.
        If IntPtr.Size = 8 Then
            is64bit = 1
        End If
        ' Definitions are loaded, converted and renamed before the panels are sorted and before
        ' check runs.
        GetDefinitions()
        ConvertDefVersions()
        RenameOther()
        RenameOtherx86andx64Apps()
        ' The app names are final now: each app panel is laid out in name order, icon beside box.
        ControlSorter.Sort(Panel_MainApps)
        ControlSorter.Sort(Panel_PortableApps)
        TotalUpdates.Start()
        FirstOptionsCheck = False
        SelfUpdate()
        Try
            ' Errors from navigation are swallowed, so a page that fails to load does not stop the
            ' rest of the setup.
            WebBrowser_RallaTix.Navigate(WebsiteURL)
        Catch ex As Exception
        End Try
        If is64bit = 1 Then
            LblOsName.Text = LblOsName.Text & My.Computer.Info.OSFullName & " x64"
        Else
            LblOsName.Text = LblOsName.Text & My.Computer.Info.OSFullName & " x86"
        End If
        LblHostname.Text = LblHostname.Text & My.Computer.Name
        check(False)
        SetAppGroupForeColor()
        If Not Chk_Options_DisableAutoCollapsingOfGroups.Checked Then AutoCollapseGroups()
        FirstCheck = False
        AutoCheckApps()
        ComplianceIcon()
        ' These lines are sent through updater's progress reporting with the same value, 12, to
        ' explain the colours that check gives the app names.
        updater.ReportProgress(12, Environment.NewLine & Environment.NewLine & "Green = Updated Application Installed")
        updater.ReportProgress(12, "Red = Outdated Application Installed")
        updater.ReportProgress(12, "Black = Application Not Installed")
        If Command().ToUpper.ToString.Contains("/AUTO") Then
            autoupdateswitch = 1
            Cursor = Cursors.WaitCursor
            ' The window's top-left corner is set 820 by 515 pixels in from the bottom-right of
            ' the working area. For example, a 1920 by 1040 area puts it at (1100, 525).
            Dim PrimaryScreenWidth As Integer = Screen.PrimaryScreen.WorkingArea.Width - 820
            Dim PrimaryScreenHeight As Integer = Screen.PrimaryScreen.WorkingArea.Height - 515
            With Me
                .Location = New Point(PrimaryScreenWidth, PrimaryScreenHeight)
                Button_Click(BtnPerformUpdates, EventArgs.Empty)
            End With
        End If
        If Command().ToUpper.ToString.Contains("/S") Then
            WindowState = FormWindowState.Minimized
            autoupdateswitch = 1
            runsilently = 1
            Button_Click(BtnPerformUpdates, EventArgs.Empty)
        End If
        ' /UPDATE is honoured only when neither /AUTO nor /S is given. In that case it shows the
        ' progress; the Windows update worker it started belongs to the other version.
        If Command().ToUpper.ToString.Contains("/AUTO") Or Command().ToUpper.ToString.Contains("/S") Then
            runsilently = 1
        ElseIf Command().ToUpper.ToUpper.Contains("/UPDATE") Then
            CLOSEBTN.Show()
            progressbartimer.Start()
            progressbartimer.Interval = 500
            RTB.ResetText()
            updateprogressbar.Show()
        End If
        ' With no switch given, the option starts the run as /AUTO does.
        If Chk_Options_AutoStartUpdateOnOpen.Checked = True And Command() = "" Then Button_Click(BtnPerformUpdates, EventArgs.Empty)

    End Sub
End Class
