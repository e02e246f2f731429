Imports Microsoft.Win32
Imports RallaTix

''' <summary>
''' The right-click menu of an app check box, used as a user would: opened over the box, an item
''' clicked, the effect seen after a rescan or at the next start. The registry values and
''' RallaTix.ini that the items write are put back after each test.
''' </summary>
Public Class AppMenuTests
    Implements IDisposable

    Private Const Options As String = "SOFTWARE\RallaTix\Options"
    Private ReadOnly ini As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "RallaTix.ini")
    Private ReadOnly iniBefore As String() = If(IO.File.Exists(ini), IO.File.ReadAllLines(ini), Nothing)
    Private ReadOnly valuesBefore As New Dictionary(Of String, Object)

    Public Sub New()
        Environment.SetEnvironmentVariable("SystemRoot", AppDomain.CurrentDomain.BaseDirectory)
        Using key = Registry.LocalMachine.CreateSubKey(Options)
            For Each name In {"Skip_Chk_WinSCP", "Manual_Install_Chk_KeePass"}
                valuesBefore(name) = key.GetValue(name)
            Next
        End Using
        RegisterApp(Registry.LocalMachine, "AppMenuWinSCP", "Win SCP", "1.0.0.0")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        UnregisterApp(Registry.LocalMachine, "AppMenuWinSCP")
        Using key = Registry.LocalMachine.CreateSubKey(Options)
            For Each value In valuesBefore
                If value.Value Is Nothing Then key.DeleteValue(value.Key, False) Else key.SetValue(value.Key, value.Value)
            Next
        End Using
        If iniBefore Is Nothing Then IO.File.Delete(ini) Else IO.File.WriteAllLines(ini, iniBefore)
        IO.File.Delete(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "system32", "msiexec.log"))
    End Sub

    ''' <summary>Right-clicks the box: it gets WM_CONTEXTMENU and opens its menu over itself.</summary>
    Private Shared Sub RightClick(box As CheckBox)
        Dim message As Message = Message.Create(box.Handle, &H7B, box.Handle, New IntPtr(-1))
        GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {message})
        Application.DoEvents()
    End Sub

    ''' <summary>Right-clicks the box and clicks the item in the menu that opens.</summary>
    Private Shared Sub UseItem(form As VELVEREN, box As CheckBox, item As ToolStripItem)
        RightClick(box)
        item.PerformClick()
        form.AppMenuStip.Close()
    End Sub

    Private Shared Sub Click(control As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub DisabledScanningLeavesAppUnjudgedAfterRescanAndNextStart()
        Using form As VELVEREN = OpenMainForm()
            Assert.Equal(RallaTix.Variables.OutdatedColor, form.Chk_WinSCP.ForeColor)
            UseItem(form, form.Chk_WinSCP, form.ToolStrip_DisableScanningPerApp)
            Assert.Equal("1", Registry.LocalMachine.OpenSubKey(Options).GetValue("Skip_Chk_WinSCP"))
            ' Only the app's box is struck through, not the window's font that the others inherit.
            Assert.True(form.Chk_WinSCP.Font.Strikeout)
            Assert.False(form.Font.Strikeout)
            Click(form.CHKBTN)
            Assert.Equal(Drawing.Color.Black, form.Chk_WinSCP.ForeColor)
            Assert.False(form.Chk_WinSCP.Checked)
        End Using
        Using form As VELVEREN = OpenMainForm()
            Assert.Equal(Drawing.Color.Black, form.Chk_WinSCP.ForeColor)
            Assert.False(form.Chk_WinSCP.Checked)
            ' Opened again, the menu offers to enable scanning; that turns it back on.
            UseItem(form, form.Chk_WinSCP, form.ToolStrip_DisableScanningPerApp)
            Assert.Equal("0", Registry.LocalMachine.OpenSubKey(Options).GetValue("Skip_Chk_WinSCP"))
        End Using
        Using form As VELVEREN = OpenMainForm()
            Assert.Equal(RallaTix.Variables.OutdatedColor, form.Chk_WinSCP.ForeColor)
        End Using
    End Sub

    <Fact>
    Public Sub FirstStartWithNoOptionsSavedOpensTheMenuAndKeepsThePortableDefault()
        Dim saved As New Dictionary(Of String, Object)
        Using key = Registry.LocalMachine.OpenSubKey(Options)
            For Each name In key.GetValueNames
                saved(name) = key.GetValue(name)
            Next
        End Using
        Registry.LocalMachine.DeleteSubKeyTree(Options)
        Variables.PortableAppPath = Nothing
        Try
            Using form As VELVEREN = OpenMainForm()
                RightClick(form.Chk_WinSCP)
                Assert.True(form.AppMenuStip.Visible)
                form.AppMenuStip.Close()
                Assert.Equal(My.Computer.FileSystem.SpecialDirectories.Desktop, Variables.PortableAppPath)
            End Using
        Finally
            Using key = Registry.LocalMachine.CreateSubKey(Options)
                For Each value In saved
                    key.SetValue(value.Key, value.Value)
                Next
            End Using
        End Try
    End Sub

    <Fact>
    Public Sub DisabledSilentInstallRunsInstallerWithoutItsSwitch()
        Dim package As String = IO.Path.GetTempFileName()
        Dim log As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "system32", "msiexec.log")
        Using form As VELVEREN = OpenMainForm()
            ' InstallSub runs here as the update worker runs it: reporting progress, into the
            ' download folder that the worker makes.
            form.updater.WorkerReportsProgress = True
            Dim made As Boolean = Not IO.Directory.Exists(Variables.DownloadPath)
            IO.Directory.CreateDirectory(Variables.DownloadPath)
            Dim install = Sub() form.InstallSub(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "system32", "msiexec.exe"), "/qn RTXMENU", form.Chk_KeePass.Text, New Uri(package).AbsoluteUri, True, "AppMenuKeePass.msi", False, "", "")
            UseItem(form, form.Chk_KeePass, form.ToolStrip_DisableSilentInstallPerApp)
            Assert.Equal("1", Registry.LocalMachine.OpenSubKey(Options).GetValue("Manual_Install_Chk_KeePass"))
            install()
            Assert.DoesNotContain("/qn", IO.File.ReadAllLines(log).Last)
            Assert.Contains("AppMenuKeePass.msi", IO.File.ReadAllLines(log).Last)
            UseItem(form, form.Chk_KeePass, form.ToolStrip_DisableSilentInstallPerApp)
            install()
            Assert.Contains("/qn RTXMENU", IO.File.ReadAllLines(log).Last)
            IO.File.Delete(IO.Path.Combine(Variables.DownloadPath, "AppMenuKeePass.msi"))
            If made Then IO.Directory.Delete(Variables.DownloadPath)
        End Using
        IO.File.Delete(package)
    End Sub

    <Fact>
    Public Sub AutoInstallAddsAppToIniAndRemovesItAgain()
        IO.File.WriteAllLines(ini, {"; apps ticked at start: Chk_WinSCP"})
        Using form As VELVEREN = OpenMainForm()
            UseItem(form, form.Chk_WinSCP, form.ToolStripmenu_AddToAutoCheckBase)
        End Using
        Assert.Equal({"; apps ticked at start: Chk_WinSCP", "Chk_WinSCP"}, IO.File.ReadAllLines(ini))
        Using form As VELVEREN = OpenMainForm()
            Assert.True(form.Chk_WinSCP.Checked)
            UseItem(form, form.Chk_WinSCP, form.ToolStripmenu_AddToAutoCheckBase)
            Assert.Equal(form.Translate("ToolStrip_RemoveFromAutoInstall"), form.ToolStripmenu_AddToAutoCheckBase.Text)
        End Using
        Assert.Equal({"; apps ticked at start: Chk_WinSCP"}, IO.File.ReadAllLines(ini))
    End Sub

    <Fact>
    Public Sub AutoInstallOfFirefoxLeavesFirefoxESRLineAlone()
        IO.File.WriteAllLines(ini, {"Chk_MozillaFirefoxESR"})
        Using form As VELVEREN = OpenMainForm()
            UseItem(form, form.Chk_MozillaFirefox, form.ToolStripmenu_AddToAutoCheckBase)
            Assert.Equal({"Chk_MozillaFirefoxESR", "Chk_MozillaFirefox"}, IO.File.ReadAllLines(ini))
            UseItem(form, form.Chk_MozillaFirefox, form.ToolStripmenu_AddToAutoCheckBase)
        End Using
        Assert.Equal({"Chk_MozillaFirefoxESR"}, IO.File.ReadAllLines(ini))
    End Sub

    <Fact>
    Public Sub UninstallRunsTheCommandOfTheAppsUninstallEntry()
        ' An entry of its own: msiexec removes it in another process.
        Using entry = Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\{RTX-MENU-SCP}")
            entry.SetValue("DisplayName", "C Cleaner Menu Test")
            entry.SetValue("DisplayVersion", "1.0.0.0")
            entry.SetValue("UninstallString", "MsiExec.exe /I{RTX-MENU-SCP}")
        End Using
        Try
            Using form As VELVEREN = OpenMainForm()
                RightClick(form.Chk_CCleaner)
                Assert.True(form.ToolStrip_UninstallApp.Visible)
                form.ToolStrip_UninstallApp.PerformClick()
            End Using
            Dim log As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "system32", "msiexec.log")
            Assert.EndsWith("/X{RTX-MENU-SCP} /qb /norestart", IO.File.ReadAllLines(log).Last)
        Finally
            Try
                Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\{RTX-MENU-SCP}", False)
            Catch ex As Exception
                ' msiexec removed it already.
            End Try
        End Try
    End Sub

End Class
