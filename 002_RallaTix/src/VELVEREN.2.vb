' Scans the current user's uninstall entries in the registry and compares each program's version
' with a target version, then colors form checkboxes and lists the matching entries in RTB.
' CheckHKCUApps runs in one of two modes chosen by OutPut. "Outdated" resets and counts AppsHKCU,
' marks older entries with OutdatedColor and ticks them on the first check. "Updated" marks
' entries at or above the target with UpdatedColor. Most versions come from DisplayVersion parsed
' as a Version, but two name prefixes use digits taken from the display name and passed to
' CompareVersions. The method reads state set elsewhere on the form: the name prefixes, the
' *VerConverted targets, ReScan, FirstCheck, Is64bit, and each checkbox Tag, where
' "DisableAppScan" opts that app out.
Imports System.Runtime.InteropServices
Imports System.ComponentModel
Imports System.Text.RegularExpressions
Imports System.Security.Cryptography
Imports System.Runtime.CompilerServices
Imports System.Media
Imports Microsoft.Win32


Partial Public Class VELVEREN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' OutPut is compared with the exact strings "Outdated" and "Updated". Any other value changes
    ''' no colors, appends nothing and counts nothing, yet the Is64bit and X64AppX64OS flag resets
    ''' inside the matched blocks still run. Only the "Outdated" pass resets AppsHKCU, so a later
    ''' "Updated" pass leaves the count from the previous pass unchanged.
    ''' </summary>
    Public Sub CheckHKCUApps(OutPut As String)

        ' Any failing statement is skipped and the next one runs. A missing DisplayVersion or an
        ' unparsable version therefore never stops the scan, and such an entry is left out of the
        ' DisplayVersion comparisons.
        On Error Resume Next

        ' The trailing backslash lets a subkey name be appended directly to form each entry's full
        ' path. The registry ignores case, so "SOFTWARE" here and "Software" below name the same
        ' key.
        Dim uninstallkey As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\"
        ' This read-only handle supplies the subkey names for the loop. It stays open until the
        ' end of the method.
        Dim UninstallKeyHKCUX86 As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Uninstall", False)
        Dim Subkey As RegistryKey
        Dim Value As String
        Dim DisplayVersionForeach As String
        Dim NameVersionForeach As String

        ' This second handle on the same key, opened for writing, is used only for the existence
        ' check and the final Close. If the key is absent, or the open fails and the error is
        ' skipped, Keys stays Nothing and the method exits.
        Dim Keys = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Uninstall", True)

            ' The count is reset before the existence check. A user without the uninstall key
            ' therefore ends the "Outdated" pass with AppsHKCU at zero.
            If OutPut = "Outdated" Then
                AppsHKCU = 0
            End If

        If Keys Is Nothing Then
            Exit Sub
        End If

        ' Value first holds the subkey name, then is overwritten with the display name, so every
        ' check below works on the display name.
        For Each Value In UninstallKeyHKCUX86.GetSubKeyNames
            ' Each entry is opened read-only by joining the base path with its subkey name.
            Subkey = Registry.CurrentUser.OpenSubKey(uninstallkey & "" & Value, False)
            ' Resetting the selection color makes text appended for this entry black, whatever
            ' color an earlier append left behind.
            RTB.SelectionColor = Color.Black
            ' Both version strings are cleared on every pass so that an entry without a
            ' DisplayName cannot reuse the previous entry's versions.
            DisplayVersionForeach = String.Empty
            NameVersionForeach = String.Empty
            ' An entry without a DisplayName gets a placeholder name and keeps empty version
            ' strings. The empty DisplayVersion then fails the parse check below.
            If Subkey.GetValue("DisplayName") Is Nothing Then
                Value = "****Key_doesnt_have_a_displayname"
            Else
                Value = Subkey.GetValue("DisplayName")
                ' GetValue returns Nothing when DisplayVersion is missing. The ToString call on
                ' the next line then fails and is skipped, leaving DisplayVersionForeach as
                ' Nothing, which TryParse also rejects.
                DisplayVersionForeach = Subkey.GetValue("DisplayVersion")
                ' Every character except digits and dots is removed. "1.2.3-beta4" becomes
                ' "1.2.34", and "2.0 (x64)" becomes "2.064", so suffix digits are merged into the
                ' last component.
                DisplayVersionForeach = Regex.Replace(DisplayVersionForeach.ToString, "[^0-9.]", "")
                ' The same stripping is applied to the display name. "Tool 5.1" gives "5.1", but
                ' any other digits in the name are joined on too. Only the two blocks that use
                ' CompareVersions read this value.
                NameVersionForeach = Regex.Replace(Value.ToString, "[^0-9.]", "")
            End If
            ' The subkey is closed before the parse check, so the Continue For below never leaves
            ' an entry handle open.
            Subkey.Close()

                ' Version needs two to four numeric parts. "5" or an empty string fails here, and
                ' such an entry only reaches the display-name checks below.
                Dim v1 As Version = Nothing
                ' TryParse leaves v1 empty on failure. Because v1 is declared inside the loop, a
                ' version from an earlier entry can never leak into this one.
                If Not Version.TryParse(DisplayVersionForeach, v1) Then
                    v1 = Nothing
                    ' Only display names starting with WhoCrashedName or WinDirStatName may go on
                    ' without a parsed DisplayVersion, since their blocks compare the version
                    ' taken from the name rather than v1.
                    If Not Value.StartsWith(WhoCrashedName) AndAlso Not Value.StartsWith(WinDirStatName) Then
                        Continue For
                    End If
                End If


            ' Each app block below follows one pattern: a display-name prefix, plus a Tag that is
            ' not "DisableAppScan" (an unset Tag does not disable the scan). VB's And evaluates
            ' every operand, so all the filters run even after one fails. A single entry can match
            ' several blocks if their prefixes overlap.
            If Value.StartsWith(AtomName) And Not Chk_Atom.Tag = "DisableAppScan" Then
                ' In the "Outdated" pass an entry strictly below the target counts as outdated. An
                ' entry exactly equal to the target falls to the "Updated" branch instead.
                If v1 < AtomVerConverted And OutPut = "Outdated" Then
                    ' ReScan only suppresses the text. The checkbox color is still refreshed on a
                    ' rescan.
                    If ReScan = False Then
                        RTB.AppendText(Value & "  -  " & DisplayVersionForeach & vbNewLine)
                    End If
                    Chk_Atom.ForeColor = OutdatedColor
                    ' The box is ticked only while FirstCheck is True and is never unticked here,
                    ' so a user's later choices survive rescans.
                    If FirstCheck = True Then
                        Chk_Atom.Checked = True
                    End If
                    ' AppsHKCU counts outdated matches found in this hive during the "Outdated"
                    ' pass.
                    AppsHKCU += 1
                ElseIf v1 >= AtomVerConverted And OutPut = "Updated" Then
                    Chk_Atom.ForeColor = UpdatedColor
                    If ReScan = False Then
                        RTB.AppendText(Value & "  -  " & DisplayVersionForeach & vbNewLine)
                    End If
                End If
                ' This reset runs for any matching entry in either pass, whatever the version
                ' comparison gives.
                If Is64bit = True Then
                    AtomIsx86 = 0
                End If
            End If
                ' Same pattern as the block above, except that no Is64bit flag is reset for this
                ' app.
                If Value.StartsWith(AmazonMusicName) And Not Chk_AmazonMusic.Tag = "DisableAppScan" Then
                    If v1 < AmazonMusicVerConverted And OutPut = "Outdated" Then
                        If ReScan = False Then
                            RTB.AppendText(Value & "  -  " & DisplayVersionForeach & vbNewLine)
                        End If
                        Chk_AmazonMusic.ForeColor = OutdatedColor
                        If FirstCheck = True Then
                            Chk_AmazonMusic.Checked = True
                        End If
                        AppsHKCU += 1
                    ElseIf v1 >= AmazonMusicVerConverted And OutPut = "Updated" Then
                        Chk_AmazonMusic.ForeColor = UpdatedColor
                        If ReScan = False Then
                            RTB.AppendText(Value & "  -  " & DisplayVersionForeach & vbNewLine)
                        End If
                    End If
                End If

                ' Follows the same pattern, and on a 64-bit system a match also clears BraveIsx86.
                If Value.StartsWith(BraveName) And Not Chk_Brave.Tag = "DisableAppScan" Then
                    If v1 < BraveVerConverted And OutPut = "Outdated" Then
                        If ReScan = False Then
                            RTB.AppendText(Value & "  -  " & DisplayVersionForeach & vbNewLine)
                        End If
                        Chk_Brave.ForeColor = OutdatedColor
                        If FirstCheck = True Then
                            Chk_Brave.Checked = True
                        End If
                        AppsHKCU += 1
                    ElseIf v1 >= BraveVerConverted And OutPut = "Updated" Then
                        Chk_Brave.ForeColor = UpdatedColor
                        If ReScan = False Then
                            RTB.AppendText(Value & "  -  " & DisplayVersionForeach & vbNewLine)
                        End If
                    End If
                    If Is64bit = True Then
                        BraveIsx86 = 0
                    End If
                End If

                ' Follows the plain pattern, with no extra filters and no flag reset.
                If Value.StartsWith(CodeblocksName) And Not Chk_Codeblocks.Tag = "DisableAppScan" Then
                    If v1 < CodeblocksVerConverted And OutPut = "Outdated" Then
                        If ReScan = False Then
                            RTB.AppendText(Value & "  -  " & DisplayVersionForeach & vbNewLine)
                        End If
                        Chk_Codeblocks.ForeColor = OutdatedColor
                        If FirstCheck = True Then
                            Chk_Codeblocks.Checked = True
                        End If
                        AppsHKCU += 1
                    ElseIf v1 >= CodeblocksVerConverted And OutPut = "Updated" Then
                        Chk_Codeblocks.ForeColor = UpdatedColor
                        If ReScan = False Then
                            RTB.AppendText(Value & "  -  " & DisplayVersionForeach & vbNewLine)
                        End If
                    End If
                End If

                ' Contains is case-sensitive here. A name containing "PTB" or "Beta" is skipped,
                ' but one containing "beta" in lower case is still matched.
                If Value.StartsWith(DiscordName) And Not Chk_Discord.Tag = "DisableAppScan" And Not Value.Contains("PTB") And Not Value.Contains("Beta") Then
                If v1 < DiscordVerConverted And OutPut = "Outdated" Then
                    If ReScan = False Then
                        RTB.AppendText(Value & "  -  " & DisplayVersionForeach & vbNewLine)
                    End If
                    Chk_Discord.ForeColor = OutdatedColor
                    If FirstCheck = True Then
                        Chk_Discord.Checked = True
                    End If
                    AppsHKCU += 1
                ElseIf v1 >= DiscordVerConverted And OutPut = "Updated" Then
                    Chk_Discord.ForeColor = UpdatedColor
                    If ReScan = False Then
                        RTB.AppendText(Value & "  -  " & DisplayVersionForeach & vbNewLine)
                    End If
                End If
            End If

            ' In the "Updated" pass this block appends only the display name, without the version.
            If Value.StartsWith(EtcherName) And Not Chk_Etcher.Tag = "DisableAppScan" Then
                If v1 < EtcherVerConverted And OutPut = "Outdated" Then
                    If ReScan = False Then
                        RTB.AppendText(Value & "  -  " & DisplayVersionForeach & vbNewLine)
                    End If
                    Chk_Etcher.ForeColor = OutdatedColor
                    If FirstCheck = True Then
                        Chk_Etcher.Checked = True
                    End If
                    AppsHKCU += 1
                ElseIf v1 >= EtcherVerConverted And OutPut = "Updated" Then
                    Chk_Etcher.ForeColor = UpdatedColor
                    If ReScan = False Then
                        RTB.AppendText(Value & vbNewLine)
                    End If
                End If
            End If

                If Value.StartsWith(FiddlerName) And Not Chk_Fiddler.Tag = "DisableAppScan" Then
                    If v1 < FiddlerVerConverted And OutPut = "Outdated" Then
                        If ReScan = False Then
                            RTB.AppendText(Value & "  -  " & DisplayVersionForeach & vbNewLine)
                        End If
                        Chk_Fiddler.ForeColor = OutdatedColor
                        If FirstCheck = True Then
                            Chk_Fiddler.Checked = True
                        End If
                        AppsHKCU += 1
                    ElseIf v1 >= FiddlerVerConverted And OutPut = "Updated" Then
                        Chk_Fiddler.ForeColor = UpdatedColor
                        If ReScan = False Then
                            RTB.AppendText(Value & "  -  " & DisplayVersionForeach & vbNewLine)
                        End If
                    End If
                End If

                ' Both branches append only the display name, without the version.
                If Value.StartsWith(GimpName) And Not Chk_Gimp.Tag = "DisableAppScan" Then
                If v1 < GIMPVerConverted And OutPut = "Outdated" Then
                    If ReScan = False Then
                        ' Unlike the other lines in the "Outdated" pass, this one leaves out the
                        ' version.
                        RTB.AppendText(Value & vbNewLine)
                    End If
                    Chk_Gimp.ForeColor = OutdatedColor
                    If FirstCheck = True Then
                        Chk_Gimp.Checked = True
                    End If
                    AppsHKLM += 1
                ElseIf v1 >= GIMPVerConverted And OutPut = "Updated" Then
                    Chk_Gimp.ForeColor = UpdatedColor
                    If ReScan = False Then
                        RTB.AppendText(Value & vbNewLine)
                    End If
                End If
            End If

            ' AndAlso stops at the first failing test. Lowering the name makes the "deployment
            ' tool" exclusion match in any letter case.
            If Value.StartsWith(GitHubDesktopName) AndAlso Not Value.ToLower.Contains("deployment tool") AndAlso Not Chk_GitHubDesktop.Tag = "DisableAppScan" Then
                If v1 < GitHubDesktopVerConverted And OutPut = "Outdated" Then
                    If ReScan = False Then
                        RTB.AppendText(Value & "  -  " & DisplayVersionForeach & vbNewLine)
                    End If
                    Chk_GitHubDesktop.ForeColor = OutdatedColor
                    If FirstCheck = True Then
                        Chk_GitHubDesktop.Checked = True
                    End If
                    AppsHKCU += 1
                ElseIf v1 >= GitHubDesktopVerConverted And OutPut = "Updated" Then
                    Chk_GitHubDesktop.ForeColor = UpdatedColor
                    If ReScan = False Then
                        RTB.AppendText(Value & "  -  " & DisplayVersionForeach & vbNewLine)
                    End If
                End If
            End If

            ' Names starting with "Backup" are excluded even when they also begin with ChromeName.
            ' A match clears ChromeIsx86 on 64-bit systems.
            If Value.StartsWith(ChromeName) And Not Chk_GoogleChrome.Tag = "DisableAppScan" And Not Value.StartsWith("Backup") Then
                If v1 < ChromeVerConverted And OutPut = "Outdated" Then
                    If ReScan = False Then
                        RTB.AppendText(Value & "  -  " & DisplayVersionForeach & vbNewLine)
                    End If
                    Chk_GoogleChrome.ForeColor = OutdatedColor
                    If FirstCheck = True Then
                        Chk_GoogleChrome.Checked = True
                    End If
                    AppsHKCU += 1
                ElseIf v1 >= ChromeVerConverted And OutPut = "Updated" Then
                    Chk_GoogleChrome.ForeColor = UpdatedColor
                    If ReScan = False Then
                        RTB.AppendText(Value & "  -  " & DisplayVersionForeach & vbNewLine)
                    End If
                End If
                If Is64bit = True Then
                    ChromeIsx86 = 0
                End If
            End If

                ' Both branches append only the display name, without the version.
                If Value.StartsWith(MaxthonName) And Not Chk_Maxthon.Tag = "DisableAppScan" Then
                If v1 < MaxthonVerConverted And OutPut = "Outdated" Then
                    If ReScan = False Then
                        RTB.AppendText(Value & vbNewLine)
                    End If
                    Chk_Maxthon.ForeColor = OutdatedColor
                    If FirstCheck = True Then
                        Chk_Maxthon.Checked = True
                    End If
                    AppsHKLM += 1
                ElseIf v1 >= MaxthonVerConverted And OutPut = "Updated" Then
                    Chk_Maxthon.ForeColor = UpdatedColor
                    If ReScan = False Then
                        RTB.AppendText(Value & vbNewLine)
                    End If
                End If
            End If

            ' Each exclusion upper-cases the name first, so it matches in any case and anywhere in
            ' the name. For example, a name with "Manager" in it is dropped by the "MAN" test, and
            ' one with "gx" is dropped by the "GX" test.
            If Value.StartsWith(OperaName) And Not Chk_Opera.Tag = "DisableAppScan" And Not Value.ToUpper.Contains("OPERATION") And Not Value.ToUpper.Contains("MAN") And Not Value.ToUpper.Contains("SIBE") And Not Value.ToUpper.Contains("PXE") And Not Value.ToUpper.Contains("KONICA") And Not Value.ToUpper.Contains("NEON") And Not Value.ToUpper.Contains("BETA") And Not Value.ToUpper.Contains("GX") Then
                If v1 < OperaVerConverted And OutPut = "Outdated" Then
                    If ReScan = False Then
                        RTB.AppendText(Value & "  -  " & DisplayVersionForeach & vbNewLine)
                    End If
                    Chk_Opera.ForeColor = OutdatedColor
                    If FirstCheck = True Then
                        Chk_Opera.Checked = True
                    End If
                    AppsHKCU += 1
                ElseIf v1 >= OperaVerConverted And OutPut = "Updated" Then
                    Chk_Opera.ForeColor = UpdatedColor
                    If ReScan = False Then
                        ' The "Updated" pass appends only the display name.
                        RTB.AppendText(Value & vbNewLine)
                    End If
                End If
                    ' This reset follows the block's version checks and runs in either pass.
                    If Is64bit = True Then
                        OperaIsx86 = 0
                    End If
            End If

                ' These three exclusions are case-sensitive Contains checks, so only the
                ' capitalized words "Home", "Family" and "Business" exclude a name.
                If Value.StartsWith(ResilioSyncName) And Not Chk_ResilioSync.Tag = "DisableAppScan" And Not Value.Contains("Home") And Not Value.Contains("Family") And Not Value.Contains("Business") Then
                    If v1 < ResilioSyncVerConverted And OutPut = "Outdated" Then
                        If ReScan = False Then
                            RTB.AppendText(Value & "  -  " & DisplayVersionForeach & vbNewLine)
                        End If
                        Chk_ResilioSync.ForeColor = OutdatedColor
                        If FirstCheck = True Then
                            Chk_ResilioSync.Checked = True
                        End If
                        AppsHKCU += 1
                    ElseIf v1 >= ResilioSyncVerConverted And OutPut = "Updated" Then
                        Chk_ResilioSync.ForeColor = UpdatedColor
                        If ReScan = False Then
                            RTB.AppendText(Value & "  -  " & DisplayVersionForeach & vbNewLine)
                        End If
                    End If
                    If Is64bit = True Then
                        ResilioSyncIsx86 = 0
                    End If
                End If

                ' This block uses the same three case-sensitive exclusions on its own prefix. It
                ' has no flag reset.
                If Value.StartsWith(SumatraPDFName) And Not Chk_SumatraPDF.Tag = "DisableAppScan" And Not Value.Contains("Home") And Not Value.Contains("Family") And Not Value.Contains("Business") Then
                    If v1 < SumatraPDFVerConverted And OutPut = "Outdated" Then
                        If ReScan = False Then
                            RTB.AppendText(Value & "  -  " & DisplayVersionForeach & vbNewLine)
                        End If
                        Chk_SumatraPDF.ForeColor = OutdatedColor
                        If FirstCheck = True Then
                            Chk_SumatraPDF.Checked = True
                        End If
                        AppsHKCU += 1
                    ElseIf v1 >= SumatraPDFVerConverted And OutPut = "Updated" Then
                        Chk_SumatraPDF.ForeColor = UpdatedColor
                        If ReScan = False Then
                            RTB.AppendText(Value & "  -  " & DisplayVersionForeach & vbNewLine)
                        End If
                    End If
                End If

                ' The "Outdated" pass appends name and version, while the "Updated" pass appends
                ' only the name.
                If Value.StartsWith(TelegramName) And Not Chk_Telegram.Tag = "DisableAppScan" Then
                If v1 < TelegramVerConverted And OutPut = "Outdated" Then
                    If ReScan = False Then
                        RTB.AppendText(Value & "  -  " & DisplayVersionForeach & vbNewLine)
                    End If
                    Chk_Telegram.ForeColor = OutdatedColor
                    If FirstCheck = True Then
                        Chk_Telegram.Checked = True
                    End If
                    AppsHKCU += 1
                ElseIf v1 >= TelegramVerConverted And OutPut = "Updated" Then
                    Chk_Telegram.ForeColor = UpdatedColor
                    If ReScan = False Then
                        RTB.AppendText(Value & vbNewLine)
                    End If
                End If
            End If

            ' Follows the same pattern. The "Updated" branch repeats the prefix and version test
            ' before setting the color.
            If Value.StartsWith(ViberName) And Not Chk_Viber.Tag = "DisableAppScan" Then
                If v1 < ViberVerConverted And OutPut = "Outdated" Then
                    If ReScan = False Then
                        RTB.AppendText(Value & "  -  " & DisplayVersionForeach & vbNewLine)
                    End If
                    Chk_Viber.ForeColor = OutdatedColor
                    If FirstCheck = True Then
                        Chk_Viber.Checked = True
                    End If
                    AppsHKLM += 1
                ElseIf v1 >= ViberVerConverted And OutPut = "Updated" Then
                    If Value.StartsWith(ViberName) And v1 >= ViberVerConverted Then
                        Chk_Viber.ForeColor = UpdatedColor
                    End If
                    If ReScan = False Then
                        RTB.AppendText(Value & "  -  " & DisplayVersionForeach & vbNewLine)
                    End If
                End If

            End If

                ' Names containing "Snapshots", with that exact capitalization, are excluded. A
                ' match clears VivaldiIsx86 on 64-bit systems.
                If Value.StartsWith(VivaldiName) And Not Chk_Vivaldi.Tag = "DisableAppScan" And Not Value.Contains("Snapshots") Then
                    If v1 < VivaldiVerConverted And OutPut = "Outdated" Then
                        If ReScan = False Then
                            RTB.AppendText(Value & "  -  " & DisplayVersionForeach & vbNewLine)
                        End If
                        Chk_Vivaldi.ForeColor = OutdatedColor
                        If FirstCheck = True Then
                            Chk_Vivaldi.Checked = True
                        End If
                        AppsHKCU += 1
                    ElseIf v1 >= VivaldiVerConverted And OutPut = "Updated" Then
                        Chk_Vivaldi.ForeColor = UpdatedColor
                        If ReScan = False Then
                            RTB.AppendText(Value & "  -  " & DisplayVersionForeach & vbNewLine)
                        End If
                    End If
                    If Is64bit = True Then
                        VivaldiIsx86 = 0
                    End If
                End If

            ' Same pattern as the blocks above.
            If Value.StartsWith(WhatsAppName) And Not Chk_WhatsApp.Tag = "DisableAppScan" Then
                    If v1 < WhatsAppVerConverted And OutPut = "Outdated" Then
                        If ReScan = False Then
                            RTB.AppendText(Value & "  -  " & DisplayVersionForeach & vbNewLine)
                        End If
                        Chk_WhatsApp.ForeColor = OutdatedColor
                        If FirstCheck = True Then
                            Chk_WhatsApp.Checked = True
                        End If
                        AppsHKCU += 1
                    ElseIf v1 >= WhatsAppVerConverted And OutPut = "Updated" Then
                        Chk_WhatsApp.ForeColor = UpdatedColor
                        If ReScan = False Then
                            RTB.AppendText(Value & "  -  " & DisplayVersionForeach & vbNewLine)
                        End If
                    End If
                    ' This block tests X64AppX64OS = 1 rather than Is64bit before clearing its
                    ' flag.
                    If X64AppX64OS = 1 Then
                        WhatsAppIsx86 = 0
                    End If
            End If

            ' Here v1 may be empty, because such entries pass the parse check only through the
            ' exemption above. The decision rests entirely on CompareVersions: a negative result
            ' counts as older, and zero or more counts as up to date.
            If Value.StartsWith(WhoCrashedName) And Not Chk_WhoCrashed.Tag = "DisableAppScan" Then
                ' The version taken from the display name is compared with WhoCrashedVer, not
                ' DisplayVersion.
                If CompareVersions(NameVersionForeach, WhoCrashedVer) < 0 And OutPut = "Outdated" Then
                    ' Both passes append only the display name, since DisplayVersionForeach may be
                    ' empty for this entry.
                    If ReScan = False Then
                        RTB.AppendText(Value & vbNewLine)
                    End If
                    Chk_WhoCrashed.ForeColor = OutdatedColor
                    If FirstCheck = True Then
                        Chk_WhoCrashed.Checked = True
                    End If
                    AppsHKCU += 1
                ElseIf CompareVersions(NameVersionForeach, WhoCrashedVer) >= 0 And OutPut = "Updated" Then
                    Chk_WhoCrashed.ForeColor = UpdatedColor
                    If ReScan = False Then
                        RTB.AppendText(Value & vbNewLine)
                    End If
                End If
            End If

            ' Mirrors the block above, comparing the version taken from the display name with
            ' WinDirStatVer through CompareVersions.
            If Value.StartsWith(WinDirStatName) And Not Chk_WinDirStat.Tag = "DisableAppScan" Then
                If CompareVersions(NameVersionForeach, WinDirStatVer) < 0 And OutPut = "Outdated" Then
                    If ReScan = False Then
                        RTB.AppendText(Value & vbNewLine)
                    End If
                    Chk_WinDirStat.ForeColor = OutdatedColor
                    If FirstCheck = True Then
                        Chk_WinDirStat.Checked = True
                    End If
                    AppsHKCU += 1
                ElseIf CompareVersions(NameVersionForeach, WinDirStatVer) >= 0 And OutPut = "Updated" Then
                    Chk_WinDirStat.ForeColor = UpdatedColor
                    If ReScan = False Then
                        RTB.AppendText(Value & vbNewLine)
                    End If
                End If
            End If

            ' Uses the parsed DisplayVersion like most blocks. Its "Updated" branch appends only
            ' the display name.
            If Value.StartsWith(WPSOfficeName) And Not Chk_WPSOffice.Tag = "DisableAppScan" Then
                If v1 < WPSOfficeVerConverted And OutPut = "Outdated" Then
                    If ReScan = False Then
                        RTB.AppendText(Value & "  -  " & DisplayVersionForeach & vbNewLine)
                    End If
                    Chk_WPSOffice.ForeColor = OutdatedColor
                    If FirstCheck = True Then
                        Chk_WPSOffice.Checked = True
                    End If
                    AppsHKCU += 1
                ElseIf v1 >= WPSOfficeVerConverted And OutPut = "Updated" Then
                    Chk_WPSOffice.ForeColor = UpdatedColor
                    If ReScan = False Then
                        RTB.AppendText(Value & vbNewLine)
                    End If
                End If
            End If


        Next
        ' Both root handles are released only after the loop, since the loop enumerates
        ' UninstallKeyHKCUX86 throughout.
        Keys.Close()
        UninstallKeyHKCUX86.Close()
    End Sub

End Class
