''' <summary>
''' Starts the main form as the program does: Windows authentication, the stand-in feed beside
''' the program, and DEBUG answered at the password prompt that the local feed brings up.
''' </summary>
Friend Module TestStart

    Friend Function OpenMainForm() As RallaTix.VELVEREN
        AppDomain.CurrentDomain.SetPrincipalPolicy(Security.Principal.PrincipalPolicy.WindowsPrincipal)
        Threading.Thread.CurrentPrincipal = New Security.Principal.WindowsPrincipal(Security.Principal.WindowsIdentity.GetCurrent())
        ' Each form stands for a new start of the program: its first scan, its first options check,
        ' its counts of outdated and ticked apps from zero.
        RallaTix.Variables.FirstCheck = True
        RallaTix.Variables.FirstOptionsCheck = True
        RallaTix.Variables.AppsHKLM = 0
        RallaTix.Variables.AppsToInstall = 0
        ' Every Windows has HKLM's Uninstall key and, on 64-bit, its 32-bit view; the scan reads both.
        Microsoft.Win32.Registry.LocalMachine.CreateSubKey(UninstallKey).Close()
        Microsoft.Win32.Registry.LocalMachine.CreateSubKey("SOFTWARE\Wow6432Node\Microsoft\Windows\CurrentVersion\Uninstall").Close()
        Dim answer As New Timer With {.Interval = 200}
        AddHandler answer.Tick, Sub() AnswerPrompt("DEBUG")
        answer.Start()
        Dim form As New RallaTix.VELVEREN()
        form.Show()
        Application.DoEvents()
        answer.Stop()
        Return form
    End Function

    ''' <summary>
    ''' Types the text into an open prompt (a form with a text box and an accept button) and
    ''' accepts it, as a user would.
    ''' </summary>
    Friend Sub AnswerPrompt(text As String)
        For Each prompt As Form In Application.OpenForms.Cast(Of Form).ToList
            Dim box As TextBox = prompt.Controls.OfType(Of TextBox).FirstOrDefault
            If box IsNot Nothing AndAlso prompt.AcceptButton IsNot Nothing Then
                box.Text = text
                prompt.AcceptButton.PerformClick()
            End If
        Next
    End Sub

    Private Const UninstallKey As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\"

    ''' <summary>
    ''' Registers an installed program as an installer would (its Uninstall entry).
    ''' </summary>
    Friend Sub RegisterApp(hive As Microsoft.Win32.RegistryKey, key As String, displayName As String, version As String)
        Using entry = hive.CreateSubKey(UninstallKey & key)
            entry.SetValue("DisplayName", displayName)
            entry.SetValue("DisplayVersion", version)
        End Using
    End Sub

    Friend Sub UnregisterApp(hive As Microsoft.Win32.RegistryKey, key As String)
        hive.DeleteSubKeyTree(UninstallKey & key, False)
    End Sub

End Module
