''' <summary>
''' The main window's own jobs: closing keeps its size and place for the next start, About tells
''' whether the running version is the feed's latest, and the group headers fold their groups.
''' </summary>
Public Class WindowTests

    Private Shared Sub Click(control As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    Private Shared Function SettingsFiles() As String()
        Dim root As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
        If Not IO.Directory.Exists(root) Then Return New String() {}
        Return IO.Directory.GetFiles(root, "user.config", IO.SearchOption.AllDirectories).Where(Function(f) f.Contains("RallaTix.Tests")).ToArray
    End Function

    <Fact>
    Public Sub ClosingSavesSizeAndPlaceAndTheNextStartRestoresThem()
        Dim settings = RallaTix.My.MySettings.Default
        ' Closing saves this test host's settings file; it is put back as it was afterwards.
        Dim before = SettingsFiles().ToDictionary(Function(f) f, Function(f) IO.File.ReadAllBytes(f))
        Try
            Using form As RallaTix.VELVEREN = OpenMainForm()
                form.Size = New Drawing.Size(1100, 650)
                form.Location = New Drawing.Point(40, 30)
                form.Close()
            End Using
            ' What a new process finds: the saved file, not what this one holds.
            settings.Reload()
            Using form As RallaTix.VELVEREN = OpenMainForm()
                Assert.Equal(New Drawing.Size(1100, 650), form.Size)
                Assert.Equal(New Drawing.Point(40, 30), form.Location)
            End Using
        Finally
            For Each f As String In SettingsFiles()
                If before.ContainsKey(f) Then IO.File.WriteAllBytes(f, before(f)) Else IO.File.Delete(f)
            Next
            settings.Reload()
        End Try
    End Sub

    <Fact>
    Public Sub AboutTellsTheRunningVersionIsTheFeedsLatest()
        Using form As RallaTix.VELVEREN = OpenMainForm()
            Click(form.PictureBox_about)
            Assert.True(form.Panel_Main_About.Visible)
            Assert.Equal(Drawing.Color.Green, form.Label_VersionInfo.ForeColor)
        End Using
    End Sub

    <Fact>
    Public Sub AboutTellsWhenTheFeedHasANewerVersion()
        Using form As RallaTix.VELVEREN = OpenMainForm()
            RallaTix.Variables.RallaTixProVersion = "1.0.0.1"
            Click(form.Label10)
            Assert.Equal(Drawing.Color.Red, form.Label_VersionInfo.ForeColor)
        End Using
    End Sub

    <Fact>
    Public Sub GroupHeaderFoldsAndUnfoldsItsGroup()
        Using form As RallaTix.VELVEREN = OpenMainForm()
            ' The scan folds a group none of whose apps is installed; each click turns it over.
            Dim shown As Boolean = form.Panel_MainApps.Visible
            Click(form.Lbl_MainAppsHeader)
            Assert.NotEqual(shown, form.Panel_MainApps.Visible)
            Click(form.ChkBxCollapseMainSoftware)
            Assert.Equal(shown, form.Panel_MainApps.Visible)
        End Using
    End Sub

End Class
