Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'TextBoxWebAddress
        '
        Me.TextBoxWebAddress.Text = "www.patterndesigner.example"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(5, 40)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(765, 460)
        Me.WebBrowser1.TabIndex = 0
        Me.WebBrowser1.Url = New System.Uri("", System.UriKind.Relative)
        '
        'AddFulllGridToolStripMenuItem
        '
        Me.AddFulllGridToolStripMenuItem.Name = "AddFulllGridToolStripMenuItem"
        Me.AddFulllGridToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.AddFulllGridToolStripMenuItem.Text = "Add Fulll Grid  (Rws/Sts)"
        '
        'AddOutsideGridToolStripMenuItem
        '
        Me.AddOutsideGridToolStripMenuItem.Name = "AddOutsideGridToolStripMenuItem"
        Me.AddOutsideGridToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.AddOutsideGridToolStripMenuItem.Text = "Add Full Grid (Sizing)"
        '
        'AddOuterGridRwsStsToolStripMenuItem
        '
        Me.AddOuterGridRwsStsToolStripMenuItem.Name = "AddOuterGridRwsStsToolStripMenuItem"
        Me.AddOuterGridRwsStsToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.AddOuterGridRwsStsToolStripMenuItem.Text = "Add Outer Grid  (Rws/Sts)"
        '
        'AddOuterGridInchCmsToolStripMenuItem
        '
        Me.AddOuterGridInchCmsToolStripMenuItem.Name = "AddOuterGridInchCmsToolStripMenuItem"
        Me.AddOuterGridInchCmsToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.AddOuterGridInchCmsToolStripMenuItem.Text = "Add Outer Grid  (Sizing)"
        '
        'CreateGridRwsStsToolStripMenuItem
        '
        Me.CreateGridRwsStsToolStripMenuItem.Name = "CreateGridRwsStsToolStripMenuItem"
        Me.CreateGridRwsStsToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.CreateGridRwsStsToolStripMenuItem.Text = "Create Grid (Rws/Sts)"
        '
        'CreateGridSizingToolStripMenuItem
        '
        Me.CreateGridSizingToolStripMenuItem.Name = "CreateGridSizingToolStripMenuItem"
        Me.CreateGridSizingToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.CreateGridSizingToolStripMenuItem.Text = "Create Grid (Sizing)"
        '
        'PanelWithoutGridToolStripMenuItem
        '
        Me.PanelWithoutGridToolStripMenuItem.Name = "PanelWithoutGridToolStripMenuItem"
        Me.PanelWithoutGridToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.PanelWithoutGridToolStripMenuItem.Text = "Panel Only (No Grid)"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 28)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(97, 25)
        Me.ToolStripButton2.Text = "Expanded Grid"
        Me.ToolStripButton2.ToolTipText = "Apply 1x1 Expanded Grid Overlay yo Panel Graphics"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 28)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(88, 25)
        Me.ToolStripButton1.Text = "Cut and Sew"
        Me.ToolStripButton1.ToolTipText = "Apply ""Cut and Sew"" Page Grif to Panel Graphics"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 28)
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.RestoreDirectory = True
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.RestoreDirectory = True
        '
        'MenuStripPELRINEX1
        '
        Me.MenuStripPELRINEX1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStripPELRINEX1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemFile, Me.ToolStripMenuItemStyles, Me.ToolStripMenuItemNecklines, Me.ToolStripMenuItemSizing, Me.ToolStripMenuItemHelp})
        Me.MenuStripPELRINEX1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStripPELRINEX1.Name = "MenuStripPELRINEX1"
        Me.MenuStripPELRINEX1.Size = New System.Drawing.Size(807, 24)
        Me.MenuStripPELRINEX1.TabIndex = 1
        Me.MenuStripPELRINEX1.Text = "MenuStrip2"
        '
        'ToolStripMenuItemFile
        '
        Me.ToolStripMenuItemFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemNewDesign, Me.ToolStripSeparator12, Me.ToolStripMenuItem19, Me.ToolStripMenuItem23, Me.StartUpFileToolStripMenuItem, Me.ToolStripSeparator13, Me.ToolStripMenuItem31, Me.ToolStripMenuItemCopy, Me.ToolStripSeparator14, Me.ToolStripMenuItemFileExit})
        Me.ToolStripMenuItemFile.Name = "ToolStripMenuItemFile"
        Me.ToolStripMenuItemFile.Size = New System.Drawing.Size(35, 20)
        Me.ToolStripMenuItemFile.Text = "&File"
        '
        'ToolStripMenuItemNewDesign
        '
        Me.ToolStripMenuItemNewDesign.Image = CType(resources.GetObject("ToolStripMenuItemNewDesign.Image"), System.Drawing.Image)
        Me.ToolStripMenuItemNewDesign.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItemNewDesign.Name = "ToolStripMenuItemNewDesign"
        Me.ToolStripMenuItemNewDesign.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.ToolStripMenuItemNewDesign.ShowShortcutKeys = False
        Me.ToolStripMenuItemNewDesign.Size = New System.Drawing.Size(170, 22)
        Me.ToolStripMenuItemNewDesign.Text = "Start &New Design"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(167, 6)
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuFileOpenSizing, Me.ToolStripMenuFileOpenInfo, Me.ToolStripMenuFileOpenText, Me.ToolStripMenuFileOpenGraphic})
        Me.ToolStripMenuItem19.Image = CType(resources.GetObject("ToolStripMenuItem19.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem19.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem19.ShowShortcutKeys = False
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(170, 22)
        Me.ToolStripMenuItem19.Text = "&Open File"
        '
        'ToolStripMenuFileOpenSizing
        '
        Me.ToolStripMenuFileOpenSizing.Name = "ToolStripMenuFileOpenSizing"
        Me.ToolStripMenuFileOpenSizing.Size = New System.Drawing.Size(168, 22)
        Me.ToolStripMenuFileOpenSizing.Text = "Measurements File"
        '
        'ToolStripMenuFileOpenInfo
        '
        Me.ToolStripMenuFileOpenInfo.Name = "ToolStripMenuFileOpenInfo"
        Me.ToolStripMenuFileOpenInfo.Size = New System.Drawing.Size(168, 22)
        Me.ToolStripMenuFileOpenInfo.Text = "Pattern Info File"
        '
        'ToolStripMenuFileOpenText
        '
        Me.ToolStripMenuFileOpenText.Name = "ToolStripMenuFileOpenText"
        Me.ToolStripMenuFileOpenText.Size = New System.Drawing.Size(168, 22)
        Me.ToolStripMenuFileOpenText.Text = "Pattern Text File"
        '
        'ToolStripMenuFileOpenGraphic
        '
        Me.ToolStripMenuFileOpenGraphic.Name = "ToolStripMenuFileOpenGraphic"
        Me.ToolStripMenuFileOpenGraphic.Size = New System.Drawing.Size(168, 22)
        Me.ToolStripMenuFileOpenGraphic.Text = "Pattern Graphic File"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenu_SaveFileSizing, Me.ToolStripMenuSaveFileInfo, Me.ToolStripMenuSaveFileText, Me.ToolStripMenuSaveGraphic})
        Me.ToolStripMenuItem23.Image = CType(resources.GetObject("ToolStripMenuItem23.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem23.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem23.ShowShortcutKeys = False
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(170, 22)
        Me.ToolStripMenuItem23.Text = "&Save File"
        '
        'ToolStripMenu_SaveFileSizing
        '
        Me.ToolStripMenu_SaveFileSizing.Name = "ToolStripMenu_SaveFileSizing"
        Me.ToolStripMenu_SaveFileSizing.Size = New System.Drawing.Size(162, 22)
        Me.ToolStripMenu_SaveFileSizing.Text = "Measurements"
        '
        'ToolStripMenuSaveFileInfo
        '
        Me.ToolStripMenuSaveFileInfo.Name = "ToolStripMenuSaveFileInfo"
        Me.ToolStripMenuSaveFileInfo.Size = New System.Drawing.Size(162, 22)
        Me.ToolStripMenuSaveFileInfo.Text = "Pattern Informaton"
        '
        'ToolStripMenuSaveFileText
        '
        Me.ToolStripMenuSaveFileText.Name = "ToolStripMenuSaveFileText"
        Me.ToolStripMenuSaveFileText.Size = New System.Drawing.Size(162, 22)
        Me.ToolStripMenuSaveFileText.Text = "Pattern Text"
        '
        'ToolStripMenuSaveGraphic
        '
        Me.ToolStripMenuSaveGraphic.Enabled = False
        Me.ToolStripMenuSaveGraphic.Name = "ToolStripMenuSaveGraphic"
        Me.ToolStripMenuSaveGraphic.Size = New System.Drawing.Size(162, 22)
        Me.ToolStripMenuSaveGraphic.Text = "Pattern Graphic"
        '
        'StartUpFileToolStripMenuItem
        '
        Me.StartUpFileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem_OpenStartupPattern, Me.ToolStripMenuItem_SaveStartupFile, Me.ToolStripMenuItem_KillStartupFile})
        Me.StartUpFileToolStripMenuItem.Name = "StartUpFileToolStripMenuItem"
        Me.StartUpFileToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.StartUpFileToolStripMenuItem.Text = "Start-Up Pattern File"
        '
        'ToolStripMenuItem_OpenStartupPattern
        '
        Me.ToolStripMenuItem_OpenStartupPattern.Name = "ToolStripMenuItem_OpenStartupPattern"
        Me.ToolStripMenuItem_OpenStartupPattern.Size = New System.Drawing.Size(192, 22)
        Me.ToolStripMenuItem_OpenStartupPattern.Text = "Open STARTUP.DMO"
        '
        'ToolStripMenuItem_SaveStartupFile
        '
        Me.ToolStripMenuItem_SaveStartupFile.Name = "ToolStripMenuItem_SaveStartupFile"
        Me.ToolStripMenuItem_SaveStartupFile.Size = New System.Drawing.Size(192, 22)
        Me.ToolStripMenuItem_SaveStartupFile.Text = "Save As STARTUP.DMO"
        '
        'ToolStripMenuItem_KillStartupFile
        '
        Me.ToolStripMenuItem_KillStartupFile.Name = "ToolStripMenuItem_KillStartupFile"
        Me.ToolStripMenuItem_KillStartupFile.Size = New System.Drawing.Size(192, 22)
        Me.ToolStripMenuItem_KillStartupFile.Text = "Delete STARTUP.DMO"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(167, 6)
        '
        'ToolStripMenuItem31
        '
        Me.ToolStripMenuItem31.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemPrintText, Me.ToolStripMenuItemPrintGraphic})
        Me.ToolStripMenuItem31.Image = CType(resources.GetObject("ToolStripMenuItem31.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem31.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItem31.Name = "ToolStripMenuItem31"
        Me.ToolStripMenuItem31.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem31.ShowShortcutKeys = False
        Me.ToolStripMenuItem31.Size = New System.Drawing.Size(170, 22)
        Me.ToolStripMenuItem31.Text = "&Print  Pattern"
        '
        'ToolStripMenuItemPrintText
        '
        Me.ToolStripMenuItemPrintText.Name = "ToolStripMenuItemPrintText"
        Me.ToolStripMenuItemPrintText.Size = New System.Drawing.Size(147, 22)
        Me.ToolStripMenuItemPrintText.Text = "Pattern Text"
        '
        'ToolStripMenuItemPrintGraphic
        '
        Me.ToolStripMenuItemPrintGraphic.Enabled = False
        Me.ToolStripMenuItemPrintGraphic.Name = "ToolStripMenuItemPrintGraphic"
        Me.ToolStripMenuItemPrintGraphic.Size = New System.Drawing.Size(147, 22)
        Me.ToolStripMenuItemPrintGraphic.Text = "Panel Graphics"
        '
        'ToolStripMenuItemCopy
        '
        Me.ToolStripMenuItemCopy.Image = CType(resources.GetObject("ToolStripMenuItemCopy.Image"), System.Drawing.Image)
        Me.ToolStripMenuItemCopy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItemCopy.Name = "ToolStripMenuItemCopy"
        Me.ToolStripMenuItemCopy.Size = New System.Drawing.Size(170, 22)
        Me.ToolStripMenuItemCopy.Text = "Copy Pattern"
        Me.ToolStripMenuItemCopy.ToolTipText = "Copy Output Screen Pattern for Pasting in other programs."
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(167, 6)
        '
        'ToolStripMenuItemFileExit
        '
        Me.ToolStripMenuItemFileExit.Name = "ToolStripMenuItemFileExit"
        Me.ToolStripMenuItemFileExit.Size = New System.Drawing.Size(170, 22)
        Me.ToolStripMenuItemFileExit.Text = "E&xit"
        '
        'ToolStripMenuItemStyles
        '
        Me.ToolStripMenuItemStyles.Name = "ToolStripMenuItemStyles"
        Me.ToolStripMenuItemStyles.Size = New System.Drawing.Size(49, 20)
        Me.ToolStripMenuItemStyles.Text = "Styles"
        '
        'ToolStripMenuItemNecklines
        '
        Me.ToolStripMenuItemNecklines.Name = "ToolStripMenuItemNecklines"
        Me.ToolStripMenuItemNecklines.Size = New System.Drawing.Size(65, 20)
        Me.ToolStripMenuItemNecklines.Text = "Necklines"
        '
        'ToolStripMenuItemSizing
        '
        Me.ToolStripMenuItemSizing.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemStarterSizes, Me.ToolStripMenuItemNewSizing, Me.ToolStripMenuItemSizeAdjust, Me.ToolStripMenuItemSizeChart, Me.ToolStripMenuItemSizeGuide})
        Me.ToolStripMenuItemSizing.Name = "ToolStripMenuItemSizing"
        Me.ToolStripMenuItemSizing.Size = New System.Drawing.Size(90, 20)
        Me.ToolStripMenuItemSizing.Text = "Measurements"
        '
        'ToolStripMenuItemStarterSizes
        '
        Me.ToolStripMenuItemStarterSizes.Name = "ToolStripMenuItemStarterSizes"
        Me.ToolStripMenuItemStarterSizes.Size = New System.Drawing.Size(139, 22)
        Me.ToolStripMenuItemStarterSizes.Text = "Starter Sizing"
        '
        'ToolStripMenuItemNewSizing
        '
        Me.ToolStripMenuItemNewSizing.Name = "ToolStripMenuItemNewSizing"
        Me.ToolStripMenuItemNewSizing.Size = New System.Drawing.Size(139, 22)
        Me.ToolStripMenuItemNewSizing.Text = "New Sizing"
        '
        'ToolStripMenuItemSizeAdjust
        '
        Me.ToolStripMenuItemSizeAdjust.Name = "ToolStripMenuItemSizeAdjust"
        Me.ToolStripMenuItemSizeAdjust.Size = New System.Drawing.Size(139, 22)
        Me.ToolStripMenuItemSizeAdjust.Text = "Adjust Sizing"
        '
        'ToolStripMenuItemSizeChart
        '
        Me.ToolStripMenuItemSizeChart.Name = "ToolStripMenuItemSizeChart"
        Me.ToolStripMenuItemSizeChart.Size = New System.Drawing.Size(139, 22)
        Me.ToolStripMenuItemSizeChart.Text = "Sizing Chart"
        '
        'ToolStripMenuItemSizeGuide
        '
        Me.ToolStripMenuItemSizeGuide.Name = "ToolStripMenuItemSizeGuide"
        Me.ToolStripMenuItemSizeGuide.Size = New System.Drawing.Size(139, 22)
        Me.ToolStripMenuItemSizeGuide.Text = "Sizing Guide"
        '
        'ToolStripMenuItemHelp
        '
        Me.ToolStripMenuItemHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemManual, Me.ToolStripMenuItemSamples, Me.ToolStripMenuItemAskPriraria, Me.ToolStripMenuItemWebsite, Me.PELRINEXWebsiteVideoToolStripMenuItem, Me.ToolStripMenuItemEmail, Me.ToolStripSeparator15, Me.HDToolStripMenuItem, Me.ToolStripMenuItemCutSewSize, Me.ToolStripSeparator25, Me.ToolStripMenuAbout})
        Me.ToolStripMenuItemHelp.Name = "ToolStripMenuItemHelp"
        Me.ToolStripMenuItemHelp.Size = New System.Drawing.Size(40, 20)
        Me.ToolStripMenuItemHelp.Text = "&Help"
        '
        'ToolStripMenuItemManual
        '
        Me.ToolStripMenuItemManual.Name = "ToolStripMenuItemManual"
        Me.ToolStripMenuItemManual.Size = New System.Drawing.Size(219, 22)
        Me.ToolStripMenuItemManual.Text = "&User Manual"
        '
        'ToolStripMenuItemSamples
        '
        Me.ToolStripMenuItemSamples.Name = "ToolStripMenuItemSamples"
        Me.ToolStripMenuItemSamples.Size = New System.Drawing.Size(219, 22)
        Me.ToolStripMenuItemSamples.Text = "Sample Pattern Printout"
        '
        'ToolStripMenuItemAskPriraria
        '
        Me.ToolStripMenuItemAskPriraria.Name = "ToolStripMenuItemAskPriraria"
        Me.ToolStripMenuItemAskPriraria.Size = New System.Drawing.Size(219, 22)
        Me.ToolStripMenuItemAskPriraria.Text = "&Frequently Asked Questions"
        '
        'ToolStripMenuItemWebsite
        '
        Me.ToolStripMenuItemWebsite.Name = "ToolStripMenuItemWebsite"
        Me.ToolStripMenuItemWebsite.Size = New System.Drawing.Size(219, 22)
        Me.ToolStripMenuItemWebsite.Text = "Fabrikam Crafts Website"
        '
        'PELRINEXWebsiteVideoToolStripMenuItem
        '
        Me.PELRINEXWebsiteVideoToolStripMenuItem.Name = "PELRINEXWebsiteVideoToolStripMenuItem"
        Me.PELRINEXWebsiteVideoToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.PELRINEXWebsiteVideoToolStripMenuItem.Text = "PELRINEX Website Video"
        '
        'ToolStripMenuItemEmail
        '
        Me.ToolStripMenuItemEmail.Name = "ToolStripMenuItemEmail"
        Me.ToolStripMenuItemEmail.Size = New System.Drawing.Size(219, 22)
        Me.ToolStripMenuItemEmail.Text = "E-mail to Fabrikam Crafts"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(216, 6)
        '
        'HDToolStripMenuItem
        '
        Me.HDToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SizeIncreaseToolStripMenuItem, Me.SizeDecreaseToolStripMenuItem})
        Me.HDToolStripMenuItem.Name = "HDToolStripMenuItem"
        Me.HDToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.HDToolStripMenuItem.Text = "Adjust Monitor Graphics"
        Me.HDToolStripMenuItem.ToolTipText = "Adjust program for High Definition monitor (16x9) if graphics appear stetched."
        '
        'SizeIncreaseToolStripMenuItem
        '
        Me.SizeIncreaseToolStripMenuItem.Enabled = False
        Me.SizeIncreaseToolStripMenuItem.Name = "SizeIncreaseToolStripMenuItem"
        Me.SizeIncreaseToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.SizeIncreaseToolStripMenuItem.Text = "Increase Width"
        '
        'SizeDecreaseToolStripMenuItem
        '
        Me.SizeDecreaseToolStripMenuItem.Enabled = False
        Me.SizeDecreaseToolStripMenuItem.Name = "SizeDecreaseToolStripMenuItem"
        Me.SizeDecreaseToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.SizeDecreaseToolStripMenuItem.Text = "Decrease Width"
        '
        'ToolStripMenuItemCutSewSize
        '
        Me.ToolStripMenuItemCutSewSize.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripComboBoxTemplate})
        Me.ToolStripMenuItemCutSewSize.Name = "ToolStripMenuItemCutSewSize"
        Me.ToolStripMenuItemCutSewSize.Size = New System.Drawing.Size(219, 22)
        Me.ToolStripMenuItemCutSewSize.Text = "Adjust Cut-and-Sew Template"
        '
        'ToolStripComboBoxTemplate
        '
        Me.ToolStripComboBoxTemplate.Items.AddRange(New Object() {"Letter (Portrait)", "Letter (Landscape)", "Legal (Portrait)", "Legal (Landscape)", "A4 (Portrait)", "A4 (Landscape)"})
        Me.ToolStripComboBoxTemplate.Name = "ToolStripComboBoxTemplate"
        Me.ToolStripComboBoxTemplate.Size = New System.Drawing.Size(121, 23)
        Me.ToolStripComboBoxTemplate.Text = "Letter (Portrait)"
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(216, 6)
        '
        'ToolStripMenuAbout
        '
        Me.ToolStripMenuAbout.Name = "ToolStripMenuAbout"
        Me.ToolStripMenuAbout.Size = New System.Drawing.Size(219, 22)
        Me.ToolStripMenuAbout.Text = "&About..."
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NumericUpDown12.DecimalPlaces = 1
        Me.NumericUpDown12.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown12.Location = New System.Drawing.Point(7, 390)
        Me.NumericUpDown12.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.Size = New System.Drawing.Size(75, 20)
        Me.NumericUpDown12.TabIndex = 10
        Me.NumericUpDown12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown12.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NumericUpDown13.DecimalPlaces = 1
        Me.NumericUpDown13.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown13.Location = New System.Drawing.Point(7, 352)
        Me.NumericUpDown13.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.Size = New System.Drawing.Size(75, 20)
        Me.NumericUpDown13.TabIndex = 9
        Me.NumericUpDown13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown13.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NumericUpDown14.DecimalPlaces = 1
        Me.NumericUpDown14.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown14.Location = New System.Drawing.Point(7, 314)
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.NumericUpDown14.Size = New System.Drawing.Size(75, 20)
        Me.NumericUpDown14.TabIndex = 8
        Me.NumericUpDown14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown14.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'NumericUpDown15
        '
        Me.NumericUpDown15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NumericUpDown15.DecimalPlaces = 1
        Me.NumericUpDown15.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown15.Location = New System.Drawing.Point(7, 276)
        Me.NumericUpDown15.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown15.Name = "NumericUpDown15"
        Me.NumericUpDown15.Size = New System.Drawing.Size(75, 20)
        Me.NumericUpDown15.TabIndex = 7
        Me.NumericUpDown15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown15.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'NumericUpDown16
        '
        Me.NumericUpDown16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NumericUpDown16.DecimalPlaces = 1
        Me.NumericUpDown16.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown16.Location = New System.Drawing.Point(7, 238)
        Me.NumericUpDown16.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Size = New System.Drawing.Size(75, 20)
        Me.NumericUpDown16.TabIndex = 6
        Me.NumericUpDown16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown16.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'NumericUpDown17
        '
        Me.NumericUpDown17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NumericUpDown17.DecimalPlaces = 1
        Me.NumericUpDown17.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown17.Location = New System.Drawing.Point(7, 200)
        Me.NumericUpDown17.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown17.Name = "NumericUpDown17"
        Me.NumericUpDown17.Size = New System.Drawing.Size(75, 20)
        Me.NumericUpDown17.TabIndex = 5
        Me.NumericUpDown17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown17.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'NumericUpDown18
        '
        Me.NumericUpDown18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NumericUpDown18.DecimalPlaces = 1
        Me.NumericUpDown18.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown18.Location = New System.Drawing.Point(7, 162)
        Me.NumericUpDown18.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown18.Name = "NumericUpDown18"
        Me.NumericUpDown18.Size = New System.Drawing.Size(75, 20)
        Me.NumericUpDown18.TabIndex = 4
        Me.NumericUpDown18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown18.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'NumericUpDown19
        '
        Me.NumericUpDown19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NumericUpDown19.DecimalPlaces = 1
        Me.NumericUpDown19.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown19.Location = New System.Drawing.Point(7, 124)
        Me.NumericUpDown19.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown19.Name = "NumericUpDown19"
        Me.NumericUpDown19.Size = New System.Drawing.Size(75, 20)
        Me.NumericUpDown19.TabIndex = 3
        Me.NumericUpDown19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown19.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'NumericUpDown20
        '
        Me.NumericUpDown20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NumericUpDown20.DecimalPlaces = 1
        Me.NumericUpDown20.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown20.Location = New System.Drawing.Point(7, 86)
        Me.NumericUpDown20.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown20.Name = "NumericUpDown20"
        Me.NumericUpDown20.Size = New System.Drawing.Size(75, 20)
        Me.NumericUpDown20.TabIndex = 2
        Me.NumericUpDown20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown20.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'NumericUpDown21
        '
        Me.NumericUpDown21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NumericUpDown21.DecimalPlaces = 1
        Me.NumericUpDown21.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown21.Location = New System.Drawing.Point(7, 48)
        Me.NumericUpDown21.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown21.Name = "NumericUpDown21"
        Me.NumericUpDown21.Size = New System.Drawing.Size(75, 20)
        Me.NumericUpDown21.TabIndex = 1
        Me.NumericUpDown21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown21.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'NumericUpDown22
        '
        Me.NumericUpDown22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NumericUpDown22.DecimalPlaces = 1
        Me.NumericUpDown22.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown22.Location = New System.Drawing.Point(7, 10)
        Me.NumericUpDown22.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown22.Name = "NumericUpDown22"
        Me.NumericUpDown22.Size = New System.Drawing.Size(75, 20)
        Me.NumericUpDown22.TabIndex = 0
        Me.NumericUpDown22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown22.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'Label63
        '
        Me.Label63.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label63.AutoSize = True
        Me.Label63.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(15, 393)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(59, 13)
        Me.Label63.TabIndex = 20
        Me.Label63.Text = "Rib Length"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label64.AutoSize = True
        Me.Label64.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(5, 241)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(80, 13)
        Me.Label64.TabIndex = 16
        Me.Label64.Text = "Shoulder Taper"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label65
        '
        Me.Label65.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label65.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(5, 349)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(80, 26)
        Me.Label65.TabIndex = 17
        Me.Label65.Text = "Armhole Depth"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label66
        '
        Me.Label66.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label66.AutoSize = True
        Me.Label66.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(5, 203)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(80, 13)
        Me.Label66.TabIndex = 15
        Me.Label66.Text = "Shoulder Width"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label67
        '
        Me.Label67.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label67.AutoSize = True
        Me.Label67.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(5, 165)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(80, 13)
        Me.Label67.TabIndex = 14
        Me.Label67.Text = "Neckline Width"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label68
        '
        Me.Label68.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label68.AutoSize = True
        Me.Label68.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(11, 127)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(67, 13)
        Me.Label68.TabIndex = 13
        Me.Label68.Text = "Ribbing Circ."
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label69
        '
        Me.Label69.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label69.AutoSize = True
        Me.Label69.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(13, 89)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(64, 13)
        Me.Label69.TabIndex = 2
        Me.Label69.Text = "Bottom Circ."
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label70
        '
        Me.Label70.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label70.AutoSize = True
        Me.Label70.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(16, 51)
        Me.Label70.Name = "Label70"
    End Sub
End Class
