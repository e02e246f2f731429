Imports System.IO
Imports Microsoft.Win32
Imports Microsoft.Win32.TaskScheduler

Partial Public Class VELVEREN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Creates or removes the desktop shortcut for this executable. Both helper files are deleted
    ''' first because WriteAllText below appends. Without the deletion, a second run would add a
    ''' second copy of the script after the old one.
    ''' </summary>
    Public Sub DesktopShortCut(ByVal Create As Boolean)

        If My.Computer.FileSystem.FileExists("c:\rallatixupdates\shortcut.txt") Then My.Computer.FileSystem.DeleteFile("c:\rallatixupdates\shortcut.txt")
        If My.Computer.FileSystem.FileExists("C:\RallaTixUpdates\CreateShortCut.vbs") Then My.Computer.FileSystem.DeleteFile("C:\RallaTixUpdates\CreateShortCut.vbs")
        ' The directory held in path is created, if it is absent, before anything is downloaded or
        ' written.
        If Not Directory.Exists(path) Then Directory.CreateDirectory(path)
        ' When Create is True, a script template is downloaded and its placeholder is replaced
        ' with the running executable's full path. The result is saved as a .vbs file, which
        ' wscript.exe from winRoot then runs to make the shortcut.
        If Create = True Then
            My.Computer.Network.DownloadFile("https://updates.example/freeupdater/updates/rallatix/shortcut.txt", "c:\rallatixupdates\shortcut.txt")

            Dim CreateShortCut As String = IO.File.ReadAllText("c:\rallatixupdates\shortcut.txt")
            ' Replace changes every occurrence of PATHHERE, so each place the template names the
            ' target gets the same path.
            CreateShortCut = CreateShortCut.Replace("PATHHERE", Application.ExecutablePath.ToString)
            ' The text is written as ASCII, so any characters in the executable path outside the
            ' ASCII range become question marks in the script.
            My.Computer.FileSystem.WriteAllText("c:\RallaTixUpdates\CreateShortCut.vbs", CreateShortCut.ToString, True, System.Text.Encoding.ASCII)
            startprocess(winRoot & "wscript.exe", " c:\RallaTixUpdates\CreateShortCut.vbs", False, True)
        ElseIf My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.Desktop.ToString & "/RallaTix Updater.lnk") Then
            My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.SpecialDirectories.Desktop.ToString & "/RallaTix Updater.lnk")
        End If
    End Sub

    ''' <summary>
    ''' Keeps the Adobe Flash Player option from being selected on Windows versions after 6.1. The
    ''' check runs only when the box becomes checked. Setting Checked to False inside the handler
    ''' raises CheckedChanged again, but that second call sees an unchecked box and does nothing.
    ''' </summary>
    Private Sub Chk_FlashPlayer_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chk_AdobeFlashPlayer.CheckedChanged
        If Chk_AdobeFlashPlayer.Checked Then
            Dim myVersion As Version = Environment.OSVersion.Version

            ' Version 6.1 passes, because Major is 6 and Minor 1 is not above 1. Version 6.2 fails
            ' on the second test and 10.0 fails on the first. Both operands of the plain And are
            ' evaluated, which has no effect here.
            If myVersion.Major > 6 OrElse (myVersion.Major = 6 And myVersion.Minor > 1) Then

                Chk_AdobeFlashPlayer.Checked = False
                ' The box is set to black and disabled. The group Check All handlers select only
                ' black boxes, so they may still check it; this handler then clears it again.
                Chk_AdobeFlashPlayer.ForeColor = Color.Black
                Chk_AdobeFlashPlayer.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows a fixed list of applications in an information box. The list is typed here and is not
    ''' read from the checkboxes.
    ''' </summary>
    Private Sub Label9_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        MsgBox("Adobe Reader" & Environment.NewLine & "Firefox" & Environment.NewLine & "Microsoft Security Essentials" & Environment.NewLine & "TeamViewer" & Environment.NewLine & "Thunderbird", MsgBoxStyle.Information, "Apps That Support Languages")
    End Sub

    ''' <summary>
    ''' On Enter, every checkbox in the app list whose caption contains the search text, ignoring
    ''' case, is highlighted yellow. All other checkboxes are reset.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SoftwareSearch.KeyDown
        If e.KeyCode = Keys.Enter Then
            For Each current As Control In FlowLayoutPanel_AppsMain.Controls
                If TypeOf (current) Is CheckBox Then
                    ' Each checkbox is first reset to a light gray-blue (239, 242, 246), so
                    ' highlights from an earlier search do not remain on boxes that no longer
                    ' match.
                    DirectCast(current, CheckBox).BackColor = Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
                    ' Both sides are upper-cased, so a search for "fire" matches "Firefox". An
                    ' empty search string is contained in every caption, so then every box turns
                    ' yellow.
                    If DirectCast(current, CheckBox).Text.ToUpper.Contains(SoftwareSearch.Text.ToUpper) Then
                        DirectCast(current, CheckBox).BackColor = Color.Yellow
                        ' Focus moves to each match in turn, in the panel's control order. The
                        ' next lines then move it away again.
                        DirectCast(current, CheckBox).Focus()
                    End If
                End If
            Next
            ' After the search, focus goes to the app list and the box shows its placeholder
            ' again, so the typed query is gone once Enter has been pressed.
            Me.ActiveControl = FlowLayoutPanel_AppsMain
            SoftwareSearch.Text = "Search Apps"
        End If
    End Sub

    ''' <summary>
    ''' Handles both export buttons. The user picks a folder, and reg.exe writes the
    ''' HKLM\Software\RallaTix\Options key to RallaTix.settings in it. The /Y switch lets reg.exe
    ''' overwrite an existing file there without asking.
    ''' </summary>
    Private Sub BTN_Export_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Export.Click, Btn_Options_Export.Click
        Dim fbd As FolderBrowserDialog = New FolderBrowserDialog()
        ' Cancelling the folder dialog leaves the method before anything is written or shown.
        If fbd.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        Dim result = fbd.SelectedPath

        If My.Computer.FileSystem.DirectoryExists(fbd.SelectedPath) Then

            ' The key and the output path are each wrapped in doubled quotes, so folder names with
            ' spaces reach reg.exe as a single argument.
            startprocess(winRoot & "reg.exe", " export ""HKLM\Software\RallaTix\Options"" """ & result & "\RallaTix.settings"" /Y", True, True)

            MsgBox("Settings exported to " & result & "\RallaTix.settings. Note: If the RallaTix.settings file exist in the same directory as RallaTix.exe, the settings will auto apply when RallaTix is run.", MsgBoxStyle.Information, "Restart RallaTix")
        Else
            ' This branch runs only when the selected folder does not exist at the time of the
            ' check.
            MsgBox("Path Not Found.", MsgBoxStyle.Exclamation, "Error")
        End If
    End Sub

    ''' <summary>
    ''' Imports a settings file the user picks by passing it to reg.exe import, which merges the
    ''' keys in that file into the registry. Nothing in this method reloads the options, which is
    ''' why the message asks for a restart.
    ''' </summary>
    Private Sub Button1_Click_5(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim ofd As OpenFileDialog = New OpenFileDialog()
        ofd.Title = "Open File Dialog"
        ofd.InitialDirectory = My.Application.Info.DirectoryPath
        ' The pattern *.settings* also lists files whose extension only starts with settings, such
        ' as a copy named RallaTix.settings.bak.
        ofd.Filter = "Settings File (*.settings*)|*.settings*"
        ofd.FilterIndex = 2

        If (ofd.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
            Dim result = ofd.FileName
            If My.Computer.FileSystem.FileExists(ofd.FileName) Then
                ' The file name is quoted so that paths containing spaces are passed to reg.exe as
                ' one argument.
                startprocess(winRoot & "reg.exe", " import """ & ofd.FileName & """", True, True)
                MsgBox("You need to restart RallaTix for setting to apply. Note: If the RallaTix.settings file exist in the same directory as RallaTix.exe, the settings will auto apply when RallaTix is run.", MsgBoxStyle.Information, "Restart RallaTix")
            Else
                MsgBox("Path Not Found.", MsgBoxStyle.Exclamation, "Error")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clears the "Search Apps" placeholder on click so the user types into an empty box. Text the
    ''' user has already typed is left as it is.
    ''' </summary>
    Private Sub SoftwareSearch_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SoftwareSearch.MouseClick
        If SoftwareSearch.Text = "Search Apps" Then SoftwareSearch.Text = Nothing
    End Sub

    ''' <summary>
    ''' Moving the mouse out of the box restores the placeholder every time, which discards any text
    ''' typed but not yet searched with Enter.
    ''' </summary>
    Private Sub SoftwareSearch_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles SoftwareSearch.MouseLeave
        SoftwareSearch.Text = "Search Apps"
    End Sub

    ''' <summary>
    ''' Moves focus to the app list whenever the pointer enters the app panel.
    ''' </summary>
    Private Sub AppPanel_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles AppPanel.MouseEnter
        Me.ActiveControl = FlowLayoutPanel_AppsMain
    End Sub

    ''' <summary>
    ''' Check All / Un-Check All toggle for the "Common" group, where the button's own text holds
    ''' the state. On "Check All" it checks each unchecked checkbox tagged "Common" whose caption is
    ''' black, then flips the text. Otherwise it unchecks every checked box with that tag.
    ''' </summary>
    Private Sub SelectCommon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectCommon.Click
        If SelectCommon.Text = "Check All" Then
            For Each current As Control In FlowLayoutPanel_AppsMain.Controls
                ' And binds tighter than AndAlso, so the TypeOf test guards the whole And group
                ' and DirectCast runs only on checkboxes. A box drawn in any colour other than
                ' black is skipped.
                If TypeOf (current) Is CheckBox AndAlso DirectCast(current, CheckBox).Checked = False And current.Tag = "Common" And DirectCast(current, CheckBox).ForeColor = Color.Black Then
                    DirectCast(current, CheckBox).Checked = True
                End If
            Next
            SelectCommon.Text = "Un-Check All"

        Else
            For Each current As Control In FlowLayoutPanel_AppsMain.Controls
                ' Unchecking ignores ForeColor, so it also clears boxes that Check All would have
                ' skipped.
                If TypeOf (current) Is CheckBox AndAlso DirectCast(current, CheckBox).Checked = True And current.Tag = "Common" Then
                    DirectCast(current, CheckBox).Checked = False
                End If
            Next
            SelectCommon.Text = "Check All"
        End If
    End Sub

    ''' <summary>
    ''' Moves focus to Panel_Skip whenever the pointer enters it.
    ''' </summary>
    Private Sub Panel1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel_Skip.MouseEnter
        Me.ActiveControl = Panel_Skip
    End Sub

    ''' <summary>
    ''' Same text-driven toggle as the Common group, applied to checkboxes tagged "Utilities";
    ''' checking needs a black caption, unchecking does not.
    ''' </summary>
    Private Sub SelectUtilities_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectUtilities.Click
        If SelectUtilities.Text = "Check All" Then
            For Each current As Control In FlowLayoutPanel_AppsMain.Controls
                If TypeOf (current) Is CheckBox AndAlso DirectCast(current, CheckBox).Checked = False And current.Tag = "Utilities" And DirectCast(current, CheckBox).ForeColor = Color.Black Then
                    DirectCast(current, CheckBox).Checked = True
                End If
            Next
            SelectUtilities.Text = "Un-Check All"

        Else
            For Each current As Control In FlowLayoutPanel_AppsMain.Controls
                If TypeOf (current) Is CheckBox AndAlso DirectCast(current, CheckBox).Checked = True And current.Tag = "Utilities" Then
                    DirectCast(current, CheckBox).Checked = False
                End If
            Next
            SelectUtilities.Text = "Check All"
        End If
    End Sub

    ''' <summary>
    ''' Same toggle, applied to checkboxes tagged "Developer".
    ''' </summary>
    Private Sub SelectDeveloper_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectDeveloper.Click
        If SelectDeveloper.Text = "Check All" Then
            For Each current As Control In FlowLayoutPanel_AppsMain.Controls
                If TypeOf (current) Is CheckBox AndAlso DirectCast(current, CheckBox).Checked = False And current.Tag = "Developer" And DirectCast(current, CheckBox).ForeColor = Color.Black Then
                    DirectCast(current, CheckBox).Checked = True
                End If
            Next
            SelectDeveloper.Text = "Un-Check All"

        Else
            For Each current As Control In FlowLayoutPanel_AppsMain.Controls
                If TypeOf (current) Is CheckBox AndAlso DirectCast(current, CheckBox).Checked = True And current.Tag = "Developer" Then
                    DirectCast(current, CheckBox).Checked = False
                End If
            Next
            SelectDeveloper.Text = "Check All"
        End If
    End Sub

    ''' <summary>
    ''' Same toggle, applied to checkboxes tagged "MediaTools".
    ''' </summary>
    Private Sub SelectMediaTools_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectMediaTools.Click
        If SelectMediaTools.Text = "Check All" Then
            For Each current As Control In FlowLayoutPanel_AppsMain.Controls
                If TypeOf (current) Is CheckBox AndAlso DirectCast(current, CheckBox).Checked = False And current.Tag = "MediaTools" And DirectCast(current, CheckBox).ForeColor = Color.Black Then
                    DirectCast(current, CheckBox).Checked = True
                End If
            Next
            SelectMediaTools.Text = "Un-Check All"

        Else
            For Each current As Control In FlowLayoutPanel_AppsMain.Controls
                If TypeOf (current) Is CheckBox AndAlso DirectCast(current, CheckBox).Checked = True And current.Tag = "MediaTools" Then
                    DirectCast(current, CheckBox).Checked = False
                End If
            Next
            SelectMediaTools.Text = "Check All"
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for checkboxes tagged "Graphics". The handler is wired to SelectGraphics.Click,
    ''' whatever its method name says.
    ''' </summary>
    Private Sub Label16_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectGraphics.Click
        If SelectGraphics.Text = "Check All" Then
            For Each current As Control In FlowLayoutPanel_AppsMain.Controls
                If TypeOf (current) Is CheckBox AndAlso DirectCast(current, CheckBox).Checked = False And current.Tag = "Graphics" And DirectCast(current, CheckBox).ForeColor = Color.Black Then
                    DirectCast(current, CheckBox).Checked = True
                End If
            Next
            SelectGraphics.Text = "Un-Check All"

        Else
            For Each current As Control In FlowLayoutPanel_AppsMain.Controls
                If TypeOf (current) Is CheckBox AndAlso DirectCast(current, CheckBox).Checked = True And current.Tag = "Graphics" Then
                    DirectCast(current, CheckBox).Checked = False
                End If
            Next
            SelectGraphics.Text = "Check All"
        End If
    End Sub

    ''' <summary>
    ''' Same toggle, applied to checkboxes tagged "Multimedia".
    ''' </summary>
    Private Sub SelectMultimedia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectMultimedia.Click
        If SelectMultimedia.Text = "Check All" Then
            For Each current As Control In FlowLayoutPanel_AppsMain.Controls
                If TypeOf (current) Is CheckBox AndAlso DirectCast(current, CheckBox).Checked = False And current.Tag = "Multimedia" And DirectCast(current, CheckBox).ForeColor = Color.Black Then
                    DirectCast(current, CheckBox).Checked = True
                End If
            Next
            SelectMultimedia.Text = "Un-Check All"

        Else
            For Each current As Control In FlowLayoutPanel_AppsMain.Controls
                If TypeOf (current) Is CheckBox AndAlso DirectCast(current, CheckBox).Checked = True And current.Tag = "Multimedia" Then
                    DirectCast(current, CheckBox).Checked = False
                End If
            Next
            SelectMultimedia.Text = "Check All"
        End If
    End Sub

    ''' <summary>
    ''' Same toggle, applied to checkboxes tagged "Browsers".
    ''' </summary>
    Private Sub SelectBrowsers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectBrowsers.Click
        If SelectBrowsers.Text = "Check All" Then
            For Each current As Control In FlowLayoutPanel_AppsMain.Controls
                If TypeOf (current) Is CheckBox AndAlso DirectCast(current, CheckBox).Checked = False And current.Tag = "Browsers" And DirectCast(current, CheckBox).ForeColor = Color.Black Then
                    DirectCast(current, CheckBox).Checked = True
                End If
            Next
            SelectBrowsers.Text = "Un-Check All"

        Else
            For Each current As Control In FlowLayoutPanel_AppsMain.Controls
                If TypeOf (current) Is CheckBox AndAlso DirectCast(current, CheckBox).Checked = True And current.Tag = "Browsers" Then
                    DirectCast(current, CheckBox).Checked = False
                End If
            Next
            SelectBrowsers.Text = "Check All"
        End If
    End Sub

    ''' <summary>
    ''' Same toggle, applied to checkboxes tagged "Messaging".
    ''' </summary>
    Private Sub SelectMessaging_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectMessaging.Click
        If SelectMessaging.Text = "Check All" Then
            For Each current As Control In FlowLayoutPanel_AppsMain.Controls
                If TypeOf (current) Is CheckBox AndAlso DirectCast(current, CheckBox).Checked = False And current.Tag = "Messaging" And DirectCast(current, CheckBox).ForeColor = Color.Black Then
                    DirectCast(current, CheckBox).Checked = True
                End If
            Next
            SelectMessaging.Text = "Un-Check All"
        Else
            For Each current As Control In FlowLayoutPanel_AppsMain.Controls
                If TypeOf (current) Is CheckBox AndAlso DirectCast(current, CheckBox).Checked = True And current.Tag = "Messaging" Then
                    DirectCast(current, CheckBox).Checked = False
                End If
            Next
            SelectMessaging.Text = "Check All"
        End If
    End Sub

    ''' <summary>
    ''' Same toggle, applied to checkboxes tagged "Sharing".
    ''' </summary>
    Private Sub SelectSharing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectSharing.Click
        If SelectSharing.Text = "Check All" Then
            For Each current As Control In FlowLayoutPanel_AppsMain.Controls
                If TypeOf (current) Is CheckBox AndAlso DirectCast(current, CheckBox).Checked = False And current.Tag = "Sharing" And DirectCast(current, CheckBox).ForeColor = Color.Black Then
                    DirectCast(current, CheckBox).Checked = True
                End If
            Next
            SelectSharing.Text = "Un-Check All"

        Else
            For Each current As Control In FlowLayoutPanel_AppsMain.Controls
                If TypeOf (current) Is CheckBox AndAlso DirectCast(current, CheckBox).Checked = True And current.Tag = "Sharing" Then
                    DirectCast(current, CheckBox).Checked = False
                End If
            Next
            SelectSharing.Text = "Check All"
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for checkboxes tagged "Miscellaneous". The handler is wired to
    ''' SelectMiscellaneous.Click, whatever its method name says.
    ''' </summary>
    Private Sub Label9_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectMiscellaneous.Click
        If SelectMiscellaneous.Text = "Check All" Then
            For Each current As Control In FlowLayoutPanel_AppsMain.Controls
                If TypeOf (current) Is CheckBox AndAlso DirectCast(current, CheckBox).Checked = False And current.Tag = "Miscellaneous" And DirectCast(current, CheckBox).ForeColor = Color.Black Then
                    DirectCast(current, CheckBox).Checked = True
                End If
            Next
            SelectMiscellaneous.Text = "Un-Check All"

        Else
            For Each current As Control In FlowLayoutPanel_AppsMain.Controls
                If TypeOf (current) Is CheckBox AndAlso DirectCast(current, CheckBox).Checked = True And current.Tag = "Miscellaneous" Then
                    DirectCast(current, CheckBox).Checked = False
                End If
            Next
            SelectMiscellaneous.Text = "Check All"
        End If
    End Sub

End Class
