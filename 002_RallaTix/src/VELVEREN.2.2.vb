Imports System
Imports System.Security.Cryptography
Imports System.Environment
Imports System.Diagnostics
Imports Microsoft.Win32
Imports Microsoft.Win32.TaskScheduler
Imports System.IO.Path
Imports System.Runtime.CompilerServices


Partial Public Class VELVEREN
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.Chk_PotPlayer.Size = New System.Drawing.Size(84, 22)
        Me.Chk_PotPlayer.TabIndex = 581
        Me.Chk_PotPlayer.Tag = "Multimedia"
        Me.Chk_PotPlayer.Text = "PotPlayer"
        Me.Chk_PotPlayer.UseVisualStyleBackColor = True
        '
        'Chk_GoogleChrome
        '
        Me.Chk_GoogleChrome.AutoSize = True
        Me.Chk_GoogleChrome.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_GoogleChrome.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_GoogleChrome.ForeColor = System.Drawing.Color.Black
        Me.Chk_GoogleChrome.Location = New System.Drawing.Point(15, 368)
        Me.Chk_GoogleChrome.Name = "Chk_GoogleChrome"
        Me.Chk_GoogleChrome.Size = New System.Drawing.Size(73, 22)
        Me.Chk_GoogleChrome.TabIndex = 618
        Me.Chk_GoogleChrome.Tag = "Browsers"
        Me.Chk_GoogleChrome.Text = "Chrome"
        Me.Chk_GoogleChrome.UseVisualStyleBackColor = True
        '
        'Chk_AppleQuicktime
        '
        Me.Chk_AppleQuicktime.AutoSize = True
        Me.Chk_AppleQuicktime.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_AppleQuicktime.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_AppleQuicktime.ForeColor = System.Drawing.Color.Black
        Me.Chk_AppleQuicktime.Location = New System.Drawing.Point(15, 804)
        Me.Chk_AppleQuicktime.Name = "Chk_AppleQuicktime"
        Me.Chk_AppleQuicktime.Size = New System.Drawing.Size(87, 22)
        Me.Chk_AppleQuicktime.TabIndex = 582
        Me.Chk_AppleQuicktime.Tag = "Multimedia"
        Me.Chk_AppleQuicktime.Text = "Quicktime"
        Me.Chk_AppleQuicktime.UseVisualStyleBackColor = True
        '
        'Chk_OracleJava8x86
        '
        Me.Chk_OracleJava8x86.AutoSize = True
        Me.Chk_OracleJava8x86.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_OracleJava8x86.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_OracleJava8x86.ForeColor = System.Drawing.Color.Black
        Me.Chk_OracleJava8x86.Location = New System.Drawing.Point(15, 258)
        Me.Chk_OracleJava8x86.Name = "Chk_OracleJava8x86"
        Me.Chk_OracleJava8x86.Size = New System.Drawing.Size(84, 22)
        Me.Chk_OracleJava8x86.TabIndex = 660
        Me.Chk_OracleJava8x86.Tag = "Common"
        Me.Chk_OracleJava8x86.Text = "Java 8 x86"
        Me.Chk_OracleJava8x86.UseVisualStyleBackColor = True
        '
        'Chk_Foobar2000
        '
        Me.Chk_Foobar2000.AutoSize = True
        Me.Chk_Foobar2000.FlatAppearance.BorderSize = 0
        Me.Chk_Foobar2000.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_Foobar2000.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Foobar2000.ForeColor = System.Drawing.Color.Black
        Me.Chk_Foobar2000.Location = New System.Drawing.Point(15, 560)
        Me.Chk_Foobar2000.Name = "Chk_Foobar2000"
        Me.Chk_Foobar2000.Size = New System.Drawing.Size(95, 22)
        Me.Chk_Foobar2000.TabIndex = 549
        Me.Chk_Foobar2000.Tag = "Multimedia"
        Me.Chk_Foobar2000.Text = "Foobar2000"
        Me.Chk_Foobar2000.UseVisualStyleBackColor = True
        '
        'Chk_MozillaFirefox
        '
        Me.Chk_MozillaFirefox.AutoSize = True
        Me.Chk_MozillaFirefox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_MozillaFirefox.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_MozillaFirefox.ForeColor = System.Drawing.Color.Black
        Me.Chk_MozillaFirefox.Location = New System.Drawing.Point(15, 396)
        Me.Chk_MozillaFirefox.Name = "Chk_MozillaFirefox"
        Me.Chk_MozillaFirefox.Size = New System.Drawing.Size(116, 22)
        Me.Chk_MozillaFirefox.TabIndex = 616
        Me.Chk_MozillaFirefox.Tag = "Browsers"
        Me.Chk_MozillaFirefox.Text = "Mozilla Firefox"
        Me.Chk_MozillaFirefox.UseVisualStyleBackColor = True
        '
        'Chk_RealPlayer
        '
        Me.Chk_RealPlayer.AutoSize = True
        Me.Chk_RealPlayer.FlatAppearance.BorderSize = 0
        Me.Chk_RealPlayer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_RealPlayer.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_RealPlayer.ForeColor = System.Drawing.Color.Black
        Me.Chk_RealPlayer.Location = New System.Drawing.Point(15, 832)
        Me.Chk_RealPlayer.Name = "Chk_RealPlayer"
        Me.Chk_RealPlayer.Size = New System.Drawing.Size(129, 22)
        Me.Chk_RealPlayer.TabIndex = 583
        Me.Chk_RealPlayer.Tag = "Multimedia"
        Me.Chk_RealPlayer.Text = "RealPlayer Cloud"
        Me.Chk_RealPlayer.UseVisualStyleBackColor = True
        '
        'Chk_7Zip
        '
        Me.Chk_7Zip.AutoSize = True
        Me.Chk_7Zip.FlatAppearance.BorderSize = 0
        Me.Chk_7Zip.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_7Zip.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_7Zip.ForeColor = System.Drawing.Color.Black
        Me.Chk_7Zip.Location = New System.Drawing.Point(15, 972)
        Me.Chk_7Zip.Name = "Chk_7Zip"
        Me.Chk_7Zip.Size = New System.Drawing.Size(50, 22)
        Me.Chk_7Zip.TabIndex = 515
        Me.Chk_7Zip.Tag = "Utilities"
        Me.Chk_7Zip.Text = "7Zip"
        Me.Chk_7Zip.UseVisualStyleBackColor = True
        '
        'Chk_Zoner
        '
        Me.Chk_Zoner.AutoSize = True
        Me.Chk_Zoner.FlatAppearance.BorderSize = 0
        Me.Chk_Zoner.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_Zoner.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Zoner.ForeColor = System.Drawing.Color.Black
        Me.Chk_Zoner.Location = New System.Drawing.Point(15, 2975)
        Me.Chk_Zoner.Name = "Chk_Zoner"
        Me.Chk_Zoner.Size = New System.Drawing.Size(143, 22)
        Me.Chk_Zoner.TabIndex = 658
        Me.Chk_Zoner.Tag = "Graphics"
        Me.Chk_Zoner.Text = "Zoner Photo Studio"
        Me.Chk_Zoner.UseVisualStyleBackColor = True
        '
        'Chk_Winrar
        '
        Me.Chk_Winrar.AutoSize = True
        Me.Chk_Winrar.FlatAppearance.BorderSize = 0
        Me.Chk_Winrar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_Winrar.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Winrar.ForeColor = System.Drawing.Color.Black
        Me.Chk_Winrar.Location = New System.Drawing.Point(15, 1560)
        Me.Chk_Winrar.Name = "Chk_Winrar"
        Me.Chk_Winrar.Size = New System.Drawing.Size(66, 22)
        Me.Chk_Winrar.TabIndex = 516
        Me.Chk_Winrar.Tag = "Utilities"
        Me.Chk_Winrar.Text = "Winrar"
        Me.Chk_Winrar.UseVisualStyleBackColor = True
        '
        'Chk_SMPlayer
        '
        Me.Chk_SMPlayer.AutoSize = True
        Me.Chk_SMPlayer.FlatAppearance.BorderSize = 0
        Me.Chk_SMPlayer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_SMPlayer.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_SMPlayer.ForeColor = System.Drawing.Color.Black
        Me.Chk_SMPlayer.Location = New System.Drawing.Point(15, 860)
        Me.Chk_SMPlayer.Name = "Chk_SMPlayer"
        Me.Chk_SMPlayer.Size = New System.Drawing.Size(82, 22)
        Me.Chk_SMPlayer.TabIndex = 584
        Me.Chk_SMPlayer.Tag = "Multimedia"
        Me.Chk_SMPlayer.Text = "SMPlayer"
        Me.Chk_SMPlayer.UseVisualStyleBackColor = True
        '
        'Chk_HotspotShield
        '
        Me.Chk_HotspotShield.AutoSize = True
        Me.Chk_HotspotShield.FlatAppearance.BorderSize = 0
        Me.Chk_HotspotShield.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_HotspotShield.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_HotspotShield.ForeColor = System.Drawing.Color.Black
        Me.Chk_HotspotShield.Location = New System.Drawing.Point(15, 1196)
        Me.Chk_HotspotShield.Name = "Chk_HotspotShield"
        Me.Chk_HotspotShield.Size = New System.Drawing.Size(115, 22)
        Me.Chk_HotspotShield.TabIndex = 655
        Me.Chk_HotspotShield.Tag = "Utilities"
        Me.Chk_HotspotShield.Text = "Hotspot Shield"
        Me.Chk_HotspotShield.UseVisualStyleBackColor = True
        '
        'Chk_Opera
        '
        Me.Chk_Opera.AutoSize = True
        Me.Chk_Opera.FlatAppearance.BorderSize = 0
        Me.Chk_Opera.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_Opera.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Opera.ForeColor = System.Drawing.Color.Black
        Me.Chk_Opera.Location = New System.Drawing.Point(15, 424)
        Me.Chk_Opera.Name = "Chk_Opera"
        Me.Chk_Opera.Size = New System.Drawing.Size(62, 22)
        Me.Chk_Opera.TabIndex = 596
        Me.Chk_Opera.Tag = "Browsers"
        Me.Chk_Opera.Text = "Opera"
        Me.Chk_Opera.UseVisualStyleBackColor = True
        '
        'Chk_MediaInfo
        '
        Me.Chk_MediaInfo.AutoSize = True
        Me.Chk_MediaInfo.FlatAppearance.BorderSize = 0
        Me.Chk_MediaInfo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_MediaInfo.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_MediaInfo.ForeColor = System.Drawing.Color.Black
        Me.Chk_MediaInfo.Location = New System.Drawing.Point(15, 723)
        Me.Chk_MediaInfo.Name = "Chk_MediaInfo"
        Me.Chk_MediaInfo.Size = New System.Drawing.Size(88, 22)
        Me.Chk_MediaInfo.TabIndex = 548
        Me.Chk_MediaInfo.Tag = "Multimedia"
        Me.Chk_MediaInfo.Text = "MediaInfo"
        Me.Chk_MediaInfo.UseVisualStyleBackColor = True
        '
        'SelectBrowsers
        '
        Me.SelectBrowsers.AutoSize = True
        Me.SelectBrowsers.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectBrowsers.ForeColor = System.Drawing.Color.Black
        Me.SelectBrowsers.Location = New System.Drawing.Point(111, 317)
        Me.SelectBrowsers.Name = "SelectBrowsers"
        Me.SelectBrowsers.Size = New System.Drawing.Size(65, 18)
        Me.SelectBrowsers.TabIndex = 649
        Me.SelectBrowsers.Text = "Check All"
        '
        'Chk_WinAMP
        '
        Me.Chk_WinAMP.AutoSize = True
        Me.Chk_WinAMP.FlatAppearance.BorderSize = 0
        Me.Chk_WinAMP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_WinAMP.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_WinAMP.ForeColor = System.Drawing.Color.Black
        Me.Chk_WinAMP.Location = New System.Drawing.Point(15, 916)
        Me.Chk_WinAMP.Name = "Chk_WinAMP"
        Me.Chk_WinAMP.Size = New System.Drawing.Size(78, 22)
        Me.Chk_WinAMP.TabIndex = 585
        Me.Chk_WinAMP.Tag = "Multimedia"
        Me.Chk_WinAMP.Text = "WinAMP"
        Me.Chk_WinAMP.UseVisualStyleBackColor = True
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = My.Resources.Resources.Phone
        Me.PictureBox12.Location = New System.Drawing.Point(3, 3393)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox12.TabIndex = 625
        Me.PictureBox12.TabStop = False
        '
        'Chk_MPC
        '
        Me.Chk_MPC.AutoSize = True
        Me.Chk_MPC.FlatAppearance.BorderSize = 0
        Me.Chk_MPC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_MPC.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_MPC.ForeColor = System.Drawing.Color.Black
        Me.Chk_MPC.Location = New System.Drawing.Point(15, 695)
        Me.Chk_MPC.Name = "Chk_MPC"
        Me.Chk_MPC.Size = New System.Drawing.Size(149, 22)
        Me.Chk_MPC.TabIndex = 546
        Me.Chk_MPC.Tag = "Multimedia"
        Me.Chk_MPC.Text = "Media Player Classic"
        Me.Chk_MPC.UseVisualStyleBackColor = True
        '
        'Chk_NokiaOVI
        '
        Me.Chk_NokiaOVI.AutoSize = True
        Me.Chk_NokiaOVI.FlatAppearance.BorderSize = 0
        Me.Chk_NokiaOVI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_NokiaOVI.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_NokiaOVI.ForeColor = System.Drawing.Color.Black
        Me.Chk_NokiaOVI.Location = New System.Drawing.Point(15, 3449)
        Me.Chk_NokiaOVI.Name = "Chk_NokiaOVI"
        Me.Chk_NokiaOVI.Size = New System.Drawing.Size(83, 22)
        Me.Chk_NokiaOVI.TabIndex = 609
        Me.Chk_NokiaOVI.Tag = "Phone"
        Me.Chk_NokiaOVI.Text = "NokiaOVI"
        Me.Chk_NokiaOVI.UseVisualStyleBackColor = True
        '
        'Chk_VLCPlayer
        '
        Me.Chk_VLCPlayer.AutoSize = True
        Me.Chk_VLCPlayer.FlatAppearance.BorderSize = 0
        Me.Chk_VLCPlayer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_VLCPlayer.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_VLCPlayer.ForeColor = System.Drawing.Color.Black
        Me.Chk_VLCPlayer.Location = New System.Drawing.Point(15, 888)
        Me.Chk_VLCPlayer.Name = "Chk_VLCPlayer"
        Me.Chk_VLCPlayer.Size = New System.Drawing.Size(131, 22)
        Me.Chk_VLCPlayer.TabIndex = 636
        Me.Chk_VLCPlayer.Tag = "Multimedia"
        Me.Chk_VLCPlayer.Text = "VLC Media Player"
        Me.Chk_VLCPlayer.UseVisualStyleBackColor = True
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = My.Resources.Resources.Misc
        Me.PictureBox11.Location = New System.Drawing.Point(3, 3225)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox11.TabIndex = 623
        Me.PictureBox11.TabStop = False
        '
        'SelectMultimedia
        '
        Me.SelectMultimedia.AutoSize = True
        Me.SelectMultimedia.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectMultimedia.ForeColor = System.Drawing.Color.Black
        Me.SelectMultimedia.Location = New System.Drawing.Point(122, 479)
        Me.SelectMultimedia.Name = "SelectMultimedia"
        Me.SelectMultimedia.Size = New System.Drawing.Size(65, 18)
        Me.SelectMultimedia.TabIndex = 648
        Me.SelectMultimedia.Text = "Check All"
        '
        'Chk_NokiaPC
        '
        Me.Chk_NokiaPC.AutoSize = True
        Me.Chk_NokiaPC.FlatAppearance.BorderSize = 0
        Me.Chk_NokiaPC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_NokiaPC.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_NokiaPC.ForeColor = System.Drawing.Color.Black
        Me.Chk_NokiaPC.Location = New System.Drawing.Point(15, 3421)
        Me.Chk_NokiaPC.Name = "Chk_NokiaPC"
        Me.Chk_NokiaPC.Size = New System.Drawing.Size(76, 22)
        Me.Chk_NokiaPC.TabIndex = 610
        Me.Chk_NokiaPC.Tag = "Phone"
        Me.Chk_NokiaPC.Text = "NokiaPC"
        Me.Chk_NokiaPC.UseVisualStyleBackColor = True
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources.ImageEditor
        Me.PictureBox7.Location = New System.Drawing.Point(3, 2835)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox7.TabIndex = 573
        Me.PictureBox7.TabStop = False
        '
        'Chk_SamsungKies
        '
        Me.Chk_SamsungKies.AutoSize = True
        Me.Chk_SamsungKies.FlatAppearance.BorderSize = 0
        Me.Chk_SamsungKies.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_SamsungKies.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_SamsungKies.ForeColor = System.Drawing.Color.Black
        Me.Chk_SamsungKies.Location = New System.Drawing.Point(15, 3477)
        Me.Chk_SamsungKies.Name = "Chk_SamsungKies"
        Me.Chk_SamsungKies.Size = New System.Drawing.Size(105, 22)
        Me.Chk_SamsungKies.TabIndex = 613
        Me.Chk_SamsungKies.Tag = "Phone"
        Me.Chk_SamsungKies.Text = "SamsungKies"
        Me.Chk_SamsungKies.UseVisualStyleBackColor = True
        '
        'Chk_GoogleEarth
        '
        Me.Chk_GoogleEarth.AutoSize = True
        Me.Chk_GoogleEarth.FlatAppearance.BorderSize = 0
        Me.Chk_GoogleEarth.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_GoogleEarth.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_GoogleEarth.ForeColor = System.Drawing.Color.Black
        Me.Chk_GoogleEarth.Location = New System.Drawing.Point(15, 3253)
        Me.Chk_GoogleEarth.Name = "Chk_GoogleEarth"
        Me.Chk_GoogleEarth.Size = New System.Drawing.Size(103, 22)
        Me.Chk_GoogleEarth.TabIndex = 589
        Me.Chk_GoogleEarth.Tag = "Miscellaneous"
        Me.Chk_GoogleEarth.Text = "Google Earth"
        Me.Chk_GoogleEarth.UseVisualStyleBackColor = True
        '
        'Chk_SonyPC
        '
        Me.Chk_SonyPC.AutoSize = True
        Me.Chk_SonyPC.FlatAppearance.BorderSize = 0
        Me.Chk_SonyPC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_SonyPC.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_SonyPC.ForeColor = System.Drawing.Color.Black
        Me.Chk_SonyPC.Location = New System.Drawing.Point(15, 3505)
        Me.Chk_SonyPC.Name = "Chk_SonyPC"
        Me.Chk_SonyPC.Size = New System.Drawing.Size(70, 22)
        Me.Chk_SonyPC.TabIndex = 614
        Me.Chk_SonyPC.Tag = "Phone"
        Me.Chk_SonyPC.Text = "SonyPC"
        Me.Chk_SonyPC.UseVisualStyleBackColor = True
        '
        'GraphicsLabel
        '
        Me.GraphicsLabel.AutoSize = True
        Me.GraphicsLabel.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GraphicsLabel.ForeColor = System.Drawing.Color.Black
        Me.GraphicsLabel.Location = New System.Drawing.Point(29, 2839)
        Me.GraphicsLabel.Name = "GraphicsLabel"
        Me.GraphicsLabel.Size = New System.Drawing.Size(66, 18)
        Me.GraphicsLabel.TabIndex = 572
        Me.GraphicsLabel.Text = "Graphics:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(29, 3397)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(87, 18)
        Me.Label14.TabIndex = 624
        Me.Label14.Text = "Phone Tools:"
        '
        'Chk_Orgin
        '
        Me.Chk_Orgin.AutoSize = True
        Me.Chk_Orgin.FlatAppearance.BorderSize = 0
        Me.Chk_Orgin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_Orgin.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Orgin.ForeColor = System.Drawing.Color.Black
        Me.Chk_Orgin.Location = New System.Drawing.Point(15, 3281)
        Me.Chk_Orgin.Name = "Chk_Orgin"
        Me.Chk_Orgin.Size = New System.Drawing.Size(58, 22)
        Me.Chk_Orgin.TabIndex = 611
        Me.Chk_Orgin.Tag = "Miscellaneous"
        Me.Chk_Orgin.Text = "Orgin"
        Me.Chk_Orgin.UseVisualStyleBackColor = True
        '
        'SelectPhone
        '
        Me.SelectPhone.AutoSize = True
        Me.SelectPhone.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectPhone.ForeColor = System.Drawing.Color.Black
        Me.SelectPhone.Location = New System.Drawing.Point(135, 3397)
        Me.SelectPhone.Name = "SelectPhone"
        Me.SelectPhone.Size = New System.Drawing.Size(65, 18)
        Me.SelectPhone.TabIndex = 653
        Me.SelectPhone.Text = "Check All"
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resources.Share
        Me.PictureBox10.Location = New System.Drawing.Point(3, 2591)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox10.TabIndex = 621
        Me.PictureBox10.TabStop = False
        '
        'Chk_Uplay
        '
        Me.Chk_Uplay.AutoSize = True
        Me.Chk_Uplay.FlatAppearance.BorderSize = 0
        Me.Chk_Uplay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_Uplay.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Uplay.ForeColor = System.Drawing.Color.Black
        Me.Chk_Uplay.Location = New System.Drawing.Point(15, 3337)
        Me.Chk_Uplay.Name = "Chk_Uplay"
        Me.Chk_Uplay.Size = New System.Drawing.Size(59, 22)
        Me.Chk_Uplay.TabIndex = 615
        Me.Chk_Uplay.Tag = "Miscellaneous"
        Me.Chk_Uplay.Text = "UPlay"
        Me.Chk_Uplay.UseVisualStyleBackColor = True
        '
        'Chk_Gimp
        '
        Me.Chk_Gimp.AutoSize = True
        Me.Chk_Gimp.FlatAppearance.BorderSize = 0
        Me.Chk_Gimp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_Gimp.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Gimp.ForeColor = System.Drawing.Color.Black
        Me.Chk_Gimp.Location = New System.Drawing.Point(15, 2863)
        Me.Chk_Gimp.Name = "Chk_Gimp"
        Me.Chk_Gimp.Size = New System.Drawing.Size(57, 22)
        Me.Chk_Gimp.TabIndex = 574
        Me.Chk_Gimp.Tag = "Graphics"
        Me.Chk_Gimp.Text = "GIMP"
        Me.Chk_Gimp.UseVisualStyleBackColor = True
        '
        'MiscellaneousLabel
        '
        Me.MiscellaneousLabel.AutoSize = True
        Me.MiscellaneousLabel.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MiscellaneousLabel.ForeColor = System.Drawing.Color.Black
        Me.MiscellaneousLabel.Location = New System.Drawing.Point(29, 3229)
        Me.MiscellaneousLabel.Name = "MiscellaneousLabel"
        Me.MiscellaneousLabel.Size = New System.Drawing.Size(102, 18)
        Me.MiscellaneousLabel.TabIndex = 622
        Me.MiscellaneousLabel.Text = "Miscellaneous:"
        '
        'Chk_WorldWideTelescope
        '
        Me.Chk_WorldWideTelescope.AutoSize = True
        Me.Chk_WorldWideTelescope.FlatAppearance.BorderSize = 0
        Me.Chk_WorldWideTelescope.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_WorldWideTelescope.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_WorldWideTelescope.ForeColor = System.Drawing.Color.Black
        Me.Chk_WorldWideTelescope.Location = New System.Drawing.Point(15, 3365)
        Me.Chk_WorldWideTelescope.Name = "Chk_WorldWideTelescope"
        Me.Chk_WorldWideTelescope.Size = New System.Drawing.Size(159, 22)
        Me.Chk_WorldWideTelescope.TabIndex = 624
        Me.Chk_WorldWideTelescope.Tag = "Miscellaneous"
        Me.Chk_WorldWideTelescope.Text = "WorldWide Telescope"
        Me.Chk_WorldWideTelescope.UseVisualStyleBackColor = True
        '
        'SelectSharing
        '
        Me.SelectSharing.AutoSize = True
        Me.SelectSharing.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectSharing.ForeColor = System.Drawing.Color.Black
        Me.SelectSharing.Location = New System.Drawing.Point(100, 2594)
        Me.SelectSharing.Name = "SelectSharing"
        Me.SelectSharing.Size = New System.Drawing.Size(65, 18)
        Me.SelectSharing.TabIndex = 651
        Me.SelectSharing.Text = "Check All"
        '
        'SelectMiscellaneous
        '
        Me.SelectMiscellaneous.AutoSize = True
        Me.SelectMiscellaneous.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectMiscellaneous.ForeColor = System.Drawing.Color.Black
        Me.SelectMiscellaneous.Location = New System.Drawing.Point(147, 3229)
        Me.SelectMiscellaneous.Name = "SelectMiscellaneous"
        Me.SelectMiscellaneous.Size = New System.Drawing.Size(65, 18)
        Me.SelectMiscellaneous.TabIndex = 652
        Me.SelectMiscellaneous.Text = "Check All"
        '
        'Chk_IrFanView
        '
        Me.Chk_IrFanView.AutoSize = True
        Me.Chk_IrFanView.FlatAppearance.BorderSize = 0
        Me.Chk_IrFanView.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_IrFanView.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_IrFanView.ForeColor = System.Drawing.Color.Black
        Me.Chk_IrFanView.Location = New System.Drawing.Point(15, 2891)
        Me.Chk_IrFanView.Name = "Chk_IrFanView"
        Me.Chk_IrFanView.Size = New System.Drawing.Size(87, 22)
        Me.Chk_IrFanView.TabIndex = 575
        Me.Chk_IrFanView.Tag = "Graphics"
        Me.Chk_IrFanView.Text = "IrFanView"
        Me.Chk_IrFanView.UseVisualStyleBackColor = True
        '
        'Chk_Steam
        '
        Me.Chk_Steam.AutoSize = True
        Me.Chk_Steam.FlatAppearance.BorderSize = 0
        Me.Chk_Steam.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_Steam.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Steam.ForeColor = System.Drawing.Color.Black
        Me.Chk_Steam.Location = New System.Drawing.Point(15, 3309)
        Me.Chk_Steam.Name = "Chk_Steam"
        Me.Chk_Steam.Size = New System.Drawing.Size(63, 22)
        Me.Chk_Steam.TabIndex = 656
        Me.Chk_Steam.Tag = "Miscellaneous"
        Me.Chk_Steam.Text = "Steam"
        Me.Chk_Steam.UseVisualStyleBackColor = True
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.Developer
        Me.PictureBox4.Location = New System.Drawing.Point(3, 2199)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox4.TabIndex = 543
        Me.PictureBox4.TabStop = False
        '
        'Chk_Paint
        '
        Me.Chk_Paint.AutoSize = True
        Me.Chk_Paint.FlatAppearance.BorderSize = 0
        Me.Chk_Paint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_Paint.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Paint.ForeColor = System.Drawing.Color.Black
        Me.Chk_Paint.Location = New System.Drawing.Point(15, 2919)
        Me.Chk_Paint.Name = "Chk_Paint"
        Me.Chk_Paint.Size = New System.Drawing.Size(83, 22)
        Me.Chk_Paint.TabIndex = 576
        Me.Chk_Paint.Tag = "Graphics"
        Me.Chk_Paint.Text = "Paint.Net"
        Me.Chk_Paint.UseVisualStyleBackColor = True
        '
        'Chk_Utorrent
        '
        Me.Chk_Utorrent.AutoSize = True
        Me.Chk_Utorrent.FlatAppearance.BorderSize = 0
        Me.Chk_Utorrent.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_Utorrent.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Utorrent.ForeColor = System.Drawing.Color.Black
        Me.Chk_Utorrent.Location = New System.Drawing.Point(15, 2807)
        Me.Chk_Utorrent.Name = "Chk_Utorrent"
        Me.Chk_Utorrent.Size = New System.Drawing.Size(77, 22)
        Me.Chk_Utorrent.TabIndex = 625
        Me.Chk_Utorrent.Tag = "Sharing"
        Me.Chk_Utorrent.Text = "µTorrent"
        Me.Chk_Utorrent.UseVisualStyleBackColor = True
        '
        'Chk_Picasa
        '
        Me.Chk_Picasa.AutoSize = True
        Me.Chk_Picasa.FlatAppearance.BorderSize = 0
        Me.Chk_Picasa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_Picasa.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Picasa.ForeColor = System.Drawing.Color.Black
        Me.Chk_Picasa.Location = New System.Drawing.Point(15, 2947)
        Me.Chk_Picasa.Name = "Chk_Picasa"
        Me.Chk_Picasa.Size = New System.Drawing.Size(62, 22)
        Me.Chk_Picasa.TabIndex = 577
        Me.Chk_Picasa.Tag = "Graphics"
        Me.Chk_Picasa.Text = "Picasa"
        Me.Chk_Picasa.UseVisualStyleBackColor = True
        '
        'Chk_WinSCP
        '
        Me.Chk_WinSCP.AutoSize = True
        Me.Chk_WinSCP.FlatAppearance.BorderSize = 0
        Me.Chk_WinSCP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_WinSCP.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_WinSCP.ForeColor = System.Drawing.Color.Black
        Me.Chk_WinSCP.Location = New System.Drawing.Point(15, 2535)
        Me.Chk_WinSCP.Name = "Chk_WinSCP"
        Me.Chk_WinSCP.Size = New System.Drawing.Size(72, 22)
        Me.Chk_WinSCP.TabIndex = 562
        Me.Chk_WinSCP.Tag = "Developer"
        Me.Chk_WinSCP.Text = "WinSCP"
        Me.Chk_WinSCP.UseVisualStyleBackColor = True
        '
        'SelectGraphics
        '
        Me.SelectGraphics.AutoSize = True
        Me.SelectGraphics.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectGraphics.ForeColor = System.Drawing.Color.Black
        Me.SelectGraphics.Location = New System.Drawing.Point(109, 2839)
        Me.SelectGraphics.Name = "SelectGraphics"
        Me.SelectGraphics.Size = New System.Drawing.Size(65, 18)
        Me.SelectGraphics.TabIndex = 647
        Me.SelectGraphics.Text = "Check All"
        '
        'Chk_VirtualBox
        '
        Me.Chk_VirtualBox.AutoSize = True
        Me.Chk_VirtualBox.FlatAppearance.BorderSize = 0
        Me.Chk_VirtualBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_VirtualBox.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_VirtualBox.ForeColor = System.Drawing.Color.Black
        Me.Chk_VirtualBox.Location = New System.Drawing.Point(15, 2754)
        Me.Chk_VirtualBox.Name = "Chk_VirtualBox"
        Me.Chk_VirtualBox.Size = New System.Drawing.Size(92, 22)
        Me.Chk_VirtualBox.TabIndex = 624
        Me.Chk_VirtualBox.Tag = "Sharing"
        Me.Chk_VirtualBox.Text = "Virtual Box"
        Me.Chk_VirtualBox.UseVisualStyleBackColor = True
        '
        'Chk_TeamViewer
        '
        Me.Chk_TeamViewer.AutoSize = True
        Me.Chk_TeamViewer.FlatAppearance.BorderSize = 0
        Me.Chk_TeamViewer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_TeamViewer.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_TeamViewer.ForeColor = System.Drawing.Color.Black
        Me.Chk_TeamViewer.Location = New System.Drawing.Point(15, 2726)
        Me.Chk_TeamViewer.Name = "Chk_TeamViewer"
        Me.Chk_TeamViewer.Size = New System.Drawing.Size(105, 22)
        Me.Chk_TeamViewer.TabIndex = 623
        Me.Chk_TeamViewer.Tag = "Sharing"
        Me.Chk_TeamViewer.Text = "Team Viewer"
        Me.Chk_TeamViewer.UseVisualStyleBackColor = True
        '
        'Chk_Wireshark
        '
        Me.Chk_Wireshark.AutoSize = True
        Me.Chk_Wireshark.FlatAppearance.BorderSize = 0
        Me.Chk_Wireshark.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_Wireshark.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Wireshark.ForeColor = System.Drawing.Color.Black
        Me.Chk_Wireshark.Location = New System.Drawing.Point(15, 2563)
        Me.Chk_Wireshark.Name = "Chk_Wireshark"
        Me.Chk_Wireshark.Size = New System.Drawing.Size(87, 22)
        Me.Chk_Wireshark.TabIndex = 560
        Me.Chk_Wireshark.Tag = "Developer"
        Me.Chk_Wireshark.Text = "Wireshark"
        Me.Chk_Wireshark.UseVisualStyleBackColor = True
        '
        'Chk_QBTorrent
        '
        Me.Chk_QBTorrent.AutoSize = True
        Me.Chk_QBTorrent.FlatAppearance.BorderSize = 0
        Me.Chk_QBTorrent.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_QBTorrent.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_QBTorrent.ForeColor = System.Drawing.Color.Black
        Me.Chk_QBTorrent.Location = New System.Drawing.Point(15, 2698)
        Me.Chk_QBTorrent.Name = "Chk_QBTorrent"
        Me.Chk_QBTorrent.Size = New System.Drawing.Size(87, 22)
        Me.Chk_QBTorrent.TabIndex = 622
        Me.Chk_QBTorrent.Tag = "Sharing"
        Me.Chk_QBTorrent.Text = "QBTorrent"
        Me.Chk_QBTorrent.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(29, 2594)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(58, 18)
        Me.Label12.TabIndex = 620
        Me.Label12.Text = "Sharing:"
        '
        'Chk_TortoiseSVN
        '
        Me.Chk_TortoiseSVN.AutoSize = True
        Me.Chk_TortoiseSVN.FlatAppearance.BorderSize = 0
        Me.Chk_TortoiseSVN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_TortoiseSVN.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_TortoiseSVN.ForeColor = System.Drawing.Color.Black
        Me.Chk_TortoiseSVN.Location = New System.Drawing.Point(15, 2479)
        Me.Chk_TortoiseSVN.Name = "Chk_TortoiseSVN"
        Me.Chk_TortoiseSVN.Size = New System.Drawing.Size(100, 22)
        Me.Chk_TortoiseSVN.TabIndex = 561
        Me.Chk_TortoiseSVN.Tag = "Developer"
        Me.Chk_TortoiseSVN.Text = "TortoiseSVN"
        Me.Chk_TortoiseSVN.UseVisualStyleBackColor = True
        '
        'Chk_Icloud
        '
        Me.Chk_Icloud.AutoSize = True
        Me.Chk_Icloud.FlatAppearance.BorderSize = 0
        Me.Chk_Icloud.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_Icloud.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Icloud.ForeColor = System.Drawing.Color.Black
        Me.Chk_Icloud.Location = New System.Drawing.Point(15, 2645)
        Me.Chk_Icloud.Name = "Chk_Icloud"
        Me.Chk_Icloud.Size = New System.Drawing.Size(64, 22)
        Me.Chk_Icloud.TabIndex = 607
        Me.Chk_Icloud.Tag = "Sharing"
        Me.Chk_Icloud.Text = "iCloud"
        Me.Chk_Icloud.UseVisualStyleBackColor = True
        '
        'chk_WinDirStat
        '
        Me.chk_WinDirStat.AutoSize = True
        Me.chk_WinDirStat.FlatAppearance.BorderSize = 0
        Me.chk_WinDirStat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chk_WinDirStat.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_WinDirStat.ForeColor = System.Drawing.Color.Black
        Me.chk_WinDirStat.Location = New System.Drawing.Point(15, 2507)
        Me.chk_WinDirStat.Name = "chk_WinDirStat"
        Me.chk_WinDirStat.Size = New System.Drawing.Size(91, 22)
        Me.chk_WinDirStat.TabIndex = 563
        Me.chk_WinDirStat.Tag = "Developer"
        Me.chk_WinDirStat.Text = "WinDirStat"
        Me.chk_WinDirStat.UseVisualStyleBackColor = True
        '
        'Chk_SCCM2007Tookit
        '
        Me.Chk_SCCM2007Tookit.AutoSize = True
        Me.Chk_SCCM2007Tookit.FlatAppearance.BorderSize = 0
        Me.Chk_SCCM2007Tookit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_SCCM2007Tookit.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_SCCM2007Tookit.ForeColor = System.Drawing.Color.Black
        Me.Chk_SCCM2007Tookit.Location = New System.Drawing.Point(15, 2451)
        Me.Chk_SCCM2007Tookit.Name = "Chk_SCCM2007Tookit"
        Me.Chk_SCCM2007Tookit.Size = New System.Drawing.Size(135, 22)
        Me.Chk_SCCM2007Tookit.TabIndex = 559
        Me.Chk_SCCM2007Tookit.Tag = "Developer"
        Me.Chk_SCCM2007Tookit.Text = "SCCM 2007 Toolkit"
        Me.Chk_SCCM2007Tookit.UseVisualStyleBackColor = True
        '
        'CHk_SanBoxie
        '
        Me.CHk_SanBoxie.AutoSize = True
        Me.CHk_SanBoxie.FlatAppearance.BorderSize = 0
        Me.CHk_SanBoxie.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CHk_SanBoxie.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHk_SanBoxie.ForeColor = System.Drawing.Color.Black
        Me.CHk_SanBoxie.Location = New System.Drawing.Point(15, 2423)
        Me.CHk_SanBoxie.Name = "CHk_SanBoxie"
        Me.CHk_SanBoxie.Size = New System.Drawing.Size(81, 22)
        Me.CHk_SanBoxie.TabIndex = 558
        Me.CHk_SanBoxie.Tag = "Developer"
        Me.CHk_SanBoxie.Text = "SanBoxie"
        Me.CHk_SanBoxie.UseVisualStyleBackColor = True
        '
        'Chk_FTPRush
        '
        Me.Chk_FTPRush.AutoSize = True
        Me.Chk_FTPRush.FlatAppearance.BorderSize = 0
        Me.Chk_FTPRush.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_FTPRush.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_FTPRush.ForeColor = System.Drawing.Color.Black
        Me.Chk_FTPRush.Location = New System.Drawing.Point(15, 2311)
        Me.Chk_FTPRush.Name = "Chk_FTPRush"
        Me.Chk_FTPRush.Size = New System.Drawing.Size(76, 22)
        Me.Chk_FTPRush.TabIndex = 557
        Me.Chk_FTPRush.Tag = "Developer"
        Me.Chk_FTPRush.Text = "FTPRush"
        Me.Chk_FTPRush.UseVisualStyleBackColor = True
        '
        'Chk_FileZilla
        '
        Me.Chk_FileZilla.AutoSize = True
        Me.Chk_FileZilla.FlatAppearance.BorderSize = 0
        Me.Chk_FileZilla.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_FileZilla.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_FileZilla.ForeColor = System.Drawing.Color.Black
        Me.Chk_FileZilla.Location = New System.Drawing.Point(15, 2283)
        Me.Chk_FileZilla.Name = "Chk_FileZilla"
        Me.Chk_FileZilla.Size = New System.Drawing.Size(113, 22)
        Me.Chk_FileZilla.TabIndex = 556
        Me.Chk_FileZilla.Tag = "Developer"
        Me.Chk_FileZilla.Text = "FileZilla Client"
        Me.Chk_FileZilla.UseVisualStyleBackColor = True
        '
        'Chk_CoreFTP
        '
        Me.Chk_CoreFTP.AutoSize = True
        Me.Chk_CoreFTP.FlatAppearance.BorderSize = 0
        Me.Chk_CoreFTP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_CoreFTP.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_CoreFTP.ForeColor = System.Drawing.Color.Black
        Me.Chk_CoreFTP.Location = New System.Drawing.Point(15, 2227)
        Me.Chk_CoreFTP.Name = "Chk_CoreFTP"
        Me.Chk_CoreFTP.Size = New System.Drawing.Size(94, 22)
        Me.Chk_CoreFTP.TabIndex = 553
        Me.Chk_CoreFTP.Tag = "Developer"
        Me.Chk_CoreFTP.Text = "Core FTP LE"
        Me.Chk_CoreFTP.UseVisualStyleBackColor = True
        '
        'Chk_EditPadLite
        '
        Me.Chk_EditPadLite.AutoSize = True
        Me.Chk_EditPadLite.FlatAppearance.BorderSize = 0
        Me.Chk_EditPadLite.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_EditPadLite.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_EditPadLite.ForeColor = System.Drawing.Color.Black
        Me.Chk_EditPadLite.Location = New System.Drawing.Point(15, 2255)
        Me.Chk_EditPadLite.Name = "Chk_EditPadLite"
        Me.Chk_EditPadLite.Size = New System.Drawing.Size(97, 22)
        Me.Chk_EditPadLite.TabIndex = 551
        Me.Chk_EditPadLite.Tag = "Developer"
        Me.Chk_EditPadLite.Text = "EditPad Lite"
        Me.Chk_EditPadLite.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(29, 2203)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(77, 18)
        Me.Label6.TabIndex = 542
        Me.Label6.Text = "Developer:"
        '
        'Chk_NotePad
        '
        Me.Chk_NotePad.AutoSize = True
        Me.Chk_NotePad.FlatAppearance.BorderSize = 0
        Me.Chk_NotePad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_NotePad.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_NotePad.ForeColor = System.Drawing.Color.Black
        Me.Chk_NotePad.Location = New System.Drawing.Point(15, 2339)
        Me.Chk_NotePad.Name = "Chk_NotePad"
        Me.Chk_NotePad.Size = New System.Drawing.Size(92, 22)
        Me.Chk_NotePad.TabIndex = 628
        Me.Chk_NotePad.Tag = "Developer"
        Me.Chk_NotePad.Text = "NotePad++"
        Me.Chk_NotePad.UseVisualStyleBackColor = True
        '
        'chk_NoteTabLight
        '
        Me.chk_NoteTabLight.AutoSize = True
        Me.chk_NoteTabLight.FlatAppearance.BorderSize = 0
        Me.chk_NoteTabLight.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chk_NoteTabLight.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_NoteTabLight.ForeColor = System.Drawing.Color.Black
        Me.chk_NoteTabLight.Location = New System.Drawing.Point(15, 2367)
        Me.chk_NoteTabLight.Name = "chk_NoteTabLight"
        Me.chk_NoteTabLight.Size = New System.Drawing.Size(109, 22)
        Me.chk_NoteTabLight.TabIndex = 641
        Me.chk_NoteTabLight.Tag = "Developer"
        Me.chk_NoteTabLight.Text = "NoteTab Light"
        Me.chk_NoteTabLight.UseVisualStyleBackColor = True
        '
        'SelectDeveloper
        '
        Me.SelectDeveloper.AutoSize = True
        Me.SelectDeveloper.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectDeveloper.ForeColor = System.Drawing.Color.Black
        Me.SelectDeveloper.Location = New System.Drawing.Point(120, 2203)
        Me.SelectDeveloper.Name = "SelectDeveloper"
        Me.SelectDeveloper.Size = New System.Drawing.Size(65, 18)
        Me.SelectDeveloper.TabIndex = 645
        Me.SelectDeveloper.Text = "Check All"
        '
        'SelectSecurity
        '
        Me.SelectSecurity.AutoSize = True
        Me.SelectSecurity.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectSecurity.ForeColor = System.Drawing.Color.Black
        Me.SelectSecurity.Location = New System.Drawing.Point(103, 3004)
        Me.SelectSecurity.Name = "SelectSecurity"
        Me.SelectSecurity.Size = New System.Drawing.Size(65, 18)
        Me.SelectSecurity.TabIndex = 654
        Me.SelectSecurity.Text = "Check All"
        '
        'SelectMessaging
        '
        Me.SelectMessaging.AutoSize = True
        Me.SelectMessaging.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectMessaging.ForeColor = System.Drawing.Color.Black
        Me.SelectMessaging.Location = New System.Drawing.Point(123, 2009)
        Me.SelectMessaging.Name = "SelectMessaging"
        Me.SelectMessaging.Size = New System.Drawing.Size(65, 18)
        Me.SelectMessaging.TabIndex = 650
        Me.SelectMessaging.Text = "Check All"
        '
        'CommonSoftware
        '
        Me.CommonSoftware.Image = My.Resources.Resources.Common
        Me.CommonSoftware.Location = New System.Drawing.Point(3, 6)
        Me.CommonSoftware.Name = "CommonSoftware"
        Me.CommonSoftware.Size = New System.Drawing.Size(22, 22)
        Me.CommonSoftware.TabIndex = 527
        Me.CommonSoftware.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resources.Email
        Me.PictureBox9.Location = New System.Drawing.Point(3, 2005)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox9.TabIndex = 623
        Me.PictureBox9.TabStop = False
        '
        'Chk_DavMail
        '
        Me.Chk_DavMail.AutoSize = True
        Me.Chk_DavMail.FlatAppearance.BorderSize = 0
        Me.Chk_DavMail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_DavMail.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_DavMail.ForeColor = System.Drawing.Color.Black
        Me.Chk_DavMail.Location = New System.Drawing.Point(15, 2033)
        Me.Chk_DavMail.Name = "Chk_DavMail"
        Me.Chk_DavMail.Size = New System.Drawing.Size(74, 22)
        Me.Chk_DavMail.TabIndex = 604
        Me.Chk_DavMail.Tag = "Messaging"
        Me.Chk_DavMail.Text = "DavMail"
        Me.Chk_DavMail.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(29, 2009)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(78, 18)
        Me.Label11.TabIndex = 622
        Me.Label11.Text = "Messaging:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(29, 3004)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(62, 18)
        Me.Label15.TabIndex = 626
        Me.Label15.Text = "Security:"
        '
        'Chk_Pidgin
        '
        Me.Chk_Pidgin.AutoSize = True
        Me.Chk_Pidgin.FlatAppearance.BorderSize = 0
        Me.Chk_Pidgin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_Pidgin.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Pidgin.ForeColor = System.Drawing.Color.Black
        Me.Chk_Pidgin.Location = New System.Drawing.Point(15, 2061)
        Me.Chk_Pidgin.Name = "Chk_Pidgin"
        Me.Chk_Pidgin.Size = New System.Drawing.Size(63, 22)
        Me.Chk_Pidgin.TabIndex = 624
        Me.Chk_Pidgin.Tag = "Messaging"
        Me.Chk_Pidgin.Text = "Pidgin"
        Me.Chk_Pidgin.UseVisualStyleBackColor = True
        '
        'CHk_MSSype
        '
        Me.CHk_MSSype.AutoSize = True
        Me.CHk_MSSype.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CHk_MSSype.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHk_MSSype.ForeColor = System.Drawing.Color.Black
        Me.CHk_MSSype.Location = New System.Drawing.Point(15, 2089)
        Me.CHk_MSSype.Name = "CHk_MSSype"
        Me.CHk_MSSype.Size = New System.Drawing.Size(61, 22)
        Me.CHk_MSSype.TabIndex = 625
        Me.CHk_MSSype.Tag = "Messaging"
        Me.CHk_MSSype.Text = "Skype"
    End Sub
End Class
