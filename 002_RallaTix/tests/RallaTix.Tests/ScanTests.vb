Imports Microsoft.Win32
Imports RallaTix

''' <summary>
''' The start-up scan: the feed beside the program against the Uninstall keys of HKLM and HKCU.
''' </summary>
Public Class ScanTests
    Implements IDisposable

    Public Sub New()
        RegisterApp(Registry.LocalMachine, "ScanTestChrome", "Chrome", "1.0.0.0")
        RegisterApp(Registry.LocalMachine, "ScanTestVLC", "VLC", "2.0.0.0")
        RegisterApp(Registry.CurrentUser, "ScanTestAtom", "Atom", "1.0.0.0")
        RegisterApp(Registry.CurrentUser, "ScanTestBrave", "Brave", "2.0.0.0")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        UnregisterApp(Registry.LocalMachine, "ScanTestChrome")
        UnregisterApp(Registry.LocalMachine, "ScanTestVLC")
        UnregisterApp(Registry.CurrentUser, "ScanTestAtom")
        UnregisterApp(Registry.CurrentUser, "ScanTestBrave")
    End Sub

    <Fact>
    Public Sub StartShowsOutdatedUpToDateAndMissingApps()
        Using form As VELVEREN = OpenMainForm()
            Assert.Equal(Variables.OutdatedColor, form.Chk_GoogleChrome.ForeColor)
            Assert.True(form.Chk_GoogleChrome.Checked)
            Assert.Equal(Variables.UpdatedColor, form.Chk_VLCPlayer.ForeColor)
            Assert.False(form.Chk_VLCPlayer.Checked)
            Assert.Equal(Variables.OutdatedColor, form.Chk_Atom.ForeColor)
            Assert.True(form.Chk_Atom.Checked)
            Assert.Equal(Variables.UpdatedColor, form.Chk_Brave.ForeColor)
            Assert.False(form.Chk_Brave.Checked)
            Assert.Equal(Drawing.Color.Black, form.Chk_Opera.ForeColor)
            Assert.Contains("Chrome  -  1.0.0.0", form.RTB.Text)
            Assert.Contains("Brave  -  2.0.0.0", form.RTB.Text)
        End Using
    End Sub

    <Fact>
    Public Sub GermanLanguageTakesTheGermanDownloads()
        Using options = Registry.LocalMachine.CreateSubKey("SOFTWARE\RallaTix\Options")
            options.SetValue("Language", "German")
        End Using
        Try
            Using form As VELVEREN = OpenMainForm()
                Assert.EndsWith("/MSEDownload_DE.exe", globalmodule.MSEDownload)
            End Using
        Finally
            Using options = Registry.LocalMachine.CreateSubKey("SOFTWARE\RallaTix\Options")
                options.DeleteValue("Language", False)
            End Using
        End Try
    End Sub

    <Fact>
    Public Sub AppWithScanDisabledIsNotJudged()
        Using options = Registry.LocalMachine.CreateSubKey("SOFTWARE\RallaTix\Options")
            options.SetValue("Skip_Chk_Atom", "1")
        End Using
        Try
            Using form As VELVEREN = OpenMainForm()
                Assert.Equal(Drawing.Color.Black, form.Chk_Atom.ForeColor)
                Assert.False(form.Chk_Atom.Checked)
                Assert.True(form.Chk_GoogleChrome.Checked)
            End Using
        Finally
            Using options = Registry.LocalMachine.CreateSubKey("SOFTWARE\RallaTix\Options")
                options.DeleteValue("Skip_Chk_Atom", False)
            End Using
        End Try
    End Sub

    <Fact>
    Public Sub OutdatedAppIsListedOnceWithoutTheDuplicateWarning()
        RegisterApp(Registry.LocalMachine, "ScanTestFirefox", "Firefox", "1.0.0.0")
        Try
            Using form As VELVEREN = OpenMainForm()
                Assert.Equal(Variables.OutdatedColor, form.Chk_MozillaFirefox.ForeColor)
                Assert.Single(Text.RegularExpressions.Regex.Matches(form.RTB.Text, "Firefox  -  1\.0\.0\.0"))
                Assert.DoesNotContain("more than one version", form.RTB.Text)
            End Using
        Finally
            UnregisterApp(Registry.LocalMachine, "ScanTestFirefox")
        End Try
    End Sub

    <Fact>
    Public Sub VersionWithMoreDigitsIsNotOutdated()
        RegisterApp(Registry.LocalMachine, "ScanTestSevenZip", "Seven Zip", "10.0.0.0")
        Try
            Using form As VELVEREN = OpenMainForm()
                Assert.Equal(Variables.UpdatedColor, form.Chk_7Zip.ForeColor)
                Assert.False(form.Chk_7Zip.Checked)
            End Using
        Finally
            UnregisterApp(Registry.LocalMachine, "ScanTestSevenZip")
        End Try
    End Sub

    <Fact>
    Public Sub SixtyFourBitMachineGetsTheX64Download()
        Using form As VELVEREN = OpenMainForm()
            Assert.EndsWith("/VLCx64Download.exe", Variables.VLCDownload)
        End Using
    End Sub

    <Fact>
    Public Sub OutdatedOpenShellAndEAAppAreTickedInRed()
        RegisterApp(Registry.LocalMachine, "ScanTestOpenShell", "Classic Shell", "1.0.0.0")
        RegisterApp(Registry.LocalMachine, "ScanTestEAApp", "Origin", "1.0.0.0")
        Try
            Using form As VELVEREN = OpenMainForm()
                Assert.Equal(Variables.OutdatedColor, form.Chk_OpenShell.ForeColor)
                Assert.True(form.Chk_OpenShell.Checked)
                Assert.Equal(Variables.OutdatedColor, form.Chk_EAApp.ForeColor)
                Assert.True(form.Chk_EAApp.Checked)
            End Using
        Finally
            UnregisterApp(Registry.LocalMachine, "ScanTestOpenShell")
            UnregisterApp(Registry.LocalMachine, "ScanTestEAApp")
        End Try
    End Sub

    <Fact>
    Public Sub ThirtyTwoBitOptionGetsThePlainDownloadAndTheX86Label()
        Using options = Registry.LocalMachine.CreateSubKey("SOFTWARE\RallaTix\Options")
            options.SetValue("Install32BitAppsWhenAvailable", "1")
        End Using
        Try
            Using form As VELVEREN = OpenMainForm()
                Assert.EndsWith("/VLCDownload.exe", Variables.VLCDownload)
                Assert.Equal("Visual Studio Code 2.0.0.0 (x86)", form.Chk_VisualStudioCode.Text)
            End Using
        Finally
            Using options = Registry.LocalMachine.CreateSubKey("SOFTWARE\RallaTix\Options")
                options.DeleteValue("Install32BitAppsWhenAvailable", False)
            End Using
        End Try
    End Sub

    <Fact>
    Public Sub FeedReaderFillsTheFieldsTheFeedNames()
        Dim feed As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(feed, "<definitions><AtomName>Atom&#160;Editor</AtomName><AtomIsx86>1</AtomIsx86><NoSuchField>x</NoSuchField></definitions>")
        Dim name As String = Variables.AtomName
        Try
            DefinitionReader.ReadDefinitionFile(feed)
            Assert.Equal("Atom Editor", Variables.AtomName)
            Assert.Equal(1, Variables.AtomIsx86)
        Finally
            Variables.AtomName = name
            Variables.AtomIsx86 = 0
            IO.File.Delete(feed)
        End Try
    End Sub

End Class
