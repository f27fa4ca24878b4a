Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    '       WARNING: The following procedure is required by the Windows Form Designer
    '       It can be modified using the Windows Form Designer.  
    '        Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'ToolStripGRAPHICS
        '
        Me.ToolStripGRAPHICS.Location = New System.Drawing.Point(4, 304)
        Me.ToolStripGRAPHICS.Name = "ToolStripGRAPHICS"
        Me.ToolStripGRAPHICS.Size = New System.Drawing.Size(271, 131)
        Me.ToolStripGRAPHICS.Stretch = True
        Me.ToolStripGRAPHICS.TabIndex = 15
        '
        'ToolStripDropDownButton4
        '
        Me.ToolStripDropDownButton4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ToolStripDropDownButton4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuGraphicRSGrid, Me.ToolStripMenuGraphicSizingGrid, Me.ToolStripSeparator22, Me.ToolStripMenuGraphicRSNoGrid, Me.ToolStripMenuGraphicSizingNoGrid, Me.ToolStripSeparator23, Me.ToolStripMenuGraphicRSGridOnly, Me.ToolStripMenuGraphicSizingGridOnly, Me.ToolStripSeparator24, Me.ToolStripMenuGraphicIncreaseFont, Me.ToolStripMenuGraphicDecreaseFont, Me.ToolStripSeparator26, Me.FontColorBlackToolStripMenuItem, Me.FontColorBlueRedToolStripMenuItem})
        Me.ToolStripDropDownButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton4.Name = "ToolStripDropDownButton4"
        Me.ToolStripDropDownButton4.Size = New System.Drawing.Size(269, 17)
        Me.ToolStripDropDownButton4.Text = " GRID OVERLAYS FOR PANELS"
        Me.ToolStripDropDownButton4.ToolTipText = "Select Type of Grid Overlay for Panel Graphics"
        '
        'ToolStripMenuGraphicRSGrid
        '
        Me.ToolStripMenuGraphicRSGrid.Name = "ToolStripMenuGraphicRSGrid"
        Me.ToolStripMenuGraphicRSGrid.Size = New System.Drawing.Size(235, 22)
        Me.ToolStripMenuGraphicRSGrid.Text = "Rows/Stitches Grid"
        '
        'ToolStripMenuGraphicSizingGrid
        '
        Me.ToolStripMenuGraphicSizingGrid.Name = "ToolStripMenuGraphicSizingGrid"
        Me.ToolStripMenuGraphicSizingGrid.Size = New System.Drawing.Size(235, 22)
        Me.ToolStripMenuGraphicSizingGrid.Text = "Rows/Sizing Grid"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(232, 6)
        '
        'ToolStripMenuGraphicRSNoGrid
        '
        Me.ToolStripMenuGraphicRSNoGrid.Name = "ToolStripMenuGraphicRSNoGrid"
        Me.ToolStripMenuGraphicRSNoGrid.Size = New System.Drawing.Size(235, 22)
        Me.ToolStripMenuGraphicRSNoGrid.Text = "Rows/Stitches - No Gridlines"
        '
        'ToolStripMenuGraphicSizingNoGrid
        '
        Me.ToolStripMenuGraphicSizingNoGrid.Name = "ToolStripMenuGraphicSizingNoGrid"
        Me.ToolStripMenuGraphicSizingNoGrid.Size = New System.Drawing.Size(235, 22)
        Me.ToolStripMenuGraphicSizingNoGrid.Text = "Rows/Sizing - No Gridlines"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(232, 6)
        '
        'ToolStripMenuGraphicRSGridOnly
        '
        Me.ToolStripMenuGraphicRSGridOnly.Name = "ToolStripMenuGraphicRSGridOnly"
        Me.ToolStripMenuGraphicRSGridOnly.Size = New System.Drawing.Size(235, 22)
        Me.ToolStripMenuGraphicRSGridOnly.Text = "Rows/Stitches - Grid Only"
        '
        'ToolStripMenuGraphicSizingGridOnly
        '
        Me.ToolStripMenuGraphicSizingGridOnly.Name = "ToolStripMenuGraphicSizingGridOnly"
        Me.ToolStripMenuGraphicSizingGridOnly.Size = New System.Drawing.Size(235, 22)
        Me.ToolStripMenuGraphicSizingGridOnly.Text = "Rows/Sizing - Grid Only"
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(232, 6)
        '
        'ToolStripMenuGraphicIncreaseFont
        '
        Me.ToolStripMenuGraphicIncreaseFont.Name = "ToolStripMenuGraphicIncreaseFont"
        Me.ToolStripMenuGraphicIncreaseFont.Size = New System.Drawing.Size(235, 22)
        Me.ToolStripMenuGraphicIncreaseFont.Text = "Change Grid Font Size +10%"
        '
        'ToolStripMenuGraphicDecreaseFont
        '
        Me.ToolStripMenuGraphicDecreaseFont.Name = "ToolStripMenuGraphicDecreaseFont"
        Me.ToolStripMenuGraphicDecreaseFont.Size = New System.Drawing.Size(235, 22)
        Me.ToolStripMenuGraphicDecreaseFont.Text = "Change Grid Font Size -10%"
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        Me.ToolStripSeparator26.Size = New System.Drawing.Size(232, 6)
        '
        'FontColorBlackToolStripMenuItem
        '
        Me.FontColorBlackToolStripMenuItem.Name = "FontColorBlackToolStripMenuItem"
        Me.FontColorBlackToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.FontColorBlackToolStripMenuItem.Text = "Font Color: Black"
        '
        'FontColorBlueRedToolStripMenuItem
        '
        Me.FontColorBlueRedToolStripMenuItem.Name = "FontColorBlueRedToolStripMenuItem"
        Me.FontColorBlueRedToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.FontColorBlueRedToolStripMenuItem.Text = "Font Color: Blue+Red"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(269, 6)
        '
        'ToolStripMenuGraphic1X1Grid
        '
        Me.ToolStripMenuGraphic1X1Grid.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripMenuGraphic1X1Grid.Image = CType(resources.GetObject("ToolStripMenuGraphic1X1Grid.Image"), System.Drawing.Image)
        Me.ToolStripMenuGraphic1X1Grid.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuGraphic1X1Grid.Name = "ToolStripMenuGraphic1X1Grid"
        Me.ToolStripMenuGraphic1X1Grid.Size = New System.Drawing.Size(269, 17)
        Me.ToolStripMenuGraphic1X1Grid.Text = "1x1 ZOOMED PANEL GRID"
        Me.ToolStripMenuGraphic1X1Grid.ToolTipText = "Apply 1x1 Expanded Grid Overlay to Panel Graphics"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(269, 6)
        '
        'ToolStripButtonCutNSew
        '
        Me.ToolStripButtonCutNSew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonCutNSew.Image = CType(resources.GetObject("ToolStripButtonCutNSew.Image"), System.Drawing.Image)
        Me.ToolStripButtonCutNSew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonCutNSew.Name = "ToolStripButtonCutNSew"
        Me.ToolStripButtonCutNSew.Size = New System.Drawing.Size(269, 17)
        Me.ToolStripButtonCutNSew.Text = """CUT AND SEW"" TEMPLATE GRID"
        Me.ToolStripButtonCutNSew.ToolTipText = "Apply ""Cut and Sew"" Page Grid to Panel Graphics"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(269, 6)
        '
        'ToolStripButtonPPDGrid
        '
        Me.ToolStripButtonPPDGrid.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonPPDGrid.Image = CType(resources.GetObject("ToolStripButtonPPDGrid.Image"), System.Drawing.Image)
        Me.ToolStripButtonPPDGrid.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonPPDGrid.Name = "ToolStripButtonPPDGrid"
        Me.ToolStripButtonPPDGrid.Size = New System.Drawing.Size(269, 17)
        Me.ToolStripButtonPPDGrid.Text = "1X1 DESIGN GRID"
        Me.ToolStripButtonPPDGrid.ToolTipText = "Create design grid for PAINT based on available knitting machine needles."
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(269, 6)
        '
        'ToolStripDropDownButton3
        '
        Me.ToolStripDropDownButton3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ToolStripDropDownButton3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToPatternOutputToolStripMenuItem, Me.ToolStripMenuGraphicToFile, Me.ToolStripMenuGraphicToClip, Me.ToolStripMenuGraphicToPAINT, Me.ToolStripMenuGraphicToPrinter, Me.ToolStripMenuGraphicToWordpad})
        Me.ToolStripDropDownButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton3.Name = "ToolStripDropDownButton3"
        Me.ToolStripDropDownButton3.Size = New System.Drawing.Size(269, 17)
        Me.ToolStripDropDownButton3.Text = "PROPORTIONAL GRAPHIC OUTPUTS"
        Me.ToolStripDropDownButton3.ToolTipText = "Select Destination for Panel Graphics"
        '
        'ToPatternOutputToolStripMenuItem
        '
        Me.ToPatternOutputToolStripMenuItem.Enabled = False
        Me.ToPatternOutputToolStripMenuItem.Name = "ToPatternOutputToolStripMenuItem"
        Me.ToPatternOutputToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.ToPatternOutputToolStripMenuItem.Text = "ADD To Pattern Text"
        '
        'ToolStripMenuGraphicToFile
        '
        Me.ToolStripMenuGraphicToFile.Enabled = False
        Me.ToolStripMenuGraphicToFile.Name = "ToolStripMenuGraphicToFile"
        Me.ToolStripMenuGraphicToFile.Size = New System.Drawing.Size(245, 22)
        Me.ToolStripMenuGraphicToFile.Text = "SAVE To .JPG Graphics File"
        '
        'ToolStripMenuGraphicToClip
        '
        Me.ToolStripMenuGraphicToClip.Enabled = False
        Me.ToolStripMenuGraphicToClip.Name = "ToolStripMenuGraphicToClip"
        Me.ToolStripMenuGraphicToClip.Size = New System.Drawing.Size(245, 22)
        Me.ToolStripMenuGraphicToClip.Text = "COPY To Clipboard for Pasting"
        '
        'ToolStripMenuGraphicToPAINT
        '
        Me.ToolStripMenuGraphicToPAINT.Enabled = False
        Me.ToolStripMenuGraphicToPAINT.Name = "ToolStripMenuGraphicToPAINT"
        Me.ToolStripMenuGraphicToPAINT.Size = New System.Drawing.Size(245, 22)
        Me.ToolStripMenuGraphicToPAINT.Text = "COPY To PAINT for Printing"
        '
        'ToolStripMenuGraphicToPrinter
        '
        Me.ToolStripMenuGraphicToPrinter.Enabled = False
        Me.ToolStripMenuGraphicToPrinter.Name = "ToolStripMenuGraphicToPrinter"
        Me.ToolStripMenuGraphicToPrinter.Size = New System.Drawing.Size(245, 22)
        Me.ToolStripMenuGraphicToPrinter.Text = "COPY To WORFPAD for Printing"
        '
        'ToolStripMenuGraphicToWordpad
        '
        Me.ToolStripMenuGraphicToWordpad.Enabled = False
        Me.ToolStripMenuGraphicToWordpad.Name = "ToolStripMenuGraphicToWordpad"
        Me.ToolStripMenuGraphicToWordpad.Size = New System.Drawing.Size(245, 22)
        Me.ToolStripMenuGraphicToWordpad.Text = "Knit Contour/Radar PRINTOUT"
        Me.ToolStripMenuGraphicToWordpad.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(269, 6)
        '
        'ButtonGridZoomIn
        '
        Me.ButtonGridZoomIn.BackColor = System.Drawing.Color.Gray
        Me.ButtonGridZoomIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGridZoomIn.ForeColor = System.Drawing.Color.White
        Me.ButtonGridZoomIn.Location = New System.Drawing.Point(37, 460)
        Me.ButtonGridZoomIn.Name = "ButtonGridZoomIn"
        Me.ButtonGridZoomIn.Size = New System.Drawing.Size(90, 30)
        Me.ButtonGridZoomIn.TabIndex = 16
        Me.ButtonGridZoomIn.Text = "ZOOM IN"
        Me.ButtonGridZoomIn.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.White
        Me.GroupBox5.Controls.Add(Me.PictureBoxGraphicsBack)
        Me.GroupBox5.Controls.Add(Me.PictureBoxGraphicsFrontR)
        Me.GroupBox5.Controls.Add(Me.PictureBoxGraphicsFrontL)
        Me.GroupBox5.Controls.Add(Me.PictureBoxGraphicsSleeve)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(0, 3)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(279, 297)
        Me.GroupBox5.TabIndex = 4
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Click Panel for Grid Overlay"
        '
        'PictureBoxGraphicsBack
        '
        Me.PictureBoxGraphicsBack.BackColor = System.Drawing.Color.White
        Me.PictureBoxGraphicsBack.Location = New System.Drawing.Point(8, 161)
        Me.PictureBoxGraphicsBack.Name = "PictureBoxGraphicsBack"
        Me.PictureBoxGraphicsBack.Size = New System.Drawing.Size(130, 130)
        Me.PictureBoxGraphicsBack.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxGraphicsBack.TabIndex = 5
        Me.PictureBoxGraphicsBack.TabStop = False
        '
        'PictureBoxGraphicsFrontR
        '
        Me.PictureBoxGraphicsFrontR.BackColor = System.Drawing.Color.White
        Me.PictureBoxGraphicsFrontR.ErrorImage = CType(resources.GetObject("PictureBoxGraphicsFrontR.ErrorImage"), System.Drawing.Image)
        Me.PictureBoxGraphicsFrontR.Location = New System.Drawing.Point(6, 24)
        Me.PictureBoxGraphicsFrontR.Name = "PictureBoxGraphicsFrontR"
        Me.PictureBoxGraphicsFrontR.Size = New System.Drawing.Size(130, 130)
        Me.PictureBoxGraphicsFrontR.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxGraphicsFrontR.TabIndex = 3
        Me.PictureBoxGraphicsFrontR.TabStop = False
        '
        'PictureBoxGraphicsFrontL
        '
        Me.PictureBoxGraphicsFrontL.BackColor = System.Drawing.Color.White
        Me.PictureBoxGraphicsFrontL.Location = New System.Drawing.Point(143, 24)
        Me.PictureBoxGraphicsFrontL.Name = "PictureBoxGraphicsFrontL"
        Me.PictureBoxGraphicsFrontL.Size = New System.Drawing.Size(130, 130)
        Me.PictureBoxGraphicsFrontL.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxGraphicsFrontL.TabIndex = 6
        Me.PictureBoxGraphicsFrontL.TabStop = False
        '
        'PictureBoxGraphicsSleeve
        '
        Me.PictureBoxGraphicsSleeve.BackColor = System.Drawing.Color.White
        Me.PictureBoxGraphicsSleeve.Location = New System.Drawing.Point(143, 161)
        Me.PictureBoxGraphicsSleeve.Name = "PictureBoxGraphicsSleeve"
        Me.PictureBoxGraphicsSleeve.Size = New System.Drawing.Size(130, 130)
        Me.PictureBoxGraphicsSleeve.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxGraphicsSleeve.TabIndex = 4
        Me.PictureBoxGraphicsSleeve.TabStop = False
        '
        'PictureBoxGraphicsLarge
        '
        Me.PictureBoxGraphicsLarge.BackColor = System.Drawing.Color.White
        Me.PictureBoxGraphicsLarge.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxGraphicsLarge.Location = New System.Drawing.Point(279, 3)
        Me.PictureBoxGraphicsLarge.Name = "PictureBoxGraphicsLarge"
        Me.PictureBoxGraphicsLarge.Size = New System.Drawing.Size(500, 500)
        Me.PictureBoxGraphicsLarge.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxGraphicsLarge.TabIndex = 16
        Me.PictureBoxGraphicsLarge.TabStop = False
        '
        'TabPageCollars
        '
        Me.TabPageCollars.AllowDrop = True
        Me.TabPageCollars.AutoScroll = True
        Me.TabPageCollars.BackColor = System.Drawing.Color.LightGray
        Me.TabPageCollars.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageCollars.Controls.Add(Me.ListBoxRTFCollar)
        Me.TabPageCollars.Controls.Add(Me.ButtonCollarUNDO)
        Me.TabPageCollars.Controls.Add(Me.ButtonCollarPASTE)
        Me.TabPageCollars.Controls.Add(Me.ButtonCollarCOPY)
        Me.TabPageCollars.Controls.Add(Me.PictureBoxCollars)
        Me.TabPageCollars.Controls.Add(Me.ButtonCollarCUT)
        Me.TabPageCollars.Controls.Add(Me.PictureBoxCollarTypes)
        Me.TabPageCollars.Controls.Add(Me.ButtonCollarPrintText)
        Me.TabPageCollars.Controls.Add(Me.ButtonCollarADDGraphic)
        Me.TabPageCollars.Controls.Add(Me.GroupBox8)
        Me.TabPageCollars.Controls.Add(Me.Panel12)
        Me.TabPageCollars.Controls.Add(Me.RichTextBoxCollars)
        Me.TabPageCollars.Location = New System.Drawing.Point(4, 25)
        Me.TabPageCollars.Name = "TabPageCollars"
        Me.TabPageCollars.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageCollars.Size = New System.Drawing.Size(793, 519)
        Me.TabPageCollars.TabIndex = 4
        Me.TabPageCollars.Text = "6: COLLARS"
        Me.TabPageCollars.ToolTipText = "Design Collar AFTER Calculating Garment Rows and Stitches on Design Screen"
        Me.TabPageCollars.UseVisualStyleBackColor = True
        '
        'ListBoxRTFCollar
        '
        Me.ListBoxRTFCollar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ListBoxRTFCollar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxRTFCollar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxRTFCollar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ListBoxRTFCollar.FormattingEnabled = True
        Me.ListBoxRTFCollar.ItemHeight = 14
        Me.ListBoxRTFCollar.Items.AddRange(New Object() {"    Cut", "    Copy", "    Paste", "---------------", "    Undo", "    Redo", "---------------", "    Zoom", " No Zoom", "---------------", "  Refresh"})
        Me.ListBoxRTFCollar.Location = New System.Drawing.Point(493, 264)
        Me.ListBoxRTFCollar.Name = "ListBoxRTFCollar"
        Me.ListBoxRTFCollar.Size = New System.Drawing.Size(57, 114)
        Me.ListBoxRTFCollar.TabIndex = 14
        Me.ListBoxRTFCollar.Visible = False
        '
        'ButtonCollarUNDO
        '
        Me.ButtonCollarUNDO.BackColor = System.Drawing.Color.Gray
        Me.ButtonCollarUNDO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCollarUNDO.ForeColor = System.Drawing.Color.White
        Me.ButtonCollarUNDO.Location = New System.Drawing.Point(480, 189)
        Me.ButtonCollarUNDO.Name = "ButtonCollarUNDO"
        Me.ButtonCollarUNDO.Size = New System.Drawing.Size(70, 22)
        Me.ButtonCollarUNDO.TabIndex = 12
        Me.ButtonCollarUNDO.Text = "UNDO"
        Me.ButtonCollarUNDO.UseVisualStyleBackColor = False
        '
        'ButtonCollarPASTE
        '
        Me.ButtonCollarPASTE.BackColor = System.Drawing.Color.Gray
        Me.ButtonCollarPASTE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCollarPASTE.ForeColor = System.Drawing.Color.White
        Me.ButtonCollarPASTE.Location = New System.Drawing.Point(404, 189)
        Me.ButtonCollarPASTE.Name = "ButtonCollarPASTE"
        Me.ButtonCollarPASTE.Size = New System.Drawing.Size(70, 22)
        Me.ButtonCollarPASTE.TabIndex = 11
        Me.ButtonCollarPASTE.Text = "PASTE"
        Me.ButtonCollarPASTE.UseVisualStyleBackColor = False
        '
        'ButtonCollarCOPY
        '
        Me.ButtonCollarCOPY.BackColor = System.Drawing.Color.Gray
        Me.ButtonCollarCOPY.Enabled = False
        Me.ButtonCollarCOPY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCollarCOPY.ForeColor = System.Drawing.Color.White
        Me.ButtonCollarCOPY.Location = New System.Drawing.Point(328, 189)
        Me.ButtonCollarCOPY.Name = "ButtonCollarCOPY"
        Me.ButtonCollarCOPY.Size = New System.Drawing.Size(70, 22)
        Me.ButtonCollarCOPY.TabIndex = 10
        Me.ButtonCollarCOPY.Text = "COPY"
        Me.ButtonCollarCOPY.UseVisualStyleBackColor = False
        '
        'PictureBoxCollars
        '
        Me.PictureBoxCollars.BackColor = System.Drawing.Color.White
        Me.PictureBoxCollars.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxCollars.Location = New System.Drawing.Point(426, 8)
        Me.PictureBoxCollars.Name = "PictureBoxCollars"
        Me.PictureBoxCollars.Size = New System.Drawing.Size(344, 175)
        Me.PictureBoxCollars.TabIndex = 0
        Me.PictureBoxCollars.TabStop = False
        '
        'ButtonCollarCUT
        '
        Me.ButtonCollarCUT.BackColor = System.Drawing.Color.Gray
        Me.ButtonCollarCUT.Enabled = False
        Me.ButtonCollarCUT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCollarCUT.ForeColor = System.Drawing.Color.White
        Me.ButtonCollarCUT.Location = New System.Drawing.Point(252, 189)
        Me.ButtonCollarCUT.Name = "ButtonCollarCUT"
        Me.ButtonCollarCUT.Size = New System.Drawing.Size(70, 22)
        Me.ButtonCollarCUT.TabIndex = 9
        Me.ButtonCollarCUT.Text = "CUT"
        Me.ButtonCollarCUT.UseVisualStyleBackColor = False
        '
        'PictureBoxCollarTypes
        '
        Me.PictureBoxCollarTypes.BackColor = System.Drawing.Color.White
        Me.PictureBoxCollarTypes.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxCollarTypes.Image = CType(resources.GetObject("PictureBoxCollarTypes.Image"), System.Drawing.Image)
        Me.PictureBoxCollarTypes.Location = New System.Drawing.Point(254, 8)
        Me.PictureBoxCollarTypes.Name = "PictureBoxCollarTypes"
        Me.PictureBoxCollarTypes.Size = New System.Drawing.Size(166, 175)
        Me.PictureBoxCollarTypes.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxCollarTypes.TabIndex = 0
        Me.PictureBoxCollarTypes.TabStop = False
        '
        'ButtonCollarPrintText
        '
        Me.ButtonCollarPrintText.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ButtonCollarPrintText.Enabled = False
        Me.ButtonCollarPrintText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCollarPrintText.ForeColor = System.Drawing.Color.Black
        Me.ButtonCollarPrintText.Location = New System.Drawing.Point(556, 189)
        Me.ButtonCollarPrintText.Name = "ButtonCollarPrintText"
        Me.ButtonCollarPrintText.Size = New System.Drawing.Size(70, 22)
        Me.ButtonCollarPrintText.TabIndex = 8
        Me.ButtonCollarPrintText.Text = "PRINT"
        Me.ButtonCollarPrintText.UseVisualStyleBackColor = False
        '
        'ButtonCollarADDGraphic
        '
        Me.ButtonCollarADDGraphic.BackColor = System.Drawing.Color.Gray
        Me.ButtonCollarADDGraphic.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCollarADDGraphic.ForeColor = System.Drawing.Color.White
        Me.ButtonCollarADDGraphic.Location = New System.Drawing.Point(656, 189)
        Me.ButtonCollarADDGraphic.Name = "ButtonCollarADDGraphic"
        Me.ButtonCollarADDGraphic.Size = New System.Drawing.Size(110, 22)
        Me.ButtonCollarADDGraphic.TabIndex = 7
        Me.ButtonCollarADDGraphic.Text = "ADD GRAPHIC"
        Me.ButtonCollarADDGraphic.UseVisualStyleBackColor = False
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.TextBoxCollarNecklongB)
        Me.GroupBox8.Controls.Add(Me.GroupBoxLapel)
        Me.GroupBox8.Controls.Add(Me.ButtonCollarRefresh)
        Me.GroupBox8.Controls.Add(Me.TextBoxCollarNecklongF)
        Me.GroupBox8.Controls.Add(Me.TextBoxCollarNeckwide)
        Me.GroupBox8.Controls.Add(Me.Label50)
        Me.GroupBox8.Controls.Add(Me.Label49)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownCollarWidth)
        Me.GroupBox8.Controls.Add(Me.Label48)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownCollarTensionRib)
        Me.GroupBox8.Controls.Add(Me.Label47)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownCollarTensionMain)
        Me.GroupBox8.Controls.Add(Me.Label46)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownCollarRG)
        Me.GroupBox8.Controls.Add(Me.Label45)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownCollarSG)
        Me.GroupBox8.Controls.Add(Me.Label44)
        Me.GroupBox8.Controls.Add(Me.Label51)
        Me.GroupBox8.Controls.Add(Me.TextBoxCollarNeckB)
        Me.GroupBox8.Controls.Add(Me.Label115)
        Me.GroupBox8.Controls.Add(Me.TextBoxCollarNeckF)
        Me.GroupBox8.Controls.Add(Me.Label114)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.Color.Black
        Me.GroupBox8.Location = New System.Drawing.Point(5, 124)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(243, 370)
        Me.GroupBox8.TabIndex = 2
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "        COLLAR TRIM SIZING DATA"
        '
        'TextBoxCollarNecklongB
        '
        Me.TextBoxCollarNecklongB.BackColor = System.Drawing.Color.LightGray
        Me.TextBoxCollarNecklongB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxCollarNecklongB.Location = New System.Drawing.Point(162, 346)
        Me.TextBoxCollarNecklongB.Name = "TextBoxCollarNecklongB"
        Me.TextBoxCollarNecklongB.Size = New System.Drawing.Size(56, 13)
        Me.TextBoxCollarNecklongB.TabIndex = 18
        Me.TextBoxCollarNecklongB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBoxLapel
        '
        Me.GroupBoxLapel.Controls.Add(Me.NumericUpDownLapelNotchwide)
        Me.GroupBoxLapel.Controls.Add(Me.NumericUpDownLapelLong)
        Me.GroupBoxLapel.Controls.Add(Me.Label113)
        Me.GroupBoxLapel.Controls.Add(Me.Label112)
        Me.GroupBoxLapel.Controls.Add(Me.NumericUpDownLapelwide)
        Me.GroupBoxLapel.Controls.Add(Me.Label111)
        Me.GroupBoxLapel.Location = New System.Drawing.Point(9, 191)
        Me.GroupBoxLapel.Name = "GroupBoxLapel"
        Me.GroupBoxLapel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxLapel.Size = New System.Drawing.Size(228, 96)
        Me.GroupBoxLapel.TabIndex = 22
        Me.GroupBoxLapel.TabStop = False
        Me.GroupBoxLapel.Text = "     Lapel Sizing for Tailored Collar"
        Me.GroupBoxLapel.Visible = False
        '
        'NumericUpDownLapelNotchwide
        '
        Me.NumericUpDownLapelNotchwide.DecimalPlaces = 1
        Me.NumericUpDownLapelNotchwide.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownLapelNotchwide.Location = New System.Drawing.Point(158, 72)
        Me.NumericUpDownLapelNotchwide.Name = "NumericUpDownLapelNotchwide"
        Me.NumericUpDownLapelNotchwide.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDownLapelNotchwide.TabIndex = 24
        Me.NumericUpDownLapelNotchwide.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownLapelLong
        '
        Me.NumericUpDownLapelLong.DecimalPlaces = 1
        Me.NumericUpDownLapelLong.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownLapelLong.Location = New System.Drawing.Point(158, 20)
        Me.NumericUpDownLapelLong.Name = "NumericUpDownLapelLong"
        Me.NumericUpDownLapelLong.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDownLapelLong.TabIndex = 23
        Me.NumericUpDownLapelLong.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label113
        '
        Me.Label113.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label113.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label113.Location = New System.Drawing.Point(8, 18)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(209, 23)
        Me.Label113.TabIndex = 22
        Me.Label113.Text = "Lapel Length"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label112
        '
        Me.Label112.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label112.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label112.Location = New System.Drawing.Point(6, 70)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(211, 23)
        Me.Label112.TabIndex = 21
        Me.Label112.Text = "Lapel Notch Width"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDownLapelwide
        '
        Me.NumericUpDownLapelwide.DecimalPlaces = 1
        Me.NumericUpDownLapelwide.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownLapelwide.Location = New System.Drawing.Point(158, 45)
        Me.NumericUpDownLapelwide.Name = "NumericUpDownLapelwide"
        Me.NumericUpDownLapelwide.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDownLapelwide.TabIndex = 20
        Me.NumericUpDownLapelwide.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label111.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label111.Location = New System.Drawing.Point(6, 43)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(211, 23)
        Me.Label111.TabIndex = 19
        Me.Label111.Text = "Lapel Width"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonCollarRefresh
        '
        Me.ButtonCollarRefresh.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonCollarRefresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCollarRefresh.ForeColor = System.Drawing.Color.Black
        Me.ButtonCollarRefresh.Location = New System.Drawing.Point(47, 157)
        Me.ButtonCollarRefresh.Name = "ButtonCollarRefresh"
        Me.ButtonCollarRefresh.Size = New System.Drawing.Size(142, 28)
        Me.ButtonCollarRefresh.TabIndex = 21
        Me.ButtonCollarRefresh.Text = "REFRESH TEXT"
        Me.ButtonCollarRefresh.UseVisualStyleBackColor = False
        '
        'TextBoxCollarNecklongF
        '
        Me.TextBoxCollarNecklongF.AcceptsReturn = True
        Me.TextBoxCollarNecklongF.BackColor = System.Drawing.Color.LightGray
        Me.TextBoxCollarNecklongF.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxCollarNecklongF.Location = New System.Drawing.Point(162, 320)
        Me.TextBoxCollarNecklongF.Name = "TextBoxCollarNecklongF"
        Me.TextBoxCollarNecklongF.Size = New System.Drawing.Size(56, 13)
        Me.TextBoxCollarNecklongF.TabIndex = 17
        Me.TextBoxCollarNecklongF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxCollarNeckwide
        '
        Me.TextBoxCollarNeckwide.BackColor = System.Drawing.Color.LightGray
        Me.TextBoxCollarNeckwide.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxCollarNeckwide.Location = New System.Drawing.Point(162, 294)
        Me.TextBoxCollarNeckwide.Name = "TextBoxCollarNeckwide"
        Me.TextBoxCollarNeckwide.Size = New System.Drawing.Size(56, 13)
        Me.TextBoxCollarNeckwide.TabIndex = 16
        Me.TextBoxCollarNeckwide.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.LightGray
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label50.Location = New System.Drawing.Point(16, 315)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(211, 23)
        Me.Label50.TabIndex = 12
        Me.Label50.Text = "Front Neckline Depth"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.LightGray
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label49.Location = New System.Drawing.Point(16, 290)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(211, 23)
        Me.Label49.TabIndex = 10
        Me.Label49.Text = "Neckline Width"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDownCollarWidth
        '
        Me.NumericUpDownCollarWidth.DecimalPlaces = 1
        Me.NumericUpDownCollarWidth.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownCollarWidth.Location = New System.Drawing.Point(169, 130)
        Me.NumericUpDownCollarWidth.Name = "NumericUpDownCollarWidth"
        Me.NumericUpDownCollarWidth.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDownCollarWidth.TabIndex = 9
        Me.NumericUpDownCollarWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownCollarWidth.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label48.Location = New System.Drawing.Point(16, 128)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(209, 23)
        Me.Label48.TabIndex = 8
        Me.Label48.Text = "Collar / Trim Width"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDownCollarTensionRib
        '
        Me.NumericUpDownCollarTensionRib.DecimalPlaces = 1
        Me.NumericUpDownCollarTensionRib.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownCollarTensionRib.Location = New System.Drawing.Point(169, 103)
        Me.NumericUpDownCollarTensionRib.Name = "NumericUpDownCollarTensionRib"
        Me.NumericUpDownCollarTensionRib.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDownCollarTensionRib.TabIndex = 7
        Me.NumericUpDownCollarTensionRib.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownCollarTensionRib.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label47.Location = New System.Drawing.Point(16, 101)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(209, 23)
        Me.Label47.TabIndex = 6
        Me.Label47.Text = "Ribber Tension"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDownCollarTensionMain
        '
        Me.NumericUpDownCollarTensionMain.DecimalPlaces = 1
        Me.NumericUpDownCollarTensionMain.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownCollarTensionMain.Location = New System.Drawing.Point(169, 76)
        Me.NumericUpDownCollarTensionMain.Name = "NumericUpDownCollarTensionMain"
        Me.NumericUpDownCollarTensionMain.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDownCollarTensionMain.TabIndex = 5
        Me.NumericUpDownCollarTensionMain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownCollarTensionMain.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label46.Location = New System.Drawing.Point(16, 74)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(209, 23)
        Me.Label46.TabIndex = 4
        Me.Label46.Text = "Main Bed Tension"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDownCollarRG
        '
        Me.NumericUpDownCollarRG.DecimalPlaces = 1
        Me.NumericUpDownCollarRG.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownCollarRG.Location = New System.Drawing.Point(169, 49)
        Me.NumericUpDownCollarRG.Name = "NumericUpDownCollarRG"
        Me.NumericUpDownCollarRG.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDownCollarRG.TabIndex = 3
        Me.NumericUpDownCollarRG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownCollarRG.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label45.Location = New System.Drawing.Point(16, 47)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(209, 23)
        Me.Label45.TabIndex = 2
        Me.Label45.Text = "Row Gauge for Collar"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDownCollarSG
        '
        Me.NumericUpDownCollarSG.DecimalPlaces = 1
        Me.NumericUpDownCollarSG.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownCollarSG.Location = New System.Drawing.Point(169, 22)
        Me.NumericUpDownCollarSG.Name = "NumericUpDownCollarSG"
        Me.NumericUpDownCollarSG.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDownCollarSG.TabIndex = 1
        Me.NumericUpDownCollarSG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownCollarSG.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label44.Location = New System.Drawing.Point(16, 20)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(209, 23)
        Me.Label44.TabIndex = 0
        Me.Label44.Text = "Stitch Gauge for Collar"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.LightGray
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label51.Location = New System.Drawing.Point(16, 341)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(211, 23)
        Me.Label51.TabIndex = 14
        Me.Label51.Text = "Back Neckline Depth"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBoxCollarNeckB
        '
        Me.TextBoxCollarNeckB.BackColor = System.Drawing.Color.LightGray
        Me.TextBoxCollarNeckB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxCollarNeckB.Location = New System.Drawing.Point(113, 266)
        Me.TextBoxCollarNeckB.Name = "TextBoxCollarNeckB"
        Me.TextBoxCollarNeckB.Size = New System.Drawing.Size(110, 13)
        Me.TextBoxCollarNeckB.TabIndex = 25
        Me.TextBoxCollarNeckB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label115
        '
        Me.Label115.BackColor = System.Drawing.Color.LightGray
        Me.Label115.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label115.Location = New System.Drawing.Point(16, 261)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(211, 23)
        Me.Label115.TabIndex = 24
        Me.Label115.Text = "Back Neckline:"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBoxCollarNeckF
        '
        Me.TextBoxCollarNeckF.BackColor = System.Drawing.Color.LightGray
        Me.TextBoxCollarNeckF.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxCollarNeckF.Location = New System.Drawing.Point(113, 236)
        Me.TextBoxCollarNeckF.Name = "TextBoxCollarNeckF"
        Me.TextBoxCollarNeckF.Size = New System.Drawing.Size(110, 13)
        Me.TextBoxCollarNeckF.TabIndex = 23
        Me.TextBoxCollarNeckF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.LightGray
        Me.Label114.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label114.Location = New System.Drawing.Point(16, 232)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(211, 23)
        Me.Label114.TabIndex = 22
        Me.Label114.Text = "Front Neckline:"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel12
        '
        Me.Panel12.AutoSize = True
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel12.Controls.Add(Me.ComboBoxCollars1)
        Me.Panel12.Controls.Add(Me.Label22)
        Me.Panel12.Controls.Add(Me.ComboBoxCollars2)
        Me.Panel12.Controls.Add(Me.Label30)
        Me.Panel12.ForeColor = System.Drawing.Color.Black
        Me.Panel12.Location = New System.Drawing.Point(5, 8)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(256, 115)
        Me.Panel12.TabIndex = 6
        '
        'ComboBoxCollars1
        '
        Me.ComboBoxCollars1.FormattingEnabled = True
        Me.ComboBoxCollars1.Items.AddRange(New Object() {"GENERIC NECKLINE TRIM", "STRAIGHT COLLAR", "PETER PAN COLLAR", "ITALIAN COLLAR", "MANDARIN COLLAR", "ROLLED  COLLAR", "TURTLENECK COLLAR"})
        Me.ComboBoxCollars1.Location = New System.Drawing.Point(14, 28)
        Me.ComboBoxCollars1.Name = "ComboBoxCollars1"
        Me.ComboBoxCollars1.Size = New System.Drawing.Size(220, 21)
        Me.ComboBoxCollars1.TabIndex = 2
        Me.ComboBoxCollars1.Text = "GENERIC NECKLINE TRIM"
        '
        'Label22
        '
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(7, 7)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(242, 18)
        Me.Label22.TabIndex = 3
        Me.Label22.Text = "SELECT COLLAR (ROUNDED NECKLINES)"
        '
        'ComboBoxCollars2
        '
        Me.ComboBoxCollars2.FormattingEnabled = True
        Me.ComboBoxCollars2.Items.AddRange(New Object() {"GENERIC NECKLINE TRIM", "TAILORED COLLAR", "ITALIAN COLLAR", "SHAWL COLLAR"})
        Me.ComboBoxCollars2.Location = New System.Drawing.Point(14, 84)
        Me.ComboBoxCollars2.Name = "ComboBoxCollars2"
        Me.ComboBoxCollars2.Size = New System.Drawing.Size(220, 21)
        Me.ComboBoxCollars2.TabIndex = 4
        Me.ComboBoxCollars2.Text = "GENERIC NECKLINE TRIM"
        '
        'Label30
        '
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(7, 63)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(242, 18)
        Me.Label30.TabIndex = 5
        Me.Label30.Text = "SELECT COLLAR (ANGLED NECKLINES)"
        '
        'RichTextBoxCollars
        '
        Me.RichTextBoxCollars.AcceptsTab = True
        Me.RichTextBoxCollars.EnableAutoDragDrop = True
        Me.RichTextBoxCollars.Location = New System.Drawing.Point(248, 217)
        Me.RichTextBoxCollars.Name = "RichTextBoxCollars"
        Me.RichTextBoxCollars.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedBoth
        Me.RichTextBoxCollars.Size = New System.Drawing.Size(522, 277)
        Me.RichTextBoxCollars.TabIndex = 0
        Me.RichTextBoxCollars.Text = ""
        Me.RichTextBoxCollars.WordWrap = False
        '
        'TabPageHelp
        '
        Me.TabPageHelp.AllowDrop = True
        Me.TabPageHelp.AutoScroll = True
        Me.TabPageHelp.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPageHelp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageHelp.Controls.Add(Me.ButtonPriraria_com)
        Me.TabPageHelp.Controls.Add(Me.ButtonEmail)
        Me.TabPageHelp.Controls.Add(Me.ButtonWebForward)
        Me.TabPageHelp.Controls.Add(Me.ButtonWebBack)
        Me.TabPageHelp.Controls.Add(Me.ButtonManual)
        Me.TabPageHelp.Controls.Add(Me.ButtonWebBrowser)
        Me.TabPageHelp.Controls.Add(Me.TextBoxWebAddress)
        Me.TabPageHelp.Controls.Add(Me.WebBrowser1)
        Me.TabPageHelp.Location = New System.Drawing.Point(4, 25)
        Me.TabPageHelp.Name = "TabPageHelp"
        Me.TabPageHelp.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageHelp.Size = New System.Drawing.Size(793, 519)
        Me.TabPageHelp.TabIndex = 5
        Me.TabPageHelp.Text = "HELP"
        Me.TabPageHelp.ToolTipText = "View User Manual off-line and and on-line Website support"
        Me.TabPageHelp.UseVisualStyleBackColor = True
        '
        'ButtonPriraria_com
        '
        Me.ButtonPriraria_com.Location = New System.Drawing.Point(659, 5)
        Me.ButtonPriraria_com.Name = "ButtonPriraria_com"
        Me.ButtonPriraria_com.Size = New System.Drawing.Size(111, 25)
        Me.ButtonPriraria_com.TabIndex = 6
        Me.ButtonPriraria_com.Text = "www.knitting-help.example"
        Me.ButtonPriraria_com.UseVisualStyleBackColor = True
        '
        'ButtonEmail
        '
        Me.ButtonEmail.Location = New System.Drawing.Point(74, 0)
        Me.ButtonEmail.Name = "ButtonEmail"
        Me.ButtonEmail.Size = New System.Drawing.Size(70, 40)
        Me.ButtonEmail.TabIndex = 5
        Me.ButtonEmail.Text = "E-Mail Question"
        Me.ButtonEmail.UseVisualStyleBackColor = True
        '
        'ButtonWebForward
        '
        Me.ButtonWebForward.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonWebForward.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonWebForward.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWebForward.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonWebForward.Location = New System.Drawing.Point(186, 7)
        Me.ButtonWebForward.Name = "ButtonWebForward"
        Me.ButtonWebForward.Size = New System.Drawing.Size(30, 24)
        Me.ButtonWebForward.TabIndex = 4
        Me.ButtonWebForward.Text = ">>"
        Me.ButtonWebForward.UseVisualStyleBackColor = False
        '
        'ButtonWebBack
        '
        Me.ButtonWebBack.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonWebBack.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonWebBack.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWebBack.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonWebBack.Location = New System.Drawing.Point(150, 7)
        Me.ButtonWebBack.Name = "ButtonWebBack"
        Me.ButtonWebBack.Size = New System.Drawing.Size(30, 24)
        Me.ButtonWebBack.TabIndex = 2
        Me.ButtonWebBack.Text = "<<"
        Me.ButtonWebBack.UseVisualStyleBackColor = False
        '
        'ButtonManual
        '
        Me.ButtonManual.Location = New System.Drawing.Point(2, 0)
        Me.ButtonManual.Name = "ButtonManual"
        Me.ButtonManual.Size = New System.Drawing.Size(70, 40)
        Me.ButtonManual.TabIndex = 3
        Me.ButtonManual.Text = "User Manual"
        Me.ButtonManual.UseVisualStyleBackColor = True
        '
        'ButtonWebBrowser
        '
        Me.ButtonWebBrowser.Location = New System.Drawing.Point(225, 6)
        Me.ButtonWebBrowser.Name = "ButtonWebBrowser"
        Me.ButtonWebBrowser.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonWebBrowser.Size = New System.Drawing.Size(55, 25)
        Me.ButtonWebBrowser.TabIndex = 2
        Me.ButtonWebBrowser.Text = "Go To:"
        Me.ButtonWebBrowser.UseVisualStyleBackColor = True
        '
        'TextBoxWebAddress
        '
        Me.TextBoxWebAddress.Location = New System.Drawing.Point(284, 8)
        Me.TextBoxWebAddress.Name = "TextBoxWebAddress"
        Me.TextBoxWebAddress.Size = New System.Drawing.Size(370, 20)
        Me.TextBoxWebAddress.TabIndex = 1

    End Sub

#End Region

End Class
