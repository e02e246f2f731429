Partial Class VELVEREN
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'SkipPaintNET_Chk
        '
        Me.SkipPaintNET_Chk.AutoSize = True
        Me.SkipPaintNET_Chk.FlatAppearance.BorderSize = 0
        Me.SkipPaintNET_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipPaintNET_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipPaintNET_Chk.Location = New System.Drawing.Point(8, 1695)
        Me.SkipPaintNET_Chk.Name = "SkipPaintNET_Chk"
        Me.SkipPaintNET_Chk.Size = New System.Drawing.Size(83, 22)
        Me.SkipPaintNET_Chk.TabIndex = 263
        Me.SkipPaintNET_Chk.Text = "Paint.Net"
        Me.SkipPaintNET_Chk.UseVisualStyleBackColor = True
        '
        'SkipOrgin_Chk
        '
        Me.SkipOrgin_Chk.AutoSize = True
        Me.SkipOrgin_Chk.FlatAppearance.BorderSize = 0
        Me.SkipOrgin_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipOrgin_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipOrgin_Chk.Location = New System.Drawing.Point(8, 1642)
        Me.SkipOrgin_Chk.Name = "SkipOrgin_Chk"
        Me.SkipOrgin_Chk.Size = New System.Drawing.Size(62, 22)
        Me.SkipOrgin_Chk.TabIndex = 308
        Me.SkipOrgin_Chk.Text = "Origin"
        Me.SkipOrgin_Chk.UseVisualStyleBackColor = True
        '
        'SkipAdobeFlashActiveX_CHK
        '
        Me.SkipAdobeFlashActiveX_CHK.AutoSize = True
        Me.SkipAdobeFlashActiveX_CHK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipAdobeFlashActiveX_CHK.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipAdobeFlashActiveX_CHK.Location = New System.Drawing.Point(8, 54)
        Me.SkipAdobeFlashActiveX_CHK.Name = "SkipAdobeFlashActiveX_CHK"
        Me.SkipAdobeFlashActiveX_CHK.Size = New System.Drawing.Size(142, 22)
        Me.SkipAdobeFlashActiveX_CHK.TabIndex = 320
        Me.SkipAdobeFlashActiveX_CHK.Text = "Adobe Flash Player"
        Me.SkipAdobeFlashActiveX_CHK.UseVisualStyleBackColor = True
        '
        'SkipPnotes_chk
        '
        Me.SkipPnotes_chk.AutoSize = True
        Me.SkipPnotes_chk.FlatAppearance.BorderSize = 0
        Me.SkipPnotes_chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipPnotes_chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipPnotes_chk.Location = New System.Drawing.Point(8, 1827)
        Me.SkipPnotes_chk.Name = "SkipPnotes_chk"
        Me.SkipPnotes_chk.Size = New System.Drawing.Size(69, 22)
        Me.SkipPnotes_chk.TabIndex = 282
        Me.SkipPnotes_chk.Text = "PNotes"
        Me.SkipPnotes_chk.UseVisualStyleBackColor = True
        '
        'SkipOpenOffice_Chk
        '
        Me.SkipOpenOffice_Chk.AutoSize = True
        Me.SkipOpenOffice_Chk.FlatAppearance.BorderSize = 0
        Me.SkipOpenOffice_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipOpenOffice_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipOpenOffice_Chk.Location = New System.Drawing.Point(8, 1590)
        Me.SkipOpenOffice_Chk.Name = "SkipOpenOffice_Chk"
        Me.SkipOpenOffice_Chk.Size = New System.Drawing.Size(118, 22)
        Me.SkipOpenOffice_Chk.TabIndex = 275
        Me.SkipOpenOffice_Chk.Text = "OpenOffice.org"
        Me.SkipOpenOffice_Chk.UseVisualStyleBackColor = True
        '
        'SkipOpera_Chk
        '
        Me.SkipOpera_Chk.AutoSize = True
        Me.SkipOpera_Chk.FlatAppearance.BorderSize = 0
        Me.SkipOpera_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipOpera_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipOpera_Chk.Location = New System.Drawing.Point(8, 1616)
        Me.SkipOpera_Chk.Name = "SkipOpera_Chk"
        Me.SkipOpera_Chk.Size = New System.Drawing.Size(62, 22)
        Me.SkipOpera_Chk.TabIndex = 254
        Me.SkipOpera_Chk.Text = "Opera"
        Me.SkipOpera_Chk.UseVisualStyleBackColor = True
        '
        'SkipNoteTab_Chk
        '
        Me.SkipNoteTab_Chk.AutoSize = True
        Me.SkipNoteTab_Chk.FlatAppearance.BorderSize = 0
        Me.SkipNoteTab_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipNoteTab_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipNoteTab_Chk.Location = New System.Drawing.Point(8, 1564)
        Me.SkipNoteTab_Chk.Name = "SkipNoteTab_Chk"
        Me.SkipNoteTab_Chk.Size = New System.Drawing.Size(109, 22)
        Me.SkipNoteTab_Chk.TabIndex = 298
        Me.SkipNoteTab_Chk.Text = "NoteTab Light"
        Me.SkipNoteTab_Chk.UseVisualStyleBackColor = True
        '
        'SkipPDFEdit_Chk
        '
        Me.SkipPDFEdit_Chk.AutoSize = True
        Me.SkipPDFEdit_Chk.FlatAppearance.BorderSize = 0
        Me.SkipPDFEdit_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipPDFEdit_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipPDFEdit_Chk.Location = New System.Drawing.Point(8, 1723)
        Me.SkipPDFEdit_Chk.Name = "SkipPDFEdit_Chk"
        Me.SkipPDFEdit_Chk.Size = New System.Drawing.Size(73, 22)
        Me.SkipPDFEdit_Chk.TabIndex = 281
        Me.SkipPDFEdit_Chk.Text = "PDFedit"
        Me.SkipPDFEdit_Chk.UseVisualStyleBackColor = True
        '
        'SkipNokiaOVI_CHk
        '
        Me.SkipNokiaOVI_CHk.AutoSize = True
        Me.SkipNokiaOVI_CHk.FlatAppearance.BorderSize = 0
        Me.SkipNokiaOVI_CHk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipNokiaOVI_CHk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipNokiaOVI_CHk.Location = New System.Drawing.Point(8, 1512)
        Me.SkipNokiaOVI_CHk.Name = "SkipNokiaOVI_CHk"
        Me.SkipNokiaOVI_CHk.Size = New System.Drawing.Size(95, 22)
        Me.SkipNokiaOVI_CHk.TabIndex = 306
        Me.SkipNokiaOVI_CHk.Text = "Nokia Suite"
        Me.SkipNokiaOVI_CHk.UseVisualStyleBackColor = True
        '
        'SkipPidgin_Chk
        '
        Me.SkipPidgin_Chk.AutoSize = True
        Me.SkipPidgin_Chk.FlatAppearance.BorderSize = 0
        Me.SkipPidgin_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipPidgin_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipPidgin_Chk.Location = New System.Drawing.Point(8, 1801)
        Me.SkipPidgin_Chk.Name = "SkipPidgin_Chk"
        Me.SkipPidgin_Chk.Size = New System.Drawing.Size(63, 22)
        Me.SkipPidgin_Chk.TabIndex = 259
        Me.SkipPidgin_Chk.Text = "Pidgin"
        Me.SkipPidgin_Chk.UseVisualStyleBackColor = True
        '
        'SkipNokiaPC_Chk
        '
        Me.SkipNokiaPC_Chk.AutoSize = True
        Me.SkipNokiaPC_Chk.FlatAppearance.BorderSize = 0
        Me.SkipNokiaPC_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipNokiaPC_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipNokiaPC_Chk.Location = New System.Drawing.Point(8, 1486)
        Me.SkipNokiaPC_Chk.Name = "SkipNokiaPC_Chk"
        Me.SkipNokiaPC_Chk.Size = New System.Drawing.Size(114, 22)
        Me.SkipNokiaPC_Chk.TabIndex = 307
        Me.SkipNokiaPC_Chk.Text = "Nokia PC Suite"
        Me.SkipNokiaPC_Chk.UseVisualStyleBackColor = True
        '
        'SkipFirefox_Chk
        '
        Me.SkipFirefox_Chk.AutoSize = True
        Me.SkipFirefox_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipFirefox_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipFirefox_Chk.Location = New System.Drawing.Point(8, 668)
        Me.SkipFirefox_Chk.Name = "SkipFirefox_Chk"
        Me.SkipFirefox_Chk.Size = New System.Drawing.Size(68, 22)
        Me.SkipFirefox_Chk.TabIndex = 318
        Me.SkipFirefox_Chk.Text = "Firefox"
        Me.SkipFirefox_Chk.UseVisualStyleBackColor = True
        '
        'SkipNotepadplus_Chk
        '
        Me.SkipNotepadplus_Chk.AutoSize = True
        Me.SkipNotepadplus_Chk.FlatAppearance.BorderSize = 0
        Me.SkipNotepadplus_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipNotepadplus_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipNotepadplus_Chk.Location = New System.Drawing.Point(8, 1538)
        Me.SkipNotepadplus_Chk.Name = "SkipNotepadplus_Chk"
        Me.SkipNotepadplus_Chk.Size = New System.Drawing.Size(92, 22)
        Me.SkipNotepadplus_Chk.TabIndex = 261
        Me.SkipNotepadplus_Chk.Text = "NotePad++"
        Me.SkipNotepadplus_Chk.UseVisualStyleBackColor = True
        '
        'SkipPicasa_Chk
        '
        Me.SkipPicasa_Chk.AutoSize = True
        Me.SkipPicasa_Chk.FlatAppearance.BorderSize = 0
        Me.SkipPicasa_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipPicasa_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipPicasa_Chk.Location = New System.Drawing.Point(8, 1775)
        Me.SkipPicasa_Chk.Name = "SkipPicasa_Chk"
        Me.SkipPicasa_Chk.Size = New System.Drawing.Size(62, 22)
        Me.SkipPicasa_Chk.TabIndex = 253
        Me.SkipPicasa_Chk.Text = "Picasa"
        Me.SkipPicasa_Chk.UseVisualStyleBackColor = True
        '
        'SkipWireShark_Chk
        '
        Me.SkipWireShark_Chk.AutoSize = True
        Me.SkipWireShark_Chk.FlatAppearance.BorderSize = 0
        Me.SkipWireShark_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipWireShark_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipWireShark_Chk.Location = New System.Drawing.Point(8, 2844)
        Me.SkipWireShark_Chk.Name = "SkipWireShark_Chk"
        Me.SkipWireShark_Chk.Size = New System.Drawing.Size(87, 22)
        Me.SkipWireShark_Chk.TabIndex = 248
        Me.SkipWireShark_Chk.Text = "Wireshark"
        Me.SkipWireShark_Chk.UseVisualStyleBackColor = True
        '
        'SkipKlite_Chk
        '
        Me.SkipKlite_Chk.AutoSize = True
        Me.SkipKlite_Chk.FlatAppearance.BorderSize = 0
        Me.SkipKlite_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipKlite_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipKlite_Chk.Location = New System.Drawing.Point(8, 1221)
        Me.SkipKlite_Chk.Name = "SkipKlite_Chk"
        Me.SkipKlite_Chk.Size = New System.Drawing.Size(138, 22)
        Me.SkipKlite_Chk.TabIndex = 305
        Me.SkipKlite_Chk.Text = "K-Lite Mega Codec"
        Me.SkipKlite_Chk.UseVisualStyleBackColor = True
        '
        'SkipMagicISO_Chk
        '
        Me.SkipMagicISO_Chk.AutoSize = True
        Me.SkipMagicISO_Chk.FlatAppearance.BorderSize = 0
        Me.SkipMagicISO_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipMagicISO_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipMagicISO_Chk.Location = New System.Drawing.Point(8, 1299)
        Me.SkipMagicISO_Chk.Name = "SkipMagicISO_Chk"
        Me.SkipMagicISO_Chk.Size = New System.Drawing.Size(84, 22)
        Me.SkipMagicISO_Chk.TabIndex = 293
        Me.SkipMagicISO_Chk.Text = "Magic ISO"
        Me.SkipMagicISO_Chk.UseVisualStyleBackColor = True
        '
        'SkipMediaInfo_Chk
        '
        Me.SkipMediaInfo_Chk.AutoSize = True
        Me.SkipMediaInfo_Chk.FlatAppearance.BorderSize = 0
        Me.SkipMediaInfo_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipMediaInfo_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipMediaInfo_Chk.Location = New System.Drawing.Point(8, 1407)
        Me.SkipMediaInfo_Chk.Name = "SkipMediaInfo_Chk"
        Me.SkipMediaInfo_Chk.Size = New System.Drawing.Size(88, 22)
        Me.SkipMediaInfo_Chk.TabIndex = 270
        Me.SkipMediaInfo_Chk.Text = "MediaInfo"
        Me.SkipMediaInfo_Chk.UseVisualStyleBackColor = True
        '
        'SkipLaunchy_Chk
        '
        Me.SkipLaunchy_Chk.AutoSize = True
        Me.SkipLaunchy_Chk.FlatAppearance.BorderSize = 0
        Me.SkipLaunchy_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipLaunchy_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipLaunchy_Chk.Location = New System.Drawing.Point(8, 1247)
        Me.SkipLaunchy_Chk.Name = "SkipLaunchy_Chk"
        Me.SkipLaunchy_Chk.Size = New System.Drawing.Size(74, 22)
        Me.SkipLaunchy_Chk.TabIndex = 295
        Me.SkipLaunchy_Chk.Text = "Launchy"
        Me.SkipLaunchy_Chk.UseVisualStyleBackColor = True
        '
        'SkipMediaPC_Chk
        '
        Me.SkipMediaPC_Chk.AutoSize = True
        Me.SkipMediaPC_Chk.FlatAppearance.BorderSize = 0
        Me.SkipMediaPC_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipMediaPC_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipMediaPC_Chk.Location = New System.Drawing.Point(8, 1381)
        Me.SkipMediaPC_Chk.Name = "SkipMediaPC_Chk"
        Me.SkipMediaPC_Chk.Size = New System.Drawing.Size(149, 22)
        Me.SkipMediaPC_Chk.TabIndex = 265
        Me.SkipMediaPC_Chk.Text = "Media Player Classic"
        Me.SkipMediaPC_Chk.UseVisualStyleBackColor = True
        '
        'SkipLibreOffice_Chk
        '
        Me.SkipLibreOffice_Chk.AutoSize = True
        Me.SkipLibreOffice_Chk.FlatAppearance.BorderSize = 0
        Me.SkipLibreOffice_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipLibreOffice_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipLibreOffice_Chk.Location = New System.Drawing.Point(8, 1273)
        Me.SkipLibreOffice_Chk.Name = "SkipLibreOffice_Chk"
        Me.SkipLibreOffice_Chk.Size = New System.Drawing.Size(91, 22)
        Me.SkipLibreOffice_Chk.TabIndex = 276
        Me.SkipLibreOffice_Chk.Text = "LibreOffice"
        Me.SkipLibreOffice_Chk.UseVisualStyleBackColor = True
        '
        'SkipMSE_Chk
        '
        Me.SkipMSE_Chk.AutoSize = True
        Me.SkipMSE_Chk.FlatAppearance.BorderSize = 0
        Me.SkipMSE_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipMSE_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipMSE_Chk.Location = New System.Drawing.Point(8, 1460)
        Me.SkipMSE_Chk.Name = "SkipMSE_Chk"
        Me.SkipMSE_Chk.Size = New System.Drawing.Size(108, 22)
        Me.SkipMSE_Chk.TabIndex = 260
        Me.SkipMSE_Chk.Text = "MSE Antivirus"
        Me.SkipMSE_Chk.UseVisualStyleBackColor = True
        '
        'SkipWinRAR_Chk
        '
        Me.SkipWinRAR_Chk.AutoSize = True
        Me.SkipWinRAR_Chk.FlatAppearance.BorderSize = 0
        Me.SkipWinRAR_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipWinRAR_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipWinRAR_Chk.Location = New System.Drawing.Point(8, 2792)
        Me.SkipWinRAR_Chk.Name = "SkipWinRAR_Chk"
        Me.SkipWinRAR_Chk.Size = New System.Drawing.Size(66, 22)
        Me.SkipWinRAR_Chk.TabIndex = 262
        Me.SkipWinRAR_Chk.Text = "Winrar"
        Me.SkipWinRAR_Chk.UseVisualStyleBackColor = True
        '
        'SkipµTorrent_Chk
        '
        Me.SkipµTorrent_Chk.AutoSize = True
        Me.SkipµTorrent_Chk.FlatAppearance.BorderSize = 0
        Me.SkipµTorrent_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipµTorrent_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipµTorrent_Chk.Location = New System.Drawing.Point(8, 2716)
        Me.SkipµTorrent_Chk.Name = "SkipµTorrent_Chk"
        Me.SkipµTorrent_Chk.Size = New System.Drawing.Size(77, 22)
        Me.SkipµTorrent_Chk.TabIndex = 268
        Me.SkipµTorrent_Chk.Text = "µTorrent"
        Me.SkipµTorrent_Chk.UseVisualStyleBackColor = True
        '
        'SkipWindowsRepair_Chk
        '
        Me.SkipWindowsRepair_Chk.AutoSize = True
        Me.SkipWindowsRepair_Chk.FlatAppearance.BorderSize = 0
        Me.SkipWindowsRepair_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipWindowsRepair_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipWindowsRepair_Chk.Location = New System.Drawing.Point(8, 2870)
        Me.SkipWindowsRepair_Chk.Name = "SkipWindowsRepair_Chk"
        Me.SkipWindowsRepair_Chk.Size = New System.Drawing.Size(125, 22)
        Me.SkipWindowsRepair_Chk.TabIndex = 274
        Me.SkipWindowsRepair_Chk.Text = "Windows Repair"
        Me.SkipWindowsRepair_Chk.UseVisualStyleBackColor = True
        '
        'SkipMalwareBytes_Chk
        '
        Me.SkipMalwareBytes_Chk.AutoSize = True
        Me.SkipMalwareBytes_Chk.FlatAppearance.BorderSize = 0
        Me.SkipMalwareBytes_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipMalwareBytes_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipMalwareBytes_Chk.Location = New System.Drawing.Point(8, 1325)
        Me.SkipMalwareBytes_Chk.Name = "SkipMalwareBytes_Chk"
        Me.SkipMalwareBytes_Chk.Size = New System.Drawing.Size(112, 22)
        Me.SkipMalwareBytes_Chk.TabIndex = 256
        Me.SkipMalwareBytes_Chk.Text = "Malwarebytes"
        Me.SkipMalwareBytes_Chk.UseVisualStyleBackColor = True
        '
        'SkipWinSCP_Chk
        '
        Me.SkipWinSCP_Chk.AutoSize = True
        Me.SkipWinSCP_Chk.FlatAppearance.BorderSize = 0
        Me.SkipWinSCP_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipWinSCP_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipWinSCP_Chk.Location = New System.Drawing.Point(8, 2896)
        Me.SkipWinSCP_Chk.Name = "SkipWinSCP_Chk"
        Me.SkipWinSCP_Chk.Size = New System.Drawing.Size(72, 22)
        Me.SkipWinSCP_Chk.TabIndex = 284
        Me.SkipWinSCP_Chk.Text = "WinSCP"
        Me.SkipWinSCP_Chk.UseVisualStyleBackColor = True
        '
        'SkipWorldWideTelescope_CHK
        '
        Me.SkipWorldWideTelescope_CHK.AutoSize = True
        Me.SkipWorldWideTelescope_CHK.FlatAppearance.BorderSize = 0
        Me.SkipWorldWideTelescope_CHK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipWorldWideTelescope_CHK.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipWorldWideTelescope_CHK.Location = New System.Drawing.Point(8, 2952)
        Me.SkipWorldWideTelescope_CHK.Name = "SkipWorldWideTelescope_CHK"
        Me.SkipWorldWideTelescope_CHK.Size = New System.Drawing.Size(159, 22)
        Me.SkipWorldWideTelescope_CHK.TabIndex = 287
        Me.SkipWorldWideTelescope_CHK.Text = "WorldWide Telescope"
        Me.SkipWorldWideTelescope_CHK.UseVisualStyleBackColor = True
        '
        'SkipWiseRegistry_Chk
        '
        Me.SkipWiseRegistry_Chk.AutoSize = True
        Me.SkipWiseRegistry_Chk.FlatAppearance.BorderSize = 0
        Me.SkipWiseRegistry_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipWiseRegistry_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipWiseRegistry_Chk.Location = New System.Drawing.Point(8, 2978)
        Me.SkipWiseRegistry_Chk.Name = "SkipWiseRegistry_Chk"
        Me.SkipWiseRegistry_Chk.Size = New System.Drawing.Size(159, 22)
        Me.SkipWiseRegistry_Chk.TabIndex = 288
        Me.SkipWiseRegistry_Chk.Text = "Wise Registry Cleaner"
        Me.SkipWiseRegistry_Chk.UseVisualStyleBackColor = True
        '
        'SkipWhoCrashed_Chk
        '
        Me.SkipWhoCrashed_Chk.AutoSize = True
        Me.SkipWhoCrashed_Chk.FlatAppearance.BorderSize = 0
        Me.SkipWhoCrashed_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipWhoCrashed_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipWhoCrashed_Chk.Location = New System.Drawing.Point(8, 2740)
        Me.SkipWhoCrashed_Chk.Name = "SkipWhoCrashed_Chk"
        Me.SkipWhoCrashed_Chk.Size = New System.Drawing.Size(103, 22)
        Me.SkipWhoCrashed_Chk.TabIndex = 290
        Me.SkipWhoCrashed_Chk.Text = "WhoCrashed"
        Me.SkipWhoCrashed_Chk.UseVisualStyleBackColor = True
        '
        'SkipiCloud_Chk
        '
        Me.SkipiCloud_Chk.AutoSize = True
        Me.SkipiCloud_Chk.FlatAppearance.BorderSize = 0
        Me.SkipiCloud_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipiCloud_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipiCloud_Chk.Location = New System.Drawing.Point(8, 957)
        Me.SkipiCloud_Chk.Name = "SkipiCloud_Chk"
        Me.SkipiCloud_Chk.Size = New System.Drawing.Size(64, 22)
        Me.SkipiCloud_Chk.TabIndex = 301
        Me.SkipiCloud_Chk.Text = "iCloud"
        Me.SkipiCloud_Chk.UseVisualStyleBackColor = True
        '
        'SkipHWMonitor_Chk
        '
        Me.SkipHWMonitor_Chk.AutoSize = True
        Me.SkipHWMonitor_Chk.FlatAppearance.BorderSize = 0
        Me.SkipHWMonitor_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipHWMonitor_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipHWMonitor_Chk.Location = New System.Drawing.Point(8, 931)
        Me.SkipHWMonitor_Chk.Name = "SkipHWMonitor_Chk"
        Me.SkipHWMonitor_Chk.Size = New System.Drawing.Size(96, 22)
        Me.SkipHWMonitor_Chk.TabIndex = 304
        Me.SkipHWMonitor_Chk.Text = "HWMonitor"
        Me.SkipHWMonitor_Chk.UseVisualStyleBackColor = True
        '
        'SkipWinDirStat_Chk
        '
        Me.SkipWinDirStat_Chk.AutoSize = True
        Me.SkipWinDirStat_Chk.FlatAppearance.BorderSize = 0
        Me.SkipWinDirStat_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipWinDirStat_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipWinDirStat_Chk.Location = New System.Drawing.Point(8, 2818)
        Me.SkipWinDirStat_Chk.Name = "SkipWinDirStat_Chk"
        Me.SkipWinDirStat_Chk.Size = New System.Drawing.Size(91, 22)
        Me.SkipWinDirStat_Chk.TabIndex = 299
        Me.SkipWinDirStat_Chk.Text = "WinDirStat"
        Me.SkipWinDirStat_Chk.UseVisualStyleBackColor = True
        '
        'SkipWinAMP_Chk
        '
        Me.SkipWinAMP_Chk.AutoSize = True
        Me.SkipWinAMP_Chk.FlatAppearance.BorderSize = 0
        Me.SkipWinAMP_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipWinAMP_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipWinAMP_Chk.Location = New System.Drawing.Point(8, 2766)
        Me.SkipWinAMP_Chk.Name = "SkipWinAMP_Chk"
        Me.SkipWinAMP_Chk.Size = New System.Drawing.Size(78, 22)
        Me.SkipWinAMP_Chk.TabIndex = 315
        Me.SkipWinAMP_Chk.Text = "WinAMP"
        Me.SkipWinAMP_Chk.UseVisualStyleBackColor = True
        '
        'SkipAdobeAIR_CHK
        '
        Me.SkipAdobeAIR_CHK.AutoSize = True
        Me.SkipAdobeAIR_CHK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipAdobeAIR_CHK.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipAdobeAIR_CHK.Location = New System.Drawing.Point(8, 28)
        Me.SkipAdobeAIR_CHK.Name = "SkipAdobeAIR_CHK"
        Me.SkipAdobeAIR_CHK.Size = New System.Drawing.Size(86, 22)
        Me.SkipAdobeAIR_CHK.TabIndex = 235
        Me.SkipAdobeAIR_CHK.Text = "Adobe Air"
        Me.SkipAdobeAIR_CHK.UseVisualStyleBackColor = True
        '
        'Skip7Zip_Chk
        '
        Me.Skip7Zip_Chk.AutoSize = True
        Me.Skip7Zip_Chk.FlatAppearance.BorderSize = 0
        Me.Skip7Zip_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Skip7Zip_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Skip7Zip_Chk.Location = New System.Drawing.Point(8, 2)
        Me.Skip7Zip_Chk.Name = "Skip7Zip_Chk"
        Me.Skip7Zip_Chk.Size = New System.Drawing.Size(55, 22)
        Me.Skip7Zip_Chk.TabIndex = 238
        Me.Skip7Zip_Chk.Text = "7-Zip"
        Me.Skip7Zip_Chk.UseVisualStyleBackColor = True
        '
        'SkipKeePass_Chk
        '
        Me.SkipKeePass_Chk.AutoSize = True
        Me.SkipKeePass_Chk.FlatAppearance.BorderSize = 0
        Me.SkipKeePass_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipKeePass_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipKeePass_Chk.Location = New System.Drawing.Point(8, 1195)
        Me.SkipKeePass_Chk.Name = "SkipKeePass_Chk"
        Me.SkipKeePass_Chk.Size = New System.Drawing.Size(75, 22)
        Me.SkipKeePass_Chk.TabIndex = 244
        Me.SkipKeePass_Chk.Text = "KeePass"
        Me.SkipKeePass_Chk.UseVisualStyleBackColor = True
        '
        'SkipIrFanView_chk
        '
        Me.SkipIrFanView_chk.AutoSize = True
        Me.SkipIrFanView_chk.FlatAppearance.BorderSize = 0
        Me.SkipIrFanView_chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipIrFanView_chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipIrFanView_chk.Location = New System.Drawing.Point(8, 1009)
        Me.SkipIrFanView_chk.Name = "SkipIrFanView_chk"
        Me.SkipIrFanView_chk.Size = New System.Drawing.Size(87, 22)
        Me.SkipIrFanView_chk.TabIndex = 266
        Me.SkipIrFanView_chk.Text = "IrFanView"
        Me.SkipIrFanView_chk.UseVisualStyleBackColor = True
        '
        'SkipAudacity_Chk
        '
        Me.SkipAudacity_Chk.AutoSize = True
        Me.SkipAudacity_Chk.FlatAppearance.BorderSize = 0
        Me.SkipAudacity_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipAudacity_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipAudacity_Chk.Location = New System.Drawing.Point(8, 188)
        Me.SkipAudacity_Chk.Name = "SkipAudacity_Chk"
        Me.SkipAudacity_Chk.Size = New System.Drawing.Size(78, 22)
        Me.SkipAudacity_Chk.TabIndex = 243
        Me.SkipAudacity_Chk.Text = "Audacity"
        Me.SkipAudacity_Chk.UseVisualStyleBackColor = True
        '
        'SkipGlary_Chk
        '
        Me.SkipGlary_Chk.AutoSize = True
        Me.SkipGlary_Chk.FlatAppearance.BorderSize = 0
        Me.SkipGlary_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipGlary_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipGlary_Chk.Location = New System.Drawing.Point(8, 824)
        Me.SkipGlary_Chk.Name = "SkipGlary_Chk"
        Me.SkipGlary_Chk.Size = New System.Drawing.Size(106, 22)
        Me.SkipGlary_Chk.TabIndex = 297
        Me.SkipGlary_Chk.Text = "Glary Utilities"
        Me.SkipGlary_Chk.UseVisualStyleBackColor = True
        '
        'SkipDAEMON_Chk
        '
        Me.SkipDAEMON_Chk.AutoSize = True
        Me.SkipDAEMON_Chk.FlatAppearance.BorderSize = 0
        Me.SkipDAEMON_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipDAEMON_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipDAEMON_Chk.Location = New System.Drawing.Point(8, 455)
        Me.SkipDAEMON_Chk.Name = "SkipDAEMON_Chk"
        Me.SkipDAEMON_Chk.Size = New System.Drawing.Size(139, 22)
        Me.SkipDAEMON_Chk.TabIndex = 303
        Me.SkipDAEMON_Chk.Text = "DAEMONToolsLite "
        Me.SkipDAEMON_Chk.UseVisualStyleBackColor = True
        '
        'SkipGoogleEarth_Chk
        '
        Me.SkipGoogleEarth_Chk.AutoSize = True
        Me.SkipGoogleEarth_Chk.FlatAppearance.BorderSize = 0
        Me.SkipGoogleEarth_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipGoogleEarth_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipGoogleEarth_Chk.Location = New System.Drawing.Point(8, 877)
        Me.SkipGoogleEarth_Chk.Name = "SkipGoogleEarth_Chk"
        Me.SkipGoogleEarth_Chk.Size = New System.Drawing.Size(103, 22)
        Me.SkipGoogleEarth_Chk.TabIndex = 240
        Me.SkipGoogleEarth_Chk.Text = "Google Earth"
        Me.SkipGoogleEarth_Chk.UseVisualStyleBackColor = True
        '
        'SkipFTPRush_Chk
        '
        Me.SkipFTPRush_Chk.AutoSize = True
        Me.SkipFTPRush_Chk.FlatAppearance.BorderSize = 0
        Me.SkipFTPRush_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipFTPRush_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipFTPRush_Chk.Location = New System.Drawing.Point(8, 772)
        Me.SkipFTPRush_Chk.Name = "SkipFTPRush_Chk"
        Me.SkipFTPRush_Chk.Size = New System.Drawing.Size(76, 22)
        Me.SkipFTPRush_Chk.TabIndex = 296
        Me.SkipFTPRush_Chk.Text = "FTPRush"
        Me.SkipFTPRush_Chk.UseVisualStyleBackColor = True
        '
        'SkipCCleaner_CHK
        '
        Me.SkipCCleaner_CHK.AutoSize = True
        Me.SkipCCleaner_CHK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipCCleaner_CHK.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipCCleaner_CHK.Location = New System.Drawing.Point(8, 295)
        Me.SkipCCleaner_CHK.Name = "SkipCCleaner_CHK"
        Me.SkipCCleaner_CHK.Size = New System.Drawing.Size(80, 22)
        Me.SkipCCleaner_CHK.TabIndex = 237
        Me.SkipCCleaner_CHK.Text = "CCleaner"
        Me.SkipCCleaner_CHK.UseVisualStyleBackColor = True
        '
        'SkipCPU_Z_Chk
        '
        Me.SkipCPU_Z_Chk.AutoSize = True
        Me.SkipCPU_Z_Chk.FlatAppearance.BorderSize = 0
        Me.SkipCPU_Z_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipCPU_Z_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipCPU_Z_Chk.Location = New System.Drawing.Point(8, 429)
        Me.SkipCPU_Z_Chk.Name = "SkipCPU_Z_Chk"
        Me.SkipCPU_Z_Chk.Size = New System.Drawing.Size(61, 22)
        Me.SkipCPU_Z_Chk.TabIndex = 302
        Me.SkipCPU_Z_Chk.Text = "CPU-Z"
        Me.SkipCPU_Z_Chk.UseVisualStyleBackColor = True
        '
        'SkipGIMP_Chk
        '
        Me.SkipGIMP_Chk.AutoSize = True
        Me.SkipGIMP_Chk.FlatAppearance.BorderSize = 0
        Me.SkipGIMP_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipGIMP_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipGIMP_Chk.Location = New System.Drawing.Point(8, 798)
        Me.SkipGIMP_Chk.Name = "SkipGIMP_Chk"
        Me.SkipGIMP_Chk.Size = New System.Drawing.Size(57, 22)
        Me.SkipGIMP_Chk.TabIndex = 278
        Me.SkipGIMP_Chk.Text = "GIMP"
        Me.SkipGIMP_Chk.UseVisualStyleBackColor = True
        '
        'SkipIMGBurn_Chk
        '
        Me.SkipIMGBurn_Chk.AutoSize = True
        Me.SkipIMGBurn_Chk.FlatAppearance.BorderSize = 0
        Me.SkipIMGBurn_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipIMGBurn_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipIMGBurn_Chk.Location = New System.Drawing.Point(8, 983)
        Me.SkipIMGBurn_Chk.Name = "SkipIMGBurn_Chk"
        Me.SkipIMGBurn_Chk.Size = New System.Drawing.Size(76, 22)
        Me.SkipIMGBurn_Chk.TabIndex = 239
        Me.SkipIMGBurn_Chk.Text = "Imgburn"
        Me.SkipIMGBurn_Chk.UseVisualStyleBackColor = True
        '
        'SkipFreeDM_Chk
        '
        Me.SkipFreeDM_Chk.AutoSize = True
        Me.SkipFreeDM_Chk.FlatAppearance.BorderSize = 0
        Me.SkipFreeDM_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipFreeDM_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipFreeDM_Chk.Location = New System.Drawing.Point(8, 746)
        Me.SkipFreeDM_Chk.Name = "SkipFreeDM_Chk"
        Me.SkipFreeDM_Chk.Size = New System.Drawing.Size(175, 22)
        Me.SkipFreeDM_Chk.TabIndex = 294
        Me.SkipFreeDM_Chk.Text = "Free Download Manager"
        Me.SkipFreeDM_Chk.UseVisualStyleBackColor = True
        '
        'SkipCDBurnerXP_Chk
        '
        Me.SkipCDBurnerXP_Chk.AutoSize = True
        Me.SkipCDBurnerXP_Chk.FlatAppearance.BorderSize = 0
        Me.SkipCDBurnerXP_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipCDBurnerXP_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipCDBurnerXP_Chk.Location = New System.Drawing.Point(8, 321)
        Me.SkipCDBurnerXP_Chk.Name = "SkipCDBurnerXP_Chk"
        Me.SkipCDBurnerXP_Chk.Size = New System.Drawing.Size(99, 22)
        Me.SkipCDBurnerXP_Chk.TabIndex = 269
        Me.SkipCDBurnerXP_Chk.Text = "CDBurnerXP"
        Me.SkipCDBurnerXP_Chk.UseVisualStyleBackColor = True
        '
        'SkipChrome_Chk
        '
        Me.SkipChrome_Chk.AutoSize = True
        Me.SkipChrome_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipChrome_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipChrome_Chk.Location = New System.Drawing.Point(8, 347)
        Me.SkipChrome_Chk.Name = "SkipChrome_Chk"
        Me.SkipChrome_Chk.Size = New System.Drawing.Size(73, 22)
        Me.SkipChrome_Chk.TabIndex = 236
        Me.SkipChrome_Chk.Text = "Chrome"
        Me.SkipChrome_Chk.UseVisualStyleBackColor = True
        '
        'SkipCoreFTP_Chk
        '
        Me.SkipCoreFTP_Chk.AutoSize = True
        Me.SkipCoreFTP_Chk.FlatAppearance.BorderSize = 0
        Me.SkipCoreFTP_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipCoreFTP_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipCoreFTP_Chk.Location = New System.Drawing.Point(8, 403)
        Me.SkipCoreFTP_Chk.Name = "SkipCoreFTP_Chk"
        Me.SkipCoreFTP_Chk.Size = New System.Drawing.Size(94, 22)
        Me.SkipCoreFTP_Chk.TabIndex = 300
        Me.SkipCoreFTP_Chk.Text = "Core FTP LE"
        Me.SkipCoreFTP_Chk.UseVisualStyleBackColor = True
        '
        'SkipDavMail_Chk
        '
        Me.SkipDavMail_Chk.AutoSize = True
        Me.SkipDavMail_Chk.FlatAppearance.BorderSize = 0
        Me.SkipDavMail_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipDavMail_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipDavMail_Chk.Location = New System.Drawing.Point(8, 481)
        Me.SkipDavMail_Chk.Name = "SkipDavMail_Chk"
        Me.SkipDavMail_Chk.Size = New System.Drawing.Size(74, 22)
        Me.SkipDavMail_Chk.TabIndex = 279
        Me.SkipDavMail_Chk.Text = "DavMail"
        Me.SkipDavMail_Chk.UseVisualStyleBackColor = True
        '
        'SkipEditPad_Chk
        '
        Me.SkipEditPad_Chk.AutoSize = True
        Me.SkipEditPad_Chk.FlatAppearance.BorderSize = 0
        Me.SkipEditPad_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipEditPad_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipEditPad_Chk.Location = New System.Drawing.Point(8, 537)
        Me.SkipEditPad_Chk.Name = "SkipEditPad_Chk"
        Me.SkipEditPad_Chk.Size = New System.Drawing.Size(97, 22)
        Me.SkipEditPad_Chk.TabIndex = 289
        Me.SkipEditPad_Chk.Text = "EditPad Lite"
        Me.SkipEditPad_Chk.UseVisualStyleBackColor = True
        '
        'SkipFeedDemon_Chk
        '
        Me.SkipFeedDemon_Chk.AutoSize = True
        Me.SkipFeedDemon_Chk.FlatAppearance.BorderSize = 0
        Me.SkipFeedDemon_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipFeedDemon_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipFeedDemon_Chk.Location = New System.Drawing.Point(8, 616)
        Me.SkipFeedDemon_Chk.Name = "SkipFeedDemon_Chk"
        Me.SkipFeedDemon_Chk.Size = New System.Drawing.Size(100, 22)
        Me.SkipFeedDemon_Chk.TabIndex = 241
        Me.SkipFeedDemon_Chk.Text = "FeedDemon"
        Me.SkipFeedDemon_Chk.UseVisualStyleBackColor = True
        '
        'SkipFooBar_Chk
        '
        Me.SkipFooBar_Chk.AutoSize = True
        Me.SkipFooBar_Chk.FlatAppearance.BorderSize = 0
        Me.SkipFooBar_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipFooBar_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipFooBar_Chk.Location = New System.Drawing.Point(8, 694)
        Me.SkipFooBar_Chk.Name = "SkipFooBar_Chk"
        Me.SkipFooBar_Chk.Size = New System.Drawing.Size(95, 22)
        Me.SkipFooBar_Chk.TabIndex = 272
        Me.SkipFooBar_Chk.Text = "Foobar2000"
        Me.SkipFooBar_Chk.UseVisualStyleBackColor = True
        '
        'SkipEvernote_Chk
        '
        Me.SkipEvernote_Chk.AutoSize = True
        Me.SkipEvernote_Chk.FlatAppearance.BorderSize = 0
        Me.SkipEvernote_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipEvernote_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipEvernote_Chk.Location = New System.Drawing.Point(8, 590)
        Me.SkipEvernote_Chk.Name = "SkipEvernote_Chk"
        Me.SkipEvernote_Chk.Size = New System.Drawing.Size(80, 22)
        Me.SkipEvernote_Chk.TabIndex = 255
        Me.SkipEvernote_Chk.Text = "Evernote"
        Me.SkipEvernote_Chk.UseVisualStyleBackColor = True
        '
        'SkipFileZilla_Chk
        '
        Me.SkipFileZilla_Chk.AutoSize = True
        Me.SkipFileZilla_Chk.FlatAppearance.BorderSize = 0
        Me.SkipFileZilla_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipFileZilla_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipFileZilla_Chk.Location = New System.Drawing.Point(8, 642)
        Me.SkipFileZilla_Chk.Name = "SkipFileZilla_Chk"
        Me.SkipFileZilla_Chk.Size = New System.Drawing.Size(76, 22)
        Me.SkipFileZilla_Chk.TabIndex = 246
        Me.SkipFileZilla_Chk.Text = "File Zilla"
        Me.SkipFileZilla_Chk.UseVisualStyleBackColor = True
        '
        'SkipFoxit_Chk
        '
        Me.SkipFoxit_Chk.AutoSize = True
        Me.SkipFoxit_Chk.FlatAppearance.BorderSize = 0
        Me.SkipFoxit_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipFoxit_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipFoxit_Chk.Location = New System.Drawing.Point(8, 720)
        Me.SkipFoxit_Chk.Name = "SkipFoxit_Chk"
        Me.SkipFoxit_Chk.Size = New System.Drawing.Size(102, 22)
        Me.SkipFoxit_Chk.TabIndex = 245
        Me.SkipFoxit_Chk.Text = "Foxit Reader"
        Me.SkipFoxit_Chk.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(3, 436)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(205, 40)
        Me.Label9.TabIndex = 47
        Me.Label9.Text = "View a list of applications that support other languages"
        '
        'Chk_KeepContent
        '
        Me.Chk_KeepContent.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_KeepContent.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_KeepContent.Location = New System.Drawing.Point(225, 334)
        Me.Chk_KeepContent.Name = "Chk_KeepContent"
        Me.Chk_KeepContent.Size = New System.Drawing.Size(242, 40)
        Me.Chk_KeepContent.TabIndex = 46
        Me.Chk_KeepContent.Text = "Keep application installers after exiting"
        Me.Chk_KeepContent.UseVisualStyleBackColor = True
        '
        'DisableSilentInstallCheckbox
        '
        Me.DisableSilentInstallCheckbox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DisableSilentInstallCheckbox.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisableSilentInstallCheckbox.Location = New System.Drawing.Point(225, 261)
        Me.DisableSilentInstallCheckbox.Name = "DisableSilentInstallCheckbox"
        Me.DisableSilentInstallCheckbox.Size = New System.Drawing.Size(247, 40)
        Me.DisableSilentInstallCheckbox.TabIndex = 45
        Me.DisableSilentInstallCheckbox.Text = "Disable silent installation of applications (Requires interaction)"
        Me.DisableSilentInstallCheckbox.UseVisualStyleBackColor = True
        '
        'EnableBeta_Chk
        '
        Me.EnableBeta_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EnableBeta_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnableBeta_Chk.Location = New System.Drawing.Point(225, 306)
        Me.EnableBeta_Chk.Name = "EnableBeta_Chk"
        Me.EnableBeta_Chk.Size = New System.Drawing.Size(242, 22)
        Me.EnableBeta_Chk.TabIndex = 44
        Me.EnableBeta_Chk.Text = "Enable beta channel"
        Me.EnableBeta_Chk.UseVisualStyleBackColor = True
        '
        'LanguageLabel
        '
        Me.LanguageLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LanguageLabel.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanguageLabel.Location = New System.Drawing.Point(3, 348)
        Me.LanguageLabel.Name = "LanguageLabel"
        Me.LanguageLabel.Size = New System.Drawing.Size(205, 40)
        Me.LanguageLabel.TabIndex = 43
        Me.LanguageLabel.Text = "Download in the following language when available"
        '
        'LanguageDropDown
        '
        Me.LanguageDropDown.BackColor = System.Drawing.SystemColors.Control
        Me.LanguageDropDown.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LanguageDropDown.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanguageDropDown.ForeColor = System.Drawing.Color.Black
        Me.LanguageDropDown.FormattingEnabled = True
        Me.LanguageDropDown.Items.AddRange(New Object() {"Dutch", "English", "French", "German", "Japanese", "Spanish"})
        Me.LanguageDropDown.Location = New System.Drawing.Point(6, 396)
        Me.LanguageDropDown.Name = "LanguageDropDown"
        Me.LanguageDropDown.Size = New System.Drawing.Size(196, 26)
        Me.LanguageDropDown.TabIndex = 42
        '
        'CHK_KillPrograms
        '
        Me.CHK_KillPrograms.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CHK_KillPrograms.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHK_KillPrograms.Location = New System.Drawing.Point(224, 385)
        Me.CHK_KillPrograms.Name = "CHK_KillPrograms"
        Me.CHK_KillPrograms.Size = New System.Drawing.Size(228, 40)
        Me.CHK_KillPrograms.TabIndex = 38
        Me.CHK_KillPrograms.Text = "Kill applications automatically when updating them"
        Me.CHK_KillPrograms.UseVisualStyleBackColor = True
        '
        'AutoRunWindowsUpdates
        '
        Me.AutoRunWindowsUpdates.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AutoRunWindowsUpdates.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoRunWindowsUpdates.Location = New System.Drawing.Point(225, 550)
        Me.AutoRunWindowsUpdates.Name = "AutoRunWindowsUpdates"
        Me.AutoRunWindowsUpdates.Size = New System.Drawing.Size(244, 40)
        Me.AutoRunWindowsUpdates.TabIndex = 6
        Me.AutoRunWindowsUpdates.Text = "Run windows update check after performing any update operations"
        Me.AutoRunWindowsUpdates.UseVisualStyleBackColor = True
        '
        'CHK_Restart
        '
        Me.CHK_Restart.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CHK_Restart.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHK_Restart.Location = New System.Drawing.Point(225, 522)
        Me.CHK_Restart.Name = "CHK_Restart"
        Me.CHK_Restart.Size = New System.Drawing.Size(247, 22)
        Me.CHK_Restart.TabIndex = 36
        Me.CHK_Restart.Text = "Restart after update operations"
        Me.CHK_Restart.UseVisualStyleBackColor = True
        '
        'CHK_Shutdown
        '
        Me.CHK_Shutdown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CHK_Shutdown.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHK_Shutdown.Location = New System.Drawing.Point(225, 597)
        Me.CHK_Shutdown.Name = "CHK_Shutdown"
        Me.CHK_Shutdown.Size = New System.Drawing.Size(207, 20)
        Me.CHK_Shutdown.TabIndex = 35
        Me.CHK_Shutdown.Text = "Shutdown after update operations"
        Me.CHK_Shutdown.UseVisualStyleBackColor = True
        '
        'DeleteIconsCheckbox
        '
        Me.DeleteIconsCheckbox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeleteIconsCheckbox.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteIconsCheckbox.Location = New System.Drawing.Point(225, 115)
        Me.DeleteIconsCheckbox.Name = "DeleteIconsCheckbox"
        Me.DeleteIconsCheckbox.Size = New System.Drawing.Size(228, 40)
        Me.DeleteIconsCheckbox.TabIndex = 2
        Me.DeleteIconsCheckbox.Text = "Delete desktop shorcuts created by applications"
        Me.DeleteIconsCheckbox.UseVisualStyleBackColor = True
        '
        'DisableLogs_CHK
        '
        Me.DisableLogs_CHK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DisableLogs_CHK.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisableLogs_CHK.Location = New System.Drawing.Point(225, 205)
        Me.DisableLogs_CHK.Name = "DisableLogs_CHK"
        Me.DisableLogs_CHK.Size = New System.Drawing.Size(242, 22)
        Me.DisableLogs_CHK.TabIndex = 34
        Me.DisableLogs_CHK.Text = "Disable RallaTix Log"
        Me.DisableLogs_CHK.UseVisualStyleBackColor = True
        '
        'SkipLabel
        '
        Me.SkipLabel.AutoSize = True
        Me.SkipLabel.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkipLabel.Location = New System.Drawing.Point(5, 10)
        Me.SkipLabel.Name = "SkipLabel"
        Me.SkipLabel.Size = New System.Drawing.Size(167, 18)
        Me.SkipLabel.TabIndex = 1
        Me.SkipLabel.Text = "Don't Update These Apps:"
        '
        'MinimizeToTrayUpdates_CHK
        '
        Me.MinimizeToTrayUpdates_CHK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MinimizeToTrayUpdates_CHK.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimizeToTrayUpdates_CHK.Location = New System.Drawing.Point(224, 430)
        Me.MinimizeToTrayUpdates_CHK.Name = "MinimizeToTrayUpdates_CHK"
        Me.MinimizeToTrayUpdates_CHK.Size = New System.Drawing.Size(244, 40)
        Me.MinimizeToTrayUpdates_CHK.TabIndex = 31
        Me.MinimizeToTrayUpdates_CHK.Text = "Minimize to system tray when an update operation starts"
        Me.MinimizeToTrayUpdates_CHK.UseVisualStyleBackColor = True
        '
        'MinimizeToTray_CHK
        '
        Me.MinimizeToTray_CHK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    End Sub


End Class
