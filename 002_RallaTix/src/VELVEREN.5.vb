Imports System.Net.Mail
Imports System.Security.Cryptography
Imports System.Windows.Forms.ListViewItem
Imports Microsoft.Win32
Imports Microsoft.Win32.TaskScheduler

Partial Public Class VELVEREN
    Inherits Form

#Region "Get Versions For Everything"
    ''' <summary>
    ''' Each application checkbox gets the text "name version (edition)". Later passes overwrite
    ''' earlier ones, so an Isx86 value of 1 or 2 wins over the 32-bit option, and the option wins
    ''' over the default x64 label for value 0. For most applications, a value other than 0, 1 or 2
    ''' leaves the checkbox text untouched here.
    ''' </summary>
    Sub RenameOtherx86andx64Apps()
        ' Brave, Opera and Vivaldi first get a label with no edition, because their x64 label
        ' below depends on the checkbox fore color and not on their Isx86 value. If the color is
        ' not black and the value is neither 1 nor 2, they keep this plain text.
        Chk_Brave.Text = BraveName & " " & BraveVer
        ' Opera gets the same plain text as Brave. This write has no condition, so whatever text
        ' Opera had before the call is replaced even when no later pass matches it.
        Chk_Opera.Text = OperaName & " " & OperaVer
        ' Vivaldi gets the plain label in the same way. All three plain labels are written before
        ' any edition pass, so every later pass can still overwrite them.
        Chk_Vivaldi.Text = VivaldiName & " " & VivaldiVer

        ' Pass one: value 0 gets x64 by default. For example, a name of "7-Zip" and a version of
        ' "19.00" give "7-Zip 19.00 (x64)". Each label is rebuilt from name and version, so
        ' calling the method again gives the same text.
        If AVGIsx86 = 0 Then Chk_AVG.Text = AVGName & " " & AVGVer & " (x64)"
        ' Each line in a pass writes only its own checkbox, so the order of lines inside a pass
        ' has no effect. Only the order of the four passes decides which label is kept.
        If BOINCIsx86 = 0 Then Chk_BOINC.Text = BOINCName & " " & BOINCVer & " (x64)"
        ' Black fore color alone selects the x64 label here. BraveIsx86 is not checked until the
        ' later passes.
        If Chk_Brave.ForeColor = Color.Black Then Chk_Brave.Text = BraveName & " " & BraveVer & " (x64)"
        ' The & operator treats a Nothing name or version as an empty string, so these
        ' concatenations do not throw when a field was never assigned.
        If CalibreIsx86 = 0 Then Chk_Calibre.Text = CalibreName & " " & CalibreVer & " (x64)"
        ' Each label is built from two shared fields for that application, such as CDBurnerXPName
        ' and CDBurnerXPVer. This method reads those fields but never loads them, so they must
        ' hold current values before it is called.
        If CDBurnerXPIsx86 = 0 Then Chk_CDBurnerXP.Text = CDBurnerXPName & " " & CDBurnerXPVer & " (x64)"
        ' Chrome is labelled only when ChromeIsx86 is 0. The fixed-edition passes below leave its
        ' text as set in passes one and two.
        If ChromeIsx86 = 0 Then Chk_GoogleChrome.Text = ChromeName & " " & ChromeVer & " (x64)"
        ' Setting Text to a different value raises TextChanged. A checkbox can therefore change
        ' more than once in one call, for example x64 in pass one and then x86 in pass two. Any
        ' TextChanged handler sees those intermediate labels.
        If CMakeIsx86 = 0 Then Chk_CMake.Text = CMakeName & " " & CMakeVer & " (x64)"
        If CoreFTPIsx86 = 0 Then Chk_CoreFTP.Text = CoreFTPName & " " & CoreFTPVer & " (x64)"
        If EraserIsx86 = 0 Then Chk_Eraser.Text = EraserName & " " & EraserVer & " (x64)"
        If FileZillaIsx86 = 0 Then Chk_FileZilla.Text = FileZillaName & " " & FileZillaVer & " (x64)"
        ' Firefox and its ESR variant are the only checkboxes that get a language suffix at the
        ' end of the method. Thunderbird, built on the next lines, never gets one.
        If FirefoxIsx86 = 0 Then Chk_MozillaFirefox.Text = FirefoxName & " " & FirefoxVer & " (x64)"
        ' "ESR" goes between name and version, for example "Firefox ESR 115.0 (x64)". The language
        ' suffix is appended later in the method.
        If FirefoxESRIsx86 = 0 Then Chk_MozillaFirefoxESR.Text = FirefoxESRName & " ESR " & FirefoxESRVer & " (x64)"
        If ThunderbirdIsx86 = 0 Then Chk_Thunderbird.Text = ThunderbirdName & " " & ThunderbirdVer & " (x64)"
        If GitIsx86 = 0 Then Chk_Git.Text = GitName & " " & GitVer & " (x64)"
        If GoogleEarthIsx86 = 0 Then Chk_GoogleEarth.Text = GoogleEarthName & " " & GoogleEarthVer & " (x64)"
        If InkscapeIsx86 = 0 Then Chk_Inkscape.Text = InkscapeName & " " & InkscapeVer & " (x64)"
        If IrfanViewIsx86 = 0 Then Chk_IrFanView.Text = IrfanViewName & " " & IrfanViewVer & " (x64)"
        If LibreOfficeIsx86 = 0 Then Chk_LibreOffice.Text = LibreOfficeName & " " & LibreOfficeVer & " (x64)"
        If LMMSIsx86 = 0 Then Chk_LMMS.Text = LMMSName & " " & LMMSVer & " (x64)"
        If MKVToolNixIsx86 = 0 Then Chk_MKVToolNix.Text = MKVToolNixName & " " & MKVToolNixVer & " (x64)"
        If MultiCommanderIsx86 = 0 Then Chk_MultiCommander.Text = MultiCommanderName & " " & MultiCommanderVer & " (x64)"
        If NotepadPlusIsx86 = 0 Then Chk_NotePad.Text = NotepadPlusName & " " & NotepadPlusVer & " (x64)"
        ' Color equality also compares how the color was created. A fore color built from ARGB
        ' values 255, 0, 0, 0 is not equal to Color.Black. Only a color set as Color.Black itself
        ' selects the x64 label here.
        If Chk_Opera.ForeColor = Color.Black Then Chk_Opera.Text = OperaName & " " & OperaVer & " (x64)"
        If PaleMoonIsx86 = 0 Then Chk_PaleMoon.Text = PaleMoonName & " " & PaleMoonVer & " (x64)"
        If DavMailIsx86 = 0 Then Chk_DavMail.Text = DavMailName & " " & DavMailVer & " (x64)"
        If PeaZipIsx86 = 0 Then Chk_PeaZip.Text = PeaZipName & " " & PeaZipVer & " (x64)"
        If PotPlayerIsx86 = 0 Then Chk_PotPlayer.Text = PotPlayerName & " " & PotPlayerVer & " (x64)"
        If ProcessLassoIsx86 = 0 Then Chk_ProcessLasso.Text = ProcessLassoName & " " & ProcessLassoVer & " (x64)"
        If PuTTYIsx86 = 0 Then Chk_Putty.Text = PuTTYName & " " & PuTTYVer & " (x64)"
        If qBittorrentIsx86 = 0 Then Chk_QBTorrent.Text = qBittorrentName & " " & qBittorrentVer & " (x64)"
        If ResilioSyncIsx86 = 0 Then Chk_ResilioSync.Text = ResilioSyncName & " " & ResilioSyncVer & " (x64)"
        If SevenZipIsx86 = 0 Then Chk_7Zip.Text = SevenZipName & " " & SevenZipVer & " (x64)"
        If SMPlayerIsx86 = 0 Then Chk_SMPlayer.Text = SMPlayerName & " " & SMPlayerVer & " (x64)"
        If SumatraPDFIsx86 = 0 Then Chk_SumatraPDF.Text = SumatraPDFName & " " & SumatraPDFVer & " (x64)"
        If TeamSpeakIsx86 = 0 Then Chk_TeamSpeak.Text = TeamSpeakName & " " & TeamSpeakVer & " (x64)"
        If UltraDefragIsx86 = 0 Then Chk_UltraDefrag.Text = UltraDefragName & " " & UltraDefragVer & " (x64)"
        If UltraSearchIsx86 = 0 Then Chk_UltraSearch.Text = UltraSearchName & " " & UltraSearchVer & " (x64)"
        ' Vivaldi follows the same fore color rule as Brave and Opera. With any other fore color,
        ' its label stays the plain name and version set at the start of the method, unless a
        ' later pass matches its value.
        If Chk_Vivaldi.ForeColor = Color.Black Then Chk_Vivaldi.Text = VivaldiName & " " & VivaldiVer & " (x64)"
        If VLCIsx86 = 0 Then Chk_VLCPlayer.Text = VLCName & " " & VLCVer & " (x64)"
        If WhatsAppIsx86 = 0 Then Chk_WhatsApp.Text = WhatsAppName & " " & WhatsAppVer & " (x64)"
        If WinUAEIsx86 = 0 Then Chk_WinUAE.Text = WinUAEName & " " & WinUAEVer & " (x64)"
        If WireSharkIsx86 = 0 Then Chk_Wireshark.Text = WireSharkName & " " & WireSharkVer & " (x64)"
        If XnViewMPIsx86 = 0 Then Chk_XnViewMP.Text = XnViewMPName & " " & XnViewMPVer & " (x64)"
        If EverythingIsx86 = 0 Then Chk_Everything.Text = EverythingName & " " & EverythingVer & " (x64)"
        If VisualStudioCodeIsx86 = 0 Then Chk_VisualStudioCode.Text = VisualStudioCodeName & " " & VisualStudioCodeVer & " (x64)"
        If AtomIsx86 = 0 Then Chk_Atom.Text = AtomName & " " & AtomVer & " (x64)"
        ' Pass one covers Chrome plus every checkbox that passes three and four handle. Brave,
        ' Opera and Vivaldi are the three chosen here by fore color instead of by their Isx86
        ' value.
        If WinRarIsx86 = 0 Then Chk_Winrar.Text = WinRARName & " " & WinRARVer & " (x64)"

        ' Pass two: value 0 is relabelled x86 when the 32-bit option is checked or when Is64bit is
        ' 0. Otherwise the x64 label from pass one stays.
        If (Chk_Options_Install32BitWhenAvailable.Checked) Or Is64bit = 0 Then
            ' The pass two condition is read once per call, so the labels reflect the option and
            ' Is64bit as they are at that moment. Calling the method again after either one
            ' changes updates the labels, because pass one first resets each value-0 label to x64.
            ' For example, with Is64bit at 0 those labels end as x86 whatever the option. With
            ' Is64bit at 1, only a checked option gives x86.
            If AVGIsx86 = 0 Then Chk_AVG.Text = AVGName & " " & AVGVer & " (x86)"
            If BOINCIsx86 = 0 Then Chk_BOINC.Text = BOINCName & " " & BOINCVer & " (x86)"
            ' Brave, Opera and Vivaldi need both a black fore color and a value of 0 to switch to
            ' x86, which matches the fore color condition that gave them x64 in pass one.
            If Chk_Brave.ForeColor = Color.Black Then
                If BraveIsx86 = 0 Then Chk_Brave.Text = BraveName & " " & BraveVer & " (x86)"
            End If
            If CalibreIsx86 = 0 Then Chk_Calibre.Text = CalibreName & " " & CalibreVer & " (x86)"
            If CDBurnerXPIsx86 = 0 Then Chk_CDBurnerXP.Text = CDBurnerXPName & " " & CDBurnerXPVer & " (x86)"
            ' This is the last line that can change the Chrome label. With ChromeIsx86 at 1 or 2,
            ' no pass matches, and the checkbox keeps whatever text it had before the call.
            If ChromeIsx86 = 0 Then Chk_GoogleChrome.Text = ChromeName & " " & ChromeVer & " (x86)"
            If CMakeIsx86 = 0 Then Chk_CMake.Text = CMakeName & " " & CMakeVer & " (x86)"
            If CoreFTPIsx86 = 0 Then Chk_CoreFTP.Text = CoreFTPName & " " & CoreFTPVer & " (x86)"
            If EraserIsx86 = 0 Then Chk_Eraser.Text = EraserName & " " & EraserVer & " (x86)"
            If FileZillaIsx86 = 0 Then Chk_FileZilla.Text = FileZillaName & " " & FileZillaVer & " (x86)"
            If FirefoxIsx86 = 0 Then Chk_MozillaFirefox.Text = FirefoxName & " " & FirefoxVer & " (x86)"
            ' The ESR label keeps the " ESR " infix in every pass. Only the edition in parentheses
            ' differs between the x64 and x86 forms.
            If FirefoxESRIsx86 = 0 Then Chk_MozillaFirefoxESR.Text = FirefoxESRName & " ESR " & FirefoxESRVer & " (x86)"
            If ThunderbirdIsx86 = 0 Then Chk_Thunderbird.Text = ThunderbirdName & " " & ThunderbirdVer & " (x86)"
            If GitIsx86 = 0 Then Chk_Git.Text = GitName & " " & GitVer & " (x86)"
            If GoogleEarthIsx86 = 0 Then Chk_GoogleEarth.Text = GoogleEarthName & " " & GoogleEarthVer & " (x86)"
            If InkscapeIsx86 = 0 Then Chk_Inkscape.Text = InkscapeName & " " & InkscapeVer & " (x86)"
            If IrfanViewIsx86 = 0 Then Chk_IrFanView.Text = IrfanViewName & " " & IrfanViewVer & " (x86)"
            If LibreOfficeIsx86 = 0 Then Chk_LibreOffice.Text = LibreOfficeName & " " & LibreOfficeVer & " (x86)"
            If LMMSIsx86 = 0 Then Chk_LMMS.Text = LMMSName & " " & LMMSVer & " (x86)"
            If MKVToolNixIsx86 = 0 Then Chk_MKVToolNix.Text = MKVToolNixName & " " & MKVToolNixVer & " (x86)"
            If MultiCommanderIsx86 = 0 Then Chk_MultiCommander.Text = MultiCommanderName & " " & MultiCommanderVer & " (x86)"
            If NotepadPlusIsx86 = 0 Then Chk_NotePad.Text = NotepadPlusName & " " & NotepadPlusVer & " (x86)"
            If Chk_Opera.ForeColor = Color.Black Then
                If OperaIsx86 = 0 Then Chk_Opera.Text = OperaName & " " & OperaVer & " (x86)"
            End If
            If PaleMoonIsx86 = 0 Then Chk_PaleMoon.Text = PaleMoonName & " " & PaleMoonVer & " (x86)"
            If DavMailIsx86 = 0 Then Chk_DavMail.Text = DavMailName & " " & DavMailVer & " (x86)"
            If PeaZipIsx86 = 0 Then Chk_PeaZip.Text = PeaZipName & " " & PeaZipVer & " (x86)"
            If PotPlayerIsx86 = 0 Then Chk_PotPlayer.Text = PotPlayerName & " " & PotPlayerVer & " (x86)"
            If ProcessLassoIsx86 = 0 Then Chk_ProcessLasso.Text = ProcessLassoName & " " & ProcessLassoVer & " (x86)"
            If PuTTYIsx86 = 0 Then Chk_Putty.Text = PuTTYName & " " & PuTTYVer & " (x86)"
            If qBittorrentIsx86 = 0 Then Chk_QBTorrent.Text = qBittorrentName & " " & qBittorrentVer & " (x86)"
            If ResilioSyncIsx86 = 0 Then Chk_ResilioSync.Text = ResilioSyncName & " " & ResilioSyncVer & " (x86)"
            If SevenZipIsx86 = 0 Then Chk_7Zip.Text = SevenZipName & " " & SevenZipVer & " (x86)"
            If SMPlayerIsx86 = 0 Then Chk_SMPlayer.Text = SMPlayerName & " " & SMPlayerVer & " (x86)"
            If SumatraPDFIsx86 = 0 Then Chk_SumatraPDF.Text = SumatraPDFName & " " & SumatraPDFVer & " (x86)"
            If TeamSpeakIsx86 = 0 Then Chk_TeamSpeak.Text = TeamSpeakName & " " & TeamSpeakVer & " (x86)"
            If UltraDefragIsx86 = 0 Then Chk_UltraDefrag.Text = UltraDefragName & " " & UltraDefragVer & " (x86)"
            If UltraSearchIsx86 = 0 Then Chk_UltraSearch.Text = UltraSearchName & " " & UltraSearchVer & " (x86)"
            If Chk_Vivaldi.ForeColor = Color.Black Then
                If VivaldiIsx86 = 0 Then Chk_Vivaldi.Text = VivaldiName & " " & VivaldiVer & " (x86)"
            End If
            If VLCIsx86 = 0 Then Chk_VLCPlayer.Text = VLCName & " " & VLCVer & " (x86)"
            If WhatsAppIsx86 = 0 Then Chk_WhatsApp.Text = WhatsAppName & " " & WhatsAppVer & " (x86)"
            If WinUAEIsx86 = 0 Then Chk_WinUAE.Text = WinUAEName & " " & WinUAEVer & " (x86)"
            If WireSharkIsx86 = 0 Then Chk_Wireshark.Text = WireSharkName & " " & WireSharkVer & " (x86)"
            If XnViewMPIsx86 = 0 Then Chk_XnViewMP.Text = XnViewMPName & " " & XnViewMPVer & " (x86)"
            If EverythingIsx86 = 0 Then Chk_Everything.Text = EverythingName & " " & EverythingVer & " (x86)"
            If Chk_Vivaldi.ForeColor = Color.Black Then Chk_Vivaldi.Text = VivaldiName & " " & VivaldiVer & " (x86)"
            If VisualStudioCodeIsx86 = 0 Then Chk_VisualStudioCode.Text = VisualStudioCodeName & " " & VisualStudioCodeVer & " (x86)"
            If AtomIsx86 = 0 Then Chk_Atom.Text = AtomName & " " & AtomVer & " (x86)"
            If WinRarIsx86 = 0 Then Chk_Winrar.Text = WinRARName & " " & WinRARVer & " (x86)"
        End If

        ' Pass three: a value of 2 always gives x64. It runs after pass two, so neither the 32-bit
        ' option nor Is64bit can turn these labels to x86.
        If AVGIsx86 = 2 Then Chk_AVG.Text = AVGName & " " & AVGVer & " (x64)"
        If BOINCIsx86 = 2 Then Chk_BOINC.Text = BOINCName & " " & BOINCVer & " (x64)"
        ' Brave is selected here by its value alone. A value of 2 therefore gives x64 even when
        ' the fore color is not black and the label would otherwise stay plain.
        If BraveIsx86 = 2 Then Chk_Brave.Text = BraveName & " " & BraveVer & " (x64)"
        If CalibreIsx86 = 2 Then Chk_Calibre.Text = CalibreName & " " & CalibreVer & " (x64)"
        If CDBurnerXPIsx86 = 2 Then Chk_CDBurnerXP.Text = CDBurnerXPName & " " & CDBurnerXPVer & " (x64)"
        If CMakeIsx86 = 2 Then Chk_CMake.Text = CMakeName & " " & CMakeVer & " (x64)"
        If CoreFTPIsx86 = 2 Then Chk_CoreFTP.Text = CoreFTPName & " " & CoreFTPVer & " (x64)"
        If EraserIsx86 = 2 Then Chk_Eraser.Text = EraserName & " " & EraserVer & " (x64)"
        If FileZillaIsx86 = 2 Then Chk_FileZilla.Text = FileZillaName & " " & FileZillaVer & " (x64)"
        If FirefoxIsx86 = 2 Then Chk_MozillaFirefox.Text = FirefoxName & " " & FirefoxVer & " (x64)"
        If FirefoxESRIsx86 = 2 Then Chk_MozillaFirefoxESR.Text = FirefoxESRName & " ESR " & FirefoxESRVer &
            " (x64)"
        If ThunderbirdIsx86 = 2 Then Chk_Thunderbird.Text = ThunderbirdName & " " & ThunderbirdVer & " (x64)"
        If GitIsx86 = 2 Then Chk_Git.Text = GitName & " " & GitVer & " (x64)"
        If GoogleEarthIsx86 = 2 Then Chk_GoogleEarth.Text = GoogleEarthName & " " & GoogleEarthVer & " (x64)"
        If InkscapeIsx86 = 2 Then Chk_Inkscape.Text = InkscapeName & " " & InkscapeVer & " (x64)"
        If IrfanViewIsx86 = 2 Then Chk_IrFanView.Text = IrfanViewName & " " & IrfanViewVer & " (x64)"
        If LibreOfficeIsx86 = 2 Then Chk_LibreOffice.Text = LibreOfficeName & " " & LibreOfficeVer & " (x64)"
        If LMMSIsx86 = 2 Then Chk_LMMS.Text = LMMSName & " " & LMMSVer & " (x64)"
        If MKVToolNixIsx86 = 2 Then Chk_MKVToolNix.Text = MKVToolNixName & " " & MKVToolNixVer & " (x64)"
        If MultiCommanderIsx86 = 2 Then Chk_MultiCommander.Text = MultiCommanderName & " " & MultiCommanderVer &
            " (x64)"
        If NotepadPlusIsx86 = 2 Then Chk_NotePad.Text = NotepadPlusName & " " & NotepadPlusVer & " (x64)"
        If OperaIsx86 = 2 Then Chk_Opera.Text = OperaName & " " & OperaVer & " (x64)"
        If PaleMoonIsx86 = 2 Then Chk_PaleMoon.Text = PaleMoonName & " " & PaleMoonVer & " (x64)"
        If DavMailIsx86 = 2 Then Chk_DavMail.Text = DavMailName & " " & DavMailVer & " (x64)"
        If PeaZipIsx86 = 2 Then Chk_PeaZip.Text = PeaZipName & " " & PeaZipVer & " (x64)"
        If PotPlayerIsx86 = 2 Then Chk_PotPlayer.Text = PotPlayerName & " " & PotPlayerVer & " (x64)"
        If ProcessLassoIsx86 = 2 Then Chk_ProcessLasso.Text = ProcessLassoName & " " & ProcessLassoVer & " (x64)"
        If PuTTYIsx86 = 2 Then Chk_Putty.Text = PuTTYName & " " & PuTTYVer & " (x64)"
        If qBittorrentIsx86 = 2 Then Chk_QBTorrent.Text = qBittorrentName & " " & qBittorrentVer & " (x64)"
        If ResilioSyncIsx86 = 2 Then Chk_ResilioSync.Text = ResilioSyncName & " " & ResilioSyncVer & " (x64)"
        ' Worked case: SevenZipIsx86 is 2 and the 32-bit option is checked. Passes one and two
        ' skip the checkbox because the value is not 0. This line then gives "7-Zip 19.00 (x64)"
        ' for the example name and version.
        If SevenZipIsx86 = 2 Then Chk_7Zip.Text = SevenZipName & " " & SevenZipVer & " (x64)"
        If SMPlayerIsx86 = 2 Then Chk_SMPlayer.Text = SMPlayerName & " " & SMPlayerVer & " (x64)"
        If SumatraPDFIsx86 = 2 Then Chk_SumatraPDF.Text = SumatraPDFName & " " & SumatraPDFVer & " (x64)"
        If TeamSpeakIsx86 = 2 Then Chk_TeamSpeak.Text = TeamSpeakName & " " & TeamSpeakVer & " (x64)"
        If UltraDefragIsx86 = 2 Then Chk_UltraDefrag.Text = UltraDefragName & " " & UltraDefragVer & " (x64)"
        If UltraSearchIsx86 = 2 Then Chk_UltraSearch.Text = UltraSearchName & " " & UltraSearchVer & " (x64)"
        ' Because this pass runs after pass two, a Vivaldi value of 2 also replaces any x86 label
        ' that the fore color checks in pass two gave it.
        If VivaldiIsx86 = 2 Then Chk_Vivaldi.Text = VivaldiName & " " & VivaldiVer & " (x64)"
        If VLCIsx86 = 2 Then Chk_VLCPlayer.Text = VLCName & " " & VLCVer & " (x64)"
        If WhatsAppIsx86 = 2 Then Chk_WhatsApp.Text = WhatsAppName & " " & WhatsAppVer & " (x64)"
        If WinUAEIsx86 = 2 Then Chk_WinUAE.Text = WinUAEName & " " & WinUAEVer & " (x64)"
        If WireSharkIsx86 = 2 Then Chk_Wireshark.Text = WireSharkName & " " & WireSharkVer & " (x64)"
        If XnViewMPIsx86 = 2 Then Chk_XnViewMP.Text = XnViewMPName & " " & XnViewMPVer & " (x64)"
        ' Every pass handles the same applications in nearly the same order. A checkbox added to
        ' the list needs a line in each of the four passes. Without its pass one line, a value of
        ' 0 leaves whatever text the checkbox had before.
        If EverythingIsx86 = 2 Then Chk_Everything.Text = EverythingName & " " & EverythingVer & " (x64)"
        If VisualStudioCodeIsx86 = 2 Then Chk_VisualStudioCode.Text = VisualStudioCodeName & " " & VisualStudioCodeVer & " (x64)"
        If AtomIsx86 = 2 Then Chk_Atom.Text = AtomName & " " & AtomVer & " (x64)"
        If WinRarIsx86 = 2 Then Chk_Winrar.Text = WinRARName & " " & WinRARVer & " (x64)"
        ' Pass four: a value of 1 always gives x86. Because it runs after the other edition
        ' passes, it also overrides the x64 label that Brave, Opera and Vivaldi get from their
        ' fore color.
        If NotepadPlusIsx86 = 1 Then Chk_NotePad.Text = NotepadPlusName & " " & NotepadPlusVer & " (x86)"
        ' Worked case: AVGIsx86 is 1, Is64bit is 1 and the option is unchecked. Passes one to
        ' three leave AVG untouched, and this line gives "name version (x86)". Neither Is64bit nor
        ' the option can change that result.
        If AVGIsx86 = 1 Then Chk_AVG.Text = AVGName & " " & AVGVer & " (x86)"
        If BraveIsx86 = 1 Then Chk_Brave.Text = BraveName & " " & BraveVer & " (x86)"
        If BOINCIsx86 = 1 Then Chk_BOINC.Text = BOINCName & " " & BOINCVer & " (x86)"
        If CalibreIsx86 = 1 Then Chk_Calibre.Text = CalibreName & " " & CalibreVer & " (x86)"
        If CDBurnerXPIsx86 = 1 Then Chk_CDBurnerXP.Text = CDBurnerXPName & " " & CDBurnerXPVer & " (x86)"
        If CMakeIsx86 = 1 Then Chk_CMake.Text = CMakeName & " " & CMakeVer & " (x86)"
        If CoreFTPIsx86 = 1 Then Chk_CoreFTP.Text = CoreFTPName & " " & CoreFTPVer & " (x86)"
        If EraserIsx86 = 1 Then Chk_Eraser.Text = EraserName & " " & EraserVer & " (x86)"
        If FileZillaIsx86 = 1 Then Chk_FileZilla.Text = FileZillaName & " " & FileZillaVer & " (x86)"
        If FirefoxIsx86 = 1 Then Chk_MozillaFirefox.Text = FirefoxName & " " & FirefoxVer & " (x86)"
        If FirefoxESRIsx86 = 1 Then Chk_MozillaFirefoxESR.Text = FirefoxESRName & " ESR " & FirefoxESRVer & " (x86)"
        If ThunderbirdIsx86 = 1 Then Chk_Thunderbird.Text = ThunderbirdName & " " & ThunderbirdVer & " (x86)"
        If GitIsx86 = 1 Then Chk_Git.Text = GitName & " " & GitVer & " (x86)"
        If GoogleEarthIsx86 = 1 Then Chk_GoogleEarth.Text = GoogleEarthName & " " & GoogleEarthVer & " (x86)"
        If InkscapeIsx86 = 1 Then Chk_Inkscape.Text = InkscapeName & " " & InkscapeVer & " (x86)"
        If IrfanViewIsx86 = 1 Then Chk_IrFanView.Text = IrfanViewName & " " & IrfanViewVer & " (x86)"
        ' The block form here, and the line continuation a few lines below, behave the same as the
        ' single-line If statements around them.
        If LibreOfficeIsx86 = 1 Then
            Chk_LibreOffice.Text = LibreOfficeName & " " & LibreOfficeVer & " (x86)"
        End If
        If LMMSIsx86 = 1 Then Chk_LMMS.Text = LMMSName & " " & LMMSVer & " (x86)"
        If MKVToolNixIsx86 = 1 Then Chk_MKVToolNix.Text = MKVToolNixName & " " & MKVToolNixVer & " (x86)"
        If MultiCommanderIsx86 = 1 Then _
            Chk_MultiCommander.Text = MultiCommanderName & " " & MultiCommanderVer & " (x86)"
        If OperaIsx86 = 1 Then Chk_Opera.Text = OperaName & " " & OperaVer & " (x86)"
        If PaleMoonIsx86 = 1 Then Chk_PaleMoon.Text = PaleMoonName & " " & PaleMoonVer & " (x86)"
        If DavMailIsx86 = 1 Then Chk_DavMail.Text = DavMailName & " " & DavMailVer & " (x86)"
        If PeaZipIsx86 = 1 Then Chk_PeaZip.Text = PeaZipName & " " & PeaZipVer & " (x86)"
        If PotPlayerIsx86 = 1 Then Chk_PotPlayer.Text = PotPlayerName & " " & PotPlayerVer & " (x86)"
        If ProcessLassoIsx86 = 1 Then Chk_ProcessLasso.Text = ProcessLassoName & " " & ProcessLassoVer & " (x86)"
        If PuTTYIsx86 = 1 Then Chk_Putty.Text = PuTTYName & " " & PuTTYVer & " (x86)"
        If qBittorrentIsx86 = 1 Then Chk_QBTorrent.Text = qBittorrentName & " " & qBittorrentVer & " (x86)"
        If ResilioSyncIsx86 = 1 Then Chk_ResilioSync.Text = ResilioSyncName & " " & ResilioSyncVer & " (x86)"
        If SevenZipIsx86 = 1 Then Chk_7Zip.Text = SevenZipName & " " & SevenZipVer & " (x86)"
        If SMPlayerIsx86 = 1 Then Chk_SMPlayer.Text = SMPlayerName & " " & SMPlayerVer & " (x86)"
        If SumatraPDFIsx86 = 1 Then Chk_SumatraPDF.Text = SumatraPDFName & " " & SumatraPDFVer & " (x86)"
        If TeamSpeakIsx86 = 1 Then Chk_TeamSpeak.Text = TeamSpeakName & " " & TeamSpeakVer & " (x86)"
        If UltraDefragIsx86 = 1 Then Chk_UltraDefrag.Text = UltraDefragName & " " & UltraDefragVer & " (x86)"
        If UltraSearchIsx86 = 1 Then Chk_UltraSearch.Text = UltraSearchName & " " & UltraSearchVer & " (x86)"
        If VivaldiIsx86 = 1 Then Chk_Vivaldi.Text = VivaldiName & " " & VivaldiVer & " (x86)"
        If VLCIsx86 = 1 Then Chk_VLCPlayer.Text = VLCName & " " & VLCVer & " (x86)"
        If WhatsAppIsx86 = 1 Then Chk_WhatsApp.Text = WhatsAppName & " " & WhatsAppVer & " (x86)"
        If WinUAEIsx86 = 1 Then Chk_WinUAE.Text = WinUAEName & " " & WinUAEVer & " (x86)"
        If WireSharkIsx86 = 1 Then Chk_Wireshark.Text = WireSharkName & " " & WireSharkVer & " (x86)"
        If XnViewMPIsx86 = 1 Then Chk_XnViewMP.Text = XnViewMPName & " " & XnViewMPVer & " (x86)"
        If EverythingIsx86 = 1 Then Chk_Everything.Text = EverythingName & " " & EverythingVer & " (x86)"
        If VisualStudioCodeIsx86 = 1 Then Chk_VisualStudioCode.Text = VisualStudioCodeName & " " & VisualStudioCodeVer & " (x86)"
        If AtomIsx86 = 1 Then Chk_Atom.Text = AtomName & " " & AtomVer & " (x86)"
        ' After this line every edition label is final. Only the two Firefox labels are changed
        ' again, and only by appending text.
        If WinRarIsx86 = 1 Then Chk_Winrar.Text = WinRARName & " " & WinRARVer & " (x86)"

        ' The language suffix is added after all edition passes, because those passes replace the
        ' whole text and would drop it. For example, "Firefox 120.0 (x64)" becomes "Firefox 120.0
        ' (x64) (DE)". Only these five languages add a suffix, and any other selection leaves the
        ' label as it is. The combo box text is compared with Translate output for each language
        ' name, not with the English word.
        If ComboBox_Options_Language.Text = Translate("German") Then _
            Chk_MozillaFirefox.Text = Chk_MozillaFirefox.Text & " (DE)"
        ' Each language test is a separate If, so a label gets one suffix for each comparison that
        ' matches. Translate is called again for every test. The combo box text must equal its
        ' result exactly under the project's string comparison setting.
        If ComboBox_Options_Language.Text = Translate("French") Then _
            Chk_MozillaFirefox.Text = Chk_MozillaFirefox.Text & " (FR)"
        ' The suffix is appended to the current text rather than built fresh, so an edition pass
        ' must have reset the label first. When FirefoxIsx86 is none of 0, 1 or 2, no pass resets
        ' the label, and each further call appends the suffix again.
        If ComboBox_Options_Language.Text = Translate("Japanese") Then _
            Chk_MozillaFirefox.Text = Chk_MozillaFirefox.Text & " (JA)"
        ' Thunderbird and every other application keep their labels without a language suffix,
        ' whatever language is selected.
        If ComboBox_Options_Language.Text = Translate("Spanish") Then _
            Chk_MozillaFirefox.Text = Chk_MozillaFirefox.Text & " (ES)"
        If ComboBox_Options_Language.Text = Translate("Dutch") Then _
            Chk_MozillaFirefox.Text = Chk_MozillaFirefox.Text & " (NL)"

        ' The ESR checkbox takes the same language suffixes as the regular browser, and the same
        ' rule applies: any other selection adds nothing.
        If ComboBox_Options_Language.Text = Translate("German") Then _
            Chk_MozillaFirefoxESR.Text = Chk_MozillaFirefoxESR.Text & " (DE)"
        ' The ESR suffix follows the edition. For example, with the 32-bit option checked and
        ' FirefoxESRIsx86 at 0, the French selection gives "Firefox ESR 115.0 (x86) (FR)".
        If ComboBox_Options_Language.Text = Translate("French") Then _
            Chk_MozillaFirefoxESR.Text = Chk_MozillaFirefoxESR.Text & " (FR)"
        If ComboBox_Options_Language.Text = Translate("Japanese") Then _
            Chk_MozillaFirefoxESR.Text = Chk_MozillaFirefoxESR.Text & " (JA)"
        If ComboBox_Options_Language.Text = Translate("Spanish") Then _
            Chk_MozillaFirefoxESR.Text = Chk_MozillaFirefoxESR.Text & " (ES)"
        ' This is the last write in the method. Nothing here checks, enables or hides a checkbox,
        ' so only the Text properties change.
        If ComboBox_Options_Language.Text = Translate("Dutch") Then _
            Chk_MozillaFirefoxESR.Text = Chk_MozillaFirefoxESR.Text & " (NL)"
    End Sub
#End Region

End Class
