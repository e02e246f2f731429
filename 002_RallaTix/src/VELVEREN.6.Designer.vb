Partial Class VELVEREN
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VELVEREN))
        Me.chk_NoteTabLight_ICO.TabStop = False
        Me.Chk_Zotero_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Zotero_ICO.Image = My.Resources.Zotero
        resources.ApplyResources(Me.Chk_Zotero_ICO, "Chk_Zotero_ICO")
        Me.Chk_Zotero_ICO.Name = "Chk_Zotero_ICO"
        Me.Chk_Zotero_ICO.TabStop = False
        Me.Chk_EditPadLite_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_EditPadLite_ICO.Image = My.Resources.editpad
        resources.ApplyResources(Me.Chk_EditPadLite_ICO, "Chk_EditPadLite_ICO")
        Me.Chk_EditPadLite_ICO.Name = "Chk_EditPadLite_ICO"
        Me.Chk_EditPadLite_ICO.TabStop = False
        Me.Chk_Thunderbird_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Thunderbird_ICO.Image = My.Resources.mozillathunderbird
        resources.ApplyResources(Me.Chk_Thunderbird_ICO, "Chk_Thunderbird_ICO")
        Me.Chk_Thunderbird_ICO.Name = "Chk_Thunderbird_ICO"
        Me.Chk_Thunderbird_ICO.TabStop = False
        Me.Chk_PDFXChangeEditor_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PDFXChangeEditor_ICO.Image = My.Resources.pdf_xchangeeditor
        resources.ApplyResources(Me.Chk_PDFXChangeEditor_ICO, "Chk_PDFXChangeEditor_ICO")
        Me.Chk_PDFXChangeEditor_ICO.Name = "Chk_PDFXChangeEditor_ICO"
        Me.Chk_PDFXChangeEditor_ICO.TabStop = False
        Me.Chk_XMediaRecode_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_XMediaRecode_ICO.Image = My.Resources.xmediarecode
        resources.ApplyResources(Me.Chk_XMediaRecode_ICO, "Chk_XMediaRecode_ICO")
        Me.Chk_XMediaRecode_ICO.Name = "Chk_XMediaRecode_ICO"
        Me.Chk_XMediaRecode_ICO.TabStop = False
        Me.Chk_FileZilla_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_FileZilla_ICO.Image = My.Resources.filezilla
        resources.ApplyResources(Me.Chk_FileZilla_ICO, "Chk_FileZilla_ICO")
        Me.Chk_FileZilla_ICO.Name = "Chk_FileZilla_ICO"
        Me.Chk_FileZilla_ICO.TabStop = False
        Me.Chk_AdobeReader_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_AdobeReader_ICO.Image = My.Resources.acrobatreaderdc_png_32x32
        resources.ApplyResources(Me.Chk_AdobeReader_ICO, "Chk_AdobeReader_ICO")
        Me.Chk_AdobeReader_ICO.Name = "Chk_AdobeReader_ICO"
        Me.Chk_AdobeReader_ICO.TabStop = False
        Me.Chk_Telegram_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Telegram_ICO.Image = My.Resources.telegram
        resources.ApplyResources(Me.Chk_Telegram_ICO, "Chk_Telegram_ICO")
        Me.Chk_Telegram_ICO.Name = "Chk_Telegram_ICO"
        Me.Chk_Telegram_ICO.TabStop = False
        Me.Chk_Mumble_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Mumble_ICO.Image = My.Resources.mumble
        resources.ApplyResources(Me.Chk_Mumble_ICO, "Chk_Mumble_ICO")
        Me.Chk_Mumble_ICO.Name = "Chk_Mumble_ICO"
        Me.Chk_Mumble_ICO.TabStop = False
        resources.ApplyResources(Me.Chk_PDFXChangeEditor, "Chk_PDFXChangeEditor")
        Me.Chk_PDFXChangeEditor.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PDFXChangeEditor.FlatAppearance.BorderSize = 0
        Me.Chk_PDFXChangeEditor.ForeColor = System.Drawing.Color.Black
        Me.Chk_PDFXChangeEditor.Name = "Chk_PDFXChangeEditor"
        Me.Chk_PDFXChangeEditor.Tag = "MediaTools"
        Me.Chk_PDFXChangeEditor.UseVisualStyleBackColor = True
        Me.Chk_XnView_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_XnView_ICO.Image = My.Resources.xnview
        resources.ApplyResources(Me.Chk_XnView_ICO, "Chk_XnView_ICO")
        Me.Chk_XnView_ICO.Name = "Chk_XnView_ICO"
        Me.Chk_XnView_ICO.TabStop = False
        resources.ApplyResources(Me.Chk_DriverEasy, "Chk_DriverEasy")
        Me.Chk_DriverEasy.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_DriverEasy.FlatAppearance.BorderSize = 0
        Me.Chk_DriverEasy.ForeColor = System.Drawing.Color.Black
        Me.Chk_DriverEasy.Name = "Chk_DriverEasy"
        Me.Chk_DriverEasy.Tag = "Utilities"
        Me.Chk_DriverEasy.UseVisualStyleBackColor = True
        Me.Chk_TeamSpeak_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_TeamSpeak_ICO.Image = My.Resources.teamspeak1
        resources.ApplyResources(Me.Chk_TeamSpeak_ICO, "Chk_TeamSpeak_ICO")
        Me.Chk_TeamSpeak_ICO.Name = "Chk_TeamSpeak_ICO"
        Me.Chk_TeamSpeak_ICO.TabStop = False
        Me.Chk_Pidgin_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Pidgin_ICO.Image = My.Resources.pidgin
        resources.ApplyResources(Me.Chk_Pidgin_ICO, "Chk_Pidgin_ICO")
        Me.Chk_Pidgin_ICO.Name = "Chk_Pidgin_ICO"
        Me.Chk_Pidgin_ICO.TabStop = False
        Me.Chk_CDBurnerXP_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_CDBurnerXP_ICO.Image = My.Resources.cdburnerxp_png_32x32
        resources.ApplyResources(Me.Chk_CDBurnerXP_ICO, "Chk_CDBurnerXP_ICO")
        Me.Chk_CDBurnerXP_ICO.Name = "Chk_CDBurnerXP_ICO"
        Me.Chk_CDBurnerXP_ICO.TabStop = False
        Me.Chk_PNotes_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PNotes_ICO.Image = My.Resources.pnotes
        resources.ApplyResources(Me.Chk_PNotes_ICO, "Chk_PNotes_ICO")
        Me.Chk_PNotes_ICO.Name = "Chk_PNotes_ICO"
        Me.Chk_PNotes_ICO.TabStop = False
        Me.CHk_MSSkype_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.CHk_MSSkype_ICO.Image = My.Resources.Skype2020
        resources.ApplyResources(Me.CHk_MSSkype_ICO, "CHk_MSSkype_ICO")
        Me.CHk_MSSkype_ICO.Name = "CHk_MSSkype_ICO"
        Me.CHk_MSSkype_ICO.TabStop = False
        Me.Chk_XnViewMP_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_XnViewMP_ICO.Image = My.Resources.xnviewmp
        resources.ApplyResources(Me.Chk_XnViewMP_ICO, "Chk_XnViewMP_ICO")
        Me.Chk_XnViewMP_ICO.Name = "Chk_XnViewMP_ICO"
        Me.Chk_XnViewMP_ICO.TabStop = False
        resources.ApplyResources(Me.Chk_AdobeReader, "Chk_AdobeReader")
        Me.Chk_AdobeReader.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_AdobeReader.ForeColor = System.Drawing.Color.Black
        Me.Chk_AdobeReader.Name = "Chk_AdobeReader"
        Me.Chk_AdobeReader.Tag = "MediaTools"
        Me.Chk_AdobeReader.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Chk_PNotes, "Chk_PNotes")
        Me.Chk_PNotes.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PNotes.FlatAppearance.BorderSize = 0
        Me.Chk_PNotes.ForeColor = System.Drawing.Color.Black
        Me.Chk_PNotes.Name = "Chk_PNotes"
        Me.Chk_PNotes.Tag = "MediaTools"
        Me.Chk_PNotes.UseVisualStyleBackColor = True
        Me.Chk_OpenShot_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_OpenShot_ICO.Image = My.Resources.openshotvideo
        resources.ApplyResources(Me.Chk_OpenShot_ICO, "Chk_OpenShot_ICO")
        Me.Chk_OpenShot_ICO.Name = "Chk_OpenShot_ICO"
        Me.Chk_OpenShot_ICO.TabStop = False
        Me.Chk_Etcher_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Etcher_ICO.Image = My.Resources.etcher_png_32x32
        resources.ApplyResources(Me.Chk_Etcher_ICO, "Chk_Etcher_ICO")
        Me.Chk_Etcher_ICO.Name = "Chk_Etcher_ICO"
        Me.Chk_Etcher_ICO.TabStop = False
        Me.Chk_Winrar_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Winrar_ICO.Image = My.Resources.WinRAR_Logo_2018
        resources.ApplyResources(Me.Chk_Winrar_ICO, "Chk_Winrar_ICO")
        Me.Chk_Winrar_ICO.Name = "Chk_Winrar_ICO"
        Me.Chk_Winrar_ICO.TabStop = False
        resources.ApplyResources(Me.Chk_PDFSamBasic, "Chk_PDFSamBasic")
        Me.Chk_PDFSamBasic.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PDFSamBasic.FlatAppearance.BorderSize = 0
        Me.Chk_PDFSamBasic.ForeColor = System.Drawing.Color.Black
        Me.Chk_PDFSamBasic.Name = "Chk_PDFSamBasic"
        Me.Chk_PDFSamBasic.Tag = "MediaTools"
        Me.Chk_PDFSamBasic.UseVisualStyleBackColor = True
        Me.Chk_MKVToolNix_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_MKVToolNix_ICO.Image = My.Resources.mkvtoolkit_png_32x32
        resources.ApplyResources(Me.Chk_MKVToolNix_ICO, "Chk_MKVToolNix_ICO")
        Me.Chk_MKVToolNix_ICO.Name = "Chk_MKVToolNix_ICO"
        Me.Chk_MKVToolNix_ICO.TabStop = False
        resources.ApplyResources(Me.Chk_DriverBooster, "Chk_DriverBooster")
        Me.Chk_DriverBooster.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_DriverBooster.FlatAppearance.BorderSize = 0
        Me.Chk_DriverBooster.ForeColor = System.Drawing.Color.Black
        Me.Chk_DriverBooster.Name = "Chk_DriverBooster"
        Me.Chk_DriverBooster.Tag = "Utilities"
        Me.Chk_DriverBooster.UseVisualStyleBackColor = True
        Me.Chk_ExactAudioCopy_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_ExactAudioCopy_ICO.Image = My.Resources.exactaudiocopy_png_32x32
        resources.ApplyResources(Me.Chk_ExactAudioCopy_ICO, "Chk_ExactAudioCopy_ICO")
        Me.Chk_ExactAudioCopy_ICO.Name = "Chk_ExactAudioCopy_ICO"
        Me.Chk_ExactAudioCopy_ICO.TabStop = False
        Me.Chk_SumatraPDF_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_SumatraPDF_ICO.Image = My.Resources.sumatrapdf
        resources.ApplyResources(Me.Chk_SumatraPDF_ICO, "Chk_SumatraPDF_ICO")
        Me.Chk_SumatraPDF_ICO.Name = "Chk_SumatraPDF_ICO"
        Me.Chk_SumatraPDF_ICO.TabStop = False
        Me.Chk_ShareX_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_ShareX_ICO.Image = My.Resources.ShareX_Logo
        resources.ApplyResources(Me.Chk_ShareX_ICO, "Chk_ShareX_ICO")
        Me.Chk_ShareX_ICO.Name = "Chk_ShareX_ICO"
        Me.Chk_ShareX_ICO.TabStop = False
        resources.ApplyResources(Me.Chk_SumatraPDF, "Chk_SumatraPDF")
        Me.Chk_SumatraPDF.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_SumatraPDF.FlatAppearance.BorderSize = 0
        Me.Chk_SumatraPDF.ForeColor = System.Drawing.Color.Black
        Me.Chk_SumatraPDF.Name = "Chk_SumatraPDF"
        Me.Chk_SumatraPDF.Tag = "MediaTools"
        Me.Chk_SumatraPDF.UseVisualStyleBackColor = True
        Me.Chk_LMMS_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_LMMS_ICO.Image = My.Resources.lmms_pmg_32x32
        resources.ApplyResources(Me.Chk_LMMS_ICO, "Chk_LMMS_ICO")
        Me.Chk_LMMS_ICO.Name = "Chk_LMMS_ICO"
        Me.Chk_LMMS_ICO.TabStop = False
        Me.Chk_DriverBooster_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_DriverBooster_ICO.Image = My.Resources.driverbooster_png_32x32
        resources.ApplyResources(Me.Chk_DriverBooster_ICO, "Chk_DriverBooster_ICO")
        Me.Chk_DriverBooster_ICO.Name = "Chk_DriverBooster_ICO"
        Me.Chk_DriverBooster_ICO.TabStop = False
        Me.Chk_PDFSamBasic_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PDFSamBasic_ICO.Image = My.Resources.pdfsam
        resources.ApplyResources(Me.Chk_PDFSamBasic_ICO, "Chk_PDFSamBasic_ICO")
        Me.Chk_PDFSamBasic_ICO.Name = "Chk_PDFSamBasic_ICO"
        Me.Chk_PDFSamBasic_ICO.TabStop = False
        Me.Chk_Imgburn_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Imgburn_ICO.Image = My.Resources.imgburn_png_32x32
        resources.ApplyResources(Me.Chk_Imgburn_ICO, "Chk_Imgburn_ICO")
        Me.Chk_Imgburn_ICO.Name = "Chk_Imgburn_ICO"
        Me.Chk_Imgburn_ICO.TabStop = False
        Me.Chk_SMPlayer_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_SMPlayer_ICO.Image = My.Resources.smplayer_png32x32
        resources.ApplyResources(Me.Chk_SMPlayer_ICO, "Chk_SMPlayer_ICO")
        Me.Chk_SMPlayer_ICO.Name = "Chk_SMPlayer_ICO"
        Me.Chk_SMPlayer_ICO.TabStop = False
        Me.Chk_FreeStudio_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_FreeStudio_ICO.Image = My.Resources.freestudio_png_32x32
        resources.ApplyResources(Me.Chk_FreeStudio_ICO, "Chk_FreeStudio_ICO")
        Me.Chk_FreeStudio_ICO.Name = "Chk_FreeStudio_ICO"
        Me.Chk_FreeStudio_ICO.TabStop = False
        Me.Chk_WPSOffice_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_WPSOffice_ICO.Image = My.Resources.WPS2022
        resources.ApplyResources(Me.Chk_WPSOffice_ICO, "Chk_WPSOffice_ICO")
        Me.Chk_WPSOffice_ICO.Name = "Chk_WPSOffice_ICO"
        Me.Chk_WPSOffice_ICO.TabStop = False
        resources.ApplyResources(Me.Chk_DiskCheckup, "Chk_DiskCheckup")
        Me.Chk_DiskCheckup.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_DiskCheckup.FlatAppearance.BorderSize = 0
        Me.Chk_DiskCheckup.ForeColor = System.Drawing.Color.Black
        Me.Chk_DiskCheckup.Name = "Chk_DiskCheckup"
        Me.Chk_DiskCheckup.Tag = "Utilities"
        Me.Chk_DiskCheckup.UseVisualStyleBackColor = True
        Me.Chk_Calibre_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Calibre_ICO.Image = My.Resources.calibre_png_32x32
        resources.ApplyResources(Me.Chk_Calibre_ICO, "Chk_Calibre_ICO")
        Me.Chk_Calibre_ICO.Name = "Chk_Calibre_ICO"
        Me.Chk_Calibre_ICO.TabStop = False
        Me.Chk_HandBrake_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_HandBrake_ICO.Image = My.Resources.handbreak_png_32x32
        resources.ApplyResources(Me.Chk_HandBrake_ICO, "Chk_HandBrake_ICO")
        Me.Chk_HandBrake_ICO.Name = "Chk_HandBrake_ICO"
        Me.Chk_HandBrake_ICO.TabStop = False
        resources.ApplyResources(Me.Chk_WPSOffice, "Chk_WPSOffice")
        Me.Chk_WPSOffice.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_WPSOffice.FlatAppearance.BorderSize = 0
        Me.Chk_WPSOffice.ForeColor = System.Drawing.Color.Black
        Me.Chk_WPSOffice.Name = "Chk_WPSOffice"
        Me.Chk_WPSOffice.Tag = "MediaTools"
        Me.Chk_WPSOffice.UseVisualStyleBackColor = True
        Me.Chk_FreemakeVideoConverter_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_FreemakeVideoConverter_ICO.Image = My.Resources.freemakevc_png_32x32
        resources.ApplyResources(Me.Chk_FreemakeVideoConverter_ICO, "Chk_FreemakeVideoConverter_ICO")
        Me.Chk_FreemakeVideoConverter_ICO.Name = "Chk_FreemakeVideoConverter_ICO"
        Me.Chk_FreemakeVideoConverter_ICO.TabStop = False
        resources.ApplyResources(Me.Chk_ShareX, "Chk_ShareX")
        Me.Chk_ShareX.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_ShareX.FlatAppearance.BorderSize = 0
        Me.Chk_ShareX.ForeColor = System.Drawing.Color.Black
        Me.Chk_ShareX.Name = "Chk_ShareX"
        Me.Chk_ShareX.Tag = "Utilities"
        Me.Chk_ShareX.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Chk_PDFedit, "Chk_PDFedit")
        Me.Chk_PDFedit.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PDFedit.FlatAppearance.BorderSize = 0
        Me.Chk_PDFedit.ForeColor = System.Drawing.Color.Black
        Me.Chk_PDFedit.Name = "Chk_PDFedit"
        Me.Chk_PDFedit.Tag = "MediaTools"
        Me.Chk_PDFedit.UseVisualStyleBackColor = True
        Me.Chk_DiskCheckup_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_DiskCheckup_ICO.Image = My.Resources.diskcheckup_png_32x32
        resources.ApplyResources(Me.Chk_DiskCheckup_ICO, "Chk_DiskCheckup_ICO")
        Me.Chk_DiskCheckup_ICO.Name = "Chk_DiskCheckup_ICO"
        Me.Chk_DiskCheckup_ICO.TabStop = False
        resources.ApplyResources(Me.Chk_Calibre, "Chk_Calibre")
        Me.Chk_Calibre.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Calibre.FlatAppearance.BorderSize = 0
        Me.Chk_Calibre.ForeColor = System.Drawing.Color.Black
        Me.Chk_Calibre.Name = "Chk_Calibre"
        Me.Chk_Calibre.Tag = "MediaTools"
        Me.Chk_Calibre.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Chk_Winrar, "Chk_Winrar")
        Me.Chk_Winrar.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Winrar.FlatAppearance.BorderSize = 0
        Me.Chk_Winrar.ForeColor = System.Drawing.Color.Black
        Me.Chk_Winrar.Name = "Chk_Winrar"
        Me.Chk_Winrar.Tag = "Utilities"
        Me.Chk_Winrar.UseVisualStyleBackColor = True
        Me.Chk_PDFedit_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PDFedit_ICO.Image = My.Resources.Language
        resources.ApplyResources(Me.Chk_PDFedit_ICO, "Chk_PDFedit_ICO")
        Me.Chk_PDFedit_ICO.Name = "Chk_PDFedit_ICO"
        Me.Chk_PDFedit_ICO.TabStop = False
        Me.Chk_HWiNFO32_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_HWiNFO32_ICO.Image = My.Resources.hwinfo_png_32x32
        resources.ApplyResources(Me.Chk_HWiNFO32_ICO, "Chk_HWiNFO32_ICO")
        Me.Chk_HWiNFO32_ICO.Name = "Chk_HWiNFO32_ICO"
        Me.Chk_HWiNFO32_ICO.TabStop = False
        resources.ApplyResources(Me.Chk_OpenOffice, "Chk_OpenOffice")
        Me.Chk_OpenOffice.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_OpenOffice.FlatAppearance.BorderSize = 0
        Me.Chk_OpenOffice.ForeColor = System.Drawing.Color.Black
        Me.Chk_OpenOffice.Name = "Chk_OpenOffice"
        Me.Chk_OpenOffice.Tag = "MediaTools"
        Me.Chk_OpenOffice.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Chk_Zotero, "Chk_Zotero")
        Me.Chk_Zotero.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Zotero.FlatAppearance.BorderSize = 0
        Me.Chk_Zotero.ForeColor = System.Drawing.Color.Black
        Me.Chk_Zotero.Name = "Chk_Zotero"
        Me.Chk_Zotero.Tag = "Utilities"
        Me.Chk_Zotero.UseVisualStyleBackColor = True
        Me.Chk_OpenOffice_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_OpenOffice_ICO.Image = My.Resources.openoffice_png_32x32
        resources.ApplyResources(Me.Chk_OpenOffice_ICO, "Chk_OpenOffice_ICO")
        Me.Chk_OpenOffice_ICO.Name = "Chk_OpenOffice_ICO"
        Me.Chk_OpenOffice_ICO.TabStop = False
        resources.ApplyResources(Me.Chk_HWiNFO32, "Chk_HWiNFO32")
        Me.Chk_HWiNFO32.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_HWiNFO32.FlatAppearance.BorderSize = 0
        Me.Chk_HWiNFO32.ForeColor = System.Drawing.Color.Black
        Me.Chk_HWiNFO32.Name = "Chk_HWiNFO32"
        Me.Chk_HWiNFO32.Tag = "Utilities"
        Me.Chk_HWiNFO32.UseVisualStyleBackColor = True
        Me.Chk_Evernote_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Evernote_ICO.Image = My.Resources.evernote_png_32x32
        resources.ApplyResources(Me.Chk_Evernote_ICO, "Chk_Evernote_ICO")
        Me.Chk_Evernote_ICO.Name = "Chk_Evernote_ICO"
        Me.Chk_Evernote_ICO.TabStop = False
        resources.ApplyResources(Me.Chk_Evernote, "Chk_Evernote")
        Me.Chk_Evernote.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Evernote.FlatAppearance.BorderSize = 0
        Me.Chk_Evernote.ForeColor = System.Drawing.Color.Black
        Me.Chk_Evernote.Name = "Chk_Evernote"
        Me.Chk_Evernote.Tag = "MediaTools"
        Me.Chk_Evernote.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Chk_CrystalDiskMark, "Chk_CrystalDiskMark")
        Me.Chk_CrystalDiskMark.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_CrystalDiskMark.FlatAppearance.BorderSize = 0
        Me.Chk_CrystalDiskMark.ForeColor = System.Drawing.Color.Black
        Me.Chk_CrystalDiskMark.Name = "Chk_CrystalDiskMark"
        Me.Chk_CrystalDiskMark.Tag = "Utilities"
        Me.Chk_CrystalDiskMark.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Chk_LibreOffice, "Chk_LibreOffice")
        Me.Chk_LibreOffice.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_LibreOffice.FlatAppearance.BorderSize = 0
        Me.Chk_LibreOffice.ForeColor = System.Drawing.Color.Black
        Me.Chk_LibreOffice.Name = "Chk_LibreOffice"
        Me.Chk_LibreOffice.Tag = "MediaTools"
        Me.Chk_LibreOffice.UseVisualStyleBackColor = True
        Me.Chk_WinaeroTweaker_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_WinaeroTweaker_ICO.Image = My.Resources.WinaeroTweaker
        resources.ApplyResources(Me.Chk_WinaeroTweaker_ICO, "Chk_WinaeroTweaker_ICO")
        Me.Chk_WinaeroTweaker_ICO.Name = "Chk_WinaeroTweaker_ICO"
        Me.Chk_WinaeroTweaker_ICO.TabStop = False
        Me.Chk_LibreOffice_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_LibreOffice_ICO.Image = My.Resources.libreoffice_png_32x32
        resources.ApplyResources(Me.Chk_LibreOffice_ICO, "Chk_LibreOffice_ICO")
        Me.Chk_LibreOffice_ICO.Name = "Chk_LibreOffice_ICO"
        Me.Chk_LibreOffice_ICO.TabStop = False
        Me.Chk_HWiNFO64_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_HWiNFO64_ICO.Image = My.Resources.hwinfo_png_32x32
        resources.ApplyResources(Me.Chk_HWiNFO64_ICO, "Chk_HWiNFO64_ICO")
        Me.Chk_HWiNFO64_ICO.Name = "Chk_HWiNFO64_ICO"
        Me.Chk_HWiNFO64_ICO.TabStop = False
        Me.Chk_FoxitReader_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_FoxitReader_ICO.Image = My.Resources.foxitreader_png_32x32
        resources.ApplyResources(Me.Chk_FoxitReader_ICO, "Chk_FoxitReader_ICO")
        Me.Chk_FoxitReader_ICO.Name = "Chk_FoxitReader_ICO"
        Me.Chk_FoxitReader_ICO.TabStop = False
        Me.Chk_AdvancedUninstallerPRO_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_AdvancedUninstallerPRO_ICO.Image = My.Resources.AdvancedUninstallerPRO
        resources.ApplyResources(Me.Chk_AdvancedUninstallerPRO_ICO, "Chk_AdvancedUninstallerPRO_ICO")
        Me.Chk_AdvancedUninstallerPRO_ICO.Name = "Chk_AdvancedUninstallerPRO_ICO"
        Me.Chk_AdvancedUninstallerPRO_ICO.TabStop = False
        resources.ApplyResources(Me.Chk_FoxitReader, "Chk_FoxitReader")
        Me.Chk_FoxitReader.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_FoxitReader.FlatAppearance.BorderSize = 0
        Me.Chk_FoxitReader.ForeColor = System.Drawing.Color.Black
        Me.Chk_FoxitReader.Name = "Chk_FoxitReader"
        Me.Chk_FoxitReader.Tag = "MediaTools"
        Me.Chk_FoxitReader.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Chk_HWiNFO64, "Chk_HWiNFO64")
        Me.Chk_HWiNFO64.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_HWiNFO64.FlatAppearance.BorderSize = 0
        Me.Chk_HWiNFO64.ForeColor = System.Drawing.Color.Black
        Me.Chk_HWiNFO64.Name = "Chk_HWiNFO64"
        Me.Chk_HWiNFO64.Tag = "Utilities"
        Me.Chk_HWiNFO64.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Chk_WinaeroTweaker, "Chk_WinaeroTweaker")
        Me.Chk_WinaeroTweaker.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_WinaeroTweaker.FlatAppearance.BorderSize = 0
        Me.Chk_WinaeroTweaker.ForeColor = System.Drawing.Color.Black
        Me.Chk_WinaeroTweaker.Name = "Chk_WinaeroTweaker"
        Me.Chk_WinaeroTweaker.Tag = "Utilities"
        Me.Chk_WinaeroTweaker.UseVisualStyleBackColor = True
        Me.Chk_CrystalDiskMark_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_CrystalDiskMark_ICO.Image = My.Resources.crystaldiskmark_png_32x32
        resources.ApplyResources(Me.Chk_CrystalDiskMark_ICO, "Chk_CrystalDiskMark_ICO")
        Me.Chk_CrystalDiskMark_ICO.Name = "Chk_CrystalDiskMark_ICO"
        Me.Chk_CrystalDiskMark_ICO.TabStop = False
        Me.Chk_CPUIDHWMonitor_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_CPUIDHWMonitor_ICO.Image = My.Resources.hwmonitor_png_32x32
        resources.ApplyResources(Me.Chk_CPUIDHWMonitor_ICO, "Chk_CPUIDHWMonitor_ICO")
        Me.Chk_CPUIDHWMonitor_ICO.Name = "Chk_CPUIDHWMonitor_ICO"
        Me.Chk_CPUIDHWMonitor_ICO.TabStop = False
        Me.Chk_Unlocker_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Unlocker_ICO.Image = My.Resources.unlocker_png_32x32
        resources.ApplyResources(Me.Chk_Unlocker_ICO, "Chk_Unlocker_ICO")
        Me.Chk_Unlocker_ICO.Name = "Chk_Unlocker_ICO"
        Me.Chk_Unlocker_ICO.TabStop = False
        resources.ApplyResources(Me.Chk_CPUIDHWMonitor, "Chk_CPUIDHWMonitor")
        Me.Chk_CPUIDHWMonitor.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_CPUIDHWMonitor.FlatAppearance.BorderSize = 0
        Me.Chk_CPUIDHWMonitor.ForeColor = System.Drawing.Color.Black
        Me.Chk_CPUIDHWMonitor.Name = "Chk_CPUIDHWMonitor"
        Me.Chk_CPUIDHWMonitor.Tag = "Utilities"
        Me.Chk_CPUIDHWMonitor.UseVisualStyleBackColor = True
        Me.Chk_PeaZip_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PeaZip_ICO.Image = My.Resources.peazip_png_32x32
        resources.ApplyResources(Me.Chk_PeaZip_ICO, "Chk_PeaZip_ICO")
        Me.Chk_PeaZip_ICO.Name = "Chk_PeaZip_ICO"
        Me.Chk_PeaZip_ICO.TabStop = False
        resources.ApplyResources(Me.Chk_CrystalDiskInfo, "Chk_CrystalDiskInfo")
        Me.Chk_CrystalDiskInfo.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_CrystalDiskInfo.FlatAppearance.BorderSize = 0
        Me.Chk_CrystalDiskInfo.ForeColor = System.Drawing.Color.Black
        Me.Chk_CrystalDiskInfo.Name = "Chk_CrystalDiskInfo"
        Me.Chk_CrystalDiskInfo.Tag = "Utilities"
        Me.Chk_CrystalDiskInfo.UseVisualStyleBackColor = True
        Me.Chk_CrystalDiskInfo_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_CrystalDiskInfo_ICO.Image = My.Resources.crystaldiskinfo_png_32x32
        resources.ApplyResources(Me.Chk_CrystalDiskInfo_ICO, "Chk_CrystalDiskInfo_ICO")
        Me.Chk_CrystalDiskInfo_ICO.Name = "Chk_CrystalDiskInfo_ICO"
        Me.Chk_CrystalDiskInfo_ICO.TabStop = False
        Me.Chk_MSIAfterburner_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_MSIAfterburner_ICO.Image = My.Resources.msiafterburner_png_32x32
        resources.ApplyResources(Me.Chk_MSIAfterburner_ICO, "Chk_MSIAfterburner_ICO")
        Me.Chk_MSIAfterburner_ICO.Name = "Chk_MSIAfterburner_ICO"
        Me.Chk_MSIAfterburner_ICO.TabStop = False
        resources.ApplyResources(Me.Chk_SABnzbd, "Chk_SABnzbd")
        Me.Chk_SABnzbd.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_SABnzbd.FlatAppearance.BorderSize = 0
        Me.Chk_SABnzbd.ForeColor = System.Drawing.Color.Black
        Me.Chk_SABnzbd.Name = "Chk_SABnzbd"
        Me.Chk_SABnzbd.Tag = "Utilities"
        Me.Chk_SABnzbd.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Chk_MSIAfterburner, "Chk_MSIAfterburner")
        Me.Chk_MSIAfterburner.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_MSIAfterburner.FlatAppearance.BorderSize = 0
        Me.Chk_MSIAfterburner.ForeColor = System.Drawing.Color.Black
        Me.Chk_MSIAfterburner.Name = "Chk_MSIAfterburner"
        Me.Chk_MSIAfterburner.Tag = "Utilities"
        Me.Chk_MSIAfterburner.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Chk_CPUZ, "Chk_CPUZ")
        Me.Chk_CPUZ.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_CPUZ.FlatAppearance.BorderSize = 0
        Me.Chk_CPUZ.ForeColor = System.Drawing.Color.Black
        Me.Chk_CPUZ.Name = "Chk_CPUZ"
        Me.Chk_CPUZ.Tag = "Utilities"
        Me.Chk_CPUZ.UseVisualStyleBackColor = True
        Me.Chk_WhoCrashed_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_WhoCrashed_ICO.Image = My.Resources.whocrashed_png_32x32
        resources.ApplyResources(Me.Chk_WhoCrashed_ICO, "Chk_WhoCrashed_ICO")
        Me.Chk_WhoCrashed_ICO.Name = "Chk_WhoCrashed_ICO"
        Me.Chk_WhoCrashed_ICO.TabStop = False
        Me.Chk_CPUZ_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_CPUZ_ICO.Image = My.Resources.cpu_z_png_32x32
        resources.ApplyResources(Me.Chk_CPUZ_ICO, "Chk_CPUZ_ICO")
        Me.Chk_CPUZ_ICO.Name = "Chk_CPUZ_ICO"
        Me.Chk_CPUZ_ICO.TabStop = False
        resources.ApplyResources(Me.Chk_PeaZip, "Chk_PeaZip")
        Me.Chk_PeaZip.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PeaZip.FlatAppearance.BorderSize = 0
        Me.Chk_PeaZip.ForeColor = System.Drawing.Color.Black
        Me.Chk_PeaZip.Name = "Chk_PeaZip"
        Me.Chk_PeaZip.Tag = "Utilities"
        Me.Chk_PeaZip.UseVisualStyleBackColor = True
        Me.Chk_WindowsRepair_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_WindowsRepair_ICO.Image = My.Resources.windowsrepair_png_32x32
        resources.ApplyResources(Me.Chk_WindowsRepair_ICO, "Chk_WindowsRepair_ICO")
        Me.Chk_WindowsRepair_ICO.Name = "Chk_WindowsRepair_ICO"
        Me.Chk_WindowsRepair_ICO.TabStop = False
        resources.ApplyResources(Me.Chk_AdvancedUninstallerPRO, "Chk_AdvancedUninstallerPRO")
        Me.Chk_AdvancedUninstallerPRO.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_AdvancedUninstallerPRO.FlatAppearance.BorderSize = 0
        Me.Chk_AdvancedUninstallerPRO.ForeColor = System.Drawing.Color.Black
        Me.Chk_AdvancedUninstallerPRO.Name = "Chk_AdvancedUninstallerPRO"
        Me.Chk_AdvancedUninstallerPRO.Tag = "Utilities"
        Me.Chk_AdvancedUninstallerPRO.UseVisualStyleBackColor = True
        Me.Chk_Brave_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Brave_ICO.Image = My.Resources.brave_png_32x32
        resources.ApplyResources(Me.Chk_Brave_ICO, "Chk_Brave_ICO")
        Me.Chk_Brave_ICO.Name = "Chk_Brave_ICO"
        Me.Chk_Brave_ICO.TabStop = False
        Me.Chk_WinMerge_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_WinMerge_ICO.Image = My.Resources.winmerge_png_32x32
        resources.ApplyResources(Me.Chk_WinMerge_ICO, "Chk_WinMerge_ICO")
        Me.Chk_WinMerge_ICO.Name = "Chk_WinMerge_ICO"
        Me.Chk_WinMerge_ICO.TabStop = False
        Me.Chk_PicPick_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PicPick_ICO.Image = My.Resources.PicPick2020
        resources.ApplyResources(Me.Chk_PicPick_ICO, "Chk_PicPick_ICO")
        Me.Chk_PicPick_ICO.Name = "Chk_PicPick_ICO"
        Me.Chk_PicPick_ICO.TabStop = False
        Me.Chk_Bandizip_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Bandizip_ICO.Image = My.Resources.bandzip_png_32x32
        resources.ApplyResources(Me.Chk_Bandizip_ICO, "Chk_Bandizip_ICO")
        Me.Chk_Bandizip_ICO.Name = "Chk_Bandizip_ICO"
        Me.Chk_Bandizip_ICO.TabStop = False
        Me.Chk_WinUAE_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_WinUAE_ICO.Image = My.Resources.winuae_png_32x32
        resources.ApplyResources(Me.Chk_WinUAE_ICO, "Chk_WinUAE_ICO")
        Me.Chk_WinUAE_ICO.Name = "Chk_WinUAE_ICO"
        Me.Chk_WinUAE_ICO.TabStop = False
        Me.Chk_WiseCare365_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_WiseCare365_ICO.Image = My.Resources.wisecare_png_32x32
        resources.ApplyResources(Me.Chk_WiseCare365_ICO, "Chk_WiseCare365_ICO")
        Me.Chk_WiseCare365_ICO.Name = "Chk_WiseCare365_ICO"
        Me.Chk_WiseCare365_ICO.TabStop = False
        Me.Chk_Everything_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Everything_ICO.Image = My.Resources.Everything
        resources.ApplyResources(Me.Chk_Everything_ICO, "Chk_Everything_ICO")
        Me.Chk_Everything_ICO.Name = "Chk_Everything_ICO"
        Me.Chk_Everything_ICO.TabStop = False
        Me.Chk_BleachBit_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_BleachBit_ICO.Image = My.Resources.BleachBit
        resources.ApplyResources(Me.Chk_BleachBit_ICO, "Chk_BleachBit_ICO")
        Me.Chk_BleachBit_ICO.Name = "Chk_BleachBit_ICO"
        Me.Chk_BleachBit_ICO.TabStop = False
        Me.Chk_WiseRegistryCleaner_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_WiseRegistryCleaner_ICO.Image = My.Resources.wiseregistry_png_32x32
        resources.ApplyResources(Me.Chk_WiseRegistryCleaner_ICO, "Chk_WiseRegistryCleaner_ICO")
        Me.Chk_WiseRegistryCleaner_ICO.Name = "Chk_WiseRegistryCleaner_ICO"
        Me.Chk_WiseRegistryCleaner_ICO.TabStop = False
        Me.Chk_PrivacyEraser_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PrivacyEraser_ICO.Image = My.Resources.privacyeraser_png_32x32
        resources.ApplyResources(Me.Chk_PrivacyEraser_ICO, "Chk_PrivacyEraser_ICO")
        Me.Chk_PrivacyEraser_ICO.Name = "Chk_PrivacyEraser_ICO"
        Me.Chk_PrivacyEraser_ICO.TabStop = False
        Me.Chk_StereoscopicPlayer_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_StereoscopicPlayer_ICO.Image = My.Resources.stereoscopicplayer_png_32x32
        resources.ApplyResources(Me.Chk_StereoscopicPlayer_ICO, "Chk_StereoscopicPlayer_ICO")
        Me.Chk_StereoscopicPlayer_ICO.Name = "Chk_StereoscopicPlayer_ICO"
        Me.Chk_StereoscopicPlayer_ICO.TabStop = False
        Me.Chk_WiseFolderHider_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_WiseFolderHider_ICO.Image = My.Resources.wisefolder_png_32x32
        resources.ApplyResources(Me.Chk_WiseFolderHider_ICO, "Chk_WiseFolderHider_ICO")
        Me.Chk_WiseFolderHider_ICO.Name = "Chk_WiseFolderHider_ICO"
        Me.Chk_WiseFolderHider_ICO.TabStop = False
        Me.Chk_AuslogicsDiskDefrag_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_AuslogicsDiskDefrag_ICO.Image = My.Resources.Aus2020
        resources.ApplyResources(Me.Chk_AuslogicsDiskDefrag_ICO, "Chk_AuslogicsDiskDefrag_ICO")
        Me.Chk_AuslogicsDiskDefrag_ICO.Name = "Chk_AuslogicsDiskDefrag_ICO"
        Me.Chk_AuslogicsDiskDefrag_ICO.TabStop = False
        Me.Chk_7Zip_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_7Zip_ICO.Image = My.Resources.SevenZip
        resources.ApplyResources(Me.Chk_7Zip_ICO, "Chk_7Zip_ICO")
        Me.Chk_7Zip_ICO.Name = "Chk_7Zip_ICO"
        Me.Chk_7Zip_ICO.TabStop = False
        Me.Chk_WiseProgramUninstall_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_WiseProgramUninstall_ICO.Image = My.Resources.wiseuninstall_png_32x32
        resources.ApplyResources(Me.Chk_WiseProgramUninstall_ICO, "Chk_WiseProgramUninstall_ICO")
        Me.Chk_WiseProgramUninstall_ICO.Name = "Chk_WiseProgramUninstall_ICO"
        Me.Chk_WiseProgramUninstall_ICO.TabStop = False
        resources.ApplyResources(Me.Chk_Everything, "Chk_Everything")
        Me.Chk_Everything.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Everything.FlatAppearance.BorderSize = 0
        Me.Chk_Everything.ForeColor = System.Drawing.Color.Black
        Me.Chk_Everything.Name = "Chk_Everything"
        Me.Chk_Everything.Tag = "Utilities"
        Me.Chk_Everything.UseVisualStyleBackColor = True
        Me.Chk_WiseDiskCleaner_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_WiseDiskCleaner_ICO.Image = My.Resources.wisedisk_png_32x32
        resources.ApplyResources(Me.Chk_WiseDiskCleaner_ICO, "Chk_WiseDiskCleaner_ICO")
        Me.Chk_WiseDiskCleaner_ICO.Name = "Chk_WiseDiskCleaner_ICO"
        Me.Chk_WiseDiskCleaner_ICO.TabStop = False
        Me.Chk_AIMP_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_AIMP_ICO.Image = My.Resources.aimp_png_32x32
        resources.ApplyResources(Me.Chk_AIMP_ICO, "Chk_AIMP_ICO")
        Me.Chk_AIMP_ICO.Name = "Chk_AIMP_ICO"
        Me.Chk_AIMP_ICO.TabStop = False
        Me.Chk_PrivaZer_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PrivaZer_ICO.Image = My.Resources.privaver_png_32x32
        resources.ApplyResources(Me.Chk_PrivaZer_ICO, "Chk_PrivaZer_ICO")
        Me.Chk_PrivaZer_ICO.Name = "Chk_PrivaZer_ICO"
        Me.Chk_PrivaZer_ICO.TabStop = False
        Me.Chk_SFXMaker_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_SFXMaker_ICO.Image = My.Resources.Language
        resources.ApplyResources(Me.Chk_SFXMaker_ICO, "Chk_SFXMaker_ICO")
        Me.Chk_SFXMaker_ICO.Name = "Chk_SFXMaker_ICO"
        Me.Chk_SFXMaker_ICO.TabStop = False
        Me.Chk_SimpleSystemTweaker_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_SimpleSystemTweaker_ICO.Image = My.Resources.simplesystemtweaker_png_32x32
        resources.ApplyResources(Me.Chk_SimpleSystemTweaker_ICO, "Chk_SimpleSystemTweaker_ICO")
        Me.Chk_SimpleSystemTweaker_ICO.Name = "Chk_SimpleSystemTweaker_ICO"
        Me.Chk_SimpleSystemTweaker_ICO.TabStop = False
        resources.ApplyResources(Me.Chk_BleachBit, "Chk_BleachBit")
        Me.Chk_BleachBit.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_BleachBit.FlatAppearance.BorderSize = 0
        Me.Chk_BleachBit.ForeColor = System.Drawing.Color.Black
        Me.Chk_BleachBit.Name = "Chk_BleachBit"
        Me.Chk_BleachBit.Tag = "Utilities"
        Me.Chk_BleachBit.UseVisualStyleBackColor = True
        Me.Chk_SoftOrganizer_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_SoftOrganizer_ICO.Image = My.Resources.softorganizer_png_32x32
        resources.ApplyResources(Me.Chk_SoftOrganizer_ICO, "Chk_SoftOrganizer_ICO")
        Me.Chk_SoftOrganizer_ICO.Name = "Chk_SoftOrganizer_ICO"
        Me.Chk_SoftOrganizer_ICO.TabStop = False
        Me.Chk_Waterfox_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Waterfox_ICO.Image = My.Resources.WaterFox2020
        resources.ApplyResources(Me.Chk_Waterfox_ICO, "Chk_Waterfox_ICO")
        Me.Chk_Waterfox_ICO.Name = "Chk_Waterfox_ICO"
        Me.Chk_Waterfox_ICO.TabStop = False
        Me.Chk_VLCPlayer_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_VLCPlayer_ICO.Image = My.Resources.vlcplayer_png_32x32
        resources.ApplyResources(Me.Chk_VLCPlayer_ICO, "Chk_VLCPlayer_ICO")
        Me.Chk_VLCPlayer_ICO.Name = "Chk_VLCPlayer_ICO"
        Me.Chk_VLCPlayer_ICO.TabStop = False
        Me.Chk_SubtitleEdit_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_SubtitleEdit_ICO.Image = My.Resources.Subtitle_Edit_2022
        resources.ApplyResources(Me.Chk_SubtitleEdit_ICO, "Chk_SubtitleEdit_ICO")
        Me.Chk_SubtitleEdit_ICO.Name = "Chk_SubtitleEdit_ICO"
        Me.Chk_SubtitleEdit_ICO.TabStop = False
        Me.Chk_ProcessHacker_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_ProcessHacker_ICO.Image = My.Resources.prcoesshacker_png_32x32
        resources.ApplyResources(Me.Chk_ProcessHacker_ICO, "Chk_ProcessHacker_ICO")
        Me.Chk_ProcessHacker_ICO.Name = "Chk_ProcessHacker_ICO"
        Me.Chk_ProcessHacker_ICO.TabStop = False
        resources.ApplyResources(Me.Chk_AuslogicsDiskDefrag, "Chk_AuslogicsDiskDefrag")
        Me.Chk_AuslogicsDiskDefrag.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_AuslogicsDiskDefrag.FlatAppearance.BorderSize = 0
        Me.Chk_AuslogicsDiskDefrag.ForeColor = System.Drawing.Color.Black
        Me.Chk_AuslogicsDiskDefrag.Name = "Chk_AuslogicsDiskDefrag"
        Me.Chk_AuslogicsDiskDefrag.Tag = "Utilities"
        Me.Chk_AuslogicsDiskDefrag.UseVisualStyleBackColor = True
        Me.Chk_SyncBackFree_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_SyncBackFree_ICO.Image = My.Resources.syncbackfree_png_32x32
        resources.ApplyResources(Me.Chk_SyncBackFree_ICO, "Chk_SyncBackFree_ICO")
        Me.Chk_SyncBackFree_ICO.Name = "Chk_SyncBackFree_ICO"
        Me.Chk_SyncBackFree_ICO.TabStop = False
        Me.Chk_TeraCopy_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_TeraCopy_ICO.Image = My.Resources.teracopy_png_32x32
        resources.ApplyResources(Me.Chk_TeraCopy_ICO, "Chk_TeraCopy_ICO")
        Me.Chk_TeraCopy_ICO.Name = "Chk_TeraCopy_ICO"
        Me.Chk_TeraCopy_ICO.TabStop = False
        Me.Chk_AmazonMusic_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_AmazonMusic_ICO.Image = My.Resources.amazonmusic_png_32x32
        resources.ApplyResources(Me.Chk_AmazonMusic_ICO, "Chk_AmazonMusic_ICO")
        Me.Chk_AmazonMusic_ICO.Name = "Chk_AmazonMusic_ICO"
        Me.Chk_AmazonMusic_ICO.TabStop = False
        Me.Chk_TreeSizeFree_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_TreeSizeFree_ICO.Image = My.Resources.tree_png_32x32
        resources.ApplyResources(Me.Chk_TreeSizeFree_ICO, "Chk_TreeSizeFree_ICO")
        Me.Chk_TreeSizeFree_ICO.Name = "Chk_TreeSizeFree_ICO"
        Me.Chk_TreeSizeFree_ICO.TabStop = False
        Me.Chk_GoogleChrome_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_GoogleChrome_ICO.Image = My.Resources.Chrome2022
        resources.ApplyResources(Me.Chk_GoogleChrome_ICO, "Chk_GoogleChrome_ICO")
        Me.Chk_GoogleChrome_ICO.Name = "Chk_GoogleChrome_ICO"
        Me.Chk_GoogleChrome_ICO.TabStop = False
        Me.Chk_WinAMP_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_WinAMP_ICO.Image = My.Resources.winamp_png_32x32
        resources.ApplyResources(Me.Chk_WinAMP_ICO, "Chk_WinAMP_ICO")
        Me.Chk_WinAMP_ICO.Name = "Chk_WinAMP_ICO"
        Me.Chk_WinAMP_ICO.TabStop = False
        Me.Chk_UltraDefrag_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_UltraDefrag_ICO.Image = My.Resources.ultradefrag_png_32x32
        resources.ApplyResources(Me.Chk_UltraDefrag_ICO, "Chk_UltraDefrag_ICO")
        Me.Chk_UltraDefrag_ICO.Name = "Chk_UltraDefrag_ICO"
        Me.Chk_UltraDefrag_ICO.TabStop = False
        Me.Chk_ProcessLasso_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_ProcessLasso_ICO.Image = My.Resources.processlasso_png_32x32
        resources.ApplyResources(Me.Chk_ProcessLasso_ICO, "Chk_ProcessLasso_ICO")
        Me.Chk_ProcessLasso_ICO.Name = "Chk_ProcessLasso_ICO"
        Me.Chk_ProcessLasso_ICO.TabStop = False
        Me.Chk_UltraSearch_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_UltraSearch_ICO.Image = My.Resources.ultrasearch_png_32x32
        resources.ApplyResources(Me.Chk_UltraSearch_ICO, "Chk_UltraSearch_ICO")
        Me.Chk_UltraSearch_ICO.Name = "Chk_UltraSearch_ICO"
        Me.Chk_UltraSearch_ICO.TabStop = False
        Me.Chk_Unchecky_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Unchecky_ICO.Image = My.Resources.unchecky_png_32x32
        resources.ApplyResources(Me.Chk_Unchecky_ICO, "Chk_Unchecky_ICO")
        Me.Chk_Unchecky_ICO.Name = "Chk_Unchecky_ICO"
        Me.Chk_Unchecky_ICO.TabStop = False
        Me.Chk_ProtonVPN_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_ProtonVPN_ICO.Image = My.Resources.protonvpn_png_32x32
        resources.ApplyResources(Me.Chk_ProtonVPN_ICO, "Chk_ProtonVPN_ICO")
        Me.Chk_ProtonVPN_ICO.Name = "Chk_ProtonVPN_ICO"
        Me.Chk_ProtonVPN_ICO.TabStop = False
        Me.Chk_Vivaldi_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Vivaldi_ICO.Image = My.Resources.vavaldi_png_32x32
        resources.ApplyResources(Me.Chk_Vivaldi_ICO, "Chk_Vivaldi_ICO")
        Me.Chk_Vivaldi_ICO.Name = "Chk_Vivaldi_ICO"
        Me.Chk_Vivaldi_ICO.TabStop = False
        Me.Chk_Maxthon_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Maxthon_ICO.Image = My.Resources.maxthon_png_32x32
        resources.ApplyResources(Me.Chk_Maxthon_ICO, "Chk_Maxthon_ICO")
        Me.Chk_Maxthon_ICO.Name = "Chk_Maxthon_ICO"
        Me.Chk_Maxthon_ICO.TabStop = False
        Me.Chk_Eraser_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Eraser_ICO.Image = My.Resources.eraser_png_32x32
        resources.ApplyResources(Me.Chk_Eraser_ICO, "Chk_Eraser_ICO")
        Me.Chk_Eraser_ICO.Name = "Chk_Eraser_ICO"
        Me.Chk_Eraser_ICO.TabStop = False
        Me.Chk_Audacity_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Audacity_ICO.Image = My.Resources.audacity_png_32x32
        resources.ApplyResources(Me.Chk_Audacity_ICO, "Chk_Audacity_ICO")
        Me.Chk_Audacity_ICO.Name = "Chk_Audacity_ICO"
        Me.Chk_Audacity_ICO.TabStop = False
        Me.Chk_PureSync_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PureSync_ICO.Image = My.Resources.puresync_png_32x32
        resources.ApplyResources(Me.Chk_PureSync_ICO, "Chk_PureSync_ICO")
        Me.Chk_PureSync_ICO.Name = "Chk_PureSync_ICO"
        Me.Chk_PureSync_ICO.TabStop = False
        Me.Chk_PotPlayer_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PotPlayer_ICO.Image = My.Resources.potplayer_png_24x24
        resources.ApplyResources(Me.Chk_PotPlayer_ICO, "Chk_PotPlayer_ICO")
        Me.Chk_PotPlayer_ICO.Name = "Chk_PotPlayer_ICO"
        Me.Chk_PotPlayer_ICO.TabStop = False
        Me.Chk_RegOrganizer_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_RegOrganizer_ICO.Image = My.Resources.regorganizer_png_32x32
        resources.ApplyResources(Me.Chk_RegOrganizer_ICO, "Chk_RegOrganizer_ICO")
        Me.Chk_RegOrganizer_ICO.Name = "Chk_RegOrganizer_ICO"
        Me.Chk_RegOrganizer_ICO.TabStop = False
        Me.Chk_MozillaFirefox_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_MozillaFirefox_ICO.Image = My.Resources.Firefox2020
        resources.ApplyResources(Me.Chk_MozillaFirefox_ICO, "Chk_MozillaFirefox_ICO")
        Me.Chk_MozillaFirefox_ICO.Name = "Chk_MozillaFirefox_ICO"
        Me.Chk_MozillaFirefox_ICO.TabStop = False
        Me.Chk_RegistryLife_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_RegistryLife_ICO.Image = My.Resources.registrylife_png_32x32
        resources.ApplyResources(Me.Chk_RegistryLife_ICO, "Chk_RegistryLife_ICO")
        Me.Chk_RegistryLife_ICO.Name = "Chk_RegistryLife_ICO"
        Me.Chk_RegistryLife_ICO.TabStop = False
        Me.Chk_Revo_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Revo_ICO.Image = My.Resources.revouninstaller_png_32x32
        resources.ApplyResources(Me.Chk_Revo_ICO, "Chk_Revo_ICO")
        Me.Chk_Revo_ICO.Name = "Chk_Revo_ICO"
        Me.Chk_Revo_ICO.TabStop = False
        Me.Chk_Foobar2000_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Foobar2000_ICO.Image = My.Resources.foobar2000_png_32x32
        resources.ApplyResources(Me.Chk_Foobar2000_ICO, "Chk_Foobar2000_ICO")
        Me.Chk_Foobar2000_ICO.Name = "Chk_Foobar2000_ICO"
        Me.Chk_Foobar2000_ICO.TabStop = False
        Me.Chk_MusicBee_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_MusicBee_ICO.Image = My.Resources.musicbee_png_32x32
        resources.ApplyResources(Me.Chk_MusicBee_ICO, "Chk_MusicBee_ICO")
        Me.Chk_MusicBee_ICO.Name = "Chk_MusicBee_ICO"
        Me.Chk_MusicBee_ICO.TabStop = False
        Me.Chk_Fiddler_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Fiddler_ICO.Image = My.Resources.fiddler_png_32x32
        resources.ApplyResources(Me.Chk_Fiddler_ICO, "Chk_Fiddler_ICO")
        Me.Chk_Fiddler_ICO.Name = "Chk_Fiddler_ICO"
        Me.Chk_Fiddler_ICO.TabStop = False
        Me.Chk_8GadgetPack_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_8GadgetPack_ICO.Image = My.Resources.EightGadgetPack
        resources.ApplyResources(Me.Chk_8GadgetPack_ICO, "Chk_8GadgetPack_ICO")
        Me.Chk_8GadgetPack_ICO.Name = "Chk_8GadgetPack_ICO"
        Me.Chk_8GadgetPack_ICO.TabStop = False
        Me.Chk_GOMPlayer_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_GOMPlayer_ICO.Image = My.Resources.gom_png_32x32
        resources.ApplyResources(Me.Chk_GOMPlayer_ICO, "Chk_GOMPlayer_ICO")
        Me.Chk_GOMPlayer_ICO.Name = "Chk_GOMPlayer_ICO"
        Me.Chk_GOMPlayer_ICO.TabStop = False
        Me.Chk_AdobeAir_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_AdobeAir_ICO.Image = My.Resources.air_png_32x32
        resources.ApplyResources(Me.Chk_AdobeAir_ICO, "Chk_AdobeAir_ICO")
        Me.Chk_AdobeAir_ICO.Name = "Chk_AdobeAir_ICO"
        Me.Chk_AdobeAir_ICO.TabStop = False
        Me.Chk_MP3Tag_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_MP3Tag_ICO.Image = My.Resources.mp3tag_png_32x32
        resources.ApplyResources(Me.Chk_MP3Tag_ICO, "Chk_MP3Tag_ICO")
        Me.Chk_MP3Tag_ICO.Name = "Chk_MP3Tag_ICO"
        Me.Chk_MP3Tag_ICO.TabStop = False
        Me.Chk_Opera_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Opera_ICO.Image = My.Resources.opera_png_32x32
        resources.ApplyResources(Me.Chk_Opera_ICO, "Chk_Opera_ICO")
        Me.Chk_Opera_ICO.Name = "Chk_Opera_ICO"
        Me.Chk_Opera_ICO.TabStop = False
        Me.Chk_Java8x64_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Java8x64_ICO.Image = My.Resources.java_png_32x32
        resources.ApplyResources(Me.Chk_Java8x64_ICO, "Chk_Java8x64_ICO")
        Me.Chk_Java8x64_ICO.Name = "Chk_Java8x64_ICO"
        Me.Chk_Java8x64_ICO.TabStop = False
        Me.Chk_MozillaFirefoxESR_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_MozillaFirefoxESR_ICO.Image = My.Resources.Firefox2020
        resources.ApplyResources(Me.Chk_MozillaFirefoxESR_ICO, "Chk_MozillaFirefoxESR_ICO")
        Me.Chk_MozillaFirefoxESR_ICO.Name = "Chk_MozillaFirefoxESR_ICO"
        Me.Chk_MozillaFirefoxESR_ICO.TabStop = False
        Me.Chk_GlaryUtilities_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_GlaryUtilities_ICO.Image = My.Resources.glaryutilities_png_32x32
        resources.ApplyResources(Me.Chk_GlaryUtilities_ICO, "Chk_GlaryUtilities_ICO")
        Me.Chk_GlaryUtilities_ICO.Name = "Chk_GlaryUtilities_ICO"
        Me.Chk_GlaryUtilities_ICO.TabStop = False
        Me.Chk_iTunes_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_iTunes_ICO.Image = My.Resources.itunes_png_32x32
        resources.ApplyResources(Me.Chk_iTunes_ICO, "Chk_iTunes_ICO")
        Me.Chk_iTunes_ICO.Name = "Chk_iTunes_ICO"
        Me.Chk_iTunes_ICO.TabStop = False
        Me.Chk_SmartDefrag_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_SmartDefrag_ICO.Image = My.Resources.iobitsmartdefrag_png_32x32
        resources.ApplyResources(Me.Chk_SmartDefrag_ICO, "Chk_SmartDefrag_ICO")
        Me.Chk_SmartDefrag_ICO.Name = "Chk_SmartDefrag_ICO"
        Me.Chk_SmartDefrag_ICO.TabStop = False
        Me.Chk_IObitUninstaller_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_IObitUninstaller_ICO.Image = My.Resources.iobituninstaller_png_32x32
        resources.ApplyResources(Me.Chk_IObitUninstaller_ICO, "Chk_IObitUninstaller_ICO")
        Me.Chk_IObitUninstaller_ICO.Name = "Chk_IObitUninstaller_ICO"
        Me.Chk_IObitUninstaller_ICO.TabStop = False
        Me.Chk_MediaInfo_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_MediaInfo_ICO.Image = My.Resources.mediainfo_png_32x32
        resources.ApplyResources(Me.Chk_MediaInfo_ICO, "Chk_MediaInfo_ICO")
        Me.Chk_MediaInfo_ICO.Name = "Chk_MediaInfo_ICO"
        Me.Chk_MediaInfo_ICO.TabStop = False
    End Sub

End Class
