Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabPageInfo.Controls.Add(Me.GroupBox3)
        Me.TabPageInfo.Controls.Add(Me.GroupBoxStyles)
        Me.TabPageInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPageInfo.Location = New System.Drawing.Point(4, 25)
        Me.TabPageInfo.Name = "TabPageInfo"
        Me.TabPageInfo.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageInfo.Size = New System.Drawing.Size(793, 519)
        Me.TabPageInfo.TabIndex = 0
        Me.TabPageInfo.Text = "1: PATTERN DATA"
        Me.TabPageInfo.ToolTipText = "Input Pattern Data First"
        Me.TabPageInfo.UseVisualStyleBackColor = True
        '
        'PanelStart 
        '
        Me.PanelStart.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelStart.AutoSize = True
        Me.PanelStart.BackColor = System.Drawing.Color.RoyalBlue
        Me.PanelStart.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelStart.Controls.Add(Me.ButtonNewUser)
        Me.PanelStart.Controls.Add(Me.PictureBoxWedding)
        Me.PanelStart.Controls.Add(Me.TextBox1)
        Me.PanelStart.Controls.Add(Me.PictureBoxPriraria)
        Me.PanelStart.Controls.Add(Me.TextBoxStart)
        Me.PanelStart.Controls.Add(Me.ButtonStart)
        Me.PanelStart.Controls.Add(Me.PictureBoxStart)
        Me.PanelStart.Location = New System.Drawing.Point(1, 4)
        Me.PanelStart.Name = "PanelStart"
        Me.PanelStart.Size = New System.Drawing.Size(786, 506)
        Me.PanelStart.TabIndex = 29
        '
        'ButtonNewUser 
        '
        Me.ButtonNewUser.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ButtonNewUser.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNewUser.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonNewUser.Location = New System.Drawing.Point(331, 127)
        Me.ButtonNewUser.Name = "ButtonNewUser"
        Me.ButtonNewUser.Size = New System.Drawing.Size(110, 41)
        Me.ButtonNewUser.TabIndex = 5
        Me.ButtonNewUser.Text = "NEW USER"
        Me.ButtonNewUser.UseVisualStyleBackColor = False
        '
        'PictureBoxWedding 
        '
        Me.PictureBoxWedding.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxWedding.Image = My.Resources.Resources.WeddingOutfit
        Me.PictureBoxWedding.Location = New System.Drawing.Point(178, 225)
        Me.PictureBoxWedding.Name = "PictureBoxWedding"
        Me.PictureBoxWedding.Size = New System.Drawing.Size(158, 265)
        Me.PictureBoxWedding.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxWedding.TabIndex = 4
        Me.PictureBoxWedding.TabStop = False
        '
        'TextBox1 
        '
        Me.TextBox1.BackColor = System.Drawing.Color.RoyalBlue
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.MintCream
        Me.TextBox1.Location = New System.Drawing.Point(24, 1)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(298, 224)
        Me.TextBox1.TabIndex = 6
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        '
        'PictureBoxPriraria 
        '
        Me.PictureBoxPriraria.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxPriraria.Image = My.Resources.Resources.KC_Outfit
        Me.PictureBoxPriraria.Location = New System.Drawing.Point(30, 225)
        Me.PictureBoxPriraria.Name = "PictureBoxPriraria"
        Me.PictureBoxPriraria.Size = New System.Drawing.Size(132, 265)
        Me.PictureBoxPriraria.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxPriraria.TabIndex = 3
        Me.PictureBoxPriraria.TabStop = False
        '
        'TextBoxStart 
        '
        Me.TextBoxStart.AcceptsReturn = True
        Me.TextBoxStart.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxStart.Location = New System.Drawing.Point(503, 416)
        Me.TextBoxStart.Multiline = True
        Me.TextBoxStart.Name = "TextBoxStart"
        Me.TextBoxStart.Size = New System.Drawing.Size(209, 24)
        Me.TextBoxStart.TabIndex = 2
        Me.TextBoxStart.Text = "Written by John Smith"
        Me.TextBoxStart.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonStart 
        '
        Me.ButtonStart.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ButtonStart.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStart.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonStart.Location = New System.Drawing.Point(331, 37)
        Me.ButtonStart.Name = "ButtonStart"
        Me.ButtonStart.Size = New System.Drawing.Size(110, 41)
        Me.ButtonStart.TabIndex = 0
        Me.ButtonStart.Text = "START"
        Me.ButtonStart.UseVisualStyleBackColor = False
        '
        'PictureBoxStart 
        '
        Me.PictureBoxStart.Image = My.Resources.Resources.PELRINEX_WIZARD
        Me.PictureBoxStart.Location = New System.Drawing.Point(464, 37)
        Me.PictureBoxStart.Name = "PictureBoxStart"
        Me.PictureBoxStart.Size = New System.Drawing.Size(290, 418)
        Me.PictureBoxStart.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxStart.TabIndex = 1
        Me.PictureBoxStart.TabStop = False
        '
        'ButtonPatternSave 
        '
        Me.ButtonPatternSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPatternSave.Location = New System.Drawing.Point(259, 454)
        Me.ButtonPatternSave.Name = "ButtonPatternSave"
        Me.ButtonPatternSave.Size = New System.Drawing.Size(160, 28)
        Me.ButtonPatternSave.TabIndex = 3
        Me.ButtonPatternSave.Text = "Save Pattern Information"
        Me.ButtonPatternSave.UseVisualStyleBackColor = True
        '
        'ButtonPatternLoad 
        '
        Me.ButtonPatternLoad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPatternLoad.Location = New System.Drawing.Point(259, 421)
        Me.ButtonPatternLoad.Name = "ButtonPatternLoad"
        Me.ButtonPatternLoad.Size = New System.Drawing.Size(160, 28)
        Me.ButtonPatternLoad.TabIndex = 2
        Me.ButtonPatternLoad.Text = "Get Pattern Information"
        Me.ButtonPatternLoad.UseVisualStyleBackColor = True
        '
        'Button_GoToSizing 
        '
        Me.Button_GoToSizing.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_GoToSizing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_GoToSizing.ForeColor = System.Drawing.Color.Black
        Me.Button_GoToSizing.Location = New System.Drawing.Point(264, 362)
        Me.Button_GoToSizing.Name = "Button_GoToSizing"
        Me.Button_GoToSizing.Size = New System.Drawing.Size(149, 54)
        Me.Button_GoToSizing.TabIndex = 6
        Me.Button_GoToSizing.Text = "ENTER MEASUREMENTS"
        Me.Button_GoToSizing.UseVisualStyleBackColor = False
        '
        'Panel1 
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightGray
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.TextBoxComments)
        Me.Panel1.Location = New System.Drawing.Point(251, 356)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Panel1.Size = New System.Drawing.Size(518, 135)
        Me.Panel1.TabIndex = 0
        '
        'TextBoxComments 
        '
        Me.TextBoxComments.AcceptsReturn = True
        Me.TextBoxComments.AcceptsTab = True
        Me.TextBoxComments.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxComments.Location = New System.Drawing.Point(171, 3)
        Me.TextBoxComments.Multiline = True
        Me.TextBoxComments.Name = "TextBoxComments"
        Me.TextBoxComments.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxComments.Size = New System.Drawing.Size(341, 122)
        Me.TextBoxComments.TabIndex = 7
        Me.TextBoxComments.Text = "PATTERN NOTES:"
        '
        'GroupBox2 
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.NumericUpDownRG)
        Me.GroupBox2.Controls.Add(Me.NumericUpDownSG)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.TextBoxYarnName)
        Me.GroupBox2.Controls.Add(Me.Panel4)
        Me.GroupBox2.Controls.Add(Me.Panel2)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(515, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2.Size = New System.Drawing.Size(254, 344)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "YARN INFORMATION"
        '
        'Label2 
        '
        Me.Label2.AutoSize = True
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(144, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 15)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "ROW GAUGE"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDownRG 
        '
        Me.NumericUpDownRG.CausesValidation = False
        Me.NumericUpDownRG.DecimalPlaces = 2
        Me.NumericUpDownRG.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownRG.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownRG.Location = New System.Drawing.Point(149, 47)
        Me.NumericUpDownRG.Name = "NumericUpDownRG"
        Me.NumericUpDownRG.Size = New System.Drawing.Size(79, 23)
        Me.NumericUpDownRG.TabIndex = 2
        Me.NumericUpDownRG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownRG.Value = New Decimal(New Integer() {120, 0, 0, 65536})
        '
        'NumericUpDownSG 
        '
        Me.NumericUpDownSG.CausesValidation = False
        Me.NumericUpDownSG.DecimalPlaces = 2
        Me.NumericUpDownSG.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownSG.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownSG.Location = New System.Drawing.Point(29, 47)
        Me.NumericUpDownSG.Name = "NumericUpDownSG"
        Me.NumericUpDownSG.Size = New System.Drawing.Size(84, 23)
        Me.NumericUpDownSG.TabIndex = 1
        Me.NumericUpDownSG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownSG.Value = New Decimal(New Integer() {80, 0, 0, 65536})
        '
        'Label3 
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(94, 81)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 13)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "YARN NAME"
        '
        'TextBoxYarnName 
        '
        Me.TextBoxYarnName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxYarnName.Location = New System.Drawing.Point(29, 98)
        Me.TextBoxYarnName.Multiline = True
        Me.TextBoxYarnName.Name = "TextBoxYarnName"
        Me.TextBoxYarnName.Size = New System.Drawing.Size(196, 24)
        Me.TextBoxYarnName.TabIndex = 3
        '
        'Panel4 
        '
        Me.Panel4.AutoSize = True
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Location = New System.Drawing.Point(12, 21)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(236, 111)
        Me.Panel4.TabIndex = 1
        '
        'Label1 
        '
        Me.Label1.AutoSize = True
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "STITCH GAUGE"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2 
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.NumericUpDownConeCost)
        Me.Panel2.Controls.Add(Me.Label117)
        Me.Panel2.Controls.Add(Me.NumericUpDownConeYards)
        Me.Panel2.Controls.Add(Me.Label116)
        Me.Panel2.Controls.Add(Me.NumericUpDownSwatchWt)
        Me.Panel2.Controls.Add(Me.RadioButtonCM)
        Me.Panel2.Controls.Add(Me.NumericUpDownSwatchYd)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.NumericUpDownSwatchRows)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.NumericUpDownSwatchStitches)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.NumericUpDownSwatchLength)
        Me.Panel2.Controls.Add(Me.RadioButtonInch)
        Me.Panel2.Controls.Add(Me.NumericUpDownSwatchWidth)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Location = New System.Drawing.Point(12, 134)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(236, 210)
        Me.Panel2.TabIndex = 1
        '
        'NumericUpDownConeCost 
        '
        Me.NumericUpDownConeCost.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownConeCost.Location = New System.Drawing.Point(133, 173)
        Me.NumericUpDownConeCost.Name = "NumericUpDownConeCost"
        Me.NumericUpDownConeCost.Size = New System.Drawing.Size(68, 20)
        Me.NumericUpDownConeCost.TabIndex = 20
        Me.NumericUpDownConeCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownConeCost.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label117 
        '
        Me.Label117.AutoSize = True
        Me.Label117.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(130, 156)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(69, 13)
        Me.Label117.TabIndex = 19
        Me.Label117.Text = "Cone Weight"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDownConeYards 
        '
        Me.NumericUpDownConeYards.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownConeYards.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDownConeYards.Location = New System.Drawing.Point(30, 173)
        Me.NumericUpDownConeYards.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDownConeYards.Name = "NumericUpDownConeYards"
        Me.NumericUpDownConeYards.Size = New System.Drawing.Size(68, 20)
        Me.NumericUpDownConeYards.TabIndex = 18
        Me.NumericUpDownConeYards.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownConeYards.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'Label116 
        '
        Me.Label116.AutoSize = True
        Me.Label116.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(27, 156)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(75, 13)
        Me.Label116.TabIndex = 17
        Me.Label116.Text = "Cone Yardage"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDownSwatchWt 
        '
        Me.NumericUpDownSwatchWt.DecimalPlaces = 2
        Me.NumericUpDownSwatchWt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownSwatchWt.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownSwatchWt.Location = New System.Drawing.Point(133, 131)
        Me.NumericUpDownSwatchWt.Name = "NumericUpDownSwatchWt"
        Me.NumericUpDownSwatchWt.Size = New System.Drawing.Size(68, 20)
        Me.NumericUpDownSwatchWt.TabIndex = 5
        Me.NumericUpDownSwatchWt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownSwatchWt.Value = New Decimal(New Integer() {4, 0, 0, 65536})
        '
        'RadioButtonCM 
        '
        Me.RadioButtonCM.AutoSize = True
        Me.RadioButtonCM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonCM.Location = New System.Drawing.Point(127, 3)
        Me.RadioButtonCM.Name = "RadioButtonCM"
        Me.RadioButtonCM.Size = New System.Drawing.Size(80, 17)
        Me.RadioButtonCM.TabIndex = 1
        Me.RadioButtonCM.Text = "Centimeters"
        Me.RadioButtonCM.UseVisualStyleBackColor = True
        '
        'NumericUpDownSwatchYd 
        '
        Me.NumericUpDownSwatchYd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownSwatchYd.Location = New System.Drawing.Point(30, 131)
        Me.NumericUpDownSwatchYd.Name = "NumericUpDownSwatchYd"
        Me.NumericUpDownSwatchYd.Size = New System.Drawing.Size(68, 20)
        Me.NumericUpDownSwatchYd.TabIndex = 4
        Me.NumericUpDownSwatchYd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownSwatchYd.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'Label6 
        '
        Me.Label6.AutoSize = True
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(22, 73)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(84, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Swatch Stitches"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDownSwatchRows 
        '
        Me.NumericUpDownSwatchRows.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownSwatchRows.Location = New System.Drawing.Point(133, 89)
        Me.NumericUpDownSwatchRows.Name = "NumericUpDownSwatchRows"
        Me.NumericUpDownSwatchRows.Size = New System.Drawing.Size(68, 20)
        Me.NumericUpDownSwatchRows.TabIndex = 3
        Me.NumericUpDownSwatchRows.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownSwatchRows.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Label7 
        '
        Me.Label7.AutoSize = True
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(131, 73)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(73, 13)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Swatch Rows"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDownSwatchStitches 
        '
        Me.NumericUpDownSwatchStitches.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownSwatchStitches.Location = New System.Drawing.Point(30, 89)
        Me.NumericUpDownSwatchStitches.Name = "NumericUpDownSwatchStitches"
        Me.NumericUpDownSwatchStitches.Size = New System.Drawing.Size(68, 20)
        Me.NumericUpDownSwatchStitches.TabIndex = 2
        Me.NumericUpDownSwatchStitches.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownSwatchStitches.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'Label19 
        '
        Me.Label19.AutoSize = True
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(21, 115)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(86, 13)
        Me.Label19.TabIndex = 15
        Me.Label19.Text = "Swatch Yardage"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDownSwatchLength 
        '
        Me.NumericUpDownSwatchLength.DecimalPlaces = 1
        Me.NumericUpDownSwatchLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownSwatchLength.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownSwatchLength.Location = New System.Drawing.Point(133, 45)
        Me.NumericUpDownSwatchLength.Name = "NumericUpDownSwatchLength"
        Me.NumericUpDownSwatchLength.Size = New System.Drawing.Size(68, 20)
        Me.NumericUpDownSwatchLength.TabIndex = 1
        Me.NumericUpDownSwatchLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownSwatchLength.Value = New Decimal(New Integer() {50, 0, 0, 65536})
        '
        'RadioButtonInch 
        '
        Me.RadioButtonInch.AutoSize = True
        Me.RadioButtonInch.Checked = True
        Me.RadioButtonInch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonInch.Location = New System.Drawing.Point(36, 3)
        Me.RadioButtonInch.Name = "RadioButtonInch"
        Me.RadioButtonInch.Size = New System.Drawing.Size(57, 17)
        Me.RadioButtonInch.TabIndex = 0
        Me.RadioButtonInch.TabStop = True
        Me.RadioButtonInch.Text = "Inches"
        Me.RadioButtonInch.UseVisualStyleBackColor = True
        '
        'NumericUpDownSwatchWidth 
        '
        Me.NumericUpDownSwatchWidth.DecimalPlaces = 1
        Me.NumericUpDownSwatchWidth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownSwatchWidth.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownSwatchWidth.Location = New System.Drawing.Point(30, 45)
        Me.NumericUpDownSwatchWidth.Name = "NumericUpDownSwatchWidth"
        Me.NumericUpDownSwatchWidth.Size = New System.Drawing.Size(68, 20)
        Me.NumericUpDownSwatchWidth.TabIndex = 0
        Me.NumericUpDownSwatchWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownSwatchWidth.Value = New Decimal(New Integer() {50, 0, 0, 65536})
        '
        'Label5 
        '
        Me.Label5.AutoSize = True
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(128, 29)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Swatch Length"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18 
        '
        Me.Label18.AutoSize = True
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(127, 115)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(80, 13)
        Me.Label18.TabIndex = 16
        Me.Label18.Text = "Swatch Weight"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4 
        '
        Me.Label4.AutoSize = True
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(27, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Swatch Width"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox3 
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox3.Controls.Add(Me.Panel5)
        Me.GroupBox3.Controls.Add(Me.TextBoxNAME)
        Me.GroupBox3.Controls.Add(Me.TextBoxPATTERN)
        Me.GroupBox3.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Panel6)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(251, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox3.Size = New System.Drawing.Size(257, 344)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "PATTERN INFORMATION"
        '
        'Panel5 
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.NumericUpDownTensionRib)
        Me.Panel5.Controls.Add(Me.Label13)
        Me.Panel5.Controls.Add(Me.NumericUpDownTensionMain)
        Me.Panel5.Controls.Add(Me.Label10)
        Me.Panel5.Controls.Add(Me.NumericUpDownNeedles)
        Me.Panel5.Controls.Add(Me.Label14)
        Me.Panel5.Controls.Add(Me.Label11)
        Me.Panel5.Location = New System.Drawing.Point(6, 211)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(242, 126)
        Me.Panel5.TabIndex = 1
        '
        'NumericUpDownTensionRib 
        '
        Me.NumericUpDownTensionRib.DecimalPlaces = 1
        Me.NumericUpDownTensionRib.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownTensionRib.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownTensionRib.Location = New System.Drawing.Point(163, 59)
        Me.NumericUpDownTensionRib.Name = "NumericUpDownTensionRib"
        Me.NumericUpDownTensionRib.Size = New System.Drawing.Size(57, 20)
        Me.NumericUpDownTensionRib.TabIndex = 1
        Me.NumericUpDownTensionRib.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownTensionRib.Value = New Decimal(New Integer() {50, 0, 0, 65536})
        '
        'Label13 
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(15, 57)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(210, 24)
        Me.Label13.TabIndex = 29
        Me.Label13.Text = "Ribber Tension:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDownTensionMain 
        '
        Me.NumericUpDownTensionMain.DecimalPlaces = 1
        Me.NumericUpDownTensionMain.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownTensionMain.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownTensionMain.Location = New System.Drawing.Point(163, 29)
        Me.NumericUpDownTensionMain.Name = "NumericUpDownTensionMain"
        Me.NumericUpDownTensionMain.Size = New System.Drawing.Size(57, 20)
        Me.NumericUpDownTensionMain.TabIndex = 0
        Me.NumericUpDownTensionMain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownTensionMain.Value = New Decimal(New Integer() {50, 0, 0, 65536})
        '
        'Label10 
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(16, 27)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(210, 24)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "Main Bed Tension"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDownNeedles 
        '
        Me.NumericUpDownNeedles.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownNeedles.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownNeedles.Location = New System.Drawing.Point(165, 91)
        Me.NumericUpDownNeedles.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDownNeedles.Name = "NumericUpDownNeedles"
        Me.NumericUpDownNeedles.Size = New System.Drawing.Size(57, 20)
        Me.NumericUpDownNeedles.TabIndex = 2
        Me.NumericUpDownNeedles.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownNeedles.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'Label14 
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(37, 4)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(167, 13)
        Me.Label14.TabIndex = 18
        Me.Label14.Text = "KNITTING MACHINE SETTINGS"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11 
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(12, 89)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(210, 24)
        Me.Label11.TabIndex = 25
        Me.Label11.Text = "Total Machine Needles"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBoxNAME 
        '
        Me.TextBoxNAME.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxNAME.Location = New System.Drawing.Point(18, 45)
        Me.TextBoxNAME.Multiline = True
        Me.TextBoxNAME.Name = "TextBoxNAME"
        Me.TextBoxNAME.Size = New System.Drawing.Size(216, 35)
        Me.TextBoxNAME.TabIndex = 1
        '
        'TextBoxPATTERN 
        '
        Me.TextBoxPATTERN.AcceptsReturn = True
        Me.TextBoxPATTERN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPATTERN.Location = New System.Drawing.Point(18, 106)
        Me.TextBoxPATTERN.Multiline = True
        Me.TextBoxPATTERN.Name = "TextBoxPATTERN"
        Me.TextBoxPATTERN.Size = New System.Drawing.Size(216, 35)
        Me.TextBoxPATTERN.TabIndex = 2
        '
        'DateTimePicker1 
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(18, 168)
        Me.DateTimePicker1.MinimumSize = New System.Drawing.Size(4, 22)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(218, 22)
        Me.DateTimePicker1.TabIndex = 2
        '
        'Label8 
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(45, 25)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(165, 17)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "THIS PATTERN IS FOR:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel6 
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel6.Controls.Add(Me.Label15)
        Me.Panel6.Controls.Add(Me.Label9)
        Me.Panel6.Location = New System.Drawing.Point(6, 21)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(242, 184)
        Me.Panel6.TabIndex = 1
        '
        'Label15 
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(72, 126)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(93, 13)
        Me.Label15.TabIndex = 24
        Me.Label15.Text = "PATTERN DATE:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9 
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(72, 67)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(95, 13)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "PATTERN NAME:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBoxStyles 
        '
        Me.GroupBoxStyles.BackColor = System.Drawing.Color.LightGray
        Me.GroupBoxStyles.Controls.Add(Me.RadioButtonCardigan)
        Me.GroupBoxStyles.Controls.Add(Me.RadioButtonPullover)
        Me.GroupBoxStyles.Controls.Add(Me.TableLayoutPanelSelectStyle)
        Me.GroupBoxStyles.Controls.Add(Me.Label17)
        Me.GroupBoxStyles.Controls.Add(Me.Label16)
        Me.GroupBoxStyles.Controls.Add(Me.ComboBoxNeckBack)
        Me.GroupBoxStyles.Controls.Add(Me.ComboBoxNeckFront)
        Me.GroupBoxStyles.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxStyles.Location = New System.Drawing.Point(6, 6)
        Me.GroupBoxStyles.Name = "GroupBoxStyles"
        Me.GroupBoxStyles.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxStyles.Size = New System.Drawing.Size(236, 485)
        Me.GroupBoxStyles.TabIndex = 0
        Me.GroupBoxStyles.TabStop = False
        Me.GroupBoxStyles.Text = "STYLE SELECTIONS"
        '
        'RadioButtonCardigan 
        '
        Me.RadioButtonCardigan.AutoSize = True
        Me.RadioButtonCardigan.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonCardigan.Location = New System.Drawing.Point(125, 30)
        Me.RadioButtonCardigan.Name = "RadioButtonCardigan"
        Me.RadioButtonCardigan.Size = New System.Drawing.Size(94, 19)
        Me.RadioButtonCardigan.TabIndex = 28
        Me.RadioButtonCardigan.Text = "CARDIGAN"
        Me.RadioButtonCardigan.UseVisualStyleBackColor = True
        '
        'RadioButtonPullover 
        '
        Me.RadioButtonPullover.AutoSize = True
        Me.RadioButtonPullover.Checked = True
        Me.RadioButtonPullover.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonPullover.Location = New System.Drawing.Point(17, 30)
        Me.RadioButtonPullover.Name = "RadioButtonPullover"
        Me.RadioButtonPullover.Size = New System.Drawing.Size(97, 19)
        Me.RadioButtonPullover.TabIndex = 27
        Me.RadioButtonPullover.TabStop = True
        Me.RadioButtonPullover.Text = "PULLOVER"
        Me.RadioButtonPullover.UseVisualStyleBackColor = True
        '
        'TableLayoutPanelSelectStyle 
        '
        Me.TableLayoutPanelSelectStyle.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanelSelectStyle.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanelSelectStyle.ColumnCount = 1
        Me.TableLayoutPanelSelectStyle.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelSelectStyle.Controls.Add(Me.RadioButtonSideways, 0, 8)
        Me.TableLayoutPanelSelectStyle.Controls.Add(Me.RadioButtonSetinCap, 0, 0)
        Me.TableLayoutPanelSelectStyle.Controls.Add(Me.RadioButtonGusset, 0, 7)
        Me.TableLayoutPanelSelectStyle.Controls.Add(Me.RadioButtonSetinRound, 0, 1)
        Me.TableLayoutPanelSelectStyle.Controls.Add(Me.RadioButtonDrop, 0, 6)
        Me.TableLayoutPanelSelectStyle.Controls.Add(Me.RadioButtonSetinAngle, 0, 2)
        Me.TableLayoutPanelSelectStyle.Controls.Add(Me.RadioButtonRagStraight, 0, 5)
        Me.TableLayoutPanelSelectStyle.Controls.Add(Me.RadioButtonSetinSquare, 0, 3)
        Me.TableLayoutPanelSelectStyle.Controls.Add(Me.RadioButtonRagCurve, 0, 4)
        Me.TableLayoutPanelSelectStyle.Location = New System.Drawing.Point(21, 63)
        Me.TableLayoutPanelSelectStyle.Name = "TableLayoutPanelSelectStyle"
        Me.TableLayoutPanelSelectStyle.RowCount = 9
        Me.TableLayoutPanelSelectStyle.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanelSelectStyle.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanelSelectStyle.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanelSelectStyle.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanelSelectStyle.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanelSelectStyle.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanelSelectStyle.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanelSelectStyle.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanelSelectStyle.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanelSelectStyle.Size = New System.Drawing.Size(185, 276)
        Me.TableLayoutPanelSelectStyle.TabIndex = 26
        '
        'RadioButtonSideways 
        '
        Me.RadioButtonSideways.AutoSize = True
        Me.RadioButtonSideways.Location = New System.Drawing.Point(6, 246)
        Me.RadioButtonSideways.Name = "RadioButtonSideways"
        Me.RadioButtonSideways.Size = New System.Drawing.Size(159, 17)
        Me.RadioButtonSideways.TabIndex = 8
        Me.RadioButtonSideways.Text = "SIDEWAYS PULLOVER"
        Me.RadioButtonSideways.UseVisualStyleBackColor = True
        '
        'RadioButtonSetinCap 
        '
        Me.RadioButtonSetinCap.AutoSize = True
        Me.RadioButtonSetinCap.Checked = True
        Me.RadioButtonSetinCap.Location = New System.Drawing.Point(6, 6)
        Me.RadioButtonSetinCap.Name = "RadioButtonSetinCap"
        Me.RadioButtonSetinCap.Size = New System.Drawing.Size(141, 17)
        Me.RadioButtonSetinCap.TabIndex = 0
        Me.RadioButtonSetinCap.TabStop = True
        Me.RadioButtonSetinCap.Text = "CAPSLEEVE SET-IN"
        Me.RadioButtonSetinCap.UseVisualStyleBackColor = True
        '
        'RadioButtonGusset 
        '
        Me.RadioButtonGusset.AutoSize = True
        Me.RadioButtonGusset.Location = New System.Drawing.Point(6, 216)
        Me.RadioButtonGusset.Name = "RadioButtonGusset"
        Me.RadioButtonGusset.Size = New System.Drawing.Size(125, 17)
        Me.RadioButtonGusset.TabIndex = 7
        Me.RadioButtonGusset.Text = "GUSSET INSERT"
        Me.RadioButtonGusset.UseVisualStyleBackColor = True
        '
        'RadioButtonSetinRound 
        '
        Me.RadioButtonSetinRound.AutoSize = True
        Me.RadioButtonSetinRound.Location = New System.Drawing.Point(6, 36)
        Me.RadioButtonSetinRound.Name = "RadioButtonSetinRound"
        Me.RadioButtonSetinRound.Size = New System.Drawing.Size(132, 17)
        Me.RadioButtonSetinRound.TabIndex = 1
        Me.RadioButtonSetinRound.Text = "ROUNDED SET-IN"
        Me.RadioButtonSetinRound.UseVisualStyleBackColor = True
        '
        'RadioButtonDrop 
        '
        Me.RadioButtonDrop.AutoSize = True
        Me.RadioButtonDrop.Location = New System.Drawing.Point(6, 186)
        Me.RadioButtonDrop.Name = "RadioButtonDrop"
        Me.RadioButtonDrop.Size = New System.Drawing.Size(132, 17)
        Me.RadioButtonDrop.TabIndex = 6
        Me.RadioButtonDrop.Text = "DROP SHOULDER"
        Me.RadioButtonDrop.UseVisualStyleBackColor = True
        '
        'RadioButtonSetinAngle 
        '
        Me.RadioButtonSetinAngle.AutoSize = True
        Me.RadioButtonSetinAngle.Location = New System.Drawing.Point(6, 66)
        Me.RadioButtonSetinAngle.Name = "RadioButtonSetinAngle"
        Me.RadioButtonSetinAngle.Size = New System.Drawing.Size(120, 17)
        Me.RadioButtonSetinAngle.TabIndex = 2
        Me.RadioButtonSetinAngle.Text = "ANGLED SET-IN"
        Me.RadioButtonSetinAngle.UseVisualStyleBackColor = True
        '
        'RadioButtonRagStraight 
        '
        Me.RadioButtonRagStraight.AutoSize = True
        Me.RadioButtonRagStraight.Location = New System.Drawing.Point(6, 156)
        Me.RadioButtonRagStraight.Name = "RadioButtonRagStraight"
        Me.RadioButtonRagStraight.Size = New System.Drawing.Size(142, 17)
        Me.RadioButtonRagStraight.TabIndex = 5
        Me.RadioButtonRagStraight.Text = "STRAIGHT RAGLAN"
        Me.RadioButtonRagStraight.UseVisualStyleBackColor = True
        '
        'RadioButtonSetinSquare 
        '
        Me.RadioButtonSetinSquare.AutoSize = True
        Me.RadioButtonSetinSquare.Location = New System.Drawing.Point(6, 96)
        Me.RadioButtonSetinSquare.Name = "RadioButtonSetinSquare"
        Me.RadioButtonSetinSquare.Size = New System.Drawing.Size(121, 17)
        Me.RadioButtonSetinSquare.TabIndex = 3
        Me.RadioButtonSetinSquare.Text = "SQUARE SET-IN"
        Me.RadioButtonSetinSquare.UseVisualStyleBackColor = True
        '
        'RadioButtonRagCurve 
        '
        Me.RadioButtonRagCurve.AutoSize = True
        Me.RadioButtonRagCurve.Location = New System.Drawing.Point(6, 126)
        Me.RadioButtonRagCurve.Name = "RadioButtonRagCurve"
        Me.RadioButtonRagCurve.Size = New System.Drawing.Size(126, 17)
        Me.RadioButtonRagCurve.TabIndex = 4
        Me.RadioButtonRagCurve.Text = "OFFSET RAGLAN"
        Me.RadioButtonRagCurve.UseVisualStyleBackColor = True
        '
        'Label17 
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(35, 411)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(123, 15)
        Me.Label17.TabIndex = 25
        Me.Label17.Text = "BACK NECKLINES"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16 
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
End Class
