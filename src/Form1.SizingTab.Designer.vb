Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(35, 355)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(134, 15)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "FRONT NECKLINES"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBoxNeckBack
        '
        Me.ComboBoxNeckBack.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBoxNeckBack.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxNeckBack.FormattingEnabled = True
        Me.ComboBoxNeckBack.Items.AddRange(New Object() {"ADJUSTABLE CREW", "CREW + TAB ", "CREW + V-CUT", "CREW + KEYHOLE", "V-NECK", "V-NECK + TAB", "NOTCH V-NECK", "ROUNDED V-NECK", "S-CURVE V-NECK", "U-NECK", "INVERTED U-NECK", "SQUARE NECK", "BOAT NECK", "CREW + S-CURVE VEE ", "CREW + NOTCH VEE "})
        Me.ComboBoxNeckBack.Location = New System.Drawing.Point(21, 431)
        Me.ComboBoxNeckBack.Name = "ComboBoxNeckBack"
        Me.ComboBoxNeckBack.Size = New System.Drawing.Size(184, 21)
        Me.ComboBoxNeckBack.TabIndex = 2
        Me.ComboBoxNeckBack.Tag = ""
        Me.ComboBoxNeckBack.Text = "ADJUSTABLE CREW"
        '
        'ComboBoxNeckFront
        '
        Me.ComboBoxNeckFront.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBoxNeckFront.DisplayMember = "NB"
        Me.ComboBoxNeckFront.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxNeckFront.FormattingEnabled = True
        Me.ComboBoxNeckFront.Items.AddRange(New Object() {"ADJUSTABLE CREW", "CREW + TAB ", "CREW + V-CUT", "CREW + KEYHOLE", "V-NECK", "V-NECK + TAB", "NOTCH V-NECK", "ROUNDED V-NECK", "S-CURVE V-NECK", "U-NECK", "INVERTED U-NECK", "SQUARE NECK", "BOAT NECK"})
        Me.ComboBoxNeckFront.Location = New System.Drawing.Point(21, 377)
        Me.ComboBoxNeckFront.Name = "ComboBoxNeckFront"
        Me.ComboBoxNeckFront.Size = New System.Drawing.Size(184, 21)
        Me.ComboBoxNeckFront.TabIndex = 1
        Me.ComboBoxNeckFront.Text = "ADJUSTABLE CREW"
        '
        'TabPageSizing
        '
        Me.TabPageSizing.AllowDrop = True
        Me.TabPageSizing.AutoScroll = True
        Me.TabPageSizing.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPageSizing.Controls.Add(Me.Label109)
        Me.TabPageSizing.Controls.Add(Me.ButtonConvertInch_CM)
        Me.TabPageSizing.Controls.Add(Me.TableLayoutPanelTextSleeve)
        Me.TabPageSizing.Controls.Add(Me.GroupBox1)
        Me.TabPageSizing.Controls.Add(Me.TableLayoutPanelTextBodyLong)
        Me.TabPageSizing.Controls.Add(Me.ButtonSizingChart)
        Me.TabPageSizing.Controls.Add(Me.TableLayoutPanelTextBodyWide)
        Me.TabPageSizing.Controls.Add(Me.ButtonSizingSave)
        Me.TabPageSizing.Controls.Add(Me.ButtonSizingLoad)
        Me.TabPageSizing.Controls.Add(Me.GroupBoxStarterSizing)
        Me.TabPageSizing.Controls.Add(Me.ButtonLoadDesignScreen)
        Me.TabPageSizing.Controls.Add(Me.GroupBoxNewSizing)
        Me.TabPageSizing.Location = New System.Drawing.Point(4, 25)
        Me.TabPageSizing.Name = "TabPageSizing"
        Me.TabPageSizing.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageSizing.Size = New System.Drawing.Size(793, 519)
        Me.TabPageSizing.TabIndex = 1
        Me.TabPageSizing.Text = "2: MEASUREMENTS"
        Me.TabPageSizing.ToolTipText = "Input Measurements AFTER Yarn Gauges to Calculate Rows/Stitches on Design Screen" & _
            ""
        Me.TabPageSizing.UseVisualStyleBackColor = True
        '
        'Label109
        '
        Me.Label109.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label109.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label109.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(229, 190)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(533, 28)
        Me.Label109.TabIndex = 29
        Me.Label109.Text = "SELECTED MEASUREMENTS FROM DESIGN SCREEN"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonConvertInch_CM
        '
        Me.ButtonConvertInch_CM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonConvertInch_CM.Location = New System.Drawing.Point(442, 461)
        Me.ButtonConvertInch_CM.Name = "ButtonConvertInch_CM"
        Me.ButtonConvertInch_CM.Size = New System.Drawing.Size(104, 35)
        Me.ButtonConvertInch_CM.TabIndex = 7
        Me.ButtonConvertInch_CM.Text = "Inches <> Cms"
        Me.ButtonConvertInch_CM.UseVisualStyleBackColor = True
        '
        'TableLayoutPanelTextSleeve
        '
        Me.TableLayoutPanelTextSleeve.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanelTextSleeve.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Outset]
        Me.TableLayoutPanelTextSleeve.ColumnCount = 2
        Me.TableLayoutPanelTextSleeve.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 72.0!))
        Me.TableLayoutPanelTextSleeve.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.0!))
        Me.TableLayoutPanelTextSleeve.Controls.Add(Me.Label37, 0, 6)
        Me.TableLayoutPanelTextSleeve.Controls.Add(Me.TextBoxMIDARMLONG, 1, 6)
        Me.TableLayoutPanelTextSleeve.Controls.Add(Me.Label38, 0, 5)
        Me.TableLayoutPanelTextSleeve.Controls.Add(Me.TextBoxMIDARM, 1, 5)
        Me.TableLayoutPanelTextSleeve.Controls.Add(Me.Label39, 0, 4)
        Me.TableLayoutPanelTextSleeve.Controls.Add(Me.TextBoxUPARM, 1, 4)
        Me.TableLayoutPanelTextSleeve.Controls.Add(Me.Label40, 0, 3)
        Me.TableLayoutPanelTextSleeve.Controls.Add(Me.TextBoxLOWARM, 1, 3)
        Me.TableLayoutPanelTextSleeve.Controls.Add(Me.Label41, 0, 2)
        Me.TableLayoutPanelTextSleeve.Controls.Add(Me.TextBoxCUFFWIDE, 1, 2)
        Me.TableLayoutPanelTextSleeve.Controls.Add(Me.Label42, 0, 1)
        Me.TableLayoutPanelTextSleeve.Controls.Add(Me.TextBoxCUFFLONG, 1, 1)
        Me.TableLayoutPanelTextSleeve.Controls.Add(Me.Label43, 0, 0)
        Me.TableLayoutPanelTextSleeve.Controls.Add(Me.TextBoxSLEEVE, 1, 0)
        Me.TableLayoutPanelTextSleeve.Location = New System.Drawing.Point(587, 219)
        Me.TableLayoutPanelTextSleeve.Name = "TableLayoutPanelTextSleeve"
        Me.TableLayoutPanelTextSleeve.RowCount = 7
        Me.TableLayoutPanelTextSleeve.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanelTextSleeve.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanelTextSleeve.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanelTextSleeve.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanelTextSleeve.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanelTextSleeve.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanelTextSleeve.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanelTextSleeve.Size = New System.Drawing.Size(175, 278)
        Me.TableLayoutPanelTextSleeve.TabIndex = 2
        '
        'Label37
        '
        Me.Label37.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label37.AutoSize = True
        Me.Label37.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(22, 249)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(81, 13)
        Me.Label37.TabIndex = 16
        Me.Label37.Text = "Mid-Arm Length"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxMIDARMLONG
        '
        Me.TextBoxMIDARMLONG.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBoxMIDARMLONG.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxMIDARMLONG.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxMIDARMLONG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMIDARMLONG.Location = New System.Drawing.Point(128, 249)
        Me.TextBoxMIDARMLONG.Name = "TextBoxMIDARMLONG"
        Me.TextBoxMIDARMLONG.Size = New System.Drawing.Size(42, 13)
        Me.TextBoxMIDARMLONG.TabIndex = 20
        Me.TextBoxMIDARMLONG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label38.AutoSize = True
        Me.Label38.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(25, 202)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(75, 26)
        Me.Label38.TabIndex = 15
        Me.Label38.Text = "Mid-Arm Circumference"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxMIDARM
        '
        Me.TextBoxMIDARM.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBoxMIDARM.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxMIDARM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxMIDARM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMIDARM.Location = New System.Drawing.Point(128, 209)
        Me.TextBoxMIDARM.Name = "TextBoxMIDARM"
        Me.TextBoxMIDARM.Size = New System.Drawing.Size(42, 13)
        Me.TextBoxMIDARM.TabIndex = 19
        Me.TextBoxMIDARM.Tag = ""
        Me.TextBoxMIDARM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label39
        '
        Me.Label39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label39.AutoSize = True
        Me.Label39.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(25, 163)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(75, 26)
        Me.Label39.TabIndex = 14
        Me.Label39.Text = "Upper Arm Circumference"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxUPARM
        '
        Me.TextBoxUPARM.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBoxUPARM.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxUPARM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxUPARM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxUPARM.Location = New System.Drawing.Point(128, 170)
        Me.TextBoxUPARM.Name = "TextBoxUPARM"
        Me.TextBoxUPARM.Size = New System.Drawing.Size(42, 13)
        Me.TextBoxUPARM.TabIndex = 18
        Me.TextBoxUPARM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label40
        '
        Me.Label40.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label40.AutoSize = True
        Me.Label40.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(25, 124)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(75, 26)
        Me.Label40.TabIndex = 13
        Me.Label40.Text = "Lower Arm Circumference"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxLOWARM
        '
        Me.TextBoxLOWARM.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBoxLOWARM.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxLOWARM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxLOWARM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLOWARM.Location = New System.Drawing.Point(128, 131)
        Me.TextBoxLOWARM.Name = "TextBoxLOWARM"
        Me.TextBoxLOWARM.Size = New System.Drawing.Size(42, 13)
        Me.TextBoxLOWARM.TabIndex = 17
        Me.TextBoxLOWARM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label41
        '
        Me.Label41.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label41.AutoSize = True
        Me.Label41.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(14, 92)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(97, 13)
        Me.Label41.TabIndex = 12
        Me.Label41.Text = "Cuff Circumference"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxCUFFWIDE
        '
        Me.TextBoxCUFFWIDE.AcceptsReturn = True
        Me.TextBoxCUFFWIDE.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBoxCUFFWIDE.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxCUFFWIDE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxCUFFWIDE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCUFFWIDE.Location = New System.Drawing.Point(128, 92)
        Me.TextBoxCUFFWIDE.Name = "TextBoxCUFFWIDE"
        Me.TextBoxCUFFWIDE.Size = New System.Drawing.Size(42, 13)
        Me.TextBoxCUFFWIDE.TabIndex = 16
        Me.TextBoxCUFFWIDE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label42
        '
        Me.Label42.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label42.AutoSize = True
        Me.Label42.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(31, 53)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(62, 13)
        Me.Label42.TabIndex = 11
        Me.Label42.Text = "Cuff Length"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxCUFFLONG
        '
        Me.TextBoxCUFFLONG.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBoxCUFFLONG.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxCUFFLONG.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxCUFFLONG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCUFFLONG.Location = New System.Drawing.Point(128, 53)
        Me.TextBoxCUFFLONG.Name = "TextBoxCUFFLONG"
        Me.TextBoxCUFFLONG.Size = New System.Drawing.Size(42, 13)
        Me.TextBoxCUFFLONG.TabIndex = 15
        Me.TextBoxCUFFLONG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label43
        '
        Me.Label43.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label43.AutoSize = True
        Me.Label43.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(24, 14)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(76, 13)
        Me.Label43.TabIndex = 10
        Me.Label43.Text = "Sleeve Length"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxSLEEVE
        '
        Me.TextBoxSLEEVE.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBoxSLEEVE.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxSLEEVE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxSLEEVE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSLEEVE.Location = New System.Drawing.Point(128, 14)
        Me.TextBoxSLEEVE.Name = "TextBoxSLEEVE"
        Me.TextBoxSLEEVE.Size = New System.Drawing.Size(42, 13)
        Me.TextBoxSLEEVE.TabIndex = 14
        Me.TextBoxSLEEVE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox1.Controls.Add(Me.LabelNeckBack)
        Me.GroupBox1.Controls.Add(Me.LabelNeckFront)
        Me.GroupBox1.Controls.Add(Me.LabelStyle)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(619, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(154, 91)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "SELECTED STYLES"
        '
        'LabelNeckBack
        '
        Me.LabelNeckBack.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNeckBack.Location = New System.Drawing.Point(10, 63)
        Me.LabelNeckBack.Name = "LabelNeckBack"
        Me.LabelNeckBack.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LabelNeckBack.Size = New System.Drawing.Size(135, 21)
        Me.LabelNeckBack.TabIndex = 2
        Me.LabelNeckBack.Text = "ADJUSTABLE CREW"
        Me.LabelNeckBack.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelNeckFront
        '
        Me.LabelNeckFront.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNeckFront.Location = New System.Drawing.Point(10, 42)
        Me.LabelNeckFront.Name = "LabelNeckFront"
        Me.LabelNeckFront.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LabelNeckFront.Size = New System.Drawing.Size(138, 21)
        Me.LabelNeckFront.TabIndex = 1
        Me.LabelNeckFront.Text = "ADJUSTABLE CREW"
        Me.LabelNeckFront.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelStyle
        '
        Me.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelStyle.Location = New System.Drawing.Point(10, 21)
        Me.LabelStyle.Name = "LabelStyle"
        Me.LabelStyle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LabelStyle.Size = New System.Drawing.Size(135, 21)
        Me.LabelStyle.TabIndex = 1
        Me.LabelStyle.Text = "CAPSLEEVE SET-IN"
        Me.LabelStyle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TableLayoutPanelTextBodyLong
        '
        Me.TableLayoutPanelTextBodyLong.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanelTextBodyLong.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Outset]
        Me.TableLayoutPanelTextBodyLong.ColumnCount = 2
        Me.TableLayoutPanelTextBodyLong.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 72.0!))
        Me.TableLayoutPanelTextBodyLong.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.0!))
        Me.TableLayoutPanelTextBodyLong.Controls.Add(Me.Label31, 0, 5)
        Me.TableLayoutPanelTextBodyLong.Controls.Add(Me.TextBoxNECKLONGB, 1, 5)
        Me.TableLayoutPanelTextBodyLong.Controls.Add(Me.Label32, 0, 4)
        Me.TableLayoutPanelTextBodyLong.Controls.Add(Me.TextBoxNECKLONGF, 1, 4)
        Me.TableLayoutPanelTextBodyLong.Controls.Add(Me.Label33, 0, 3)
        Me.TableLayoutPanelTextBodyLong.Controls.Add(Me.TextBoxRIBLONG, 1, 3)
        Me.TableLayoutPanelTextBodyLong.Controls.Add(Me.Label34, 0, 2)
        Me.TableLayoutPanelTextBodyLong.Controls.Add(Me.TextBoxARMHOLE, 1, 2)
        Me.TableLayoutPanelTextBodyLong.Controls.Add(Me.Label35, 0, 1)
        Me.TableLayoutPanelTextBodyLong.Controls.Add(Me.TextBoxWAISTLONG, 1, 1)
        Me.TableLayoutPanelTextBodyLong.Controls.Add(Me.Label36, 0, 0)
        Me.TableLayoutPanelTextBodyLong.Controls.Add(Me.TextBoxLENGTH, 1, 0)
        Me.TableLayoutPanelTextBodyLong.Location = New System.Drawing.Point(408, 219)
        Me.TableLayoutPanelTextBodyLong.Name = "TableLayoutPanelTextBodyLong"
        Me.TableLayoutPanelTextBodyLong.RowCount = 6
        Me.TableLayoutPanelTextBodyLong.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanelTextBodyLong.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanelTextBodyLong.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanelTextBodyLong.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanelTextBodyLong.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanelTextBodyLong.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanelTextBodyLong.Size = New System.Drawing.Size(175, 237)
        Me.TableLayoutPanelTextBodyLong.TabIndex = 1
        '
        'Label31
        '
        Me.Label31.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label31.AutoSize = True
        Me.Label31.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(14, 209)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(97, 13)
        Me.Label31.TabIndex = 15
        Me.Label31.Text = "Back Neck Length"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxNECKLONGB
        '
        Me.TextBoxNECKLONGB.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBoxNECKLONGB.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxNECKLONGB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxNECKLONGB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxNECKLONGB.Location = New System.Drawing.Point(128, 209)
        Me.TextBoxNECKLONGB.Name = "TextBoxNECKLONGB"
        Me.TextBoxNECKLONGB.Size = New System.Drawing.Size(42, 13)
        Me.TextBoxNECKLONGB.TabIndex = 13
        Me.TextBoxNECKLONGB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label32.AutoSize = True
        Me.Label32.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(14, 170)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(96, 13)
        Me.Label32.TabIndex = 14
        Me.Label32.Text = "Front Neck Length"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxNECKLONGF
        '
        Me.TextBoxNECKLONGF.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBoxNECKLONGF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxNECKLONGF.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxNECKLONGF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxNECKLONGF.Location = New System.Drawing.Point(128, 170)
        Me.TextBoxNECKLONGF.Name = "TextBoxNECKLONGF"
        Me.TextBoxNECKLONGF.Size = New System.Drawing.Size(42, 13)
        Me.TextBoxNECKLONGF.TabIndex = 12
        Me.TextBoxNECKLONGF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label33
        '
        Me.Label33.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label33.AutoSize = True
        Me.Label33.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(23, 131)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(79, 13)
        Me.Label33.TabIndex = 13
        Me.Label33.Text = "Ribbing Length"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxRIBLONG
        '
        Me.TextBoxRIBLONG.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBoxRIBLONG.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxRIBLONG.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxRIBLONG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRIBLONG.Location = New System.Drawing.Point(128, 131)
        Me.TextBoxRIBLONG.Name = "TextBoxRIBLONG"
        Me.TextBoxRIBLONG.Size = New System.Drawing.Size(42, 13)
        Me.TextBoxRIBLONG.TabIndex = 11
        Me.TextBoxRIBLONG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label34
        '
        Me.Label34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label34.AutoSize = True
        Me.Label34.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(22, 92)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(81, 13)
        Me.Label34.TabIndex = 12
        Me.Label34.Text = "Armhole Length"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxARMHOLE
        '
        Me.TextBoxARMHOLE.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBoxARMHOLE.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxARMHOLE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxARMHOLE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxARMHOLE.Location = New System.Drawing.Point(128, 92)
        Me.TextBoxARMHOLE.Name = "TextBoxARMHOLE"
        Me.TextBoxARMHOLE.Size = New System.Drawing.Size(42, 13)
        Me.TextBoxARMHOLE.TabIndex = 10
        Me.TextBoxARMHOLE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label35
        '
        Me.Label35.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label35.AutoSize = True
        Me.Label35.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(27, 53)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(70, 13)
        Me.Label35.TabIndex = 11
        Me.Label35.Text = "Waist Length"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxWAISTLONG
        '
        Me.TextBoxWAISTLONG.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBoxWAISTLONG.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxWAISTLONG.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxWAISTLONG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWAISTLONG.Location = New System.Drawing.Point(128, 53)
        Me.TextBoxWAISTLONG.Name = "TextBoxWAISTLONG"
        Me.TextBoxWAISTLONG.Size = New System.Drawing.Size(42, 13)
        Me.TextBoxWAISTLONG.TabIndex = 9
        Me.TextBoxWAISTLONG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label36
        '
        Me.Label36.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label36.AutoSize = True
        Me.Label36.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(21, 14)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(83, 13)
        Me.Label36.TabIndex = 10
        Me.Label36.Text = "Garment Length"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxLENGTH
        '
        Me.TextBoxLENGTH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBoxLENGTH.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxLENGTH.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxLENGTH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLENGTH.Location = New System.Drawing.Point(128, 14)
        Me.TextBoxLENGTH.Name = "TextBoxLENGTH"
        Me.TextBoxLENGTH.Size = New System.Drawing.Size(42, 13)
        Me.TextBoxLENGTH.TabIndex = 8
        Me.TextBoxLENGTH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonSizingChart
        '
        Me.ButtonSizingChart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSizingChart.Location = New System.Drawing.Point(230, 126)
        Me.ButtonSizingChart.Name = "ButtonSizingChart"
        Me.ButtonSizingChart.Size = New System.Drawing.Size(120, 40)
        Me.ButtonSizingChart.TabIndex = 2
        Me.ButtonSizingChart.Text = "Get Sizing Chart"
        Me.ButtonSizingChart.UseVisualStyleBackColor = True
        '
        'TableLayoutPanelTextBodyWide
        '
        Me.TableLayoutPanelTextBodyWide.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanelTextBodyWide.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Outset]
        Me.TableLayoutPanelTextBodyWide.ColumnCount = 2
        Me.TableLayoutPanelTextBodyWide.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 72.0!))
        Me.TableLayoutPanelTextBodyWide.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.0!))
        Me.TableLayoutPanelTextBodyWide.Controls.Add(Me.Label29, 0, 6)
        Me.TableLayoutPanelTextBodyWide.Controls.Add(Me.TextBoxTAPER, 1, 6)
        Me.TableLayoutPanelTextBodyWide.Controls.Add(Me.Label28, 0, 5)
        Me.TableLayoutPanelTextBodyWide.Controls.Add(Me.TextBoxSHOULDER, 1, 5)
        Me.TableLayoutPanelTextBodyWide.Controls.Add(Me.Label27, 0, 4)
        Me.TableLayoutPanelTextBodyWide.Controls.Add(Me.TextBoxNECKWIDE, 1, 4)
        Me.TableLayoutPanelTextBodyWide.Controls.Add(Me.Label26, 0, 3)
        Me.TableLayoutPanelTextBodyWide.Controls.Add(Me.TextBoxRIBWIDE, 1, 3)
        Me.TableLayoutPanelTextBodyWide.Controls.Add(Me.Label25, 0, 2)
        Me.TableLayoutPanelTextBodyWide.Controls.Add(Me.TextBoxBOTTOM, 1, 2)
        Me.TableLayoutPanelTextBodyWide.Controls.Add(Me.Label24, 0, 1)
        Me.TableLayoutPanelTextBodyWide.Controls.Add(Me.TextBoxWAIST, 1, 1)
        Me.TableLayoutPanelTextBodyWide.Controls.Add(Me.Label23, 0, 0)
        Me.TableLayoutPanelTextBodyWide.Controls.Add(Me.TextBoxCHEST, 1, 0)
        Me.TableLayoutPanelTextBodyWide.Location = New System.Drawing.Point(229, 219)
        Me.TableLayoutPanelTextBodyWide.Name = "TableLayoutPanelTextBodyWide"
        Me.TableLayoutPanelTextBodyWide.RowCount = 7
        Me.TableLayoutPanelTextBodyWide.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanelTextBodyWide.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanelTextBodyWide.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanelTextBodyWide.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanelTextBodyWide.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanelTextBodyWide.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanelTextBodyWide.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanelTextBodyWide.Size = New System.Drawing.Size(175, 278)
        Me.TableLayoutPanelTextBodyWide.TabIndex = 0
        '
        'Label29
        '
        Me.Label29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label29.AutoSize = True
        Me.Label29.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(22, 249)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(80, 13)
        Me.Label29.TabIndex = 16
        Me.Label29.Text = "Shoulder Taper"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxTAPER
        '
        Me.TextBoxTAPER.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBoxTAPER.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxTAPER.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxTAPER.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTAPER.Location = New System.Drawing.Point(128, 249)
        Me.TextBoxTAPER.Name = "TextBoxTAPER"
        Me.TextBoxTAPER.Size = New System.Drawing.Size(42, 13)
        Me.TextBoxTAPER.TabIndex = 7
        Me.TextBoxTAPER.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label28.AutoSize = True
        Me.Label28.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(22, 209)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(80, 13)
        Me.Label28.TabIndex = 15
        Me.Label28.Text = "Shoulder Width"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxSHOULDER
        '
        Me.TextBoxSHOULDER.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBoxSHOULDER.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxSHOULDER.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxSHOULDER.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSHOULDER.Location = New System.Drawing.Point(128, 209)
        Me.TextBoxSHOULDER.Name = "TextBoxSHOULDER"
        Me.TextBoxSHOULDER.Size = New System.Drawing.Size(42, 13)
        Me.TextBoxSHOULDER.TabIndex = 6
        Me.TextBoxSHOULDER.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label27.AutoSize = True
        Me.Label27.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(22, 170)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(80, 13)
        Me.Label27.TabIndex = 14
        Me.Label27.Text = "Neckline Width"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxNECKWIDE
        '
        Me.TextBoxNECKWIDE.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBoxNECKWIDE.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxNECKWIDE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxNECKWIDE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxNECKWIDE.Location = New System.Drawing.Point(128, 170)
        Me.TextBoxNECKWIDE.Name = "TextBoxNECKWIDE"
        Me.TextBoxNECKWIDE.Size = New System.Drawing.Size(42, 13)
        Me.TextBoxNECKWIDE.TabIndex = 5
        Me.TextBoxNECKWIDE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label26.AutoSize = True
        Me.Label26.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(5, 131)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(114, 13)
        Me.Label26.TabIndex = 13
        Me.Label26.Text = "Ribbing Circumference"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxRIBWIDE
        '
        Me.TextBoxRIBWIDE.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBoxRIBWIDE.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxRIBWIDE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxRIBWIDE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRIBWIDE.Location = New System.Drawing.Point(128, 131)
        Me.TextBoxRIBWIDE.Name = "TextBoxRIBWIDE"
        Me.TextBoxRIBWIDE.Size = New System.Drawing.Size(42, 13)
        Me.TextBoxRIBWIDE.TabIndex = 4
        Me.TextBoxRIBWIDE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label25.AutoSize = True
        Me.Label25.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(7, 92)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(111, 13)
        Me.Label25.TabIndex = 2
        Me.Label25.Text = "Bottom Circumference"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxBOTTOM
        '
        Me.TextBoxBOTTOM.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBoxBOTTOM.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxBOTTOM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxBOTTOM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBOTTOM.Location = New System.Drawing.Point(128, 92)
        Me.TextBoxBOTTOM.Name = "TextBoxBOTTOM"
        Me.TextBoxBOTTOM.Size = New System.Drawing.Size(42, 13)
        Me.TextBoxBOTTOM.TabIndex = 3
        Me.TextBoxBOTTOM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label24
        '
        Me.Label24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label24.AutoSize = True
        Me.Label24.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(10, 53)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(105, 13)
        Me.Label24.TabIndex = 1
        Me.Label24.Text = "Waist Circumference"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxWAIST
        '
        Me.TextBoxWAIST.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBoxWAIST.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxWAIST.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxWAIST.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWAIST.Location = New System.Drawing.Point(128, 53)
        Me.TextBoxWAIST.Name = "TextBoxWAIST"
        Me.TextBoxWAIST.Size = New System.Drawing.Size(42, 13)
        Me.TextBoxWAIST.TabIndex = 2
        Me.TextBoxWAIST.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label23
        '
        Me.Label23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label23.AutoSize = True
        Me.Label23.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(10, 14)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(105, 13)
        Me.Label23.TabIndex = 4
        Me.Label23.Text = "Chest Circumference"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxCHEST
        '
        Me.TextBoxCHEST.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBoxCHEST.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxCHEST.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxCHEST.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCHEST.Location = New System.Drawing.Point(128, 14)
        Me.TextBoxCHEST.Name = "TextBoxCHEST"
        Me.TextBoxCHEST.Size = New System.Drawing.Size(42, 13)
        Me.TextBoxCHEST.TabIndex = 1
        Me.TextBoxCHEST.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonSizingSave
        '
        Me.ButtonSizingSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSizingSave.Location = New System.Drawing.Point(499, 126)
        Me.ButtonSizingSave.Name = "ButtonSizingSave"
        Me.ButtonSizingSave.Size = New System.Drawing.Size(120, 40)
        Me.ButtonSizingSave.TabIndex = 4
        Me.ButtonSizingSave.Text = "Save Measurements"
        Me.ButtonSizingSave.UseVisualStyleBackColor = True
        '
        'ButtonSizingLoad
        '
        Me.ButtonSizingLoad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSizingLoad.Location = New System.Drawing.Point(365, 126)
        Me.ButtonSizingLoad.Name = "ButtonSizingLoad"
        Me.ButtonSizingLoad.Size = New System.Drawing.Size(120, 40)
        Me.ButtonSizingLoad.TabIndex = 3
        Me.ButtonSizingLoad.Text = "Get Measurements"
        Me.ButtonSizingLoad.UseVisualStyleBackColor = True
        '
        'GroupBoxStarterSizing
        '
        Me.GroupBoxStarterSizing.BackColor = System.Drawing.Color.LightGray
        Me.GroupBoxStarterSizing.Controls.Add(Me.Label108)
        Me.GroupBoxStarterSizing.Controls.Add(Me.Label107)
        Me.GroupBoxStarterSizing.Controls.Add(Me.Label106)
        Me.GroupBoxStarterSizing.Controls.Add(Me.ComboBoxSizingChild)
        Me.GroupBoxStarterSizing.Controls.Add(Me.ComboBoxSizingMisses)
        Me.GroupBoxStarterSizing.Controls.Add(Me.ComboBoxSizingWomen)
        Me.GroupBoxStarterSizing.Controls.Add(Me.ComboBoxSizingMen)
        Me.GroupBoxStarterSizing.Controls.Add(Me.Label105)
        Me.GroupBoxStarterSizing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxStarterSizing.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBoxStarterSizing.Location = New System.Drawing.Point(225, 6)
        Me.GroupBoxStarterSizing.Name = "GroupBoxStarterSizing"
        Me.GroupBoxStarterSizing.Size = New System.Drawing.Size(384, 91)
        Me.GroupBoxStarterSizing.TabIndex = 2
        Me.GroupBoxStarterSizing.TabStop = False
        Me.GroupBoxStarterSizing.Text = "STARTER SIZING"
        '
        'Label108
        '
        Me.Label108.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.Black
        Me.Label108.Location = New System.Drawing.Point(297, 20)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(75, 25)
        Me.Label108.TabIndex = 11
        Me.Label108.Text = "CHILDREN"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label107
        '
        Me.Label107.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.Black
        Me.Label107.Location = New System.Drawing.Point(198, 20)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(75, 25)
        Me.Label107.TabIndex = 10
        Me.Label107.Text = "MISSES"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label106
        '
        Me.Label106.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.Black
        Me.Label106.Location = New System.Drawing.Point(99, 20)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(75, 25)
        Me.Label106.TabIndex = 9
        Me.Label106.Text = "WOMEN"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBoxSizingChild
        '
        Me.ComboBoxSizingChild.FormatString = "N0"
        Me.ComboBoxSizingChild.FormattingEnabled = True
        Me.ComboBoxSizingChild.Items.AddRange(New Object() {"2", "4", "6", "8", "10", "12", "14", "16", "18"})
        Me.ComboBoxSizingChild.Location = New System.Drawing.Point(297, 48)
        Me.ComboBoxSizingChild.Name = "ComboBoxSizingChild"
        Me.ComboBoxSizingChild.Size = New System.Drawing.Size(75, 21)
        Me.ComboBoxSizingChild.TabIndex = 4
        '
        'ComboBoxSizingMisses
        '
        Me.ComboBoxSizingMisses.FormatString = "N0"
        Me.ComboBoxSizingMisses.FormattingEnabled = True
        Me.ComboBoxSizingMisses.Items.AddRange(New Object() {"6", "8", "10", "12", "14", "16", "18"})
        Me.ComboBoxSizingMisses.Location = New System.Drawing.Point(198, 48)
        Me.ComboBoxSizingMisses.Name = "ComboBoxSizingMisses"
        Me.ComboBoxSizingMisses.Size = New System.Drawing.Size(75, 21)
        Me.ComboBoxSizingMisses.TabIndex = 3
        '
        'ComboBoxSizingWomen
        '
        Me.ComboBoxSizingWomen.FormatString = "N0"
        Me.ComboBoxSizingWomen.FormattingEnabled = True
        Me.ComboBoxSizingWomen.Items.AddRange(New Object() {"34", "36", "38", "40", "42", "44", "46", "48", "50"})
        Me.ComboBoxSizingWomen.Location = New System.Drawing.Point(99, 48)
        Me.ComboBoxSizingWomen.Name = "ComboBoxSizingWomen"
        Me.ComboBoxSizingWomen.Size = New System.Drawing.Size(75, 21)
        Me.ComboBoxSizingWomen.TabIndex = 2
        '
        'ComboBoxSizingMen
        '
        Me.ComboBoxSizingMen.FormatString = "N0"
        Me.ComboBoxSizingMen.FormattingEnabled = True
    End Sub

End Class
