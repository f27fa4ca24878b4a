Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'ComboBoxSizingMen
        '
        Me.ComboBoxSizingMen.Items.AddRange(New Object() {"34", "36", "38", "40", "42", "44", "46", "48", "50"})
        Me.ComboBoxSizingMen.Location = New System.Drawing.Point(4, 48)
        Me.ComboBoxSizingMen.Name = "ComboBoxSizingMen"
        Me.ComboBoxSizingMen.Size = New System.Drawing.Size(75, 21)
        Me.ComboBoxSizingMen.TabIndex = 1
        '
        'Label105
        '
        Me.Label105.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label105.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.Black
        Me.Label105.Location = New System.Drawing.Point(4, 20)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(75, 25)
        Me.Label105.TabIndex = 8
        Me.Label105.Text = "MEN"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonLoadDesignScreen
        '
        Me.ButtonLoadDesignScreen.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonLoadDesignScreen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonLoadDesignScreen.ForeColor = System.Drawing.Color.Black
        Me.ButtonLoadDesignScreen.Location = New System.Drawing.Point(629, 112)
        Me.ButtonLoadDesignScreen.Name = "ButtonLoadDesignScreen"
        Me.ButtonLoadDesignScreen.Size = New System.Drawing.Size(132, 64)
        Me.ButtonLoadDesignScreen.TabIndex = 1
        Me.ButtonLoadDesignScreen.Text = "CALCULATE ROWS+STITCHES (DESIGN SCREEN)"
        Me.ButtonLoadDesignScreen.UseVisualStyleBackColor = False
        '
        'GroupBoxNewSizing
        '
        Me.GroupBoxNewSizing.BackColor = System.Drawing.Color.LightGray
        Me.GroupBoxNewSizing.Controls.Add(Me.RichTextBoxSizeGuide)
        Me.GroupBoxNewSizing.Controls.Add(Me.ComboBoxEaseSize)
        Me.GroupBoxNewSizing.Controls.Add(Me.ComboBoxEaseSex)
        Me.GroupBoxNewSizing.Controls.Add(Me.ButtonNewSizingReset)
        Me.GroupBoxNewSizing.Controls.Add(Me.ButtonSizingNew)
        Me.GroupBoxNewSizing.Controls.Add(Me.NumericUpDownSizeFinished)
        Me.GroupBoxNewSizing.Controls.Add(Me.NumericUpDownEase)
        Me.GroupBoxNewSizing.Controls.Add(Me.NumericUpDownSizeActual)
        Me.GroupBoxNewSizing.Controls.Add(Me.GroupBox7)
        Me.GroupBoxNewSizing.Controls.Add(Me.Label21)
        Me.GroupBoxNewSizing.Controls.Add(Me.Label20)
        Me.GroupBoxNewSizing.Controls.Add(Me.LabelNEWSIZING)
        Me.GroupBoxNewSizing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxNewSizing.Location = New System.Drawing.Point(6, 6)
        Me.GroupBoxNewSizing.Name = "GroupBoxNewSizing"
        Me.GroupBoxNewSizing.Size = New System.Drawing.Size(208, 495)
        Me.GroupBoxNewSizing.TabIndex = 5
        Me.GroupBoxNewSizing.TabStop = False
        Me.GroupBoxNewSizing.Text = "NEW SIZING"
        '
        'RichTextBoxSizeGuide
        '
        Me.RichTextBoxSizeGuide.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RichTextBoxSizeGuide.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBoxSizeGuide.Location = New System.Drawing.Point(9, 419)
        Me.RichTextBoxSizeGuide.Name = "RichTextBoxSizeGuide"
        Me.RichTextBoxSizeGuide.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RichTextBoxSizeGuide.Size = New System.Drawing.Size(188, 72)
        Me.RichTextBoxSizeGuide.TabIndex = 1
        Me.RichTextBoxSizeGuide.Text = "Measure Chest Circumference around the fullest part of the chest while taking a d" & _
            "eep breath."
        '
        'ComboBoxEaseSize
        '
        Me.ComboBoxEaseSize.FormattingEnabled = True
        Me.ComboBoxEaseSize.Items.AddRange(New Object() {"NO EASE", "NORMAL", "LOOSE", "OVERSIZE"})
        Me.ComboBoxEaseSize.Location = New System.Drawing.Point(112, 24)
        Me.ComboBoxEaseSize.Name = "ComboBoxEaseSize"
        Me.ComboBoxEaseSize.Size = New System.Drawing.Size(90, 21)
        Me.ComboBoxEaseSize.TabIndex = 6
        Me.ComboBoxEaseSize.Text = "NO EASE"
        '
        'ComboBoxEaseSex
        '
        Me.ComboBoxEaseSex.FormattingEnabled = True
        Me.ComboBoxEaseSex.Items.AddRange(New Object() {"MEN", "WOMEN", "MISSES", "CHILD"})
        Me.ComboBoxEaseSex.Location = New System.Drawing.Point(9, 24)
        Me.ComboBoxEaseSex.Name = "ComboBoxEaseSex"
        Me.ComboBoxEaseSex.Size = New System.Drawing.Size(90, 21)
        Me.ComboBoxEaseSex.TabIndex = 5
        Me.ComboBoxEaseSex.Text = "MEN"
        '
        'ButtonNewSizingReset
        '
        Me.ButtonNewSizingReset.Location = New System.Drawing.Point(24, 171)
        Me.ButtonNewSizingReset.Name = "ButtonNewSizingReset"
        Me.ButtonNewSizingReset.Size = New System.Drawing.Size(75, 23)
        Me.ButtonNewSizingReset.TabIndex = 11
        Me.ButtonNewSizingReset.Text = "RESET"
        Me.ButtonNewSizingReset.UseVisualStyleBackColor = True
        '
        'ButtonSizingNew
        '
        Me.ButtonSizingNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSizingNew.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSizingNew.Location = New System.Drawing.Point(118, 166)
        Me.ButtonSizingNew.Name = "ButtonSizingNew"
        Me.ButtonSizingNew.Size = New System.Drawing.Size(78, 32)
        Me.ButtonSizingNew.TabIndex = 10
        Me.ButtonSizingNew.Text = "ACCEPT"
        Me.ButtonSizingNew.UseVisualStyleBackColor = True
        '
        'NumericUpDownSizeFinished
        '
        Me.NumericUpDownSizeFinished.DecimalPlaces = 1
        Me.NumericUpDownSizeFinished.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownSizeFinished.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownSizeFinished.Location = New System.Drawing.Point(132, 132)
        Me.NumericUpDownSizeFinished.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDownSizeFinished.Name = "NumericUpDownSizeFinished"
        Me.NumericUpDownSizeFinished.Size = New System.Drawing.Size(60, 23)
        Me.NumericUpDownSizeFinished.TabIndex = 9
        Me.NumericUpDownSizeFinished.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDownEase
        '
        Me.NumericUpDownEase.DecimalPlaces = 1
        Me.NumericUpDownEase.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownEase.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownEase.Location = New System.Drawing.Point(132, 100)
        Me.NumericUpDownEase.Name = "NumericUpDownEase"
        Me.NumericUpDownEase.Size = New System.Drawing.Size(60, 23)
        Me.NumericUpDownEase.TabIndex = 8
        Me.NumericUpDownEase.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDownSizeActual
        '
        Me.NumericUpDownSizeActual.BackColor = System.Drawing.Color.White
        Me.NumericUpDownSizeActual.DecimalPlaces = 1
        Me.NumericUpDownSizeActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownSizeActual.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownSizeActual.Location = New System.Drawing.Point(132, 68)
        Me.NumericUpDownSizeActual.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDownSizeActual.Name = "NumericUpDownSizeActual"
        Me.NumericUpDownSizeActual.Size = New System.Drawing.Size(60, 23)
        Me.NumericUpDownSizeActual.TabIndex = 7
        Me.NumericUpDownSizeActual.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox7.Controls.Add(Me.PictureBoxSizeGuide)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(7, 208)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(195, 210)
        Me.GroupBox7.TabIndex = 4
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "MEASUREMENT GUIDE"
        '
        'PictureBoxSizeGuide
        '
        Me.PictureBoxSizeGuide.BackColor = System.Drawing.Color.White
        Me.PictureBoxSizeGuide.Image = CType(resources.GetObject("PictureBoxSizeGuide.Image"), System.Drawing.Image)
        Me.PictureBoxSizeGuide.Location = New System.Drawing.Point(4, 21)
        Me.PictureBoxSizeGuide.Name = "PictureBoxSizeGuide"
        Me.PictureBoxSizeGuide.Size = New System.Drawing.Size(188, 182)
        Me.PictureBoxSizeGuide.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxSizeGuide.TabIndex = 0
        Me.PictureBoxSizeGuide.TabStop = False
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(10, 125)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(115, 30)
        Me.Label21.TabIndex = 2
        Me.Label21.Text = "FINISHED MEASUREMENT"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(10, 100)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(115, 21)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "EASE TO ADD"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelNEWSIZING
        '
        Me.LabelNEWSIZING.Location = New System.Drawing.Point(10, 68)
        Me.LabelNEWSIZING.Name = "LabelNEWSIZING"
        Me.LabelNEWSIZING.Size = New System.Drawing.Size(115, 30)
        Me.LabelNEWSIZING.TabIndex = 0
        Me.LabelNEWSIZING.Text = "ENTER CHEST CIRCUMFERENCE"
        Me.LabelNEWSIZING.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabPageDesign
        '
        Me.TabPageDesign.AllowDrop = True
        Me.TabPageDesign.AutoScroll = True
        Me.TabPageDesign.BackColor = System.Drawing.Color.White
        Me.TabPageDesign.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageDesign.Controls.Add(Me.ProgressBar)
        Me.TabPageDesign.Controls.Add(Me.PictureBox_DesignS)
        Me.TabPageDesign.Controls.Add(Me.PictureBox_DesignB)
        Me.TabPageDesign.Controls.Add(Me.PictureBox_DesignFL)
        Me.TabPageDesign.Controls.Add(Me.PictureBox_DesignFR)
        Me.TabPageDesign.Controls.Add(Me.TabControl2)
        Me.TabPageDesign.Controls.Add(Me.ToolStripDESIGN)
        Me.TabPageDesign.Controls.Add(Me.PictureBox_CopyDesignB)
        Me.TabPageDesign.Controls.Add(Me.PictureBox_CopyDesignFR)
        Me.TabPageDesign.Controls.Add(Me.PictureBox_CopyDesignFL)
        Me.TabPageDesign.Controls.Add(Me.PictureBox_CopyDesignS)
        Me.TabPageDesign.Location = New System.Drawing.Point(4, 25)
        Me.TabPageDesign.Name = "TabPageDesign"
        Me.TabPageDesign.Size = New System.Drawing.Size(793, 519)
        Me.TabPageDesign.TabIndex = 0
        Me.TabPageDesign.Text = "3: DESIGN SCREEN"
        Me.TabPageDesign.ToolTipText = "Adjust Shaping/Sizing & Calculate Panel Rows/Stitches"
        Me.TabPageDesign.UseVisualStyleBackColor = True
        '
        'ProgressBar
        '
        Me.ProgressBar.BackColor = System.Drawing.Color.Blue
        Me.ProgressBar.ForeColor = System.Drawing.Color.Lime
        Me.ProgressBar.Location = New System.Drawing.Point(10, 27)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(255, 12)
        Me.ProgressBar.Step = 1
        Me.ProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar.TabIndex = 28
        Me.ProgressBar.Visible = False
        '
        'PictureBox_DesignS
        '
        Me.PictureBox_DesignS.BackColor = System.Drawing.Color.White
        Me.PictureBox_DesignS.Location = New System.Drawing.Point(115, 109)
        Me.PictureBox_DesignS.Name = "PictureBox_DesignS"
        Me.PictureBox_DesignS.Size = New System.Drawing.Size(400, 400)
        Me.PictureBox_DesignS.TabIndex = 23
        Me.PictureBox_DesignS.TabStop = False
        Me.PictureBox_DesignS.Visible = False
        '
        'PictureBox_DesignB
        '
        Me.PictureBox_DesignB.BackColor = System.Drawing.Color.White
        Me.PictureBox_DesignB.Location = New System.Drawing.Point(61, 87)
        Me.PictureBox_DesignB.Name = "PictureBox_DesignB"
        Me.PictureBox_DesignB.Size = New System.Drawing.Size(400, 400)
        Me.PictureBox_DesignB.TabIndex = 22
        Me.PictureBox_DesignB.TabStop = False
        Me.PictureBox_DesignB.Visible = False
        '
        'PictureBox_DesignFL
        '
        Me.PictureBox_DesignFL.BackColor = System.Drawing.Color.White
        Me.PictureBox_DesignFL.Location = New System.Drawing.Point(96, 61)
        Me.PictureBox_DesignFL.Name = "PictureBox_DesignFL"
        Me.PictureBox_DesignFL.Size = New System.Drawing.Size(400, 400)
        Me.PictureBox_DesignFL.TabIndex = 21
        Me.PictureBox_DesignFL.TabStop = False
        Me.PictureBox_DesignFL.Visible = False
        '
        'PictureBox_DesignFR
        '
        Me.PictureBox_DesignFR.BackColor = System.Drawing.Color.White
        Me.PictureBox_DesignFR.Location = New System.Drawing.Point(35, 45)
        Me.PictureBox_DesignFR.Name = "PictureBox_DesignFR"
        Me.PictureBox_DesignFR.Size = New System.Drawing.Size(400, 400)
        Me.PictureBox_DesignFR.TabIndex = 20
        Me.PictureBox_DesignFR.TabStop = False
        Me.PictureBox_DesignFR.Visible = False
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPageSizingBody)
        Me.TabControl2.Controls.Add(Me.TabPageSizingNeck)
        Me.TabControl2.Controls.Add(Me.TabPageSizingSleeve)
        Me.TabControl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl2.Location = New System.Drawing.Point(539, 27)
        Me.TabControl2.Multiline = True
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.ShowToolTips = True
        Me.TabControl2.Size = New System.Drawing.Size(245, 486)
        Me.TabControl2.TabIndex = 1
        '
        'TabPageSizingBody
        '
        Me.TabPageSizingBody.BackColor = System.Drawing.Color.LightGray
        Me.TabPageSizingBody.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageSizingBody.Controls.Add(Me.TableLayoutPanelBody)
        Me.TabPageSizingBody.Location = New System.Drawing.Point(4, 22)
        Me.TabPageSizingBody.Name = "TabPageSizingBody"
        Me.TabPageSizingBody.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageSizingBody.Size = New System.Drawing.Size(237, 460)
        Me.TabPageSizingBody.TabIndex = 0
        Me.TabPageSizingBody.Text = "Body"
        '
        'TableLayoutPanelBody
        '
        Me.TableLayoutPanelBody.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanelBody.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanelBody.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanelBody.ColumnCount = 2
        Me.TableLayoutPanelBody.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.TableLayoutPanelBody.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanelBody.Controls.Add(Me.Label118, 0, 16)
        Me.TableLayoutPanelBody.Controls.Add(Me.Label104, 0, 15)
        Me.TableLayoutPanelBody.Controls.Add(Me.Label52, 0, 9)
        Me.TableLayoutPanelBody.Controls.Add(Me.Label53, 0, 8)
        Me.TableLayoutPanelBody.Controls.Add(Me.NumericUpDown_Taper, 1, 9)
        Me.TableLayoutPanelBody.Controls.Add(Me.Label55, 0, 7)
        Me.TableLayoutPanelBody.Controls.Add(Me.Label61, 0, 1)
        Me.TableLayoutPanelBody.Controls.Add(Me.Label56, 0, 6)
        Me.TableLayoutPanelBody.Controls.Add(Me.Label60, 0, 0)
        Me.TableLayoutPanelBody.Controls.Add(Me.Label57, 0, 5)
        Me.TableLayoutPanelBody.Controls.Add(Me.NumericUpDown_Shoulder, 1, 8)
        Me.TableLayoutPanelBody.Controls.Add(Me.Label58, 0, 4)
        Me.TableLayoutPanelBody.Controls.Add(Me.NumericUpDown_Ribwide, 1, 7)
        Me.TableLayoutPanelBody.Controls.Add(Me.Label62, 0, 3)
        Me.TableLayoutPanelBody.Controls.Add(Me.NumericUpDown_Bottom, 1, 6)
        Me.TableLayoutPanelBody.Controls.Add(Me.Label59, 0, 2)
        Me.TableLayoutPanelBody.Controls.Add(Me.NumericUpDown_Waist, 1, 5)
        Me.TableLayoutPanelBody.Controls.Add(Me.NumericUpDown_Chest, 1, 4)
        Me.TableLayoutPanelBody.Controls.Add(Me.NumericUpDown_Riblong, 1, 3)
        Me.TableLayoutPanelBody.Controls.Add(Me.NumericUpDown_Armhole, 1, 2)
        Me.TableLayoutPanelBody.Controls.Add(Me.NumericUpDown_Waistlong, 1, 1)
        Me.TableLayoutPanelBody.Controls.Add(Me.NumericUpDown_Length, 1, 0)
        Me.TableLayoutPanelBody.Controls.Add(Me.Label98, 0, 10)
        Me.TableLayoutPanelBody.Controls.Add(Me.ComboBoxDesignBodyStyles, 0, 11)
        Me.TableLayoutPanelBody.Controls.Add(Me.Label12, 0, 12)
        Me.TableLayoutPanelBody.Controls.Add(Me.Label101, 0, 13)
        Me.TableLayoutPanelBody.Controls.Add(Me.NumericUpDownAngleFrontL, 1, 13)
        Me.TableLayoutPanelBody.Controls.Add(Me.NumericUpDownAngleBack, 1, 14)
        Me.TableLayoutPanelBody.Controls.Add(Me.Label103, 0, 14)
        Me.TableLayoutPanelBody.Controls.Add(Me.NumericUpDownAngleSleeve, 1, 15)
        Me.TableLayoutPanelBody.Controls.Add(Me.NumericUpDownScalefactor, 1, 16)
        Me.TableLayoutPanelBody.Location = New System.Drawing.Point(2, 1)
        Me.TableLayoutPanelBody.Name = "TableLayoutPanelBody"
        Me.TableLayoutPanelBody.RowCount = 17
        Me.TableLayoutPanelBody.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanelBody.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanelBody.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanelBody.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanelBody.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanelBody.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanelBody.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanelBody.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanelBody.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanelBody.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanelBody.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanelBody.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanelBody.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.029479!))
        Me.TableLayoutPanelBody.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.349206!))
        Me.TableLayoutPanelBody.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.802721!))
        Me.TableLayoutPanelBody.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.802721!))
        Me.TableLayoutPanelBody.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelBody.Size = New System.Drawing.Size(235, 443)
        Me.TableLayoutPanelBody.TabIndex = 27
        '
        'Label118
        '
        Me.Label118.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(5, 410)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(154, 31)
        Me.Label118.TabIndex = 45
        Me.Label118.Text = "Panel Scale Factor"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label104
        '
        Me.Label104.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(5, 383)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(154, 25)
        Me.Label104.TabIndex = 44
        Me.Label104.Text = "Sleeve Panel Angle"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label52.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(5, 227)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(154, 23)
        Me.Label52.TabIndex = 16
        Me.Label52.Text = "Shoulder Taper"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label53.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(5, 202)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(154, 23)
        Me.Label53.TabIndex = 15
        Me.Label53.Text = "Shoulder Width"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown_Taper
        '
        Me.NumericUpDown_Taper.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_Taper.DecimalPlaces = 1
        Me.NumericUpDown_Taper.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_Taper.Location = New System.Drawing.Point(167, 230)
        Me.NumericUpDown_Taper.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_Taper.Name = "NumericUpDown_Taper"
        Me.NumericUpDown_Taper.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown_Taper.TabIndex = 9
        Me.NumericUpDown_Taper.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label55
        '
        Me.Label55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label55.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(5, 177)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(154, 23)
        Me.Label55.TabIndex = 13
        Me.Label55.Text = "Ribbing Circumference"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label61
        '
        Me.Label61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label61.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(5, 27)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(154, 23)
        Me.Label61.TabIndex = 19
        Me.Label61.Text = "Waist Length"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Me.Label56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label56.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(5, 152)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(154, 23)
        Me.Label56.TabIndex = 2
        Me.Label56.Text = "Bottom Circumference"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label60
        '
        Me.Label60.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label60.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(5, 2)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(154, 23)
        Me.Label60.TabIndex = 18
        Me.Label60.Text = "Total Length"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label57.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(5, 127)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(154, 23)
        Me.Label57.TabIndex = 1
        Me.Label57.Text = "Waist Circumference"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown_Shoulder
        '
        Me.NumericUpDown_Shoulder.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_Shoulder.DecimalPlaces = 1
        Me.NumericUpDown_Shoulder.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_Shoulder.Location = New System.Drawing.Point(167, 205)
        Me.NumericUpDown_Shoulder.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_Shoulder.Name = "NumericUpDown_Shoulder"
        Me.NumericUpDown_Shoulder.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown_Shoulder.TabIndex = 8
        Me.NumericUpDown_Shoulder.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label58
        '
        Me.Label58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label58.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(5, 102)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(154, 23)
        Me.Label58.TabIndex = 4
        Me.Label58.Text = "Chest Circumference"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown_Ribwide
        '
        Me.NumericUpDown_Ribwide.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_Ribwide.DecimalPlaces = 1
        Me.NumericUpDown_Ribwide.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_Ribwide.Location = New System.Drawing.Point(167, 180)
        Me.NumericUpDown_Ribwide.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_Ribwide.Name = "NumericUpDown_Ribwide"
        Me.NumericUpDown_Ribwide.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown_Ribwide.TabIndex = 7
        Me.NumericUpDown_Ribwide.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label62
        '
        Me.Label62.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label62.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(5, 77)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(154, 23)
        Me.Label62.TabIndex = 20
        Me.Label62.Text = "Ribbing Length"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown_Bottom
        '
        Me.NumericUpDown_Bottom.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_Bottom.DecimalPlaces = 1
        Me.NumericUpDown_Bottom.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_Bottom.Location = New System.Drawing.Point(167, 155)
        Me.NumericUpDown_Bottom.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_Bottom.Name = "NumericUpDown_Bottom"
        Me.NumericUpDown_Bottom.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown_Bottom.TabIndex = 6
        Me.NumericUpDown_Bottom.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label59
        '
        Me.Label59.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label59.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(5, 52)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(154, 23)
        Me.Label59.TabIndex = 17
        Me.Label59.Text = "Armhole Length"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown_Waist
        '
        Me.NumericUpDown_Waist.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_Waist.DecimalPlaces = 1
        Me.NumericUpDown_Waist.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_Waist.Location = New System.Drawing.Point(167, 130)
        Me.NumericUpDown_Waist.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_Waist.Name = "NumericUpDown_Waist"
        Me.NumericUpDown_Waist.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown_Waist.TabIndex = 5
        Me.NumericUpDown_Waist.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown_Chest
        '
        Me.NumericUpDown_Chest.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_Chest.DecimalPlaces = 1
        Me.NumericUpDown_Chest.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_Chest.Location = New System.Drawing.Point(167, 105)
        Me.NumericUpDown_Chest.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_Chest.Name = "NumericUpDown_Chest"
        Me.NumericUpDown_Chest.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown_Chest.TabIndex = 4
        Me.NumericUpDown_Chest.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown_Riblong
        '
        Me.NumericUpDown_Riblong.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_Riblong.DecimalPlaces = 1
        Me.NumericUpDown_Riblong.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_Riblong.Location = New System.Drawing.Point(167, 80)
        Me.NumericUpDown_Riblong.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_Riblong.Name = "NumericUpDown_Riblong"
        Me.NumericUpDown_Riblong.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown_Riblong.TabIndex = 3
        Me.NumericUpDown_Riblong.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown_Armhole
        '
        Me.NumericUpDown_Armhole.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_Armhole.DecimalPlaces = 1
        Me.NumericUpDown_Armhole.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_Armhole.Location = New System.Drawing.Point(167, 55)
        Me.NumericUpDown_Armhole.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_Armhole.Name = "NumericUpDown_Armhole"
        Me.NumericUpDown_Armhole.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown_Armhole.TabIndex = 2
        Me.NumericUpDown_Armhole.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown_Waistlong
        '
        Me.NumericUpDown_Waistlong.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_Waistlong.DecimalPlaces = 1
        Me.NumericUpDown_Waistlong.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_Waistlong.Location = New System.Drawing.Point(167, 30)
        Me.NumericUpDown_Waistlong.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_Waistlong.Name = "NumericUpDown_Waistlong"
        Me.NumericUpDown_Waistlong.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown_Waistlong.TabIndex = 1
        Me.NumericUpDown_Waistlong.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown_Length
        '
        Me.NumericUpDown_Length.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_Length.DecimalPlaces = 1
        Me.NumericUpDown_Length.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_Length.Location = New System.Drawing.Point(167, 5)
        Me.NumericUpDown_Length.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_Length.Name = "NumericUpDown_Length"
        Me.NumericUpDown_Length.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown_Length.TabIndex = 0
        Me.NumericUpDown_Length.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label98
        '
        Me.Label98.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanelBody.SetColumnSpan(Me.Label98, 2)
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.Blue
        Me.Label98.Location = New System.Drawing.Point(5, 262)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(225, 13)
        Me.Label98.TabIndex = 32
        Me.Label98.Text = "GARMENT STYLES"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ComboBoxDesignBodyStyles
        '
        Me.ComboBoxDesignBodyStyles.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanelBody.SetColumnSpan(Me.ComboBoxDesignBodyStyles, 2)
        Me.ComboBoxDesignBodyStyles.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxDesignBodyStyles.FormattingEnabled = True
        Me.ComboBoxDesignBodyStyles.Items.AddRange(New Object() {"CAPSLEEVE SET-IN", "ROUNDED SET-IN", "ANGLED SET-IN", "SQUARE SET-IN", "OFFSET RAGLAN", "STRAIGHT RAGLAN", "DROP SHOULDER", "GUSSET INSERT", "SIDEWAYS PULLOVER"})
        Me.ComboBoxDesignBodyStyles.Location = New System.Drawing.Point(5, 280)
        Me.ComboBoxDesignBodyStyles.Name = "ComboBoxDesignBodyStyles"
        Me.ComboBoxDesignBodyStyles.Size = New System.Drawing.Size(225, 23)
        Me.ComboBoxDesignBodyStyles.TabIndex = 10
        Me.ComboBoxDesignBodyStyles.Text = "CAPSLEEVE SET-IN"
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanelBody.SetColumnSpan(Me.Label12, 2)
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Blue
        Me.Label12.Location = New System.Drawing.Point(5, 315)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(225, 13)
        Me.Label12.TabIndex = 43
        Me.Label12.Text = "DIAGONAL KNITTING OPTIONS"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label101
        '
        Me.Label101.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(5, 330)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(154, 24)
        Me.Label101.TabIndex = 37
        Me.Label101.Text = "Front Panels Angle"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDownAngleFrontL
        '
        Me.NumericUpDownAngleFrontL.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAngleFrontL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownAngleFrontL.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDownAngleFrontL.Location = New System.Drawing.Point(167, 333)
        Me.NumericUpDownAngleFrontL.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.NumericUpDownAngleFrontL.Minimum = New Decimal(New Integer() {90, 0, 0, -2147483648})
        Me.NumericUpDownAngleFrontL.Name = "NumericUpDownAngleFrontL"
        Me.NumericUpDownAngleFrontL.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDownAngleFrontL.TabIndex = 12
        Me.NumericUpDownAngleFrontL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownAngleBack
        '
        Me.NumericUpDownAngleBack.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAngleBack.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownAngleBack.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDownAngleBack.Location = New System.Drawing.Point(167, 359)
        Me.NumericUpDownAngleBack.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.NumericUpDownAngleBack.Minimum = New Decimal(New Integer() {90, 0, 0, -2147483648})
        Me.NumericUpDownAngleBack.Name = "NumericUpDownAngleBack"
        Me.NumericUpDownAngleBack.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDownAngleBack.TabIndex = 13
        Me.NumericUpDownAngleBack.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label103
        '
        Me.Label103.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(5, 356)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(154, 25)
        Me.Label103.TabIndex = 42
        Me.Label103.Text = "Back Panel Angle"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDownAngleSleeve
        '
        Me.NumericUpDownAngleSleeve.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAngleSleeve.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownAngleSleeve.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDownAngleSleeve.Location = New System.Drawing.Point(167, 386)
        Me.NumericUpDownAngleSleeve.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.NumericUpDownAngleSleeve.Minimum = New Decimal(New Integer() {90, 0, 0, -2147483648})
        Me.NumericUpDownAngleSleeve.Name = "NumericUpDownAngleSleeve"
        Me.NumericUpDownAngleSleeve.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDownAngleSleeve.TabIndex = 14
        Me.NumericUpDownAngleSleeve.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownScalefactor
        '
        Me.NumericUpDownScalefactor.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownScalefactor.DecimalPlaces = 2
        Me.NumericUpDownScalefactor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownScalefactor.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDownScalefactor.Location = New System.Drawing.Point(167, 415)
        Me.NumericUpDownScalefactor.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownScalefactor.Minimum = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.NumericUpDownScalefactor.Name = "NumericUpDownScalefactor"
        Me.NumericUpDownScalefactor.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDownScalefactor.TabIndex = 46
        Me.NumericUpDownScalefactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownScalefactor.Value = New Decimal(New Integer() {6, 0, 0, 65536})
        '
        'TabPageSizingNeck
        '
        Me.TabPageSizingNeck.BackColor = System.Drawing.Color.LightGray
        Me.TabPageSizingNeck.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageSizingNeck.Controls.Add(Me.TableLayoutPanelNeckline)
        Me.TabPageSizingNeck.Location = New System.Drawing.Point(4, 22)
        Me.TabPageSizingNeck.Name = "TabPageSizingNeck"
        Me.TabPageSizingNeck.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageSizingNeck.Size = New System.Drawing.Size(237, 460)
        Me.TabPageSizingNeck.TabIndex = 1
        Me.TabPageSizingNeck.Text = "Neckline"
        '
        'TableLayoutPanelNeckline
        '
        Me.TableLayoutPanelNeckline.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanelNeckline.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanelNeckline.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanelNeckline.ColumnCount = 2
        Me.TableLayoutPanelNeckline.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 71.24464!))
        Me.TableLayoutPanelNeckline.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.75537!))
        Me.TableLayoutPanelNeckline.Controls.Add(Me.NumericUpDown_VCutlong, 1, 12)
        Me.TableLayoutPanelNeckline.Controls.Add(Me.NumericUpDown_VCutwide, 1, 11)
        Me.TableLayoutPanelNeckline.Controls.Add(Me.Label102, 0, 11)
        Me.TableLayoutPanelNeckline.Controls.Add(Me.Label80, 0, 0)
    End Sub

End Class
