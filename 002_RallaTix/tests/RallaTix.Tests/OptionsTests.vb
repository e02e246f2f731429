Imports Microsoft.Win32

''' <summary>
''' The Options tab: a choice is saved to HKLM\SOFTWARE\RallaTix\Options and comes back at the
''' next start; an export writes RallaTix.settings, which a start with it beside the program
''' imports. The registry is shared, so each test puts the keys back as they were.
''' </summary>
Public Class OptionsTests

    <Fact>
    Public Sub TickedAndClearedOptionsComeBackAtTheNextStart()
        Dim saved = SaveKeys()
        Try
            Using form As RallaTix.VELVEREN = OpenMainForm()
                form.Chk_Options_AutoCloseAppsBeforeUpdate.Checked = True
                form.Chk_Options_EnableVerboseLogging.Checked = True
                form.Chk_Options_CreateRestorePoint.Checked = True
                form.Chk_Options_CreateRestorePoint.Checked = False
            End Using
            Using form As RallaTix.VELVEREN = OpenNextStart()
                Assert.True(form.Chk_Options_AutoCloseAppsBeforeUpdate.Checked)
                Assert.True(form.Chk_Options_EnableVerboseLogging.Checked)
                Assert.False(form.Chk_Options_CreateRestorePoint.Checked)
                Assert.True(RallaTix.Variables.KillPrograms)
            End Using
        Finally
            RestoreKeys(saved)
        End Try
    End Sub

    <Fact>
    Public Sub ExportedOptionsAreImportedAtTheNextStart()
        Dim saved = SaveKeys()
        Dim folder As String = IO.Path.GetDirectoryName(GetType(RallaTix.VELVEREN).Assembly.Location)
        Dim settingsFile As String = IO.Path.Combine(folder, "RallaTix.settings")
        Environment.SetEnvironmentVariable("SystemRoot", folder)
        Try
            Using form As RallaTix.VELVEREN = OpenMainForm()
                form.Chk_Options_DontDeleteAppInstallers.Checked = True
                ' The Options view is hidden until opened; a hidden button does not click.
                form.Panel_Main_Options.Visible = True
                Dim answer As New Timer With {.Interval = 300}
                AddHandler answer.Tick, Sub() AnswerDialogs(folder)
                answer.Start()
                form.Btn_Options_Export.PerformClick()
                answer.Stop()
            End Using
            Assert.True(IO.File.Exists(settingsFile))
            Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\RallaTix\Options", False)
            Using form As RallaTix.VELVEREN = OpenNextStart()
                Assert.True(form.Chk_Options_DontDeleteAppInstallers.Checked)
            End Using
        Finally
            IO.File.Delete(settingsFile)
            Environment.SetEnvironmentVariable("SystemRoot", Nothing)
            RestoreKeys(saved)
        End Try
    End Sub

    <Fact>
    Public Sub DownloadOnlyModeLeavesTheInstallerUnrun()
        Dim saved = SaveKeys()
        Dim savedPath As String = RallaTix.Variables.DownloadPath
        RallaTix.Variables.DownloadPath = IO.Path.Combine(IO.Path.GetTempPath(), "RallaTixDownloadOnly")
        IO.Directory.CreateDirectory(RallaTix.Variables.DownloadPath)
        Try
            Using form As RallaTix.VELVEREN = OpenMainForm()
                form.Chk_Options_DownloadOnlyMode.Checked = True
                form.InstallSub("", "/S", "Tool", New Uri(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "installer", "installer.exe")).AbsoluteUri, False, "Tool.exe", False, "NoShortcut", "blankprocessdontcheck")
                Assert.Contains("Download only mode is enabled, skipping install.", form.RTB.Text)
                Assert.True(IO.File.Exists(IO.Path.Combine(RallaTix.Variables.DownloadPath, "Tool.exe")))
                Assert.False(IO.File.Exists(IO.Path.Combine(RallaTix.Variables.DownloadPath, "installer.log")))
            End Using
        Finally
            IO.Directory.Delete(RallaTix.Variables.DownloadPath, True)
            RallaTix.Variables.DownloadPath = savedPath
            RestoreKeys(saved)
        End Try
    End Sub

    <Fact>
    Public Sub DisabledAutoUpdatingLeavesOutdatedAppsUnticked()
        Dim saved = SaveKeys()
        RegisterApp(Registry.LocalMachine, "OptionsTestChrome", "Chrome", "1.0.0.0")
        Try
            Using form As RallaTix.VELVEREN = OpenMainForm()
                form.Chk_Options_DisableAutoUpdatingAllApps.Checked = True
            End Using
            Using form As RallaTix.VELVEREN = OpenNextStart()
                Assert.Equal(RallaTix.Variables.OutdatedColor, form.Chk_GoogleChrome.ForeColor)
                Assert.False(form.Chk_GoogleChrome.Checked)
            End Using
        Finally
            UnregisterApp(Registry.LocalMachine, "OptionsTestChrome")
            RestoreKeys(saved)
        End Try
    End Sub

    <Fact>
    Public Sub ClearedCacheModeWithItsFolderDeletedGivesBackTheDefaultFolder()
        Dim saved = SaveKeys()
        Dim savedPath As String = RallaTix.Variables.DownloadPath
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub() Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList.ForEach(Sub(f) f.Close())
        Try
            Using form As RallaTix.VELVEREN = OpenMainForm()
                closer.Start()
                form.Chk_Options_ITCacheMode.Checked = True
                closer.Stop()
                Assert.False(form.Chk_Options_DownloadPathChange.Enabled)
                IO.Directory.Delete(RallaTix.Variables.DownloadPath)
                form.Chk_Options_ITCacheMode.Checked = False
                Assert.Equal(savedPath, RallaTix.Variables.DownloadPath)
                Assert.True(form.Chk_Options_DownloadPathChange.Enabled)
                Assert.True(form.Chk_Options_DontDeleteAppInstallers.Enabled)
                Assert.Null(Registry.LocalMachine.OpenSubKey("SOFTWARE\RallaTix\Options").GetValue("DownloadPath"))
            End Using
        Finally
            RallaTix.Variables.DownloadPath = savedPath
            RestoreKeys(saved)
        End Try
    End Sub

    ''' <summary>A new start of the program: the options are not yet read (as in a new process).</summary>
    Private Function OpenNextStart() As RallaTix.VELVEREN
        RallaTix.Variables.FirstOptionsCheck = True
        Return OpenMainForm()
    End Function

    ''' <summary>
    ''' Answers the dialogs the export opens as a user would: the folder dialog with the folder,
    ''' the message with OK.
    ''' </summary>
    Private Sub AnswerDialogs(folder As String)
        For Each dialog As Form In Application.OpenForms.Cast(Of Form).ToList
            If TypeOf dialog Is RallaTix.VELVEREN Then Continue For
            Dim tree As TreeView = FindTree(dialog)
            If tree IsNot Nothing Then
                Dim browser = tree.GetType.GetField("parentDialog", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(tree)
                DirectCast(browser, FolderBrowserDialog).SelectedPath = folder
            End If
            dialog.DialogResult = DialogResult.OK
        Next
    End Sub

    Private Function FindTree(parent As Control) As TreeView
        For Each child As Control In parent.Controls
            If TypeOf child Is TreeView Then Return DirectCast(child, TreeView)
            Dim inner As TreeView = FindTree(child)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    Private Shared ReadOnly Keys As String() = {"SOFTWARE\RallaTix", "SOFTWARE\RallaTix\Options"}

    Private Function SaveKeys() As Dictionary(Of String, Dictionary(Of String, Object))
        Dim saved As New Dictionary(Of String, Dictionary(Of String, Object))
        For Each path As String In Keys
            Using key As RegistryKey = Registry.LocalMachine.OpenSubKey(path)
                If key IsNot Nothing Then saved(path) = key.GetValueNames.ToDictionary(Function(n) n, Function(n) key.GetValue(n))
            End Using
        Next
        Return saved
    End Function

    Private Sub RestoreKeys(saved As Dictionary(Of String, Dictionary(Of String, Object)))
        For Each path As String In Keys.Reverse
            If Not saved.ContainsKey(path) Then
                Registry.LocalMachine.DeleteSubKeyTree(path, False)
                Continue For
            End If
            Using key As RegistryKey = Registry.LocalMachine.CreateSubKey(path)
                For Each name As String In key.GetValueNames
                    If Not saved(path).ContainsKey(name) Then key.DeleteValue(name)
                Next
                For Each pair In saved(path)
                    key.SetValue(pair.Key, pair.Value)
                Next
            End Using
        Next
    End Sub

End Class
