' Scans the current user's uninstall registry entries, reads each entry's display name and
' version, and checks a fixed set of tracked applications against reference versions held
' elsewhere in the class. A call with "Outdated" resets AppsHKCU, counts each older install,
' colours its checkbox red and ticks it. A call with "Updated" colours current installs dark
' green. Matched entries are appended to RTB, but ReScan being True suppresses both the text and
' the ticking. CompareVersions orders two version strings, numerically when both parse.
Imports Microsoft.Win32

Partial Public Class VELVEREN
    Inherits System.Windows.Forms.Form

#Region "Inventory"

    Public Sub CheckHKCUApps(ByVal OutPut As String)
        ' A failing statement, such as reading a missing DisplayVersion or building a Version from
        ' unparsable text, is skipped and the scan continues with the next statement.
        On Error Resume Next


        Dim UnKey As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\"
        Dim keyNames As RegistryKey
        keyNames = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Uninstall", False)
        Dim key As String
        Dim subKey As RegistryKey
        Dim open As RegistryKey
        open = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Uninstall", True)
        Dim sDisplayVersion As String
        Dim AppName As String
        Dim Ver As Version

        ' Only the "Outdated" pass increments the counter, so only that pass resets it.
        If OutPut = "Outdated" Then Variables.AppsHKCU = 0

        ' Both handles open the same key, so when it is absent the method returns before
        ' enumerating.
        If open Is Nothing Then
            Exit Sub
        End If

        For Each key In keyNames.GetSubKeyNames()

            subKey = Registry.CurrentUser.OpenSubKey(UnKey & key, False)

            If subKey.GetValueNames().Contains("DisplayName") Then

                RTB.SelectionColor = Color.Black

                ' From here key holds the display name rather than the subkey name, and every
                ' product match below tests that display name.
                key = subKey.GetValue("DisplayName")
                sDisplayVersion = subKey.GetValue("DisplayVersion")
                ' Keeps only digits and dots, so "1.2.3 (build 4)" becomes "1.2.34".
                sDisplayVersion = System.Text.RegularExpressions.Regex.Replace(sDisplayVersion.ToString, "[^0-9.]", "")
                ' Two products are checked by the digits in their display name instead, e.g. a
                ' name ending "6.11" gives "6.11".
                AppName = System.Text.RegularExpressions.Regex.Replace(key.ToString(), "[^0-9.]", "")
                ' Cleared first so that when the constructor fails and is skipped, Ver stays
                ' Nothing rather than holding the previous entry's version.
                Ver = Nothing
                Ver = New Version(sDisplayVersion)


                If key.ToString.Contains(UTorrentName) Then

                    If CompareVersions(sDisplayVersion, UTorrentVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(key & "  -  " & sDisplayVersion & Environment.NewLine)
                        Chk_Utorrent.ForeColor = Color.Red
                        If ReScan = False Then Chk_Utorrent.Checked = True
                        AppsHKCU = AppsHKCU + 1

                    ElseIf CompareVersions(sDisplayVersion, UTorrentVer) >= 0 And OutPut = "Updated" Then

                        If key.ToString.Contains(UTorrentName) And CompareVersions(sDisplayVersion, UTorrentVer) >= 0 Then Chk_Utorrent.ForeColor = Color.DarkGreen
                        If ReScan = False Then RTB.AppendText(key & "  -  " & sDisplayVersion & Environment.NewLine)

                    End If

                End If

                ' This product is compared as Version objects directly, so the guard on Ver skips
                ' entries whose version could not be parsed.
                If key.ToString.Contains(ChromeName) And Not key.ToString.Contains("Backup") And Ver IsNot Nothing Then

                    If Ver < ChromeVerConverted And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(key & "  -  " & sDisplayVersion & Environment.NewLine)
                        Chk_GoogleChrome.ForeColor = Color.Red
                        If ReScan = False Then Chk_GoogleChrome.Checked = True
                        AppsHKCU = AppsHKCU + 1

                    ElseIf Ver >= ChromeVerConverted And OutPut = "Updated" Then
                        Chk_GoogleChrome.ForeColor = Color.DarkGreen
                        If ReScan = False Then RTB.AppendText(key & "  -  " & sDisplayVersion & Environment.NewLine)
                    End If

                End If

                ' The excluded words are matched in upper case, so they are rejected in any letter
                ' case.
                If key.ToString.Contains(OperaName) And Not key.ToString.ToUpper.Contains("OPERATIONS") And Not key.ToString.ToUpper.Contains("SIBE") And Not key.ToString.ToUpper.Contains("ARROWHEAD") Then

                    If CompareVersions(sDisplayVersion, OperaVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(key & "  -  " & sDisplayVersion & Environment.NewLine)
                        Chk_Opera.ForeColor = Color.Red
                        If ReScan = False Then Chk_Opera.Checked = True
                        AppsHKCU = AppsHKCU + 1
                    ElseIf CompareVersions(sDisplayVersion, OperaVer) >= 0 And OutPut = "Updated" Then
                        Chk_Opera.ForeColor = Color.DarkGreen
                        If ReScan = False Then RTB.AppendText(key & "  -  " & sDisplayVersion & Environment.NewLine)
                    End If

                End If

                If key.ToString.Contains(WhoCrashedName) Then

                    If CompareVersions(AppName, WhoCrashedVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(key & Environment.NewLine)
                        Chk_WhoCrashed.ForeColor = Color.Red
                        If ReScan = False Then Chk_WhoCrashed.Checked = True
                        AppsHKCU = AppsHKCU + 1
                    ElseIf CompareVersions(AppName, WhoCrashedVer) >= 0 And OutPut = "Updated" Then
                        Chk_WhoCrashed.ForeColor = Color.DarkGreen
                        If ReScan = False Then RTB.AppendText(key & Environment.NewLine)
                    End If

                End If

                If key.ToString.Contains(WinDirStatName) Then

                    If CompareVersions(AppName, WinDirStatVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(key & Environment.NewLine)
                        chk_WinDirStat.ForeColor = Color.Red
                        If ReScan = False Then chk_WinDirStat.Checked = True
                        AppsHKCU = AppsHKCU + 1
                    ElseIf CompareVersions(AppName, WinDirStatVer) >= 0 And OutPut = "Updated" Then
                        chk_WinDirStat.ForeColor = Color.DarkGreen
                        If ReScan = False Then RTB.AppendText(key & Environment.NewLine)
                    End If

                End If

            End If

            ' Each subkey handle is released inside the loop before the next one is opened.
            subKey.Close()

        Next

        keyNames.Close()
        open.Close()

    End Sub

    ''' <summary>
    ''' When both strings parse, "10.2" against "9.1" is positive because 10 &gt; 9. A single number
    ''' such as "10" does not parse as a Version, so the ordinal fallback applies and "10" against
    ''' "9" is negative because '1' sorts before '9'.
    ''' </summary>
    Private Shared Function CompareVersions(ByVal first As String, ByVal second As String) As Integer
        Dim firstVer As Version = Nothing
        Dim secondVer As Version = Nothing
        If Version.TryParse(first, firstVer) AndAlso Version.TryParse(second, secondVer) Then Return firstVer.CompareTo(secondVer)
        Return String.CompareOrdinal(first, second)
    End Function

#End Region

End Class
