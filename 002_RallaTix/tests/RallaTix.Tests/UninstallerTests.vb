Imports Microsoft.Win32

''' <summary>
''' The uninstaller tab, clicked as a user would, over three entries written into the Uninstall
''' keys (HKLM, its Wow6432Node view and HKCU); each test removes them and the keys it made.
''' </summary>
Public Class UninstallerTests
    Implements IDisposable

    Private Const Uninstall As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\"
    Private Const Wow As String = "SOFTWARE\Wow6432Node\Microsoft\Windows\CurrentVersion\Uninstall\"
    Private ReadOnly made As New List(Of Tuple(Of RegistryKey, String))
    Private ReadOnly form As RallaTix.VELVEREN
    ' The registry is shared with other runs of these tests: names of this run only.
    Private Shared ReadOnly Run As String = Process.GetCurrentProcess.Id.ToString

    Public Sub New()
        Environment.SetEnvironmentVariable("SystemRoot", AppDomain.CurrentDomain.BaseDirectory)
        Write(Registry.LocalMachine, Uninstall, "{RTX-ALPHA" & Run & "}", "Rallatest Alpha Editor", "1.2.3", "Alpha Soft", "MsiExec.exe /I{RTX-ALPHA" & Run & "}")
        Write(Registry.LocalMachine, Wow, "RtxGamma" & Run, "Rallatest Gamma Tool", "7.0", "Gamma Inc", "")
        Write(Registry.CurrentUser, Uninstall, "RtxBeta" & Run, "Rallatest Beta Player", "4.5", "Beta Ltd", "")
        form = OpenMainForm()
        Click(form.Label_Uninstaller)
    End Sub

    Private Sub Write(hive As RegistryKey, path As String, key As String, name As String, ver As String, publisher As String, command As String)
        ' Notes every missing level of the path, so that Dispose removes what was not there.
        Dim parts As String() = path.TrimEnd("\"c).Split("\"c)
        For i As Integer = parts.Length To 1 Step -1
            Dim level As String = String.Join("\", parts, 0, i)
            If hive.OpenSubKey(level) IsNot Nothing Then Exit For
            made.Insert(0, Tuple.Create(hive, level))
        Next
        made.Add(Tuple.Create(hive, path & key))
        Using entry As RegistryKey = hive.CreateSubKey(path & key)
            entry.SetValue("DisplayName", name)
            entry.SetValue("DisplayVersion", ver)
            entry.SetValue("Publisher", publisher)
            If command <> "" Then entry.SetValue("UninstallString", command)
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        IO.File.Delete(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "system32", "msiexec.log"))
        For i As Integer = made.Count - 1 To 0 Step -1
            Try
                made(i).Item1.DeleteSubKey(made(i).Item2, False)
            Catch ex As Exception
                ' Another entry lives there now (the key stays), or msiexec removed it already.
            End Try
        Next
    End Sub

    Private Shared Sub Click(control As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    Private Function Row(name As String) As ListViewItem
        Return form.ListView_Uninstall.Items.Cast(Of ListViewItem).FirstOrDefault(Function(i) i.Text = name)
    End Function

    <Fact>
    Public Sub TabListsNameVersionPublisherOfEachKey()
        Assert.True(form.Panel_Main_Uninstaller.Visible)
        Assert.Equal({"Rallatest Alpha Editor", "1.2.3", "Alpha Soft"}, Row("Rallatest Alpha Editor").SubItems.Cast(Of ListViewItem.ListViewSubItem).Take(3).Select(Function(s) s.Text))
        Assert.Equal("Gamma Inc", Row("Rallatest Gamma Tool").SubItems(2).Text)
        Assert.Equal("4.5", Row("Rallatest Beta Player").SubItems(1).Text)
    End Sub

    <Fact>
    Public Sub SearchShowsOnlyMatches()
        form.TxtBxSearchCriteria.Text = "beta pl"
        Click(form.Button_Uninstaller_Search)
        Assert.NotNull(Row("Rallatest Beta Player"))
        Assert.All(form.ListView_Uninstall.Items.Cast(Of ListViewItem), Sub(i) Assert.Contains("BETA PL", i.Text.ToUpper))
    End Sub

    <Fact>
    Public Sub TwoLetterSearchShowsMessageAndKeepsList()
        form.TxtBxSearchCriteria.Text = "ra"
        Using dialogs As New DialogAnswer
            Click(form.Label_Uninstaller_Search)
            Assert.Equal({form.Translate("Msg_PleaseTypeAtLeast3Char")}, dialogs.Shown)
        End Using
        Assert.NotNull(Row("Rallatest Alpha Editor"))
    End Sub

    <Fact>
    Public Sub SearchWithoutMatchSaysSo()
        form.TxtBxSearchCriteria.Text = "zzqx"
        Using dialogs As New DialogAnswer
            Click(form.PctBxSearch)
            Assert.Equal({form.Translate("Msg_NoAppContains") & " ZZQX"}, dialogs.Shown)
        End Using
        Assert.Empty(form.ListView_Uninstall.Items)
    End Sub

    <Fact>
    Public Sub DeleteRemovesEntryFromRegistryAndList()
        Row("Rallatest Beta Player").Selected = True
        Using dialogs As New DialogAnswer
            Click(form.Button_Uninstaller_Delete)
            Assert.Single(dialogs.Shown)
        End Using
        Assert.Null(Registry.CurrentUser.OpenSubKey(Uninstall & "RtxBeta" & Run))
        Assert.Null(Row("Rallatest Beta Player"))
        Assert.NotNull(Row("Rallatest Alpha Editor"))
    End Sub

    <Fact>
    Public Sub ExportWritesColumnsAndRows()
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid.ToString & ".csv")
        Dim sep As String = Globalization.CultureInfo.CurrentCulture.TextInfo.ListSeparator
        ' A value holding the separator is quoted, so its row keeps five columns.
        Using gamma As RegistryKey = Registry.LocalMachine.OpenSubKey(Wow & "RtxGamma" & Run, True)
            gamma.SetValue("Publisher", "Gamma" & sep & " Inc")
        End Using
        Click(form.Button_Uninstaller_Refresh)
        Using New DialogAnswer(file)
            Click(form.Label_Uninstaller_Export)
        End Using
        Dim lines As String() = IO.File.ReadAllLines(file)
        IO.File.Delete(file)
        Assert.Equal(String.Join(sep, "Display Name", "Version", "Publisher", "Uninstall String", "Install Date"), lines(0))
        Assert.Contains(String.Join(sep, "Rallatest Alpha Editor", "1.2.3", "Alpha Soft", "MsiExec.exe /I{RTX-ALPHA" & Run & "}", ""), lines)
        Assert.Contains(String.Join(sep, "Rallatest Gamma Tool", "7.0", """Gamma" & sep & " Inc""", "", ""), lines)
        Assert.Equal(form.ListView_Uninstall.Items.Count + 1, lines.Length)
    End Sub

    <Fact>
    Public Sub QuietUninstallRunsMsiexecWithProductCode()
        ' An entry of its own: msiexec removes it in another process, which this process's
        ' registry cache does not see, so no other test may write it again.
        Write(Registry.LocalMachine, Uninstall, "{RTX-DELTA" & Run & "}", "Rallatest Delta Suite " & Run, "2.0", "Delta", "MsiExec.exe /I{RTX-DELTA" & Run & "}")
        Click(form.LblRefresh)
        Row("Rallatest Delta Suite " & Run).Selected = True
        form.AutoUninstall.PerformClick()
        Dim log As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "system32", "msiexec.log")
        Assert.EndsWith("/X{RTX-DELTA" & Run & "} /qb /norestart", IO.File.ReadAllLines(log).Last)
        Click(form.Button_Uninstaller_Refresh)
        Assert.Null(Row("Rallatest Delta Suite " & Run))
    End Sub

    ''' <summary>
    ''' Answers the dialogs that open while it lives, as a user would: a message box is accepted
    ''' (Yes or OK) and its text kept in Shown; a file dialog gets the file name typed and is accepted.
    ''' </summary>
    Private Class DialogAnswer
        Implements IDisposable
        Friend ReadOnly Shown As New List(Of String)
        Private ReadOnly timer As New Timer With {.Interval = 200}

        Friend Sub New(Optional fileName As String = Nothing)
            AddHandler timer.Tick, Sub() Answer(fileName)
            timer.Start()
        End Sub

        Private Sub Answer(fileName As String)
            For Each dialog As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal AndAlso f.AcceptButton IsNot Nothing).ToList
                Dim text = dialog.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                If text IsNot Nothing Then Shown.Add(text.GetValue(dialog))
                Dim name As ComboBox = dialog.Controls.OfType(Of ComboBox).FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                If name IsNot Nothing Then name.Text = fileName
                dialog.AcceptButton.PerformClick()
            Next
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            timer.Dispose()
        End Sub
    End Class

End Class
