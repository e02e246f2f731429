Partial Class VELVEREN
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VELVEREN))
        '
        'ToolStrip_DisableAutoUpdatePerApp
        '
        Me.ToolStrip_DisableAutoUpdatePerApp.Name = "ToolStrip_DisableAutoUpdatePerApp"
        '
        'ToolStripSeparator__UnderDisableAutoUpdatePerApp
        '
        Me.ToolStripSeparator__UnderDisableAutoUpdatePerApp.Name = "ToolStripSeparator__UnderDisableAutoUpdatePerApp"
        resources.ApplyResources(Me.ToolStripSeparator__UnderDisableAutoUpdatePerApp, "ToolStripSeparator__UnderDisableAutoUpdatePerApp")
        '
        'ToolStrip_UninstallApp
        '
        resources.ApplyResources(Me.ToolStrip_UninstallApp, "ToolStrip_UninstallApp")
        Me.ToolStrip_UninstallApp.Image = Global.RallaTix.My.Resources.Resources.trashuninstallapp
        Me.ToolStrip_UninstallApp.Name = "ToolStrip_UninstallApp"
        '
        'ToolStripSeparator__UnderUninstallApp
        '
        Me.ToolStripSeparator__UnderUninstallApp.Name = "ToolStripSeparator__UnderUninstallApp"
        resources.ApplyResources(Me.ToolStripSeparator__UnderUninstallApp, "ToolStripSeparator__UnderUninstallApp")
        '
        'ToolStrip_PortableAppReset
        '
        resources.ApplyResources(Me.ToolStrip_PortableAppReset, "ToolStrip_PortableAppReset")
        Me.ToolStrip_PortableAppReset.Image = Global.RallaTix.My.Resources.Resources.trashuninstallapp
        Me.ToolStrip_PortableAppReset.Name = "ToolStrip_PortableAppReset"
        '
        'ToolStripSeparator__UnderResetPortablApp
        '
        Me.ToolStripSeparator__UnderResetPortablApp.Name = "ToolStripSeparator__UnderResetPortablApp"
        resources.ApplyResources(Me.ToolStripSeparator__UnderResetPortablApp, "ToolStripSeparator__UnderResetPortablApp")
        '
        'ToolStripmenu_AddToAutoCheckBase
        '
        resources.ApplyResources(Me.ToolStripmenu_AddToAutoCheckBase, "ToolStripmenu_AddToAutoCheckBase")
        Me.ToolStripmenu_AddToAutoCheckBase.Image = Global.RallaTix.My.Resources.Resources.configfile
        Me.ToolStripmenu_AddToAutoCheckBase.Name = "ToolStripmenu_AddToAutoCheckBase"
        '
        'ToolStripSeparator__UnderAddToINI
        '
        Me.ToolStripSeparator__UnderAddToINI.Name = "ToolStripSeparator__UnderAddToINI"
        resources.ApplyResources(Me.ToolStripSeparator__UnderAddToINI, "ToolStripSeparator__UnderAddToINI")
        '
        'ToolStrip_OpenAppWebsite
        '
        resources.ApplyResources(Me.ToolStrip_OpenAppWebsite, "ToolStrip_OpenAppWebsite")
        Me.ToolStrip_OpenAppWebsite.Image = Global.RallaTix.My.Resources.Resources.browsernewicon
        Me.ToolStrip_OpenAppWebsite.Name = "ToolStrip_OpenAppWebsite"
        '
        'Chk_Paint
        '
        resources.ApplyResources(Me.Chk_Paint, "Chk_Paint")
        Me.Chk_Paint.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Paint.FlatAppearance.BorderSize = 0
        Me.Chk_Paint.ForeColor = System.Drawing.Color.Black
        Me.Chk_Paint.Name = "Chk_Paint"
        Me.Chk_Paint.Tag = "Graphics"
        Me.Chk_Paint.UseVisualStyleBackColor = True
        '
        'Chk_IrFanView
        '
        resources.ApplyResources(Me.Chk_IrFanView, "Chk_IrFanView")
        Me.Chk_IrFanView.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_IrFanView.FlatAppearance.BorderSize = 0
        Me.Chk_IrFanView.ForeColor = System.Drawing.Color.Black
        Me.Chk_IrFanView.Name = "Chk_IrFanView"
        Me.Chk_IrFanView.Tag = "Graphics"
        Me.Chk_IrFanView.UseVisualStyleBackColor = True
        '
        'Chk_Gimp
        '
        resources.ApplyResources(Me.Chk_Gimp, "Chk_Gimp")
        Me.Chk_Gimp.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Gimp.FlatAppearance.BorderSize = 0
        Me.Chk_Gimp.ForeColor = System.Drawing.Color.Black
        Me.Chk_Gimp.Name = "Chk_Gimp"
        Me.Chk_Gimp.Tag = "Graphics"
        Me.Chk_Gimp.UseVisualStyleBackColor = True
        '
        'Chk_Zoner
        '
        resources.ApplyResources(Me.Chk_Zoner, "Chk_Zoner")
        Me.Chk_Zoner.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Zoner.FlatAppearance.BorderSize = 0
        Me.Chk_Zoner.ForeColor = System.Drawing.Color.Black
        Me.Chk_Zoner.Name = "Chk_Zoner"
        Me.Chk_Zoner.Tag = "Graphics"
        Me.Chk_Zoner.UseVisualStyleBackColor = True
        '
        'Chk_FastStoneImageViewer
        '
        resources.ApplyResources(Me.Chk_FastStoneImageViewer, "Chk_FastStoneImageViewer")
        Me.Chk_FastStoneImageViewer.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_FastStoneImageViewer.FlatAppearance.BorderSize = 0
        Me.Chk_FastStoneImageViewer.ForeColor = System.Drawing.Color.Black
        Me.Chk_FastStoneImageViewer.Name = "Chk_FastStoneImageViewer"
        Me.Chk_FastStoneImageViewer.Tag = "Graphics"
        Me.Chk_FastStoneImageViewer.UseVisualStyleBackColor = True
        '
        'Chk_LibreCAD
        '
        resources.ApplyResources(Me.Chk_LibreCAD, "Chk_LibreCAD")
        Me.Chk_LibreCAD.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_LibreCAD.FlatAppearance.BorderSize = 0
        Me.Chk_LibreCAD.ForeColor = System.Drawing.Color.Black
        Me.Chk_LibreCAD.Name = "Chk_LibreCAD"
        Me.Chk_LibreCAD.Tag = "Graphics"
        Me.Chk_LibreCAD.UseVisualStyleBackColor = True
        '
        'Chk_Inkscape
        '
        resources.ApplyResources(Me.Chk_Inkscape, "Chk_Inkscape")
        Me.Chk_Inkscape.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Inkscape.FlatAppearance.BorderSize = 0
        Me.Chk_Inkscape.ForeColor = System.Drawing.Color.Black
        Me.Chk_Inkscape.Name = "Chk_Inkscape"
        Me.Chk_Inkscape.Tag = "Graphics"
        Me.Chk_Inkscape.UseVisualStyleBackColor = True
        '
        'Chk_360TotalSecurity
        '
        resources.ApplyResources(Me.Chk_360TotalSecurity, "Chk_360TotalSecurity")
        Me.Chk_360TotalSecurity.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_360TotalSecurity.FlatAppearance.BorderSize = 0
        Me.Chk_360TotalSecurity.ForeColor = System.Drawing.Color.Black
        Me.Chk_360TotalSecurity.Name = "Chk_360TotalSecurity"
        Me.Chk_360TotalSecurity.Tag = "Security"
        Me.Chk_360TotalSecurity.UseVisualStyleBackColor = True
        '
        'Chk_IObitMalwareFighter
        '
        resources.ApplyResources(Me.Chk_IObitMalwareFighter, "Chk_IObitMalwareFighter")
        Me.Chk_IObitMalwareFighter.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_IObitMalwareFighter.FlatAppearance.BorderSize = 0
        Me.Chk_IObitMalwareFighter.ForeColor = System.Drawing.Color.Black
        Me.Chk_IObitMalwareFighter.Name = "Chk_IObitMalwareFighter"
        Me.Chk_IObitMalwareFighter.Tag = "Utilities"
        Me.Chk_IObitMalwareFighter.UseVisualStyleBackColor = True
        '
        'Chk_Malwarebytes
        '
        resources.ApplyResources(Me.Chk_Malwarebytes, "Chk_Malwarebytes")
        Me.Chk_Malwarebytes.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Malwarebytes.FlatAppearance.BorderSize = 0
        Me.Chk_Malwarebytes.ForeColor = System.Drawing.Color.Black
        Me.Chk_Malwarebytes.Name = "Chk_Malwarebytes"
        Me.Chk_Malwarebytes.Tag = "Security"
        Me.Chk_Malwarebytes.UseVisualStyleBackColor = True
        '
        'Chk_Spybot
        '
        resources.ApplyResources(Me.Chk_Spybot, "Chk_Spybot")
        Me.Chk_Spybot.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Spybot.FlatAppearance.BorderSize = 0
        Me.Chk_Spybot.ForeColor = System.Drawing.Color.Black
        Me.Chk_Spybot.Name = "Chk_Spybot"
        Me.Chk_Spybot.Tag = "Security"
        Me.Chk_Spybot.UseVisualStyleBackColor = True
        '
        'Chk_RogueKiller
        '
        resources.ApplyResources(Me.Chk_RogueKiller, "Chk_RogueKiller")
        Me.Chk_RogueKiller.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_RogueKiller.FlatAppearance.BorderSize = 0
        Me.Chk_RogueKiller.ForeColor = System.Drawing.Color.Black
        Me.Chk_RogueKiller.Name = "Chk_RogueKiller"
        Me.Chk_RogueKiller.Tag = "Security"
        Me.Chk_RogueKiller.UseVisualStyleBackColor = True
        '
        'Chk_KeePass
        '
        resources.ApplyResources(Me.Chk_KeePass, "Chk_KeePass")
        Me.Chk_KeePass.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_KeePass.FlatAppearance.BorderSize = 0
        Me.Chk_KeePass.ForeColor = System.Drawing.Color.Black
        Me.Chk_KeePass.Name = "Chk_KeePass"
        Me.Chk_KeePass.Tag = "Security"
        Me.Chk_KeePass.UseVisualStyleBackColor = True
        '
        'Chk_SUPERAntiSpyware
        '
        resources.ApplyResources(Me.Chk_SUPERAntiSpyware, "Chk_SUPERAntiSpyware")
        Me.Chk_SUPERAntiSpyware.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_SUPERAntiSpyware.FlatAppearance.BorderSize = 0
        Me.Chk_SUPERAntiSpyware.ForeColor = System.Drawing.Color.Black
        Me.Chk_SUPERAntiSpyware.Name = "Chk_SUPERAntiSpyware"
        Me.Chk_SUPERAntiSpyware.Tag = "Security"
        Me.Chk_SUPERAntiSpyware.UseVisualStyleBackColor = True
        '
        'Chk_AvastAntivirus
        '
        resources.ApplyResources(Me.Chk_AvastAntivirus, "Chk_AvastAntivirus")
        Me.Chk_AvastAntivirus.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_AvastAntivirus.FlatAppearance.BorderSize = 0
        Me.Chk_AvastAntivirus.ForeColor = System.Drawing.Color.Black
        Me.Chk_AvastAntivirus.Name = "Chk_AvastAntivirus"
        Me.Chk_AvastAntivirus.Tag = "Security"
        Me.Chk_AvastAntivirus.UseVisualStyleBackColor = True
        '
        'Chk_AVG
        '
        resources.ApplyResources(Me.Chk_AVG, "Chk_AVG")
        Me.Chk_AVG.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_AVG.FlatAppearance.BorderSize = 0
        Me.Chk_AVG.ForeColor = System.Drawing.Color.Black
        Me.Chk_AVG.Name = "Chk_AVG"
        Me.Chk_AVG.Tag = "Security"
        Me.Chk_AVG.UseVisualStyleBackColor = True
        '
        'Chk_GlassWire
        '
        resources.ApplyResources(Me.Chk_GlassWire, "Chk_GlassWire")
        Me.Chk_GlassWire.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_GlassWire.FlatAppearance.BorderSize = 0
        Me.Chk_GlassWire.ForeColor = System.Drawing.Color.Black
        Me.Chk_GlassWire.Name = "Chk_GlassWire"
        Me.Chk_GlassWire.Tag = "Security"
        Me.Chk_GlassWire.UseVisualStyleBackColor = True
        '
        'Chk_GoogleEarth
        '
        resources.ApplyResources(Me.Chk_GoogleEarth, "Chk_GoogleEarth")
        Me.Chk_GoogleEarth.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_GoogleEarth.FlatAppearance.BorderSize = 0
        Me.Chk_GoogleEarth.ForeColor = System.Drawing.Color.Black
        Me.Chk_GoogleEarth.Name = "Chk_GoogleEarth"
        Me.Chk_GoogleEarth.Tag = "Miscellaneous"
        Me.Chk_GoogleEarth.UseVisualStyleBackColor = True
        '
        'Chk_MyPhoneExplorer
        '
        resources.ApplyResources(Me.Chk_MyPhoneExplorer, "Chk_MyPhoneExplorer")
        Me.Chk_MyPhoneExplorer.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_MyPhoneExplorer.FlatAppearance.BorderSize = 0
        Me.Chk_MyPhoneExplorer.ForeColor = System.Drawing.Color.Black
        Me.Chk_MyPhoneExplorer.Name = "Chk_MyPhoneExplorer"
        Me.Chk_MyPhoneExplorer.Tag = "Miscellaneous"
        Me.Chk_MyPhoneExplorer.UseVisualStyleBackColor = True
        '
        'Chk_SonyPC
        '
        resources.ApplyResources(Me.Chk_SonyPC, "Chk_SonyPC")
        Me.Chk_SonyPC.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_SonyPC.FlatAppearance.BorderSize = 0
        Me.Chk_SonyPC.ForeColor = System.Drawing.Color.Black
        Me.Chk_SonyPC.Name = "Chk_SonyPC"
        Me.Chk_SonyPC.Tag = "Miscellaneous"
        Me.Chk_SonyPC.UseVisualStyleBackColor = True
        '
        'Chk_WorldWideTelescope
        '
        resources.ApplyResources(Me.Chk_WorldWideTelescope, "Chk_WorldWideTelescope")
        Me.Chk_WorldWideTelescope.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_WorldWideTelescope.FlatAppearance.BorderSize = 0
        Me.Chk_WorldWideTelescope.ForeColor = System.Drawing.Color.Black
        Me.Chk_WorldWideTelescope.Name = "Chk_WorldWideTelescope"
        Me.Chk_WorldWideTelescope.Tag = "Miscellaneous"
        Me.Chk_WorldWideTelescope.UseVisualStyleBackColor = True
        '
        'Chk_SamsungKies
        '
        resources.ApplyResources(Me.Chk_SamsungKies, "Chk_SamsungKies")
        Me.Chk_SamsungKies.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_SamsungKies.FlatAppearance.BorderSize = 0
        Me.Chk_SamsungKies.ForeColor = System.Drawing.Color.Black
        Me.Chk_SamsungKies.Name = "Chk_SamsungKies"
        Me.Chk_SamsungKies.Tag = "Miscellaneous"
        Me.Chk_SamsungKies.UseVisualStyleBackColor = True
        '
        'Chk_GOGGalaxy
        '
        resources.ApplyResources(Me.Chk_GOGGalaxy, "Chk_GOGGalaxy")
        Me.Chk_GOGGalaxy.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_GOGGalaxy.FlatAppearance.BorderSize = 0
        Me.Chk_GOGGalaxy.ForeColor = System.Drawing.Color.Black
        Me.Chk_GOGGalaxy.Name = "Chk_GOGGalaxy"
        Me.Chk_GOGGalaxy.Tag = "Gaming"
        Me.Chk_GOGGalaxy.UseVisualStyleBackColor = True
        '
        'Chk_EAApp
        '
        Me.Chk_EAApp.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_EAApp.FlatAppearance.BorderSize = 0
        resources.ApplyResources(Me.Chk_EAApp, "Chk_EAApp")
        Me.Chk_EAApp.ForeColor = System.Drawing.Color.Black
        Me.Chk_EAApp.Name = "Chk_EAApp"
        Me.Chk_EAApp.Tag = "Gaming"
        Me.Chk_EAApp.UseVisualStyleBackColor = True
        '
        'Chk_NvidiaPhysX
        '
        resources.ApplyResources(Me.Chk_NvidiaPhysX, "Chk_NvidiaPhysX")
        Me.Chk_NvidiaPhysX.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_NvidiaPhysX.FlatAppearance.BorderSize = 0
        Me.Chk_NvidiaPhysX.ForeColor = System.Drawing.Color.Black
        Me.Chk_NvidiaPhysX.Name = "Chk_NvidiaPhysX"
        Me.Chk_NvidiaPhysX.Tag = "Gaming"
        Me.Chk_NvidiaPhysX.UseVisualStyleBackColor = True
        '
        'Chk_Uplay
        '
        resources.ApplyResources(Me.Chk_Uplay, "Chk_Uplay")
        Me.Chk_Uplay.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Uplay.FlatAppearance.BorderSize = 0
        Me.Chk_Uplay.ForeColor = System.Drawing.Color.Black
        Me.Chk_Uplay.Name = "Chk_Uplay"
        Me.Chk_Uplay.Tag = "Gaming"
        Me.Chk_Uplay.UseVisualStyleBackColor = True
        '
        'Chk_Steam
        '
        resources.ApplyResources(Me.Chk_Steam, "Chk_Steam")
        Me.Chk_Steam.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Steam.FlatAppearance.BorderSize = 0
        Me.Chk_Steam.ForeColor = System.Drawing.Color.Black
        Me.Chk_Steam.Name = "Chk_Steam"
        Me.Chk_Steam.Tag = "Gaming"
        Me.Chk_Steam.UseVisualStyleBackColor = True
        '
        'Chk_PortableSpeccy
        '
        resources.ApplyResources(Me.Chk_PortableSpeccy, "Chk_PortableSpeccy")
        Me.Chk_PortableSpeccy.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PortableSpeccy.FlatAppearance.BorderSize = 0
        Me.Chk_PortableSpeccy.ForeColor = System.Drawing.Color.Black
        Me.Chk_PortableSpeccy.Name = "Chk_PortableSpeccy"
        Me.Chk_PortableSpeccy.Tag = "Portable"
        Me.Chk_PortableSpeccy.UseVisualStyleBackColor = True
        '
        'Chk_PortableUltimateWindowsTweaker
        '
        resources.ApplyResources(Me.Chk_PortableUltimateWindowsTweaker, "Chk_PortableUltimateWindowsTweaker")
        Me.Chk_PortableUltimateWindowsTweaker.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PortableUltimateWindowsTweaker.FlatAppearance.BorderSize = 0
        Me.Chk_PortableUltimateWindowsTweaker.ForeColor = System.Drawing.Color.Black
        Me.Chk_PortableUltimateWindowsTweaker.Name = "Chk_PortableUltimateWindowsTweaker"
        Me.Chk_PortableUltimateWindowsTweaker.Tag = "Portable"
        Me.Chk_PortableUltimateWindowsTweaker.UseVisualStyleBackColor = True
        '
        'Chk_PortableAdwCleaner
        '
        resources.ApplyResources(Me.Chk_PortableAdwCleaner, "Chk_PortableAdwCleaner")
        Me.Chk_PortableAdwCleaner.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PortableAdwCleaner.FlatAppearance.BorderSize = 0
        Me.Chk_PortableAdwCleaner.ForeColor = System.Drawing.Color.Black
        Me.Chk_PortableAdwCleaner.Name = "Chk_PortableAdwCleaner"
        Me.Chk_PortableAdwCleaner.Tag = "Portable"
        Me.Chk_PortableAdwCleaner.UseVisualStyleBackColor = True
        '
        'Chk_PortableTorBrowser
        '
        resources.ApplyResources(Me.Chk_PortableTorBrowser, "Chk_PortableTorBrowser")
        Me.Chk_PortableTorBrowser.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PortableTorBrowser.FlatAppearance.BorderSize = 0
        Me.Chk_PortableTorBrowser.ForeColor = System.Drawing.Color.Black
        Me.Chk_PortableTorBrowser.Name = "Chk_PortableTorBrowser"
        Me.Chk_PortableTorBrowser.Tag = "Portable"
        Me.Chk_PortableTorBrowser.UseVisualStyleBackColor = True
        '
        'Chk_PortableDOSBox
        '
        resources.ApplyResources(Me.Chk_PortableDOSBox, "Chk_PortableDOSBox")
        Me.Chk_PortableDOSBox.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PortableDOSBox.FlatAppearance.BorderSize = 0
        Me.Chk_PortableDOSBox.ForeColor = System.Drawing.Color.Black
        Me.Chk_PortableDOSBox.Name = "Chk_PortableDOSBox"
        Me.Chk_PortableDOSBox.Tag = "Portable"
        Me.Chk_PortableDOSBox.UseVisualStyleBackColor = True
        '
        'Chk_PortableRufus
        '
        resources.ApplyResources(Me.Chk_PortableRufus, "Chk_PortableRufus")
        Me.Chk_PortableRufus.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PortableRufus.FlatAppearance.BorderSize = 0
        Me.Chk_PortableRufus.ForeColor = System.Drawing.Color.Black
        Me.Chk_PortableRufus.Name = "Chk_PortableRufus"
        Me.Chk_PortableRufus.Tag = "Portable"
        Me.Chk_PortableRufus.UseVisualStyleBackColor = True
        '
        'Chk_PortableWSUSOfflineUpdates
        '
        resources.ApplyResources(Me.Chk_PortableWSUSOfflineUpdates, "Chk_PortableWSUSOfflineUpdates")
        Me.Chk_PortableWSUSOfflineUpdates.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PortableWSUSOfflineUpdates.FlatAppearance.BorderSize = 0
        Me.Chk_PortableWSUSOfflineUpdates.ForeColor = System.Drawing.Color.Black
        Me.Chk_PortableWSUSOfflineUpdates.Name = "Chk_PortableWSUSOfflineUpdates"
        Me.Chk_PortableWSUSOfflineUpdates.Tag = "Portable"
        Me.Chk_PortableWSUSOfflineUpdates.UseVisualStyleBackColor = True
        '
        'Chk_PortableRecuva
        '
        resources.ApplyResources(Me.Chk_PortableRecuva, "Chk_PortableRecuva")
        Me.Chk_PortableRecuva.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PortableRecuva.FlatAppearance.BorderSize = 0
        Me.Chk_PortableRecuva.ForeColor = System.Drawing.Color.Black
        Me.Chk_PortableRecuva.Name = "Chk_PortableRecuva"
        Me.Chk_PortableRecuva.Tag = "Portable"
        Me.Chk_PortableRecuva.UseVisualStyleBackColor = True
        '
        'Chk_PortableWindowsUpdateMiniTool
        '
        resources.ApplyResources(Me.Chk_PortableWindowsUpdateMiniTool, "Chk_PortableWindowsUpdateMiniTool")
        Me.Chk_PortableWindowsUpdateMiniTool.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PortableWindowsUpdateMiniTool.FlatAppearance.BorderSize = 0
        Me.Chk_PortableWindowsUpdateMiniTool.ForeColor = System.Drawing.Color.Black
        Me.Chk_PortableWindowsUpdateMiniTool.Name = "Chk_PortableWindowsUpdateMiniTool"
        Me.Chk_PortableWindowsUpdateMiniTool.Tag = "Portable"
        Me.Chk_PortableWindowsUpdateMiniTool.UseVisualStyleBackColor = True
        '
        'Chk_PortableComboFix
        '
        resources.ApplyResources(Me.Chk_PortableComboFix, "Chk_PortableComboFix")
        Me.Chk_PortableComboFix.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PortableComboFix.FlatAppearance.BorderSize = 0
        Me.Chk_PortableComboFix.ForeColor = System.Drawing.Color.Black
        Me.Chk_PortableComboFix.Name = "Chk_PortableComboFix"
        Me.Chk_PortableComboFix.Tag = "Portable"
        Me.Chk_PortableComboFix.UseVisualStyleBackColor = True
        '
        'Chk_PortableWindowsRepair
        '
        resources.ApplyResources(Me.Chk_PortableWindowsRepair, "Chk_PortableWindowsRepair")
        Me.Chk_PortableWindowsRepair.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PortableWindowsRepair.FlatAppearance.BorderSize = 0
        Me.Chk_PortableWindowsRepair.ForeColor = System.Drawing.Color.Black
        Me.Chk_PortableWindowsRepair.Name = "Chk_PortableWindowsRepair"
        Me.Chk_PortableWindowsRepair.Tag = "Portable"
        Me.Chk_PortableWindowsRepair.UseVisualStyleBackColor = True
        '
        'Chk_PortableInSpectre
        '
        resources.ApplyResources(Me.Chk_PortableInSpectre, "Chk_PortableInSpectre")
        Me.Chk_PortableInSpectre.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PortableInSpectre.FlatAppearance.BorderSize = 0
        Me.Chk_PortableInSpectre.ForeColor = System.Drawing.Color.Black
        Me.Chk_PortableInSpectre.Name = "Chk_PortableInSpectre"
        Me.Chk_PortableInSpectre.Tag = "Portable"
        Me.Chk_PortableInSpectre.UseVisualStyleBackColor = True
        '
        'Chk_PortableSysinternalsSuite
        '
        resources.ApplyResources(Me.Chk_PortableSysinternalsSuite, "Chk_PortableSysinternalsSuite")
        Me.Chk_PortableSysinternalsSuite.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PortableSysinternalsSuite.FlatAppearance.BorderSize = 0
        Me.Chk_PortableSysinternalsSuite.ForeColor = System.Drawing.Color.Black
        Me.Chk_PortableSysinternalsSuite.Name = "Chk_PortableSysinternalsSuite"
        Me.Chk_PortableSysinternalsSuite.Tag = "Portable"
        Me.Chk_PortableSysinternalsSuite.UseVisualStyleBackColor = True
        '
        'Chk_PortableRogueKillerx86
        '
        resources.ApplyResources(Me.Chk_PortableRogueKillerx86, "Chk_PortableRogueKillerx86")
        Me.Chk_PortableRogueKillerx86.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PortableRogueKillerx86.FlatAppearance.BorderSize = 0
        Me.Chk_PortableRogueKillerx86.ForeColor = System.Drawing.Color.Black
        Me.Chk_PortableRogueKillerx86.Name = "Chk_PortableRogueKillerx86"
        Me.Chk_PortableRogueKillerx86.Tag = "Portable"
        Me.Chk_PortableRogueKillerx86.UseVisualStyleBackColor = True
        '
        'Chk_PortableSubtitleWorkshop
        '
        resources.ApplyResources(Me.Chk_PortableSubtitleWorkshop, "Chk_PortableSubtitleWorkshop")
        Me.Chk_PortableSubtitleWorkshop.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PortableSubtitleWorkshop.FlatAppearance.BorderSize = 0
        Me.Chk_PortableSubtitleWorkshop.ForeColor = System.Drawing.Color.Black
        Me.Chk_PortableSubtitleWorkshop.Name = "Chk_PortableSubtitleWorkshop"
        Me.Chk_PortableSubtitleWorkshop.Tag = "Portable"
        Me.Chk_PortableSubtitleWorkshop.UseVisualStyleBackColor = True
        '
        'Chk_PortableGeekUninstaller
        '
        resources.ApplyResources(Me.Chk_PortableGeekUninstaller, "Chk_PortableGeekUninstaller")
        Me.Chk_PortableGeekUninstaller.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PortableGeekUninstaller.FlatAppearance.BorderSize = 0
        Me.Chk_PortableGeekUninstaller.ForeColor = System.Drawing.Color.Black
        Me.Chk_PortableGeekUninstaller.Name = "Chk_PortableGeekUninstaller"
        Me.Chk_PortableGeekUninstaller.Tag = "Portable"
        Me.Chk_PortableGeekUninstaller.UseVisualStyleBackColor = True
        '
        'Chk_PortableSpeedyFox
        '
        resources.ApplyResources(Me.Chk_PortableSpeedyFox, "Chk_PortableSpeedyFox")
        Me.Chk_PortableSpeedyFox.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PortableSpeedyFox.FlatAppearance.BorderSize = 0
        Me.Chk_PortableSpeedyFox.ForeColor = System.Drawing.Color.Black
        Me.Chk_PortableSpeedyFox.Name = "Chk_PortableSpeedyFox"
        Me.Chk_PortableSpeedyFox.Tag = "Portable"
        Me.Chk_PortableSpeedyFox.UseVisualStyleBackColor = True
        '
        'Chk_PortableGPUZ
        '
        resources.ApplyResources(Me.Chk_PortableGPUZ, "Chk_PortableGPUZ")
        Me.Chk_PortableGPUZ.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PortableGPUZ.FlatAppearance.BorderSize = 0
        Me.Chk_PortableGPUZ.ForeColor = System.Drawing.Color.Black
        Me.Chk_PortableGPUZ.Name = "Chk_PortableGPUZ"
        Me.Chk_PortableGPUZ.Tag = "Portable"
        Me.Chk_PortableGPUZ.UseVisualStyleBackColor = True
        '
        'Chk_PortableDefraggler
        '
        resources.ApplyResources(Me.Chk_PortableDefraggler, "Chk_PortableDefraggler")
        Me.Chk_PortableDefraggler.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PortableDefraggler.FlatAppearance.BorderSize = 0
        Me.Chk_PortableDefraggler.ForeColor = System.Drawing.Color.Black
        Me.Chk_PortableDefraggler.Name = "Chk_PortableDefraggler"
        Me.Chk_PortableDefraggler.Tag = "Portable"
        Me.Chk_PortableDefraggler.UseVisualStyleBackColor = True
        '
        'Chk_PortableRogueKillerx64
        '
        resources.ApplyResources(Me.Chk_PortableRogueKillerx64, "Chk_PortableRogueKillerx64")
        Me.Chk_PortableRogueKillerx64.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PortableRogueKillerx64.FlatAppearance.BorderSize = 0
        Me.Chk_PortableRogueKillerx64.ForeColor = System.Drawing.Color.Black
        Me.Chk_PortableRogueKillerx64.Name = "Chk_PortableRogueKillerx64"
        Me.Chk_PortableRogueKillerx64.Tag = "Portable"
        Me.Chk_PortableRogueKillerx64.UseVisualStyleBackColor = True
        '
        'Chk_PortableCCleaner
        '
        resources.ApplyResources(Me.Chk_PortableCCleaner, "Chk_PortableCCleaner")
        Me.Chk_PortableCCleaner.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PortableCCleaner.FlatAppearance.BorderSize = 0
        Me.Chk_PortableCCleaner.ForeColor = System.Drawing.Color.Black
        Me.Chk_PortableCCleaner.Name = "Chk_PortableCCleaner"
        Me.Chk_PortableCCleaner.Tag = "Portable"
        Me.Chk_PortableCCleaner.UseVisualStyleBackColor = True
        '
        'Chk_PortableDDU
        '
        resources.ApplyResources(Me.Chk_PortableDDU, "Chk_PortableDDU")
        Me.Chk_PortableDDU.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PortableDDU.FlatAppearance.BorderSize = 0
        Me.Chk_PortableDDU.ForeColor = System.Drawing.Color.Black
        Me.Chk_PortableDDU.Name = "Chk_PortableDDU"
        Me.Chk_PortableDDU.Tag = "Portable"
        Me.Chk_PortableDDU.UseVisualStyleBackColor = True
        '
        'Chk_PortableDesktopOKx64
        '
        resources.ApplyResources(Me.Chk_PortableDesktopOKx64, "Chk_PortableDesktopOKx64")
        Me.Chk_PortableDesktopOKx64.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PortableDesktopOKx64.FlatAppearance.BorderSize = 0
        Me.Chk_PortableDesktopOKx64.ForeColor = System.Drawing.Color.Black
        Me.Chk_PortableDesktopOKx64.Name = "Chk_PortableDesktopOKx64"
        Me.Chk_PortableDesktopOKx64.Tag = "Portable"
        Me.Chk_PortableDesktopOKx64.UseVisualStyleBackColor = True
        '
        'Chk_PortableKasperskyTDSSKiller
        '
        resources.ApplyResources(Me.Chk_PortableKasperskyTDSSKiller, "Chk_PortableKasperskyTDSSKiller")
        Me.Chk_PortableKasperskyTDSSKiller.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PortableKasperskyTDSSKiller.FlatAppearance.BorderSize = 0
        Me.Chk_PortableKasperskyTDSSKiller.ForeColor = System.Drawing.Color.Black
        Me.Chk_PortableKasperskyTDSSKiller.Name = "Chk_PortableKasperskyTDSSKiller"
        Me.Chk_PortableKasperskyTDSSKiller.Tag = "Portable"
        Me.Chk_PortableKasperskyTDSSKiller.UseVisualStyleBackColor = True
        '
        'Chk_PortableRKill
        '
        resources.ApplyResources(Me.Chk_PortableRKill, "Chk_PortableRKill")
        Me.Chk_PortableRKill.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PortableRKill.FlatAppearance.BorderSize = 0
        Me.Chk_PortableRKill.ForeColor = System.Drawing.Color.Black
        Me.Chk_PortableRKill.Name = "Chk_PortableRKill"
        Me.Chk_PortableRKill.Tag = "Portable"
        Me.Chk_PortableRKill.UseVisualStyleBackColor = True
        '
        'Chk_PortableOOShutUp
        '
        resources.ApplyResources(Me.Chk_PortableOOShutUp, "Chk_PortableOOShutUp")
        Me.Chk_PortableOOShutUp.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PortableOOShutUp.FlatAppearance.BorderSize = 0
        Me.Chk_PortableOOShutUp.ForeColor = System.Drawing.Color.Black
        Me.Chk_PortableOOShutUp.Name = "Chk_PortableOOShutUp"
        Me.Chk_PortableOOShutUp.Tag = "Portable"
        Me.Chk_PortableOOShutUp.UseVisualStyleBackColor = True
        '
        'Chk_PortableDShutdown
        '
        resources.ApplyResources(Me.Chk_PortableDShutdown, "Chk_PortableDShutdown")
        Me.Chk_PortableDShutdown.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PortableDShutdown.FlatAppearance.BorderSize = 0
        Me.Chk_PortableDShutdown.ForeColor = System.Drawing.Color.Black
        Me.Chk_PortableDShutdown.Name = "Chk_PortableDShutdown"
        Me.Chk_PortableDShutdown.Tag = "Portable"
        Me.Chk_PortableDShutdown.UseVisualStyleBackColor = True
        '
        'Chk_PortableASSSDBenchmark
        '
        resources.ApplyResources(Me.Chk_PortableASSSDBenchmark, "Chk_PortableASSSDBenchmark")
        Me.Chk_PortableASSSDBenchmark.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PortableASSSDBenchmark.FlatAppearance.BorderSize = 0
        Me.Chk_PortableASSSDBenchmark.ForeColor = System.Drawing.Color.Black
        Me.Chk_PortableASSSDBenchmark.Name = "Chk_PortableASSSDBenchmark"
        Me.Chk_PortableASSSDBenchmark.Tag = "Portable"
        Me.Chk_PortableASSSDBenchmark.UseVisualStyleBackColor = True
        '
        'Chk_PortableDesktopOK
        '
        resources.ApplyResources(Me.Chk_PortableDesktopOK, "Chk_PortableDesktopOK")
        Me.Chk_PortableDesktopOK.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PortableDesktopOK.FlatAppearance.BorderSize = 0
        Me.Chk_PortableDesktopOK.ForeColor = System.Drawing.Color.Black
        Me.Chk_PortableDesktopOK.Name = "Chk_PortableDesktopOK"
        Me.Chk_PortableDesktopOK.Tag = "Portable"
        Me.Chk_PortableDesktopOK.UseVisualStyleBackColor = True
        '
        'Lbl_PortableSoftwareHeader
        '
        Me.Lbl_PortableSoftwareHeader.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Lbl_PortableSoftwareHeader, "Lbl_PortableSoftwareHeader")
        Me.Lbl_PortableSoftwareHeader.ForeColor = System.Drawing.Color.Black
        Me.Lbl_PortableSoftwareHeader.Name = "Lbl_PortableSoftwareHeader"
        '
        'Chk_WiseRegistryCleaner
        '
        resources.ApplyResources(Me.Chk_WiseRegistryCleaner, "Chk_WiseRegistryCleaner")
        Me.Chk_WiseRegistryCleaner.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_WiseRegistryCleaner.FlatAppearance.BorderSize = 0
        Me.Chk_WiseRegistryCleaner.ForeColor = System.Drawing.Color.Black
        Me.Chk_WiseRegistryCleaner.Name = "Chk_WiseRegistryCleaner"
        Me.Chk_WiseRegistryCleaner.Tag = "Utilities"
        Me.Chk_WiseRegistryCleaner.UseVisualStyleBackColor = True
        '
        'Chk_WindowsRepair
        '
        resources.ApplyResources(Me.Chk_WindowsRepair, "Chk_WindowsRepair")
        Me.Chk_WindowsRepair.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_WindowsRepair.FlatAppearance.BorderSize = 0
        Me.Chk_WindowsRepair.ForeColor = System.Drawing.Color.Black
        Me.Chk_WindowsRepair.Name = "Chk_WindowsRepair"
        Me.Chk_WindowsRepair.Tag = "Utilities"
        Me.Chk_WindowsRepair.UseVisualStyleBackColor = True
        '
        'Chk_WhoCrashed
        '
        resources.ApplyResources(Me.Chk_WhoCrashed, "Chk_WhoCrashed")
        Me.Chk_WhoCrashed.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_WhoCrashed.FlatAppearance.BorderSize = 0
        Me.Chk_WhoCrashed.ForeColor = System.Drawing.Color.Black
        Me.Chk_WhoCrashed.Name = "Chk_WhoCrashed"
        Me.Chk_WhoCrashed.Tag = "Utilities"
        Me.Chk_WhoCrashed.UseVisualStyleBackColor = True
        '
        'Chk_Unchecky
        '
        resources.ApplyResources(Me.Chk_Unchecky, "Chk_Unchecky")
        Me.Chk_Unchecky.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Unchecky.FlatAppearance.BorderSize = 0
        Me.Chk_Unchecky.ForeColor = System.Drawing.Color.Black
        Me.Chk_Unchecky.Name = "Chk_Unchecky"
        Me.Chk_Unchecky.Tag = "Utilities"
        Me.Chk_Unchecky.UseVisualStyleBackColor = True
        '
        'Chk_TeraCopy
        '
        resources.ApplyResources(Me.Chk_TeraCopy, "Chk_TeraCopy")
        Me.Chk_TeraCopy.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_TeraCopy.FlatAppearance.BorderSize = 0
        Me.Chk_TeraCopy.ForeColor = System.Drawing.Color.Black
        Me.Chk_TeraCopy.Name = "Chk_TeraCopy"
        Me.Chk_TeraCopy.Tag = "Utilities"
        Me.Chk_TeraCopy.UseVisualStyleBackColor = True
        '
        'Chk_WinUAE
        '
        resources.ApplyResources(Me.Chk_WinUAE, "Chk_WinUAE")
        Me.Chk_WinUAE.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_WinUAE.FlatAppearance.BorderSize = 0
        Me.Chk_WinUAE.ForeColor = System.Drawing.Color.Black
        Me.Chk_WinUAE.Name = "Chk_WinUAE"
        Me.Chk_WinUAE.Tag = "Utilities"
        Me.Chk_WinUAE.UseVisualStyleBackColor = True
        '
        'Chk_WiseCare365
        '
        resources.ApplyResources(Me.Chk_WiseCare365, "Chk_WiseCare365")
        Me.Chk_WiseCare365.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_WiseCare365.FlatAppearance.BorderSize = 0
        Me.Chk_WiseCare365.ForeColor = System.Drawing.Color.Black
        Me.Chk_WiseCare365.Name = "Chk_WiseCare365"
        Me.Chk_WiseCare365.Tag = "Utilities"
        Me.Chk_WiseCare365.UseVisualStyleBackColor = True
        '
        'Chk_WiseProgramUninstall
        '
        resources.ApplyResources(Me.Chk_WiseProgramUninstall, "Chk_WiseProgramUninstall")
        Me.Chk_WiseProgramUninstall.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_WiseProgramUninstall.FlatAppearance.BorderSize = 0
        Me.Chk_WiseProgramUninstall.ForeColor = System.Drawing.Color.Black
        Me.Chk_WiseProgramUninstall.Name = "Chk_WiseProgramUninstall"
        Me.Chk_WiseProgramUninstall.Tag = "Utilities"
        Me.Chk_WiseProgramUninstall.UseVisualStyleBackColor = True
        '
        'Chk_WiseFolderHider
        '
        resources.ApplyResources(Me.Chk_WiseFolderHider, "Chk_WiseFolderHider")
        Me.Chk_WiseFolderHider.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_WiseFolderHider.FlatAppearance.BorderSize = 0
        Me.Chk_WiseFolderHider.ForeColor = System.Drawing.Color.Black
        Me.Chk_WiseFolderHider.Name = "Chk_WiseFolderHider"
        Me.Chk_WiseFolderHider.Tag = "Utilities"
        Me.Chk_WiseFolderHider.UseVisualStyleBackColor = True
        '
        'Chk_WiseDiskCleaner
        '
        resources.ApplyResources(Me.Chk_WiseDiskCleaner, "Chk_WiseDiskCleaner")
        Me.Chk_WiseDiskCleaner.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_WiseDiskCleaner.FlatAppearance.BorderSize = 0
        Me.Chk_WiseDiskCleaner.ForeColor = System.Drawing.Color.Black
        Me.Chk_WiseDiskCleaner.Name = "Chk_WiseDiskCleaner"
        Me.Chk_WiseDiskCleaner.Tag = "Utilities"
        Me.Chk_WiseDiskCleaner.UseVisualStyleBackColor = True
        '
        'Chk_SyncBackFree
        '
        resources.ApplyResources(Me.Chk_SyncBackFree, "Chk_SyncBackFree")
        Me.Chk_SyncBackFree.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_SyncBackFree.FlatAppearance.BorderSize = 0
        Me.Chk_SyncBackFree.ForeColor = System.Drawing.Color.Black
        Me.Chk_SyncBackFree.Name = "Chk_SyncBackFree"
        Me.Chk_SyncBackFree.Tag = "Utilities"
        Me.Chk_SyncBackFree.UseVisualStyleBackColor = True
        '
        'Chk_UltraSearch
        '
        resources.ApplyResources(Me.Chk_UltraSearch, "Chk_UltraSearch")
        Me.Chk_UltraSearch.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_UltraSearch.FlatAppearance.BorderSize = 0
        Me.Chk_UltraSearch.ForeColor = System.Drawing.Color.Black
        Me.Chk_UltraSearch.Name = "Chk_UltraSearch"
        Me.Chk_UltraSearch.Tag = "Utilities"
        Me.Chk_UltraSearch.UseVisualStyleBackColor = True
        '
        'Chk_SubtitleEdit
        '
        resources.ApplyResources(Me.Chk_SubtitleEdit, "Chk_SubtitleEdit")
        Me.Chk_SubtitleEdit.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_SubtitleEdit.FlatAppearance.BorderSize = 0
        Me.Chk_SubtitleEdit.ForeColor = System.Drawing.Color.Black
        Me.Chk_SubtitleEdit.Name = "Chk_SubtitleEdit"
        Me.Chk_SubtitleEdit.Tag = "Utilities"
        Me.Chk_SubtitleEdit.UseVisualStyleBackColor = True
        '
        'Chk_WinMerge
        '
        resources.ApplyResources(Me.Chk_WinMerge, "Chk_WinMerge")
        Me.Chk_WinMerge.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_WinMerge.FlatAppearance.BorderSize = 0
        Me.Chk_WinMerge.ForeColor = System.Drawing.Color.Black
        Me.Chk_WinMerge.Name = "Chk_WinMerge"
        Me.Chk_WinMerge.Tag = "Utilities"
        Me.Chk_WinMerge.UseVisualStyleBackColor = True
        '
        'Chk_Unlocker
        '
        resources.ApplyResources(Me.Chk_Unlocker, "Chk_Unlocker")
        Me.Chk_Unlocker.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Unlocker.FlatAppearance.BorderSize = 0
        Me.Chk_Unlocker.ForeColor = System.Drawing.Color.Black
        Me.Chk_Unlocker.Name = "Chk_Unlocker"
        Me.Chk_Unlocker.Tag = "Utilities"
        Me.Chk_Unlocker.UseVisualStyleBackColor = True
        '
        'Chk_TreeSizeFree
        '
        resources.ApplyResources(Me.Chk_TreeSizeFree, "Chk_TreeSizeFree")
        Me.Chk_TreeSizeFree.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_TreeSizeFree.FlatAppearance.BorderSize = 0
        Me.Chk_TreeSizeFree.ForeColor = System.Drawing.Color.Black
        Me.Chk_TreeSizeFree.Name = "Chk_TreeSizeFree"
        Me.Chk_TreeSizeFree.Tag = "Utilities"
        Me.Chk_TreeSizeFree.UseVisualStyleBackColor = True
        '
        'Chk_UltraDefrag
        '
        resources.ApplyResources(Me.Chk_UltraDefrag, "Chk_UltraDefrag")
        Me.Chk_UltraDefrag.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_UltraDefrag.FlatAppearance.BorderSize = 0
        Me.Chk_UltraDefrag.ForeColor = System.Drawing.Color.Black
        Me.Chk_UltraDefrag.Name = "Chk_UltraDefrag"
        Me.Chk_UltraDefrag.Tag = "Utilities"
        Me.Chk_UltraDefrag.UseVisualStyleBackColor = True
        '
        'Chk_OpenShot
        '
        resources.ApplyResources(Me.Chk_OpenShot, "Chk_OpenShot")
        Me.Chk_OpenShot.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_OpenShot.FlatAppearance.BorderSize = 0
        Me.Chk_OpenShot.ForeColor = System.Drawing.Color.Black
        Me.Chk_OpenShot.Name = "Chk_OpenShot"
        Me.Chk_OpenShot.Tag = "MediaTools"
        Me.Chk_OpenShot.UseVisualStyleBackColor = True
        '
        'Chk_MKVToolNix
        '
        resources.ApplyResources(Me.Chk_MKVToolNix, "Chk_MKVToolNix")
        Me.Chk_MKVToolNix.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_MKVToolNix.FlatAppearance.BorderSize = 0
        Me.Chk_MKVToolNix.ForeColor = System.Drawing.Color.Black
        Me.Chk_MKVToolNix.Name = "Chk_MKVToolNix"
        Me.Chk_MKVToolNix.Tag = "MediaTools"
        Me.Chk_MKVToolNix.UseVisualStyleBackColor = True
        '
        'Chk_Imgburn
        '
        resources.ApplyResources(Me.Chk_Imgburn, "Chk_Imgburn")
        Me.Chk_Imgburn.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Imgburn.FlatAppearance.BorderSize = 0
        Me.Chk_Imgburn.ForeColor = System.Drawing.Color.Black
        Me.Chk_Imgburn.Name = "Chk_Imgburn"
        Me.Chk_Imgburn.Tag = "MediaTools"
        Me.Chk_Imgburn.UseVisualStyleBackColor = True
        '
        'Chk_LMMS
        '
        resources.ApplyResources(Me.Chk_LMMS, "Chk_LMMS")
        Me.Chk_LMMS.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_LMMS.FlatAppearance.BorderSize = 0
        Me.Chk_LMMS.ForeColor = System.Drawing.Color.Black
        Me.Chk_LMMS.Name = "Chk_LMMS"
        Me.Chk_LMMS.Tag = "MediaTools"
        Me.Chk_LMMS.UseVisualStyleBackColor = True
        '
        'Chk_Etcher
        '
        resources.ApplyResources(Me.Chk_Etcher, "Chk_Etcher")
        Me.Chk_Etcher.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Etcher.FlatAppearance.BorderSize = 0
        Me.Chk_Etcher.ForeColor = System.Drawing.Color.Black
        Me.Chk_Etcher.Name = "Chk_Etcher"
        Me.Chk_Etcher.Tag = "MediaTools"
        Me.Chk_Etcher.UseVisualStyleBackColor = True
        '
        'Chk_CDBurnerXP
        '
        resources.ApplyResources(Me.Chk_CDBurnerXP, "Chk_CDBurnerXP")
        Me.Chk_CDBurnerXP.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_CDBurnerXP.FlatAppearance.BorderSize = 0
        Me.Chk_CDBurnerXP.ForeColor = System.Drawing.Color.Black
        Me.Chk_CDBurnerXP.Name = "Chk_CDBurnerXP"
        Me.Chk_CDBurnerXP.Tag = "MediaTools"
        Me.Chk_CDBurnerXP.UseVisualStyleBackColor = True
        '
        'Chk_ExactAudioCopy
        '
        resources.ApplyResources(Me.Chk_ExactAudioCopy, "Chk_ExactAudioCopy")
        Me.Chk_ExactAudioCopy.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_ExactAudioCopy.FlatAppearance.BorderSize = 0
        Me.Chk_ExactAudioCopy.ForeColor = System.Drawing.Color.Black
        Me.Chk_ExactAudioCopy.Name = "Chk_ExactAudioCopy"
        Me.Chk_ExactAudioCopy.Tag = "MediaTools"
        Me.Chk_ExactAudioCopy.UseVisualStyleBackColor = True
        '
        'Chk_HandBrake
        '
        resources.ApplyResources(Me.Chk_HandBrake, "Chk_HandBrake")
        Me.Chk_HandBrake.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_HandBrake.FlatAppearance.BorderSize = 0
        Me.Chk_HandBrake.ForeColor = System.Drawing.Color.Black
        Me.Chk_HandBrake.Name = "Chk_HandBrake"
        Me.Chk_HandBrake.Tag = "MediaTools"
        Me.Chk_HandBrake.UseVisualStyleBackColor = True
        '
        'Chk_FreeStudio
        '
        resources.ApplyResources(Me.Chk_FreeStudio, "Chk_FreeStudio")
        Me.Chk_FreeStudio.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_FreeStudio.FlatAppearance.BorderSize = 0
        Me.Chk_FreeStudio.ForeColor = System.Drawing.Color.Black
        Me.Chk_FreeStudio.Name = "Chk_FreeStudio"
        Me.Chk_FreeStudio.Tag = "MediaTools"
        Me.Chk_FreeStudio.UseVisualStyleBackColor = True
        '
        'Chk_FreemakeVideoConverter
        '
        resources.ApplyResources(Me.Chk_FreemakeVideoConverter, "Chk_FreemakeVideoConverter")
        Me.Chk_FreemakeVideoConverter.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_FreemakeVideoConverter.FlatAppearance.BorderSize = 0
        Me.Chk_FreemakeVideoConverter.ForeColor = System.Drawing.Color.Black
        Me.Chk_FreemakeVideoConverter.Name = "Chk_FreemakeVideoConverter"
        Me.Chk_FreemakeVideoConverter.Tag = "MediaTools"
        Me.Chk_FreemakeVideoConverter.UseVisualStyleBackColor = True
        '
        'Chk_XMediaRecode
        '
        resources.ApplyResources(Me.Chk_XMediaRecode, "Chk_XMediaRecode")
        Me.Chk_XMediaRecode.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_XMediaRecode.FlatAppearance.BorderSize = 0
        Me.Chk_XMediaRecode.ForeColor = System.Drawing.Color.Black
        Me.Chk_XMediaRecode.Name = "Chk_XMediaRecode"
        Me.Chk_XMediaRecode.Tag = "MediaTools"
        Me.Chk_XMediaRecode.UseVisualStyleBackColor = True
        '
        'Chk_XnView
        '
        resources.ApplyResources(Me.Chk_XnView, "Chk_XnView")
        Me.Chk_XnView.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_XnView.FlatAppearance.BorderSize = 0
        Me.Chk_XnView.ForeColor = System.Drawing.Color.Black
        Me.Chk_XnView.Name = "Chk_XnView"
        Me.Chk_XnView.Tag = "MediaTools"
        Me.Chk_XnView.UseVisualStyleBackColor = True
        '
        'Chk_XnViewMP
        '
        resources.ApplyResources(Me.Chk_XnViewMP, "Chk_XnViewMP")
        Me.Chk_XnViewMP.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_XnViewMP.FlatAppearance.BorderSize = 0
        Me.Chk_XnViewMP.ForeColor = System.Drawing.Color.Black
        Me.Chk_XnViewMP.Name = "Chk_XnViewMP"
        Me.Chk_XnViewMP.Tag = "MediaTools"
        Me.Chk_XnViewMP.UseVisualStyleBackColor = True
        '
        'Chk_DavMail
        '
        resources.ApplyResources(Me.Chk_DavMail, "Chk_DavMail")
        Me.Chk_DavMail.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_DavMail.FlatAppearance.BorderSize = 0
        Me.Chk_DavMail.ForeColor = System.Drawing.Color.Black
        Me.Chk_DavMail.Name = "Chk_DavMail"
        Me.Chk_DavMail.Tag = "Messaging"
        Me.Chk_DavMail.UseVisualStyleBackColor = True
        '
        'Chk_Thunderbird
        '
        resources.ApplyResources(Me.Chk_Thunderbird, "Chk_Thunderbird")
        Me.Chk_Thunderbird.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Thunderbird.FlatAppearance.BorderSize = 0
        Me.Chk_Thunderbird.ForeColor = System.Drawing.Color.Black
        Me.Chk_Thunderbird.Name = "Chk_Thunderbird"
        Me.Chk_Thunderbird.Tag = "Messaging"
        Me.Chk_Thunderbird.UseVisualStyleBackColor = True
        '
        'Chk_MSSkype
        '
        resources.ApplyResources(Me.Chk_MSSkype, "Chk_MSSkype")
        Me.Chk_MSSkype.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_MSSkype.ForeColor = System.Drawing.Color.Black
        Me.Chk_MSSkype.Name = "Chk_MSSkype"
        Me.Chk_MSSkype.Tag = "Messaging"
        Me.Chk_MSSkype.UseVisualStyleBackColor = True
        '
        'Chk_Pidgin
        '
        resources.ApplyResources(Me.Chk_Pidgin, "Chk_Pidgin")
        Me.Chk_Pidgin.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Pidgin.FlatAppearance.BorderSize = 0
        Me.Chk_Pidgin.ForeColor = System.Drawing.Color.Black
        Me.Chk_Pidgin.Name = "Chk_Pidgin"
        Me.Chk_Pidgin.Tag = "Messaging"
        Me.Chk_Pidgin.UseVisualStyleBackColor = True
        '
        'Chk_TeamSpeak
        '
        resources.ApplyResources(Me.Chk_TeamSpeak, "Chk_TeamSpeak")
        Me.Chk_TeamSpeak.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_TeamSpeak.FlatAppearance.BorderSize = 0
        Me.Chk_TeamSpeak.ForeColor = System.Drawing.Color.Black
        Me.Chk_TeamSpeak.Name = "Chk_TeamSpeak"
        Me.Chk_TeamSpeak.Tag = "Messaging"
        Me.Chk_TeamSpeak.UseVisualStyleBackColor = True
        '
        'Chk_Viber
        '
        resources.ApplyResources(Me.Chk_Viber, "Chk_Viber")
        Me.Chk_Viber.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Viber.FlatAppearance.BorderSize = 0
        Me.Chk_Viber.ForeColor = System.Drawing.Color.Black
        Me.Chk_Viber.Name = "Chk_Viber"
        Me.Chk_Viber.Tag = "Messaging"
        Me.Chk_Viber.UseVisualStyleBackColor = True
        '
        'Chk_Discord
        '
        resources.ApplyResources(Me.Chk_Discord, "Chk_Discord")
        Me.Chk_Discord.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Discord.FlatAppearance.BorderSize = 0
        Me.Chk_Discord.ForeColor = System.Drawing.Color.Black
        Me.Chk_Discord.Name = "Chk_Discord"
        Me.Chk_Discord.Tag = "Messaging"
        Me.Chk_Discord.UseVisualStyleBackColor = True
        '
        'Chk_WhatsApp
        '
        resources.ApplyResources(Me.Chk_WhatsApp, "Chk_WhatsApp")
        Me.Chk_WhatsApp.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_WhatsApp.FlatAppearance.BorderSize = 0
        Me.Chk_WhatsApp.ForeColor = System.Drawing.Color.Black
        Me.Chk_WhatsApp.Name = "Chk_WhatsApp"
        Me.Chk_WhatsApp.Tag = "Messaging"
        Me.Chk_WhatsApp.UseVisualStyleBackColor = True
        '
        'Chk_Telegram
        '
        resources.ApplyResources(Me.Chk_Telegram, "Chk_Telegram")
        Me.Chk_Telegram.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Telegram.FlatAppearance.BorderSize = 0
        Me.Chk_Telegram.ForeColor = System.Drawing.Color.Black
        Me.Chk_Telegram.Name = "Chk_Telegram"
        Me.Chk_Telegram.Tag = "Messaging"
        Me.Chk_Telegram.UseVisualStyleBackColor = True
        '
        'Chk_eMClient
        '
        resources.ApplyResources(Me.Chk_eMClient, "Chk_eMClient")
        Me.Chk_eMClient.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_eMClient.FlatAppearance.BorderSize = 0
        Me.Chk_eMClient.ForeColor = System.Drawing.Color.Black
        Me.Chk_eMClient.Name = "Chk_eMClient"
        Me.Chk_eMClient.Tag = "Messaging"
        Me.Chk_eMClient.UseVisualStyleBackColor = True
        '
        'Chk_Gpg4win
        '
        resources.ApplyResources(Me.Chk_Gpg4win, "Chk_Gpg4win")
        Me.Chk_Gpg4win.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Gpg4win.FlatAppearance.BorderSize = 0
        Me.Chk_Gpg4win.ForeColor = System.Drawing.Color.Black
        Me.Chk_Gpg4win.Name = "Chk_Gpg4win"
        Me.Chk_Gpg4win.Tag = "Messaging"
        Me.Chk_Gpg4win.UseVisualStyleBackColor = True
        '
        'Chk_Mumble
        '
        resources.ApplyResources(Me.Chk_Mumble, "Chk_Mumble")
        Me.Chk_Mumble.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Mumble.FlatAppearance.BorderSize = 0
        Me.Chk_Mumble.ForeColor = System.Drawing.Color.Black
        Me.Chk_Mumble.Name = "Chk_Mumble"
        Me.Chk_Mumble.Tag = "Messaging"
        Me.Chk_Mumble.UseVisualStyleBackColor = True
        '
        'Chk_Brackets
        '
        resources.ApplyResources(Me.Chk_Brackets, "Chk_Brackets")
        Me.Chk_Brackets.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Brackets.FlatAppearance.BorderSize = 0
        Me.Chk_Brackets.ForeColor = System.Drawing.Color.Black
        Me.Chk_Brackets.Name = "Chk_Brackets"
        Me.Chk_Brackets.Tag = "Developer"
        Me.Chk_Brackets.UseVisualStyleBackColor = True
        '
        'chk_NoteTabLight
        '
        resources.ApplyResources(Me.chk_NoteTabLight, "chk_NoteTabLight")
        Me.chk_NoteTabLight.ContextMenuStrip = Me.AppMenuStip
        Me.chk_NoteTabLight.FlatAppearance.BorderSize = 0
        Me.chk_NoteTabLight.ForeColor = System.Drawing.Color.Black
        Me.chk_NoteTabLight.Name = "chk_NoteTabLight"
        Me.chk_NoteTabLight.Tag = "Developer"
        Me.chk_NoteTabLight.UseVisualStyleBackColor = True
        '
        'Chk_NotePad
        '
        resources.ApplyResources(Me.Chk_NotePad, "Chk_NotePad")
        Me.Chk_NotePad.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_NotePad.FlatAppearance.BorderSize = 0
        Me.Chk_NotePad.ForeColor = System.Drawing.Color.Black
        Me.Chk_NotePad.Name = "Chk_NotePad"
        Me.Chk_NotePad.Tag = "Developer"
        Me.Chk_NotePad.UseVisualStyleBackColor = True
        '
        'Chk_EditPadLite
        '
        resources.ApplyResources(Me.Chk_EditPadLite, "Chk_EditPadLite")
        Me.Chk_EditPadLite.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_EditPadLite.FlatAppearance.BorderSize = 0
        Me.Chk_EditPadLite.ForeColor = System.Drawing.Color.Black
        Me.Chk_EditPadLite.Name = "Chk_EditPadLite"
        Me.Chk_EditPadLite.Tag = "Developer"
        Me.Chk_EditPadLite.UseVisualStyleBackColor = True
        '
        'Chk_CoreFTP
        '
        resources.ApplyResources(Me.Chk_CoreFTP, "Chk_CoreFTP")
        Me.Chk_CoreFTP.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_CoreFTP.FlatAppearance.BorderSize = 0
        Me.Chk_CoreFTP.ForeColor = System.Drawing.Color.Black
        Me.Chk_CoreFTP.Name = "Chk_CoreFTP"
        Me.Chk_CoreFTP.Tag = "Developer"
        Me.Chk_CoreFTP.UseVisualStyleBackColor = True
        '
        'Chk_FileZilla
        '
        resources.ApplyResources(Me.Chk_FileZilla, "Chk_FileZilla")
        Me.Chk_FileZilla.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_FileZilla.FlatAppearance.BorderSize = 0
        Me.Chk_FileZilla.ForeColor = System.Drawing.Color.Black
        Me.Chk_FileZilla.Name = "Chk_FileZilla"
        Me.Chk_FileZilla.Tag = "Developer"
        Me.Chk_FileZilla.UseVisualStyleBackColor = True
        '
        'Chk_SanBoxie
        '
        resources.ApplyResources(Me.Chk_SanBoxie, "Chk_SanBoxie")
        Me.Chk_SanBoxie.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_SanBoxie.FlatAppearance.BorderSize = 0
        Me.Chk_SanBoxie.ForeColor = System.Drawing.Color.Black
        Me.Chk_SanBoxie.Name = "Chk_SanBoxie"
        Me.Chk_SanBoxie.Tag = "Developer"
        Me.Chk_SanBoxie.UseVisualStyleBackColor = True
        '
        'Chk_WinDirStat
        '
        resources.ApplyResources(Me.Chk_WinDirStat, "Chk_WinDirStat")
        Me.Chk_WinDirStat.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_WinDirStat.FlatAppearance.BorderSize = 0
        Me.Chk_WinDirStat.ForeColor = System.Drawing.Color.Black
        Me.Chk_WinDirStat.Name = "Chk_WinDirStat"
        Me.Chk_WinDirStat.Tag = "Developer"
        Me.Chk_WinDirStat.UseVisualStyleBackColor = True
        '
        'Chk_TortoiseSVN
        '
        resources.ApplyResources(Me.Chk_TortoiseSVN, "Chk_TortoiseSVN")
        Me.Chk_TortoiseSVN.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_TortoiseSVN.FlatAppearance.BorderSize = 0
        Me.Chk_TortoiseSVN.ForeColor = System.Drawing.Color.Black
        Me.Chk_TortoiseSVN.Name = "Chk_TortoiseSVN"
        Me.Chk_TortoiseSVN.Tag = "Developer"
        Me.Chk_TortoiseSVN.UseVisualStyleBackColor = True
        '
        'Chk_Wireshark
        '
        resources.ApplyResources(Me.Chk_Wireshark, "Chk_Wireshark")
        Me.Chk_Wireshark.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Wireshark.FlatAppearance.BorderSize = 0
        Me.Chk_Wireshark.ForeColor = System.Drawing.Color.Black
        Me.Chk_Wireshark.Name = "Chk_Wireshark"
        Me.Chk_Wireshark.Tag = "Developer"
        Me.Chk_Wireshark.UseVisualStyleBackColor = True
        '
        'Chk_WinSCP
        '
        resources.ApplyResources(Me.Chk_WinSCP, "Chk_WinSCP")
        Me.Chk_WinSCP.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_WinSCP.FlatAppearance.BorderSize = 0
        Me.Chk_WinSCP.ForeColor = System.Drawing.Color.Black
        Me.Chk_WinSCP.Name = "Chk_WinSCP"
        Me.Chk_WinSCP.Tag = "Developer"
        Me.Chk_WinSCP.UseVisualStyleBackColor = True
        '
        'Chk_Putty
        '
        resources.ApplyResources(Me.Chk_Putty, "Chk_Putty")
        Me.Chk_Putty.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Putty.FlatAppearance.BorderSize = 0
        Me.Chk_Putty.ForeColor = System.Drawing.Color.Black
        Me.Chk_Putty.Name = "Chk_Putty"
        Me.Chk_Putty.Tag = "Developer"
        Me.Chk_Putty.UseVisualStyleBackColor = True
        '
        'Chk_Frhed
        '
        resources.ApplyResources(Me.Chk_Frhed, "Chk_Frhed")
        Me.Chk_Frhed.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Frhed.FlatAppearance.BorderSize = 0
        Me.Chk_Frhed.ForeColor = System.Drawing.Color.Black
        Me.Chk_Frhed.Name = "Chk_Frhed"
        Me.Chk_Frhed.Tag = "Developer"
        Me.Chk_Frhed.UseVisualStyleBackColor = True
        '
        'Chk_Codeblocks
        '
        resources.ApplyResources(Me.Chk_Codeblocks, "Chk_Codeblocks")
        Me.Chk_Codeblocks.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Codeblocks.FlatAppearance.BorderSize = 0
        Me.Chk_Codeblocks.ForeColor = System.Drawing.Color.Black
        Me.Chk_Codeblocks.Name = "Chk_Codeblocks"
        Me.Chk_Codeblocks.Tag = "Developer"
        Me.Chk_Codeblocks.UseVisualStyleBackColor = True
        '
        'Chk_CMake
        '
        resources.ApplyResources(Me.Chk_CMake, "Chk_CMake")
        Me.Chk_CMake.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_CMake.FlatAppearance.BorderSize = 0
        Me.Chk_CMake.ForeColor = System.Drawing.Color.Black
        Me.Chk_CMake.Name = "Chk_CMake"
        Me.Chk_CMake.Tag = "Developer"
        Me.Chk_CMake.UseVisualStyleBackColor = True
        '
        'Chk_Git
        '
        resources.ApplyResources(Me.Chk_Git, "Chk_Git")
        Me.Chk_Git.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Git.FlatAppearance.BorderSize = 0
        Me.Chk_Git.ForeColor = System.Drawing.Color.Black
        Me.Chk_Git.Name = "Chk_Git"
        Me.Chk_Git.Tag = "Developer"
        Me.Chk_Git.UseVisualStyleBackColor = True
        '
        'Chk_RStudio
        '
        resources.ApplyResources(Me.Chk_RStudio, "Chk_RStudio")
        Me.Chk_RStudio.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_RStudio.FlatAppearance.BorderSize = 0
        Me.Chk_RStudio.ForeColor = System.Drawing.Color.Black
        Me.Chk_RStudio.Name = "Chk_RStudio"
        Me.Chk_RStudio.Tag = "Developer"
        Me.Chk_RStudio.UseVisualStyleBackColor = True
        '
        'Chk_Icloud
        '
        resources.ApplyResources(Me.Chk_Icloud, "Chk_Icloud")
        Me.Chk_Icloud.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Icloud.FlatAppearance.BorderSize = 0
        Me.Chk_Icloud.ForeColor = System.Drawing.Color.Black
        Me.Chk_Icloud.Name = "Chk_Icloud"
        Me.Chk_Icloud.Tag = "Sharing"
        Me.Chk_Icloud.UseVisualStyleBackColor = True
        '
        'Chk_QBTorrent
        '
        resources.ApplyResources(Me.Chk_QBTorrent, "Chk_QBTorrent")
        Me.Chk_QBTorrent.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_QBTorrent.FlatAppearance.BorderSize = 0
        Me.Chk_QBTorrent.ForeColor = System.Drawing.Color.Black
        Me.Chk_QBTorrent.Name = "Chk_QBTorrent"
        Me.Chk_QBTorrent.Tag = "Sharing"
        Me.Chk_QBTorrent.UseVisualStyleBackColor = True
        '
        'Chk_TeamViewer
        '
        resources.ApplyResources(Me.Chk_TeamViewer, "Chk_TeamViewer")
        Me.Chk_TeamViewer.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_TeamViewer.FlatAppearance.BorderSize = 0
        Me.Chk_TeamViewer.ForeColor = System.Drawing.Color.Black
        Me.Chk_TeamViewer.Name = "Chk_TeamViewer"
        Me.Chk_TeamViewer.Tag = "Sharing"
        Me.Chk_TeamViewer.UseVisualStyleBackColor = True
        '
        'Chk_VirtualBox
        '
        resources.ApplyResources(Me.Chk_VirtualBox, "Chk_VirtualBox")
        Me.Chk_VirtualBox.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_VirtualBox.FlatAppearance.BorderSize = 0
        Me.Chk_VirtualBox.ForeColor = System.Drawing.Color.Black
        Me.Chk_VirtualBox.Name = "Chk_VirtualBox"
        Me.Chk_VirtualBox.Tag = "Sharing"
        Me.Chk_VirtualBox.UseVisualStyleBackColor = True
        '
        'Chk_eMule
        '
        resources.ApplyResources(Me.Chk_eMule, "Chk_eMule")
        Me.Chk_eMule.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_eMule.FlatAppearance.BorderSize = 0
        Me.Chk_eMule.ForeColor = System.Drawing.Color.Black
        Me.Chk_eMule.Name = "Chk_eMule"
        Me.Chk_eMule.Tag = "Sharing"
        Me.Chk_eMule.UseVisualStyleBackColor = True
        '
        'Chk_OwnCloud
        '
        resources.ApplyResources(Me.Chk_OwnCloud, "Chk_OwnCloud")
        Me.Chk_OwnCloud.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_OwnCloud.FlatAppearance.BorderSize = 0
        Me.Chk_OwnCloud.ForeColor = System.Drawing.Color.Black
        Me.Chk_OwnCloud.Name = "Chk_OwnCloud"
        Me.Chk_OwnCloud.Tag = "Sharing"
        Me.Chk_OwnCloud.UseVisualStyleBackColor = True
        '
        'Chk_GoogleDrive
        '
        resources.ApplyResources(Me.Chk_GoogleDrive, "Chk_GoogleDrive")
        Me.Chk_GoogleDrive.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_GoogleDrive.FlatAppearance.BorderSize = 0
        Me.Chk_GoogleDrive.ForeColor = System.Drawing.Color.Black
        Me.Chk_GoogleDrive.Name = "Chk_GoogleDrive"
        Me.Chk_GoogleDrive.Tag = "Sharing"
        Me.Chk_GoogleDrive.UseVisualStyleBackColor = True
        '
        'Chk_Dropbox
        '
        resources.ApplyResources(Me.Chk_Dropbox, "Chk_Dropbox")
        Me.Chk_Dropbox.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Dropbox.FlatAppearance.BorderSize = 0
        Me.Chk_Dropbox.ForeColor = System.Drawing.Color.Black
        Me.Chk_Dropbox.Name = "Chk_Dropbox"
        Me.Chk_Dropbox.Tag = "Sharing"
        Me.Chk_Dropbox.UseVisualStyleBackColor = True
        '
        'Chk_Nextcloud
        '
        resources.ApplyResources(Me.Chk_Nextcloud, "Chk_Nextcloud")
        Me.Chk_Nextcloud.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Nextcloud.FlatAppearance.BorderSize = 0
        Me.Chk_Nextcloud.ForeColor = System.Drawing.Color.Black
        Me.Chk_Nextcloud.Name = "Chk_Nextcloud"
        Me.Chk_Nextcloud.Tag = "Sharing"

    End Sub

End Class
