Imports Microsoft.Win32
Imports System.ComponentModel
Imports System.Text
Imports NETWORKLIST
Imports System.Management
Imports IWshRuntimeLibrary

Partial Public Class VELVEREN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Walks every subkey of HKEY_LOCAL_MACHINE\KeyPath and tests each entry that has a DisplayName
    ''' against the known programs below. OutPut selects the pass. "Outdated" handles entries below
    ''' the known version: it paints the checkbox red, adds to AppsHKLM, and lists and ticks the
    ''' entry unless ReScan is set. "Updated" handles entries at or above the known version: it
    ''' paints the checkbox dark green and lists the entry unless ReScan is set. The method sets
    ''' properties on RTB and the checkboxes directly, so it has to run on the thread that owns the
    ''' form.
    ''' </summary>
    Sub CheckApps(KeyPath As String, OutPut As String)
        ' On Error Resume Next covers the whole method, so any failing statement is skipped and
        ' execution carries on with the next one. A missing DisplayVersion or a version string
        ' that cannot be parsed does not stop the scan of the remaining entries. Code added here
        ' will not raise its own errors either.
        On Error Resume Next
        'Make sure we re scanning the correct register
        Dim Key As RegistryKey = Registry.LocalMachine.OpenSubKey(KeyPath, False)
        ' subkey is the loop variable of the For Each below and is typed String, so each later
        ' ToString call on it returns the same text it already holds, whether that is a key name
        ' or a DisplayName.
        Dim subkey As String
        ' RegKey holds one open handle per visited subkey. It is replaced at the top of each pass
        ' and closed by RegKey.Close at the bottom, so only one subkey handle is open at a time
        ' while the walk runs.
        Dim RegKey As RegistryKey
        ' Each name returned by GetSubKeyNames is opened as its own key on the next line.
        For Each subkey In Key.GetSubKeyNames()
            ' KeyPath is joined to the subkey name with no separator, so KeyPath must end with a
            ' backslash. "SOFTWARE\...\Uninstall\" plus "Foo" gives "SOFTWARE\...\Uninstall\Foo".
            ' Both keys are opened with writable set to False, so this method only reads the
            ' registry.
            RegKey = Registry.LocalMachine.OpenSubKey(KeyPath & subkey, False)
            ' Entries without a DisplayName value are not judged at all. The counter x at the end
            ' of the loop still grows by one for them, so x goes up once per subkey visited, not
            ' once per program matched.
            If RegKey.GetValueNames.Contains("DisplayName") Then
                ' The selection color is reset to black once for each entry that has a
                ' DisplayName, before any block below appends text for that entry. Entries without
                ' a DisplayName leave it unchanged.
                RTB.SelectionColor = Color.Black
                ' From here on subkey holds the DisplayName text, not the registry key name, and
                ' every name test below matches against it. For Each assigns the next key name at
                ' the top of each pass, so overwriting subkey here does not disturb the walk over
                ' GetSubKeyNames.
                subkey = RegKey.GetValue("DisplayName")
                ' GetValue returns an Object, and this assignment converts it to String, so a
                ' numeric DisplayVersion arrives as its decimal text. When the value is missing,
                ' installedVersion stays Nothing through the stripping step. CompareVersions then
                ' falls back to String.CompareOrdinal, which ranks Nothing before any known
                ' version, so such an entry counts as outdated in every CompareVersions block.
                Dim installedVersion As String = RegKey.GetValue("DisplayVersion")
                ' Everything except digits and dots is removed. "2.1.0 beta" becomes "2.1.0" and
                ' "3.5 build 12" becomes "3.512". Digits inside words are kept, so "10.0 (x64)"
                ' becomes "10.064". If DisplayVersion is absent, GetValue returns Nothing and the
                ' ToString call raises, which On Error Resume Next passes over.
                installedVersion = System.Text.RegularExpressions.Regex.Replace(installedVersion.ToString(), "[^0-9.]", "")
                ' extV applies the same filter to the display name. It serves programs whose
                ' version appears only in their name: "Tool 1.71" gives "1.71". Every digit in the
                ' name is kept, so "App 2 Suite 3.1" gives "23.1". Most checks that use extV print
                ' only the name, because the version is already part of it.
                Dim extV = System.Text.RegularExpressions.Regex.Replace(subkey.ToString(), "[^0-9.]", "")
                ' Version accepts two to four dot-separated numeric parts. Stripped values such as
                ' "", "7" or "1..2" make this constructor throw, and On Error Resume Next moves
                ' past the assignment, so installedVersionConverted stays 0.0 and such an entry counts as
                ' outdated, as an empty version does in the checks on installedVersion. Both kinds
                ' of check compare versions part by part as numbers, so 10.0 ranks above 9.5 and
                ' 1.10 above 1.9.
                Dim installedVersionConverted As New Version()
                ' Version reads each part as an Int32, so leading zeros are lost: "10.064" becomes
                ' 10.64, which ranks above a known 10.1 even though the listed text began "10.0".
                ' A value with fewer parts ranks lower than the same numbers with more parts. For
                ' example, 52.0 is below 52.0.0, because Version treats a missing build as smaller
                ' than zero.
                installedVersionConverted = New Version(installedVersion)

                ' The tests below are separate Ifs, not ElseIf, so one display name can satisfy
                ' several of them and every matching block runs. String.Contains is a
                ' case-sensitive substring test, so each ...Name value must match the
                ' capitalization used in the registry.
                If subkey.ToString.Contains(UTorrentName) Then
                    ' In the "Outdated" pass the line is appended and the checkbox ticked only
                    ' when ReScan is False. On a rescan the color and the AppsHKLM count still
                    ' change, but the list text and the user's own ticks are left alone. Most
                    ' blocks below follow this same pattern.
                    If CompareVersions(installedVersion, UTorrentVer) < 0 And OutPut = "Outdated" Then
                        ' The listed line is the DisplayName, two spaces, a dash, two spaces and
                        ' the stripped version, for example "Name  -  3.5.0". One line is written
                        ' per matching registry entry, so two outdated entries matching
                        ' UTorrentName in one call produce two lines.
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        ' OutdatedColor and UpdatedColor are written straight to ForeColor each
                        ' time a branch runs. When several entries or passes touch the same
                        ' checkbox, the last write decides its color. An outdated entry handled
                        ' after an up-to-date one turns the box red again.
                        Chk_Utorrent.ForeColor = OutdatedColor
                        ' Every Checked assignment in this method sets True and none sets False. A
                        ' tick placed by an earlier call therefore stays in place through this
                        ' call and later ones.
                        If ReScan = False Then Chk_Utorrent.Checked = True
                        ' AppsHKLM is never reset inside this method, so it accumulates across
                        ' calls. Two calls that each find one outdated program raise it by 2.
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, UTorrentVer) >= 0 And OutPut = "Updated" Then
                        If subkey.ToString.Contains(UTorrentName) And CompareVersions(installedVersion, UTorrentVer) >= 0 Then
                            Chk_Utorrent.ForeColor = UpdatedColor
                        End If
                        ' In the Outdated pass, an entry at or above the known version matches
                        ' neither branch and leaves no trace. In the Updated pass, an outdated
                        ' entry likewise does nothing. The Updated branch never ticks the checkbox
                        ' or adds to AppsHKLM, so only outdated entries raise the count.
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                ' is64bit decides which number 7-Zip is judged by. When it is 1, the
                ' DisplayVersion is compared; otherwise the number stripped from the display name
                ' (extV) is compared.
                If is64bit = 1 Then
                    ' Suppose SevenZipVer were "22.01" and the DisplayVersion "19.00". Both parse,
                    ' as 22.1 and 19.0, and the major parts 19 and 22 differ first.
                    ' CompareVersions returns a negative value, and in the Outdated pass the entry
                    ' is reported and ticked.
                    If subkey.ToString.Contains(SevenZipName) Then
                        ' VB's And evaluates both operands, so CompareVersions runs on every
                        ' matching entry in both passes, and the OutPut test only decides whether
                        ' the result is used. The same holds for each And-joined condition in this
                        ' method.
                        If CompareVersions(installedVersion, SevenZipVer) < 0 And OutPut = "Outdated" Then
                            ' The outdated 7-Zip line is passed to updater.ReportProgress with 14
                            ' as the progress value instead of being appended to RTB here. The
                            ' updated line below still goes straight to RTB.
                            If ReScan = False Then updater.ReportProgress(14, subkey & "  -  " & installedVersion)
                            Chk_7Zip.ForeColor = OutdatedColor
                            If ReScan = False Then Chk_7Zip.Checked = True
                            AppsHKLM = AppsHKLM + 1
                        ElseIf CompareVersions(installedVersion, SevenZipVer) >= 0 And OutPut = "Updated" Then
                            Chk_7Zip.ForeColor = UpdatedColor
                            If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        End If
                    End If
                Else
                    ' On machines where is64bit is not 1, 7-Zip is judged by the version found in
                    ' its display name, while the listed text still shows the DisplayVersion.
                    If subkey.ToString.Contains(SevenZipName) Then
                        ' extV holds every digit of the display name. A name with a digit before
                        ' its version, such as "X7 9.20", yields "79.20", which parses as 79.20.
                        ' It is then compared with SevenZipVer on that value rather than on 9.20.
                        If CompareVersions(extV, SevenZipVer) < 0 And OutPut = "Outdated" Then
                            ' As in the other 7-Zip branch, the outdated line goes through
                            ' updater.ReportProgress with 14 rather than RTB.AppendText.
                            If ReScan = False Then updater.ReportProgress(14, subkey & "  -  " & installedVersion)
                            Chk_7Zip.ForeColor = OutdatedColor
                            If ReScan = False Then Chk_7Zip.Checked = True
                            AppsHKLM = AppsHKLM + 1
                        ElseIf CompareVersions(extV, SevenZipVer) >= 0 And OutPut = "Updated" Then
                            Chk_7Zip.ForeColor = UpdatedColor
                            If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        End If
                    End If
                End If
                If subkey.ToString.Contains(AirName) Then
                    ' Adobe AIR is compared as a Version against AirVerConverted, so multi-digit
                    ' parts order numerically. "Not >=" treats anything that is not at or above
                    ' the known version as outdated.
                    If Not installedVersionConverted >= AirVerConverted And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_AdobeAir.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_AdobeAir.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf installedVersionConverted >= AirVerConverted And OutPut = "Updated" Then
                        Chk_AdobeAir.ForeColor = UpdatedColor
                        ' The Updated branch tests the same converted value. An entry whose
                        ' DisplayVersion failed to parse stays at 0.0 and so only reaches this
                        ' branch if AirVerConverted is itself 0.0 or lower.
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                ' Flash Player has one entry per browser type. Names containing "ActiveX" are
                ' judged against FlashPlayerVer on Chk_AdobeFlashPlayer. The "Plugin" and "NP"
                ' blocks that follow both feed Chk_AdobeFlashPlugin and use FlashPluginVer.
                If subkey.ToString.Contains("Adobe Flash Player") And subkey.ToString.Contains("ActiveX") Then
                    If CompareVersions(installedVersion, FlashPlayerVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_AdobeFlashPlayer.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_AdobeFlashPlayer.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, FlashPlayerVer) >= 0 And OutPut = "Updated" Then
                        Chk_AdobeFlashPlayer.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                ' This block and the "NP" block below share one checkbox. Each matching entry adds
                ' to AppsHKLM on its own, so two outdated plugin entries count as two.
                If subkey.ToString.Contains("Adobe Flash Player") And subkey.ToString.Contains("Plugin") Then
                    ' A display name that contains "Adobe Flash Player" together with both
                    ' "Plugin" and "NP" satisfies this block and the next one. That single
                    ' registry entry is then listed twice and raises AppsHKLM by 2 in the Outdated
                    ' pass.
                    If CompareVersions(installedVersion, FlashPluginVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_AdobeFlashPlugin.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_AdobeFlashPlugin.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, FlashPluginVer) >= 0 And OutPut = "Updated" Then
                        Chk_AdobeFlashPlugin.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                ' Contains is case-sensitive, so "NP" matches only those two capitals. A name that
                ' shows "np" in lower case does not reach this block.
                If subkey.ToString.Contains("Adobe Flash Player") And subkey.ToString.Contains("NP") Then
                    If CompareVersions(installedVersion, FlashPluginVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_AdobeFlashPlugin.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_AdobeFlashPlugin.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, FlashPluginVer) >= 0 And OutPut = "Updated" Then
                        Chk_AdobeFlashPlugin.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                ' "Adobe Reader " keeps its trailing space, so the display name must have more
                ' text after the word to match. Entries whose names also contain "Spelling" or
                ' "Fonts" are not judged.
                If subkey.ToString.Contains("Adobe Reader ") And Not subkey.ToString.Contains("Spelling") And Not subkey.ToString.Contains("Fonts") Then
                    ' Reader is compared as a Version against ReaderVerConverted, so 11.0.10 ranks
                    ' above 11.0.9.
                    If Not installedVersionConverted >= ReaderVerConverted And OutPut = "Outdated" Then
                        ' Reader lines show the stripped DisplayVersion. A value such as "11.0.10
                        ' MUI" is listed as "11.0.10" once the letters and the space are removed.
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_AdobeReader.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_AdobeReader.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf installedVersionConverted >= ReaderVerConverted And OutPut = "Updated" Then
                        Chk_AdobeReader.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                ' When either string fails Version.TryParse, for example a one-part "12",
                ' CompareVersions compares characters instead. "12" then sorts below "9.0" because
                ' '1' comes before '9', and the entry counts as outdated.
                If subkey.ToString.Contains(ShockWaveName) Then
                    If CompareVersions(installedVersion, ShockWaveVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_AdobeShockwave.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_AdobeShockwave.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, ShockWaveVer) >= 0 And OutPut = "Updated" Then
                        Chk_AdobeShockwave.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                ' The version is taken from the display name, and only the name is listed because
                ' it already carries the number.
                If subkey.ToString.Contains(AnyVideoName) Then
                    ' A display name such as "Tool Converter 6.3.9" gives extV "6.3.9", which is
                    ' compared with AnyVideoVer part by part. A name ending in a dot, such as
                    ' "Tool 6.3.", gives "6.3.", which fails TryParse and is compared as text.
                    If CompareVersions(extV, AnyVideoVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & Environment.NewLine)
                        Chk_AnyVideoConverter.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_AnyVideoConverter.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(extV, AnyVideoVer) >= 0 And OutPut = "Updated" Then
                        Chk_AnyVideoConverter.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & Environment.NewLine)
                    End If
                End If
                ' Entries whose names also contain "FF" or "LAME" are not judged against
                ' AudacityVer.
                If subkey.ToString.Contains(AudacityName) And Not subkey.ToString.Contains("FF") And Not subkey.ToString.Contains("LAME") Then
                    ' The "FF" and "LAME" exclusions are case-sensitive, like the name test. A
                    ' name containing "ff" in lower case is still judged against AudacityVer.
                    If CompareVersions(installedVersion, AudacityVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_Audacity.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_Audacity.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, AudacityVer) >= 0 And OutPut = "Updated" Then
                        Chk_Audacity.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(AutoHotkeyName) Then
                    If CompareVersions(installedVersion, AutoHotkeyVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_autohotkey.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_autohotkey.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, AutoHotkeyVer) >= 0 And OutPut = "Updated" Then
                        Chk_autohotkey.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(AvantBrowserName) Then
                    ' A DisplayVersion equal to AvantBrowserVer makes CompareVersions return 0.
                    ' That fails the < 0 test and passes the >= 0 test, so an exact match counts
                    ' as up to date.
                    If CompareVersions(installedVersion, AvantBrowserVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_Avant.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_Avant.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, AvantBrowserVer) >= 0 And OutPut = "Updated" Then
                        Chk_Avant.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(AVGName) Then
                    ' AVG entries are judged only when the stripped DisplayVersion begins with
                    ' AVGVer. With AVGVer "15.0", the version "15.0.6030" is checked and "14.0.4"
                    ' is passed over in both passes.
                    If installedVersion.ToString.StartsWith(AVGVer) Then
                        ' Take an entry that passes the StartsWith test, such as "15.0.6030"
                        ' against AVGVer "15.0". The build 6030 is compared with an undefined
                        ' build, which Version ranks lower, so the result is positive and the
                        ' entry goes to the Updated branch.
                        If CompareVersions(installedVersion, AVGVer) < 0 And OutPut = "Outdated" Then
                            If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                            Chk_AVG.ForeColor = OutdatedColor
                            If ReScan = False Then Chk_AVG.Checked = True
                            AppsHKLM = AppsHKLM + 1
                        ElseIf CompareVersions(installedVersion, AVGVer) >= 0 And OutPut = "Updated" Then
                            Chk_AVG.ForeColor = UpdatedColor
                            If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        End If
                    End If
                End If
                If subkey.ToString.Contains(CCleanerName) Then
                    ' If CCleanerVer were "5.82" and the DisplayVersion "5.80", both would parse
                    ' and the minor parts 80 and 82 would decide. The negative result routes the
                    ' entry to this Outdated branch.
                    If CompareVersions(installedVersion, CCleanerVer) < 0 And OutPut = "Outdated" Then
                        ' The outdated CCleaner line goes through updater.ReportProgress with 12
                        ' as the progress value rather than being appended to RTB.
                        If ReScan = False And OutPut = "Outdated" Then updater.ReportProgress(12, subkey & "  -  " & installedVersion)
                        CHk_CCleaner.ForeColor = OutdatedColor
                        ' This checkbox is ticked when FirstCheck is True, not keyed on ReScan. A
                        ' rescan made while FirstCheck is still True ticks it again.
                        If FirstCheck = True Then CHk_CCleaner.Checked = True
                        ' AppsHKLM rises here on every Outdated call, including rescans. The tick
                        ' depends on FirstCheck and the reported line on ReScan, so these three
                        ' effects can differ from one another on a second scan.
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, CCleanerVer) >= 0 And OutPut = "Updated" Then
                        CHk_CCleaner.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(CDBurnerXPName) Then
                    ' A four-part DisplayVersion such as "4.5.8.7128" ranks above a three-part
                    ' CDBurnerXPVer "4.5.8". The known value has no revision part, and Version
                    ' treats a missing part as lower than any present one.
                    If CompareVersions(installedVersion, CDBurnerXPVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_CDBurnerXP.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_CDBurnerXP.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, CDBurnerXPVer) >= 0 And OutPut = "Updated" Then
                        Chk_CDBurnerXP.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(ClassicShellName) Then
                    ' The ClassicShellName test drives Chk_OpenShell, so the name variable, the
                    ' version variable and the checkbox for this block do not share a stem.
                    If CompareVersions(installedVersion, ClassicShellVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_OpenShell.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_OpenShell.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, ClassicShellVer) >= 0 And OutPut = "Updated" Then
                        Chk_OpenShell.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(SCCM2007TookitName) Then
                    ' Each Version part must fit in a 32-bit integer. A stripped DisplayVersion
                    ' with a part such as "99999999999" fails TryParse, and the comparison with
                    ' SCCM2007TookitVer falls back to ordinal text order.
                    If CompareVersions(installedVersion, SCCM2007TookitVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_SCCM2007Tookit.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_SCCM2007Tookit.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, SCCM2007TookitVer) >= 0 And OutPut = "Updated" Then
                        Chk_SCCM2007Tookit.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(CoreFTPName) Then
                    ' Stripping joins digits across words, so a DisplayVersion "2.2 build 1947"
                    ' becomes "2.21947". That parses as 2.21947 and ranks above a known "2.3",
                    ' because 21947 exceeds 3.
                    If CompareVersions(installedVersion, CoreFTPVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_CoreFTP.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_CoreFTP.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, CoreFTPVer) >= 0 And OutPut = "Updated" Then
                        Chk_CoreFTP.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                ' CPU-Z, like the other extV blocks, is judged by the number in its display name
                ' and listed by name only.
                If subkey.ToString.Contains(CPUZName) Then
                    ' A display name such as "Tool 1.96" gives extV "1.96". Against a CPUZVer of
                    ' "1.100", both parse and the minor parts 96 and 100 decide, so the entry is
                    ' outdated. As plain text, "1.96" would have sorted above "1.100".
                    If CompareVersions(extV, CPUZVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & Environment.NewLine)
                        Chk_CPUZ.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_CPUZ.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(extV, CPUZVer) >= 0 And OutPut = "Updated" Then
                        Chk_CPUZ.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & Environment.NewLine)
                    End If
                End If
                ' HWMonitor is judged by the number in its display name and listed by name only.
                If subkey.ToString.Contains(HWMonitorName) Then
                    ' Extra digits in the name join the version. "Tool 1.44 x64" gives extV
                    ' "1.4464", which parses as 1.4464 and ranks above a HWMonitorVer of "1.45".
                    If CompareVersions(extV, HWMonitorVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & Environment.NewLine)
                        Chk_CPUIDHWMonitor.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_CPUIDHWMonitor.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(extV, HWMonitorVer) >= 0 And OutPut = "Updated" Then
                        Chk_CPUIDHWMonitor.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(DaemonName) Then
                    ' In this block DaemonVer is the second argument. A negative result means the
                    ' installed value sorts before the known one, and a positive result means it
                    ' sorts after.
                    If CompareVersions(installedVersion, DaemonVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_DAEMONToolsLite.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_DAEMONToolsLite.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, DaemonVer) >= 0 And OutPut = "Updated" Then
                        Chk_DAEMONToolsLite.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(DavMailName) Then
                    ' Letters in a DisplayVersion are dropped, so "6.0.1b" is compared as 6.0.1
                    ' and ties with a known "6.0.1". The suffix cannot move an entry up or down.
                    If CompareVersions(installedVersion, DavMailVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_DavMail.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_DavMail.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, DavMailVer) >= 0 And OutPut = "Updated" Then
                        Chk_DavMail.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(DriverBootserName) Then
                    ' Commas are stripped like any other non-digit, so "8,5" becomes "85". That
                    ' one-part value fails TryParse, and the text "85" is compared ordinally with
                    ' DriverBootserVer.
                    If CompareVersions(installedVersion, DriverBootserVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_DriverBooster.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_DriverBooster.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, DriverBootserVer) >= 0 And OutPut = "Updated" Then
                        Chk_DriverBooster.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(EditPadLiteName) Then
                    ' A DisplayVersion made only of letters strips to "", which fails TryParse.
                    ' String.CompareOrdinal ranks "" below any non-empty EditPadLiteVer, so the
                    ' entry is reported as outdated.
                    If CompareVersions(installedVersion, EditPadLiteVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_EditPadLite.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_EditPadLite.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, EditPadLiteVer) >= 0 And OutPut = "Updated" Then
                        Chk_EditPadLite.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                ' eMule has no version test. Any entry containing eMuleName turns its checkbox
                ' dark green in either pass, is listed by name only in the "Updated" pass, and
                ' never adds to AppsHKLM.
                If subkey.ToString.Contains(eMuleName) Then
                    Chk_eMule.ForeColor = UpdatedColor
                    If ReScan = False And OutPut = "Updated" Then RTB.AppendText(subkey & Environment.NewLine)
                End If
                If subkey.ToString.Contains(EvernoteName) Then
                    ' Take the stripped DisplayVersion "6.25.1.9091" against EvernoteVer "6.25.2".
                    ' Major and minor are equal and the build 1 is below 2, so the revision 9091
                    ' is never reached and the entry is outdated.
                    If CompareVersions(installedVersion, EvernoteVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_Evernote.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_Evernote.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, EvernoteVer) >= 0 And OutPut = "Updated" Then
                        Chk_Evernote.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(FeedDemonName) Then
                    ' Two registry entries whose names both contain FeedDemonName are handled
                    ' independently. If one is outdated and one is current, each pass lists its
                    ' own entry, and the checkbox color follows whichever write happens last.
                    If CompareVersions(installedVersion, FeedDemonVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_FeedDemon.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_FeedDemon.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, FeedDemonVer) >= 0 And OutPut = "Updated" Then
                        Chk_FeedDemon.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(FileZillaName) Then
                    ' A DisplayVersion "3.60.2" parses to 3.60.2. It ranks above a
                    ' FileZilaVerConvered of 3.6.2 because the minor parts 60 and 6 are compared
                    ' as numbers, so the >= test holds and the entry counts as current.
                    If Not installedVersionConverted >= FileZilaVerConvered And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_FileZilla.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_FileZilla.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf installedVersionConverted >= FileZilaVerConvered And OutPut = "Updated" Then
                        Chk_FileZilla.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(Foobar2000Name) Then
                    ' A DisplayVersion "1.6.10" against Foobar2000Ver "1.6.9" compares the builds
                    ' 10 and 9 as numbers. The result is positive, so the entry goes to the
                    ' Updated branch.
                    If CompareVersions(installedVersion, Foobar2000Ver) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_Foobar2000.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_Foobar2000.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, Foobar2000Ver) >= 0 And OutPut = "Updated" Then
                        Chk_Foobar2000.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(FoxitReaderName) Then
                    ' The ElseIf repeats the comparison rather than reusing the first result. In
                    ' the Updated pass, CompareVersions therefore runs twice for each matching
                    ' FoxitReader entry.
                    If CompareVersions(installedVersion, FoxitReaderVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_FoxitReader.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_FoxitReader.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, FoxitReaderVer) >= 0 And OutPut = "Updated" Then
                        Chk_FoxitReader.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                ' A display name with no digits gives extV "", which fails TryParse.
                ' String.CompareOrdinal ranks it below any non-empty FreeDownloadManagerVer, so
                ' such an entry counts as outdated.
                If subkey.ToString.Contains(FreeDownloadManagerName) Then
                    ' Free Download Manager is judged by the number stripped from its display
                    ' name.
                    If CompareVersions(extV, FreeDownloadManagerVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & Environment.NewLine)
                        Chk_FreeDownloadManager.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_FreeDownloadManager.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(extV, FreeDownloadManagerVer) >= 0 And OutPut = "Updated" Then
                        Chk_FreeDownloadManager.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(FTPRushName) Then
                    ' FTPRushVer is read afresh for every matching entry, and the method keeps no
                    ' copy of it. A new value assigned to that field between calls is used by the
                    ' next call.
                    If CompareVersions(installedVersion, FTPRushVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_FTPRush.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_FTPRush.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, FTPRushVer) >= 0 And OutPut = "Updated" Then
                        Chk_FTPRush.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(GimpName) Then
                    ' A DisplayVersion "2.10.22" ranks above a GimpVer of "2.8.22", because 10 and
                    ' 8 are compared as integers. Compared as text, the '1' would have sorted it
                    ' lower.
                    If CompareVersions(installedVersion, GimpVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_Gimp.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_Gimp.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, GimpVer) >= 0 And OutPut = "Updated" Then
                        Chk_Gimp.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                ' installedVersionConverted is declared inside the loop, so it is rebuilt for
                ' every entry with a DisplayName. The value compared here belongs to the current
                ' entry, or is the fresh 0.0 when New Version threw for it.
                If subkey.ToString.Contains(GlaryUtilitiesName) Then
                    ' Glary Utilities is compared as a Version against GlaryUtilitiesVerCoverted.
                    If Not installedVersionConverted >= GlaryUtilitiesVerCoverted And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_GlaryUtilities.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_GlaryUtilities.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf installedVersionConverted >= GlaryUtilitiesVerCoverted And OutPut = "Updated" Then
                        Chk_GlaryUtilities.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(GOMPlayerName) Then
                    ' A stripped DisplayVersion with two dots in a row, such as "2..3", fails
                    ' TryParse. It is then compared with GOMPlayerVer as text.
                    If CompareVersions(installedVersion, GOMPlayerVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_GOMPlayer.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_GOMPlayer.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, GOMPlayerVer) >= 0 And OutPut = "Updated" Then
                        Chk_GOMPlayer.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                ' Display names that also contain "Backup" are not judged as Chrome.
                If subkey.ToString.Contains(ChromeName) And Not subkey.ToString.Contains("Backup") Then
                    ' Chrome is compared as a Version, which keeps parts such as 40.0.2214.115 in
                    ' numeric order.
                    If Not installedVersionConverted >= ChromeVerConverted And OutPut = "Outdated" Then
                        ' Version compares part by part, so "40.0.2214.115" ranks above
                        ' "40.0.2214.93" because 115 is greater than 93. As text, "115" would sort
                        ' first because '1' comes before '9'.
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_GoogleChrome.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_GoogleChrome.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf installedVersionConverted >= ChromeVerConverted And OutPut = "Updated" Then
                        Chk_GoogleChrome.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(GoogleEarthName) Then
                    ' GoogleEarthVer is passed as text on every call, so CompareVersions parses it
                    ' again for each matching entry. No parsed form is kept between entries.
                    If CompareVersions(installedVersion, GoogleEarthVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_GoogleEarth.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_GoogleEarth.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, GoogleEarthVer) >= 0 And OutPut = "Updated" Then
                        Chk_GoogleEarth.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(HotspotName) Then
                    ' A DisplayVersion "10.0" against HotspotVer "9.9" parses on both sides, and
                    ' the major parts 10 and 9 decide, giving a positive result. As plain text,
                    ' "10.0" would have sorted below "9.9".
                    If CompareVersions(installedVersion, HotspotVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_HotspotShield.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_HotspotShield.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, HotspotVer) >= 0 And OutPut = "Updated" Then
                        Chk_HotspotShield.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(IcloudName) Then
                    ' If either argument fails TryParse, including IcloudVer itself, this block
                    ' compares the two strings ordinally, whatever the DisplayVersion holds.
                    If CompareVersions(installedVersion, IcloudVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_Icloud.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_Icloud.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, IcloudVer) >= 0 And OutPut = "Updated" Then
                        Chk_Icloud.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(ImgBurnName) Then
                    If CompareVersions(installedVersion, ImgBurnVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_Imgburn.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_Imgburn.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, ImgBurnVer) >= 0 And OutPut = "Updated" Then
                        Chk_Imgburn.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(IrfanViewName) Then
                    ' A DisplayVersion "4.54" against IrfanViewVer "4.6" compares the minor parts
                    ' 54 and 6 as numbers. So 4.54 ranks above 4.6 and counts as current.
                    If CompareVersions(installedVersion, IrfanViewVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_IrFanView.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_IrFanView.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, IrfanViewVer) >= 0 And OutPut = "Updated" Then
                        Chk_IrFanView.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(iTunesName) Then
                    If CompareVersions(installedVersion, iTunesVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_iTunes.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_iTunes.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, iTunesVer) >= 0 And OutPut = "Updated" Then
                        Chk_iTunes.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                ' The 32-bit Java checkbox is used when is64bit is 0 or when the scanned key lies
                ' under Wow6432Node, where 64-bit Windows lists 32-bit programs. Any other scan
                ' fills the x64 checkbox. Scanning both registry views on a 64-bit machine
                ' therefore sets both checkboxes.
                If is64bit = 0 Or KeyPath.ToString.Contains("Wow6432Node") Then
                    ' Names containing "Development Kit" are left out, so JDK entries are not
                    ' judged as the runtime. This test uses subkey.Contains directly; it behaves
                    ' the same as the ToString form used elsewhere.
                    If subkey.ToString.Contains(JavaName) And Not subkey.Contains("Development Kit") Then
                        ' This Contains test is case-sensitive, so a name showing "development
                        ' kit" in lower case is not excluded. Such an entry is judged as the
                        ' runtime against JavaVerConvered.
                        If Not installedVersionConverted >= JavaVerConvered And OutPut = "Outdated" Then
                            If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                            Chk_OracleJavax86.ForeColor = OutdatedColor
                            If ReScan = False Then Chk_OracleJavax86.Checked = True
                            AppsHKLM = AppsHKLM + 1
                        ElseIf installedVersionConverted >= JavaVerConvered And OutPut = "Updated" Then
                            Chk_OracleJavax86.ForeColor = UpdatedColor
                            If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        End If
                    End If
                Else
                    ' Same runtime test as above, routed to the x64 checkbox for keys outside
                    ' Wow6432Node on a 64-bit machine.
                    If subkey.ToString.Contains(JavaName) And Not subkey.Contains("Development Kit") Then
                        ' When is64bit holds any value other than 0, entries from keys outside
                        ' Wow6432Node land in this branch. They fill Chk_OracleJavax64, the same
                        ' as on a machine where is64bit is 1.
                        If Not installedVersionConverted >= JavaVerConvered And OutPut = "Outdated" Then
                            If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                            Chk_OracleJavax64.ForeColor = OutdatedColor
                            If ReScan = False Then Chk_OracleJavax64.Checked = True
                            AppsHKLM = AppsHKLM + 1
                        ElseIf installedVersionConverted >= JavaVerConvered And OutPut = "Updated" Then
                            Chk_OracleJavax64.ForeColor = UpdatedColor
                            If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        End If
                    End If
                End If
                ' Java 8 uses the same 32-bit/64-bit split with Java8Name and Java8VerConverted. A
                ' display name that contains both JavaName and Java8Name is judged by both blocks.
                If is64bit = 0 Or KeyPath.ToString.Contains("Wow6432Node") Then
                    ' Java8VerConverted is a Version. A DisplayVersion "8.0.2910.10" against a
                    ' known 8.0.3010.0 differs first at the build, 2910 below 3010, so the entry
                    ' is outdated.
                    If subkey.ToString.Contains(Java8Name) And Not subkey.Contains("Development Kit") Then
                        If Not installedVersionConverted >= Java8VerConverted And OutPut = "Outdated" Then
                            If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                            Chk_Java8x86.ForeColor = OutdatedColor
                            If ReScan = False Then Chk_Java8x86.Checked = True
                            AppsHKLM = AppsHKLM + 1
                        ElseIf installedVersionConverted >= Java8VerConverted And OutPut = "Updated" Then
                            Chk_Java8x86.ForeColor = UpdatedColor
                            If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        End If
                    End If
                Else
                    ' Java 8 entries outside Wow6432Node on a 64-bit machine fill the x64 Java 8
                    ' checkbox.
                    If subkey.ToString.Contains(Java8Name) And Not subkey.Contains("Development Kit") Then
                        ' The x86/x64 choice depends only on KeyPath and is64bit, not on the
                        ' entry. A Java 8 entry found outside Wow6432Node on such a machine is
                        ' always routed to Chk_Java8x64.
                        If Not installedVersionConverted >= Java8VerConverted And OutPut = "Outdated" Then
                            If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                            Chk_Java8x64.ForeColor = OutdatedColor
                            If ReScan = False Then Chk_Java8x64.Checked = True
                            AppsHKLM = AppsHKLM + 1
                        ElseIf installedVersionConverted >= Java8VerConverted And OutPut = "Updated" Then
                            Chk_Java8x64.ForeColor = UpdatedColor
                            If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        End If
                    End If
                End If
                ' A stripped DisplayVersion with more than four parts, such as "8.1.7.2.1", fails
                ' TryParse. The text is then compared ordinally with JetAudioVer.
                If subkey.ToString.Contains(JetAudioName) Then
                    If CompareVersions(installedVersion, JetAudioVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_jetAudioBasic.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_jetAudioBasic.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, JetAudioVer) >= 0 And OutPut = "Updated" Then
                        Chk_jetAudioBasic.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                ' A stripped "2.49" against a KeePassVer of "2.49.0" returns a negative value. The
                ' known value has a build part and the installed one does not, so the entry is
                ' reported as outdated.
                If subkey.ToString.Contains(KeePassName) Then
                    If CompareVersions(installedVersion, KeePassVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_KeePass.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_KeePass.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, KeePassVer) >= 0 And OutPut = "Updated" Then
                        Chk_KeePass.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                ' KliteVerConverted is compared with installedVersionConverted. The installed
                ' value is therefore parsed once, at the New Version call, rather than inside
                ' CompareVersions.
                If subkey.ToString.Contains(KliteName) Then
                    If Not installedVersionConverted >= KliteVerConverted And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_Klite.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_Klite.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf installedVersionConverted >= KliteVerConverted And OutPut = "Updated" Then
                        Chk_Klite.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                ' The outer test also requires OutPut to be "Outdated". Launchy entries are
                ' therefore judged only in that pass, and in the Updated pass this whole block is
                ' passed over.
                If subkey.ToString.Contains(LaunchyName) And OutPut = "Outdated" Then
                    If CompareVersions(extV, LaunchyVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & Environment.NewLine)
                        Chk_Launchy.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_Launchy.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(extV, LaunchyVer) >= 0 And OutPut = "Updated" Then
                        Chk_Launchy.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & Environment.NewLine)
                    End If
                End If
                ' ToUpper makes the HELP exclusion ignore case, so help-pack entries of any
                ' capitalization are skipped. The LibreOfficeName match itself stays
                ' case-sensitive.
                If subkey.ToString.Contains(LibreOfficeName) And Not subkey.ToString.ToUpper.Contains("HELP") Then
                    If CompareVersions(installedVersion, LibreOfficeVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_LibreOffice.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_LibreOffice.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, LibreOfficeVer) >= 0 And OutPut = "Updated" Then
                        Chk_LibreOffice.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                ' MagicISO is judged by the number in its display name and listed by name only.
                If subkey.ToString.Contains(MagicISOName) Then
                    ' extV takes digits from the whole name. "Tool 5.5 (281)" yields "5.5281",
                    ' which parses as 5.5281 and ranks above a MagicISOVer of "5.6".
                    If CompareVersions(extV, MagicISOVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & Environment.NewLine)
                        Chk_MagicISOCHK.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_MagicISOCHK.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(extV, MagicISOVer) >= 0 And OutPut = "Updated" Then
                        Chk_MagicISOCHK.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(MalwarebytesAEName) Then
                    If CompareVersions(installedVersion, MalwarebytesAEVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_MalwareBytesAntiExploit.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_MalwareBytesAntiExploit.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, MalwarebytesAEVer) >= 0 And OutPut = "Updated" Then
                        Chk_MalwareBytesAntiExploit.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                ' Display names containing "Exploit" are left to the Anti-Exploit block above, so
                ' they are not also judged against MalwarebytesVer.
                If subkey.ToString.Contains(MalwarebytesName) And Not subkey.ToString.Contains("Exploit") Then
                    ' A one-part DisplayVersion "4" fails TryParse. Against a MalwarebytesVer such
                    ' as "4.4", the ordinal comparison finds "4" to be a prefix of the longer
                    ' string and ranks it lower, so the entry is outdated.
                    If CompareVersions(installedVersion, MalwarebytesVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_Malwarebytes.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_Malwarebytes.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, MalwarebytesVer) >= 0 And OutPut = "Updated" Then
                        Chk_Malwarebytes.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(MediaInfoName) Then
                    ' A DisplayVersion "0.7.99" against MediaInfoVer "0.7.100" compares the builds
                    ' 99 and 100 numerically. The negative result sends the entry to the Outdated
                    ' branch.
                    If CompareVersions(installedVersion, MediaInfoVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_MediaInfo.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_MediaInfo.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, MediaInfoVer) >= 0 And OutPut = "Updated" Then
                        Chk_MediaInfo.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(MSEName) Then
                    ' Several matching entries in one call each add 1 to AppsHKLM in the Outdated
                    ' pass, even though they all feed the single Chk_MSEAntivirus.
                    If CompareVersions(installedVersion, MSEVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_MSEAntivirus.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_MSEAntivirus.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, MSEVer) >= 0 And OutPut = "Updated" Then
                        Chk_MSEAntivirus.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                ' Entries whose uppercase name contains "SDK" are not judged as the Silverlight
                ' runtime.
                If subkey.ToString.Contains(SilverlightName) And Not subkey.ToString.ToUpper.Contains("SDK") Then
                    ' With SilverlightVer "5.1.50918.0" and a DisplayVersion "5.1.50907.0", the
                    ' builds 50907 and 50918 decide. The entry is outdated and its line goes
                    ' through updater.ReportProgress.
                    If CompareVersions(installedVersion, SilverlightVer) < 0 And OutPut = "Outdated" Then
                        ' As with CCleaner, the outdated line goes through updater.ReportProgress
                        ' with 12 instead of RTB.
                        If ReScan = False And OutPut = "Outdated" Then updater.ReportProgress(12, subkey & "  -  " & installedVersion)
                        Chk_MSSilverlight.ForeColor = OutdatedColor
                        ' The checkbox follows FirstCheck here, not ReScan.
                        If FirstCheck = True Then Chk_MSSilverlight.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, SilverlightVer) >= 0 And OutPut = "Updated" Then
                        Chk_MSSilverlight.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                ' Entries whose names contain "EXCEL" in any case are not judged as
                ' WorldWideTelescope.
                If subkey.ToString.Contains(WorldWideTelescopeName) And Not subkey.ToString.ToUpper.Contains("EXCEL") Then
                    ' ToUpper is applied only to the exclusion test, so "Excel" and "excel" are
                    ' both caught. The WorldWideTelescopeName match itself still needs its exact
                    ' capitalization.
                    If CompareVersions(installedVersion, WorldWideTelescopeVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_WorldWideTelescope.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_WorldWideTelescope.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, WorldWideTelescopeVer) >= 0 And OutPut = "Updated" Then
                        Chk_WorldWideTelescope.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                ' A DisplayVersion such as "91.0.2 (x64)" strips to "91.0.264" and parses with
                ' build 264, so it ranks above 91.0.3. A stripped "78.15.0" against 91.0 differs
                ' at the major part, and Not >= marks it outdated.
                If subkey.ToString.Contains(FirefoxName) Then
                    If Not installedVersionConverted >= FirefoxVerConverted And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_MozillaFirefox.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_MozillaFirefox.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf installedVersionConverted >= FirefoxVerConverted And OutPut = "Updated" Then
                        Chk_MozillaFirefox.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                ' A DisplayVersion "78.14.0" against ThunderbirdVerConvered 78.9.0 compares the
                ' minor parts 14 and 9. The >= test holds, so the entry is current.
                If subkey.ToString.Contains(ThunderbirdName) Then
                    ' Thunderbird is compared as a Version against ThunderbirdVerConvered.
                    If Not installedVersionConverted >= ThunderbirdVerConvered And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_Thunderbird.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_Thunderbird.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf installedVersionConverted >= ThunderbirdVerConvered And OutPut = "Updated" Then
                        Chk_Thunderbird.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                ' Mp3tag is judged by the number in its display name, but the listed text shows
                ' the DisplayVersion.
                If subkey.ToString.Contains(Mp3tagName) Then
                    ' A display name "Tool v3.07" gives extV "3.07", which parses as 3.7 and ties
                    ' with an Mp3tagVer of "3.7". The entry then counts as current.
                    If CompareVersions(extV, Mp3tagVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_MP3Tag.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_MP3Tag.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(extV, Mp3tagVer) >= 0 And OutPut = "Updated" Then
                        Chk_MP3Tag.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                ' MPC holds the text searched for in the display name.
                If subkey.ToString.Contains(MPC) Then
                    ' A DisplayVersion "1.9.14" against MPCVer "1.9.8" ranks higher, because 14
                    ' and 8 are compared as numbers.
                    If CompareVersions(installedVersion, MPCVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_MPC.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_MPC.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, MPCVer) >= 0 And OutPut = "Updated" Then
                        Chk_MPC.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(NokiaPCName) Then
                    If CompareVersions(installedVersion, NokiaPCVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_NokiaPC.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_NokiaPC.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, NokiaPCVer) >= 0 And OutPut = "Updated" Then
                        Chk_NokiaPC.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(NokiaOVIName) Then
                    ' This block adds at most 1 to AppsHKLM per matching entry, and only in the
                    ' Outdated pass when the comparison is negative.
                    If CompareVersions(installedVersion, NokiaOVIVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_NokiaOVI.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_NokiaOVI.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, NokiaOVIVer) >= 0 And OutPut = "Updated" Then
                        Chk_NokiaOVI.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(NotepadPlusName) Then
                    If CompareVersions(installedVersion, NotepadPlusVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_NotePad.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_NotePad.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, NotepadPlusVer) >= 0 And OutPut = "Updated" Then
                        Chk_NotePad.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(NoteTabLightName) Then
                    ' NoteTabLight entries are compared with NotepadPlusVer, the same known value
                    ' the Notepad++ block uses. Both programs are therefore measured against one
                    ' number.
                    If CompareVersions(installedVersion, NotepadPlusVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        chk_NoteTabLight.ForeColor = OutdatedColor
                        If ReScan = False Then chk_NoteTabLight.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, NotepadPlusVer) >= 0 And OutPut = "Updated" Then
                        chk_NoteTabLight.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                ' Entries whose uppercase name contains "HELP" are skipped, as with LibreOffice.
                If subkey.ToString.Contains(OpenOfficeName) And Not subkey.ToString.ToUpper.Contains("HELP") Then
                    ' OpenOffice and LibreOffice are separate Ifs. A name containing both
                    ' OpenOfficeName and LibreOfficeName is judged by each block against its own
                    ' known version.
                    If CompareVersions(installedVersion, OpenOfficeVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_OpenOffice.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_OpenOffice.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, OpenOfficeVer) >= 0 And OutPut = "Updated" Then
                        Chk_OpenOffice.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                ' Display names that contain OperaName and also, in any case, "OPERATIONS", "SIBE"
                ' or "PXE" are not judged as Opera.
                If subkey.ToString.Contains(OperaName) And Not subkey.ToString.ToUpper.Contains("OPERATIONS") And Not subkey.ToString.ToUpper.Contains("SIBE") And Not subkey.ToString.ToUpper.Contains("PXE") Then
                    ' With OperaVer "79.0.4143.50" and a DisplayVersion "79.0.4143.22", every part
                    ' but the revision ties. The revision 22 is below 50, so the entry is
                    ' outdated.
                    If CompareVersions(installedVersion, OperaVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_Opera.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_Opera.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, OperaVer) >= 0 And OutPut = "Updated" Then
                        Chk_Opera.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                ' Entries whose names contain "GUEST" in any case are not judged against
                ' VirtualBoxVer.
                If subkey.ToString.Contains(VirtualBoxName) And Not subkey.ToString.ToUpper.Contains("GUEST") Then
                    ' A DisplayVersion with a letter joining two numbers, such as "6.1.26r145957",
                    ' strips to "6.1.26145957". Its build 26145957 ranks far above a known build
                    ' of 26.
                    If CompareVersions(installedVersion, VirtualBoxVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_VirtualBox.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_VirtualBox.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, VirtualBoxVer) >= 0 And OutPut = "Updated" Then
                        Chk_VirtualBox.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(OriginName) Then
                    ' In the Updated pass with ReScan True, a current entry only recolors
                    ' Chk_EAApp. The text box keeps whatever the first scan listed.
                    If CompareVersions(installedVersion, OriginVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_EAApp.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_EAApp.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, OriginVer) >= 0 And OutPut = "Updated" Then
                        Chk_EAApp.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(owncloudName) Then
                    ' A three-part "2.9.1" against owncloudVer "2.10.0" differs at the minor part,
                    ' 9 below 10, so the entry is outdated. As text, "2.9.1" would have sorted
                    ' higher.
                    If CompareVersions(installedVersion, owncloudVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_OwnCloud.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_OwnCloud.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, owncloudVer) >= 0 And OutPut = "Updated" Then
                        Chk_OwnCloud.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(PaintName) Then
                    ' A DisplayVersion "4.3.2" against PaintVer "4.3" has an extra build part and
                    ' ranks higher, so the entry counts as current.
                    If CompareVersions(installedVersion, PaintVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_Paint.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_Paint.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, PaintVer) >= 0 And OutPut = "Updated" Then
                        Chk_Paint.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(PdfeditName) Then
                    ' If DisplayVersion is absent, installedVersion is Nothing here, and
                    ' String.CompareOrdinal ranks it below PdfeditVer. The entry is then outdated
                    ' and listed with nothing after the dash, since concatenating Nothing adds no
                    ' text.
                    If CompareVersions(installedVersion, PdfeditVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_PDFedit.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_PDFedit.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, PdfeditVer) >= 0 And OutPut = "Updated" Then
                        Chk_PDFedit.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                ' A name "Tool 8.2.0 (64-bit)" gives extV "8.2.064", which parses as 8.2.64. The
                ' build compared against PeaZipVer is therefore 64 rather than 0.
                If subkey.ToString.Contains(PeaZipName) Then
                    ' PeaZip is judged by the number in its display name and listed by name only.
                    If CompareVersions(extV, PeaZipVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & Environment.NewLine)
                        Chk_PeaZip.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_PeaZip.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(extV, PeaZipVer) >= 0 And OutPut = "Updated" Then
                        Chk_PeaZip.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & Environment.NewLine)
                    End If
                End If
                ' Entries whose names contain "UPLOAD" in any case are not judged as Picasa.
                If subkey.ToString.Contains(PicasaName) And Not subkey.ToString.ToUpper.Contains("UPLOAD") Then
                    ' ToUpper turns "Uploader" into "UPLOADER", which contains "UPLOAD". Such an
                    ' entry is skipped in both passes.
                    If CompareVersions(installedVersion, PicasaVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_Picasa.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_Picasa.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, PicasaVer) >= 0 And OutPut = "Updated" Then
                        Chk_Picasa.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                ' A DisplayVersion "2.14.6" ranks above 2.14.5 at the build part. It passes the >=
                ' test against PidginVerConverted and counts as current.
                If subkey.ToString.Contains(PidginName) Then
                    ' Pidgin is compared as a Version against PidginVerConverted.
                    If Not installedVersionConverted >= PidginVerConverted And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_Pidgin.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_Pidgin.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf installedVersionConverted >= PidginVerConverted And OutPut = "Updated" Then
                        Chk_Pidgin.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                ' Stripping keeps dots, so a DisplayVersion "9.1.x" becomes "9.1.". That fails
                ' TryParse because of its empty last part, and it is compared with PNotesVer as
                ' text.
                If subkey.ToString.Contains(PNotesName) Then
                    If CompareVersions(installedVersion, PNotesVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_PNotes.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_PNotes.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, PNotesVer) >= 0 And OutPut = "Updated" Then
                        Chk_PNotes.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                ' PotPlayer has no version test. A matching entry is painted dark green in either
                ' pass, listed by name only in the "Updated" pass, and never counted.
                If subkey.ToString.Contains(PotPlayerName) Then
                    Chk_PotPlayer.ForeColor = UpdatedColor
                    If ReScan = False And OutPut = "Updated" Then RTB.AppendText(subkey & Environment.NewLine)
                End If
                If subkey.ToString.Contains(ProcessHackerName) Then
                    ' On a machine where both registry views are scanned, the same program can
                    ' appear once per view. Each call that meets it as outdated adds 1 to
                    ' AppsHKLM, so the count reflects entries rather than distinct programs.
                    If CompareVersions(installedVersion, ProcessHackerVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_ProcessHacker.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_ProcessHacker.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, ProcessHackerVer) >= 0 And OutPut = "Updated" Then
                        Chk_ProcessHacker.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(PureSyncName) Then
                    ' PureSyncVerConverted is a Version field, and the >= operator compares it
                    ' with installedVersionConverted part by part. So 6.1.10 ranks above 6.1.9.
                    If Not installedVersionConverted >= PureSyncVerConverted And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_PureSync.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_PureSync.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf installedVersionConverted >= PureSyncVerConverted And OutPut = "Updated" Then
                        Chk_PureSync.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(PuTTYName) Then
                    ' A major part of 0 parses normally. "0.75" against PuTTYVer "0.76" compares
                    ' the minor parts 75 and 76, so the entry is outdated.
                    If CompareVersions(installedVersion, PuTTYVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_Putty.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_Putty.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, PuTTYVer) >= 0 And OutPut = "Updated" Then
                        Chk_Putty.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(qBittorrentName) Then
                    ' A stripped version with five parts, such as "4.3.9.1.2", fails TryParse.
                    ' CompareOrdinal then compares it with qBittorrentVer character by character.
                    If CompareVersions(installedVersion, qBittorrentVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_QBTorrent.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_QBTorrent.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, qBittorrentVer) >= 0 And OutPut = "Updated" Then
                        Chk_QBTorrent.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(QuicktimeName) Then
                    ' A DisplayVersion identical to QuicktimeVer returns 0 from CompareVersions.
                    ' It counts as current and adds nothing to AppsHKLM.
                    If CompareVersions(installedVersion, QuicktimeVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_AppleQuicktime.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_AppleQuicktime.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, QuicktimeVer) >= 0 And OutPut = "Updated" Then
                        Chk_AppleQuicktime.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(RealPlayerName) Then
                    If CompareVersions(installedVersion, RealPlayerVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_RealPlayer.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_RealPlayer.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, RealPlayerVer) >= 0 And OutPut = "Updated" Then
                        Chk_RealPlayer.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(RevoName) Then
                    ' A DisplayVersion "2.3.0" against RevoVer "2.3" ranks higher because the
                    ' known value lacks a build part, so the entry counts as current.
                    If CompareVersions(installedVersion, RevoVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_Revo.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_Revo.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, RevoVer) >= 0 And OutPut = "Updated" Then
                        Chk_Revo.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(SafariName) Then
                    If CompareVersions(installedVersion, SafariVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_Safari.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_Safari.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, SafariVer) >= 0 And OutPut = "Updated" Then
                        Chk_Safari.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(SamsungKies3Name) Then
                    ' A DisplayVersion with an underscore between digits, such as "3.2.16084_2",
                    ' loses the underscore and becomes "3.2.160842". It is then compared with
                    ' build 160842.
                    If CompareVersions(installedVersion, SamsungKies3Ver) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_SamsungKies.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_SamsungKies.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, SamsungKies3Ver) >= 0 And OutPut = "Updated" Then
                        Chk_SamsungKies.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(SandboxieName) Then
                    ' CHk_SanBoxie is ticked only in the Outdated pass with ReScan False. The
                    ' Updated pass never changes its Checked state.
                    If CompareVersions(installedVersion, SandboxieVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        CHk_SanBoxie.ForeColor = OutdatedColor
                        If ReScan = False Then CHk_SanBoxie.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, SandboxieVer) >= 0 And OutPut = "Updated" Then
                        CHk_SanBoxie.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                ' Skype is compared as a Version against SkypeVerConverted.
                If subkey.ToString.Contains(SkypeName) Then
                    If Not installedVersionConverted >= SkypeVerConverted And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_MSSkype.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_MSSkype.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf installedVersionConverted >= SkypeVerConverted And OutPut = "Updated" Then
                        Chk_MSSkype.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(SMPlayerName) Then
                    ' A DisplayVersion "21.10.0" against SMPlayerVer "21.8.0" compares the minor
                    ' parts 10 and 8 as numbers, so the entry counts as current.
                    If CompareVersions(installedVersion, SMPlayerVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_SMPlayer.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_SMPlayer.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, SMPlayerVer) >= 0 And OutPut = "Updated" Then
                        Chk_SMPlayer.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(SonyPCName) Then
                    ' SonyPCVer is compared as text only when it or the DisplayVersion fails
                    ' TryParse. Otherwise the Version parts decide, in order from major to
                    ' revision.
                    If CompareVersions(installedVersion, SonyPCVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_SonyPC.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_SonyPC.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, SonyPCVer) >= 0 And OutPut = "Updated" Then
                        Chk_SonyPC.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(SpybotName) Then
                    If CompareVersions(installedVersion, SpybotVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_Spybot.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_Spybot.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, SpybotVer) >= 0 And OutPut = "Updated" Then
                        Chk_Spybot.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(StartupDelayerName) Then
                    ' An entry whose DisplayVersion matches StartupDelayerVer exactly lands in the
                    ' Updated branch. That branch only colors and lists it, and AppsHKLM stays
                    ' unchanged.
                    If CompareVersions(installedVersion, StartupDelayerVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_StartupDelayer.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_StartupDelayer.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, StartupDelayerVer) >= 0 And OutPut = "Updated" Then
                        Chk_StartupDelayer.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                ' Steam has no version test. It is painted dark green in either pass and listed
                ' with its DisplayVersion only in the "Updated" pass.
                If subkey.ToString.Contains(SteamName) Then
                    Chk_Steam.ForeColor = UpdatedColor
                    ' installedVersion may be empty or Nothing here, since Steam has no version
                    ' test. The listed line then ends with the dash and its two trailing spaces.
                    If ReScan = False And OutPut = "Updated" Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                End If
                If subkey.ToString.Contains(SumatraPDFName) Then
                    ' A DisplayVersion "3.3.3" against SumatraPDFVer "3.3.10" compares builds 3
                    ' and 10 numerically, so the entry is outdated. As text, "3.3.3" would have
                    ' sorted higher.
                    If CompareVersions(installedVersion, SumatraPDFVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_SumatraPDF.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_SumatraPDF.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, SumatraPDFVer) >= 0 And OutPut = "Updated" Then
                        Chk_SumatraPDF.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(SuperAntiSpywareName) Then
                    ' A DisplayVersion "10.0.1222" against SuperAntiSpywareVer "10.0.1230" differs
                    ' at the build, 1222 below 1230, so the entry is outdated.
                    If CompareVersions(installedVersion, SuperAntiSpywareVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_SUPERAntiSpyware.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_SUPERAntiSpyware.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, SuperAntiSpywareVer) >= 0 And OutPut = "Updated" Then
                        Chk_SUPERAntiSpyware.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(TeamSpeakName) Then
                    ' A DisplayVersion such as "3.5.6 (x64)" strips to "3.5.664". It is compared
                    ' with TeamSpeakVer using build 664.
                    If CompareVersions(installedVersion, TeamSpeakVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_TeamSpeak.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_TeamSpeak.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, TeamSpeakVer) >= 0 And OutPut = "Updated" Then
                        Chk_TeamSpeak.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(TeamVeiwerName) Then
                    ' TeamVeiwerVerConverted is compared with >=. A stripped "15.21.6" ranks above
                    ' 15.2.0 because 21 exceeds 2.
                    If Not installedVersionConverted >= TeamVeiwerVerConverted And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_TeamViewer.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_TeamViewer.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf installedVersionConverted >= TeamVeiwerVerConverted And OutPut = "Updated" Then
                        Chk_TeamViewer.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                ' TeraCopy is judged by the number in its display name and listed by name only.
                If subkey.ToString.Contains(TeraCopyName) Then
                    ' A name "Tool 3.8.5" gives extV "3.8.5", which is compared with TeraCopyVer
                    ' part by part. A name "Tool 3.8 Pro 2" would give "3.82" instead.
                    If CompareVersions(extV, TeraCopyVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & Environment.NewLine)
                        Chk_TeraCopy.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_TeraCopy.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(extV, TeraCopyVer) >= 0 And OutPut = "Updated" Then
                        Chk_TeraCopy.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(TortoiseSVNName) Then
                    ' A DisplayVersion "1.14.1.29085" against TortoiseSVNVer "1.14.2" differs at
                    ' the build, 1 below 2. The entry is outdated, and the revision 29085 plays no
                    ' part.
                    If CompareVersions(installedVersion, TortoiseSVNVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_TortoiseSVN.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_TortoiseSVN.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, TortoiseSVNVer) >= 0 And OutPut = "Updated" Then
                        Chk_TortoiseSVN.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(SimpleSystemTweakerName) Then
                    ' Every If in this list tests the same subkey value, and nothing in the pass
                    ' changes it after the DisplayName is read. The order of these blocks affects
                    ' only the order of lines in RTB.
                    If CompareVersions(installedVersion, SimpleSystemTweakerVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_SimpleSystemTweaker.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_SimpleSystemTweaker.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, SimpleSystemTweakerVer) >= 0 And OutPut = "Updated" Then
                        Chk_SimpleSystemTweaker.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(WindowsRepairName) Then
                    ' A stripped "4.11.2" against WindowsRepairVer "4.9.0" compares the minor
                    ' parts 11 and 9 numerically, so the entry counts as current.
                    If CompareVersions(installedVersion, WindowsRepairVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_WindowsRepair.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_WindowsRepair.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, WindowsRepairVer) >= 0 And OutPut = "Updated" Then
                        Chk_WindowsRepair.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(UPlayName) Then
                    ' UPlayVer is the second argument, so an exact match returns 0 and the entry
                    ' counts as current rather than outdated.
                    If CompareVersions(installedVersion, UPlayVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_Uplay.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_Uplay.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, UPlayVer) >= 0 And OutPut = "Updated" Then
                        Chk_Uplay.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(UncheckyName) Then
                    ' A one-part DisplayVersion "1" fails TryParse. Against UncheckyVer "1.2", the
                    ' ordinal comparison finds "1" to be a prefix and ranks it lower, so the entry
                    ' is outdated.
                    If CompareVersions(installedVersion, UncheckyVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_Unchecky.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_Unchecky.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, UncheckyVer) >= 0 And OutPut = "Updated" Then
                        Chk_Unchecky.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(VLCName) Then
                    ' A DisplayVersion "3.0.16" against VLCVer "3.0.9" ranks higher, because the
                    ' builds 16 and 9 are compared as integers. As text, "3.0.16" would sort
                    ' lower.
                    If CompareVersions(installedVersion, VLCVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_VLCPlayer.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_VLCPlayer.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, VLCVer) >= 0 And OutPut = "Updated" Then
                        Chk_VLCPlayer.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(VuzeName) Then
                    ' An outdated Vuze entry in the Outdated pass is listed, colored, ticked and
                    ' counted, in that order. Only the listing and the tick depend on ReScan.
                    If CompareVersions(installedVersion, VuzeVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_Vuze.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_Vuze.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, VuzeVer) >= 0 And OutPut = "Updated" Then
                        Chk_Vuze.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                ' WhoCrashed is judged by the number in its display name and listed by name only.
                If subkey.ToString.Contains(WhoCrashedName) Then
                    ' A name "Tool 6.70" gives extV "6.70", which parses with minor 70. That ranks
                    ' above a WhoCrashedVer of "6.8".
                    If CompareVersions(extV, WhoCrashedVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & Environment.NewLine)
                        Chk_WhoCrashed.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_WhoCrashed.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(extV, WhoCrashedVer) >= 0 And OutPut = "Updated" Then
                        Chk_WhoCrashed.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(WinampName) Then
                    ' A DisplayVersion "5.8 Build 3660" strips to "5.83660", with minor 83660. It
                    ' ranks above any WinampVer with major 5 and a smaller minor part.
                    If CompareVersions(installedVersion, WinampVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_WinAMP.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_WinAMP.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, WinampVer) >= 0 And OutPut = "Updated" Then
                        Chk_WinAMP.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                ' WinDirStat is judged by the number in its display name and listed by name only.
                If subkey.ToString.Contains(WinDirStatName) Then
                    If CompareVersions(extV, WinDirStatVer) < 0 And OutPut = "Outdated" Then
                        ' A name "Tool 1.1.2" gives extV "1.1.2". A name with no number gives "",
                        ' which ranks below any non-empty WinDirStatVer.
                        If ReScan = False Then RTB.AppendText(subkey & Environment.NewLine)
                        chk_WinDirStat.ForeColor = OutdatedColor
                        If ReScan = False Then chk_WinDirStat.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(extV, WinDirStatVer) >= 0 And OutPut = "Updated" Then
                        chk_WinDirStat.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & Environment.NewLine)
                    End If
                End If
                ' WinRAR is judged only on calls made while subfold is True. Otherwise WinRAR
                ' entries under this KeyPath are passed over in both passes.
                If subfold = True Then
                    ' With subfold True, a DisplayVersion "6.02" against WinRARVer "6.1" parses as
                    ' 6.2 against 6.1. The leading zero is lost, so the entry ranks higher and
                    ' counts as current.
                    If subkey.ToString.Contains(WinRARName) Then
                        If CompareVersions(installedVersion, WinRARVer) < 0 And OutPut = "Outdated" Then
                            If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                            Chk_Winrar.ForeColor = OutdatedColor
                            If ReScan = False Then Chk_Winrar.Checked = True
                            AppsHKLM = AppsHKLM + 1
                        ElseIf CompareVersions(installedVersion, WinRARVer) >= 0 And OutPut = "Updated" Then
                            Chk_Winrar.ForeColor = UpdatedColor
                            If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        End If
                    End If
                End If
                If subkey.ToString.Contains(WinSCPName) Then
                    ' A stripped "5.19.2" against WinSCPVer "5.19.10" compares the builds 2 and
                    ' 10, so the entry is outdated.
                    If CompareVersions(installedVersion, WinSCPVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_WinSCP.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_WinSCP.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, WinSCPVer) >= 0 And OutPut = "Updated" Then
                        Chk_WinSCP.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(WinUAEName) Then
                    ' A DisplayVersion "4.9.1" compared with WinUAEVer "4.10.0" differs at the
                    ' minor part, 9 below 10, so the entry is outdated.
                    If CompareVersions(installedVersion, WinUAEVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_WinUAE.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_WinUAE.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, WinUAEVer) >= 0 And OutPut = "Updated" Then
                        Chk_WinUAE.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                If subkey.ToString.Contains(WireSharkName) Then
                    ' A DisplayVersion "3.4.9" against WireSharkVer "3.6.0" differs at the minor
                    ' part, and the entry is outdated. The builds are never compared.
                    If CompareVersions(installedVersion, WireSharkVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_Wireshark.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_Wireshark.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, WireSharkVer) >= 0 And OutPut = "Updated" Then
                        Chk_Wireshark.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                ' Wise Registry Cleaner is judged by the number in its display name, but the
                ' listed text shows the DisplayVersion.
                If subkey.ToString.Contains(WiseRegistryCleanerName) Then
                    ' A name "Tool 10.6.1" gives extV "10.6.1", and that number alone decides the
                    ' case. The DisplayVersion shown in the listed line can therefore differ from
                    ' the value that was tested.
                    If CompareVersions(extV, WiseRegistryCleanerVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_WiseRegistryCleaner.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_WiseRegistryCleaner.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(extV, WiseRegistryCleanerVer) >= 0 And OutPut = "Updated" Then
                        Chk_WiseRegistryCleaner.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If
                ' The Yahoo! Messenger name is matched as a literal string with no version test.
                ' It is painted dark green in either pass and listed by name only in the "Updated"
                ' pass.
                If subkey.ToString.Contains("Yahoo! Messenger") Then
                    Chk_YahooMessenger.ForeColor = UpdatedColor
                    ' The literal is case-sensitive and includes the exclamation mark. A name
                    ' written "Yahoo Messenger" without it does not match.
                    If ReScan = False And OutPut = "Updated" Then RTB.AppendText(subkey & Environment.NewLine)
                End If
                If subkey.ToString.Contains(ZonerPhotoName) Then
                    If CompareVersions(installedVersion, ZonerPhotoVer) < 0 And OutPut = "Outdated" Then
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                        Chk_Zoner.ForeColor = OutdatedColor
                        If ReScan = False Then Chk_Zoner.Checked = True
                        AppsHKLM = AppsHKLM + 1
                    ElseIf CompareVersions(installedVersion, ZonerPhotoVer) >= 0 And OutPut = "Updated" Then
                        Chk_Zoner.ForeColor = UpdatedColor
                        If ReScan = False Then RTB.AppendText(subkey & "  -  " & installedVersion & Environment.NewLine)
                    End If
                End If

            End If
            ' RegKey.Close runs for every visited subkey, including those without a DisplayName.
            ' It releases the handle opened at the top of the pass before the next OpenSubKey
            ' replaces it.
            RegKey.Close()
            'Add 1 to counter 'x'
            x = x + 1
        Next
        ' The parent key is released only after the whole walk. The subkey handles were already
        ' closed one by one inside the loop.
        Key.Close()
    End Sub

    ''' <summary>
    ''' Compares two version strings part by part as numbers when both parse as a Version, so
    ''' "10.0" ranks above "9.5"; otherwise as plain strings.
    ''' </summary>
    Private Shared Function CompareVersions(ByVal first As String, ByVal second As String) As Integer
        ' Both start as Nothing, and TryParse assigns a Version to each only when its text parses.
        Dim firstVer As Version = Nothing
        ' When the first string fails to parse, AndAlso skips the second TryParse, so secondVer
        ' stays Nothing and the ordinal fallback is used.
        Dim secondVer As Version = Nothing
        ' Version.CompareTo compares major, minor, build and revision in turn, and the first
        ' differing part decides. An undefined build or revision counts as lower than 0, so "1.2"
        ' against "1.2.0" returns a negative value. Callers test only the sign of the result.
        If Version.TryParse(first, firstVer) AndAlso Version.TryParse(second, secondVer) Then Return firstVer.CompareTo(secondVer)
        ' This line is reached when either side fails to parse. For "7" against "10.0", '7' is
        ' compared with '1' by character code and the result is positive, so a one-part "7" ranks
        ' above "10.0". "" against any non-empty string, and Nothing against any string, both
        ' return negative. The magnitude is a character or length difference, which is why callers
        ' compare it with 0.
        Return String.CompareOrdinal(first, second)
    End Function
End Class
