Imports Microsoft.Win32
Imports RallaTix

''' <summary>
''' Perform Updates: the ticked apps' installers downloaded into the download folder and run with
''' their switches; portable apps downloaded into the portable-app folder. Downloads come from
''' file:// addresses in a temporary folder; an unreachable one from a closed port on localhost.
''' </summary>
Public Class UpdateTests
    Implements IDisposable

    Private ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "RallaTixUpdateTests")
    Private ReadOnly SavedDownloadPath As String = Variables.DownloadPath

    Public Sub New()
        IO.Directory.CreateDirectory(Folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        UnregisterApp(Registry.LocalMachine, "UpdateTest Chrome 2.0.0.0")
        UnregisterApp(Registry.LocalMachine, "UpdateTest VLC 2.0.0.0")
        Using portableApps = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\RallaTixPortableApps")
            If portableApps IsNot Nothing AndAlso portableApps.SubKeyCount = 0 Then Registry.LocalMachine.DeleteSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\RallaTixPortableApps")
        End Using
        Variables.DownloadPath = SavedDownloadPath
        Variables.DidUpdateFail = 0
        IO.Directory.Delete(Folder, True)
    End Sub

    ''' <summary>
    ''' The stand-in installer with a package appended (as stubs/make_installers.py makes them);
    ''' without a package it exits with 1. Returns its file:// address.
    ''' </summary>
    Private Function MakeInstaller(fileName As String, package As String) As String
        Dim file As String = IO.Path.Combine(Folder, fileName)
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "installer", "installer.exe"), file, True)
        If package IsNot Nothing Then IO.File.AppendAllText(file, vbLf & "RALLATIX-PACKAGE" & vbTab & package & vbLf)
        Return New Uri(file).AbsoluteUri
    End Function

    Private Shared Function InstalledVersion(key As String) As String
        Using entry = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\" & key)
            Return entry.GetValue("DisplayVersion")
        End Using
    End Function

    <Fact>
    Public Sub PerformUpdatesInstallsTickedAppsAndGoesOnAfterAFailedDownload()
        Using form As VELVEREN = OpenMainForm()
            Variables.ChromeName = "UpdateTest Chrome"
            Variables.VLCName = "UpdateTest VLC"
            Variables.ChromeDownload = MakeInstaller("chrome.exe", "UpdateTest Chrome" & vbTab & "2.0.0.0")
            Variables.VLCDownload = MakeInstaller("vlc.exe", "UpdateTest VLC" & vbTab & "2.0.0.0")
            Variables.BraveDownload = "http://localhost:1/brave.exe"
            Variables.DownloadPath = IO.Path.Combine(Folder, "downloads")
            form.Chk_GoogleChrome.Checked = True
            form.Chk_VLCPlayer.Checked = True
            form.Chk_Brave.Checked = True

            form.BtnPerformUpdates.PerformClick()
            Dim until As Date = Now.AddSeconds(90)
            Do While form.updater.IsBusy AndAlso Now < until
                Application.DoEvents()
                Threading.Thread.Sleep(50)
            Loop
            Application.DoEvents()

            Assert.Equal("2.0.0.0", InstalledVersion("UpdateTest Chrome 2.0.0.0"))
            Assert.Equal("2.0.0.0", InstalledVersion("UpdateTest VLC 2.0.0.0"))
            Dim log As String = IO.File.ReadAllText(IO.Path.Combine(Variables.DownloadPath, "installer.log"))
            Assert.Contains(form.Chk_GoogleChrome.Text & ".exe /silent /install", log)
            Assert.Contains(form.Chk_VLCPlayer.Text & ".exe /S", log)
            Assert.Contains("Failed to verify file Size from URL", form.RTB.Text)
            Assert.Contains("Install Complete Exit Code 0", form.RTB.Text)
            Assert.Equal(RallaTix.Variables.UpdatedColor, form.Chk_GoogleChrome.ForeColor)
            Assert.Equal(RallaTix.Variables.UpdatedColor, form.Chk_VLCPlayer.ForeColor)
            Assert.True(form.BtnPerformUpdates.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub InstallerThatFailsMarksTheRunFailed()
        Using form As VELVEREN = OpenMainForm()
            Variables.DownloadPath = Folder
            Variables.DidUpdateFail = 0
            form.InstallSub("", "/S", "Broken", MakeInstaller("broken.exe", Nothing), False, "Broken.exe", False, "NoShortcut", "blankprocessdontcheck")
            Assert.Equal(1, Variables.DidUpdateFail)
            Assert.Contains("Install Complete Exit Code 1", form.RTB.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PortableAppIsDownloadedAndItsVersionRecorded()
        Using form As VELVEREN = OpenMainForm()
            form.PortableAppSub("UpdateTest Portable", "2.0.0.0", MakeInstaller("tool.exe", Nothing), "Tool_Portable.exe", Folder)
            Assert.True(IO.File.Exists(IO.Path.Combine(Folder, "Tool_Portable.exe")))
            Using key = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\RallaTixPortableApps\UpdateTest Portable")
                Assert.Equal("2.0.0.0", key.GetValue("Version"))
            End Using
            form.DeletePortableAppKey("UpdateTest Portable", form.Chk_PortableRufus)
            Assert.Null(Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\RallaTixPortableApps\UpdateTest Portable"))
        End Using
    End Sub

End Class
