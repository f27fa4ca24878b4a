Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()


        Me.TableLayoutPanelNeckline.Controls.Add(Me.NumericUpDown_Neckwide, 1, 0)
        Me.TableLayoutPanelNeckline.Controls.Add(Me.NumericUpDown_UwidthF, 1, 3)
        Me.TableLayoutPanelNeckline.Controls.Add(Me.Label84, 0, 5)
        Me.TableLayoutPanelNeckline.Controls.Add(Me.Label76, 0, 3)
        Me.TableLayoutPanelNeckline.Controls.Add(Me.NumericUpDown_Tabwide, 1, 5)
        Me.TableLayoutPanelNeckline.Controls.Add(Me.Label77, 0, 10)
        Me.TableLayoutPanelNeckline.Controls.Add(Me.NumericUpDown_KeyholeLong, 1, 10)
        Me.TableLayoutPanelNeckline.Controls.Add(Me.NumericUpDown_KeyholeWide, 1, 9)
        Me.TableLayoutPanelNeckline.Controls.Add(Me.Label79, 0, 9)
        Me.TableLayoutPanelNeckline.Controls.Add(Me.Label74, 0, 4)
        Me.TableLayoutPanelNeckline.Controls.Add(Me.NumericUpDown_UwidthB, 1, 4)
        Me.TableLayoutPanelNeckline.Controls.Add(Me.Label81, 0, 2)
        Me.TableLayoutPanelNeckline.Controls.Add(Me.NumericUpDown_NecklongB, 1, 2)
        Me.TableLayoutPanelNeckline.Controls.Add(Me.NumericUpDown_NecklongF, 1, 1)
        Me.TableLayoutPanelNeckline.Controls.Add(Me.Label82, 0, 1)
        Me.TableLayoutPanelNeckline.Controls.Add(Me.ComboBoxDesignBackNecklines, 0, 16)
        Me.TableLayoutPanelNeckline.Controls.Add(Me.Label97, 0, 15)
        Me.TableLayoutPanelNeckline.Controls.Add(Me.ComboBoxDesignFrontNecklines, 0, 14)
        Me.TableLayoutPanelNeckline.Controls.Add(Me.Label96, 0, 13)
        Me.TableLayoutPanelNeckline.Controls.Add(Me.Label110, 0, 12)
        Me.TableLayoutPanelNeckline.Controls.Add(Me.Label83, 0, 6)
        Me.TableLayoutPanelNeckline.Controls.Add(Me.NumericUpDown_Tablong, 1, 6)
        Me.TableLayoutPanelNeckline.Controls.Add(Me.NumericUpDown_Notchlong, 1, 8)
        Me.TableLayoutPanelNeckline.Controls.Add(Me.Label75, 0, 8)
        Me.TableLayoutPanelNeckline.Controls.Add(Me.Label78, 0, 7)
        Me.TableLayoutPanelNeckline.Controls.Add(Me.NumericUpDown_Notchwide, 1, 7)
        Me.TableLayoutPanelNeckline.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanelNeckline.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.TableLayoutPanelNeckline.Location = New System.Drawing.Point(1, 1)
        Me.TableLayoutPanelNeckline.Name = "TableLayoutPanelNeckline"
        Me.TableLayoutPanelNeckline.RowCount = 17
        Me.TableLayoutPanelNeckline.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.882353!))
        Me.TableLayoutPanelNeckline.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.882353!))
        Me.TableLayoutPanelNeckline.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.882353!))
        Me.TableLayoutPanelNeckline.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.882353!))
        Me.TableLayoutPanelNeckline.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.882353!))
        Me.TableLayoutPanelNeckline.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.882353!))
        Me.TableLayoutPanelNeckline.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.882353!))
        Me.TableLayoutPanelNeckline.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.882353!))
        Me.TableLayoutPanelNeckline.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.882353!))
        Me.TableLayoutPanelNeckline.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.882353!))
        Me.TableLayoutPanelNeckline.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.882353!))
        Me.TableLayoutPanelNeckline.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.882353!))
        Me.TableLayoutPanelNeckline.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.882353!))
        Me.TableLayoutPanelNeckline.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.882353!))
        Me.TableLayoutPanelNeckline.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.882353!))
        Me.TableLayoutPanelNeckline.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.882353!))
        Me.TableLayoutPanelNeckline.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.882353!))
        Me.TableLayoutPanelNeckline.Size = New System.Drawing.Size(235, 449)
        Me.TableLayoutPanelNeckline.TabIndex = 28
        '
        'NumericUpDown_VCutlong
        '
        Me.NumericUpDown_VCutlong.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_VCutlong.DecimalPlaces = 1
        Me.NumericUpDown_VCutlong.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_VCutlong.Location = New System.Drawing.Point(170, 317)
        Me.NumericUpDown_VCutlong.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_VCutlong.Name = "NumericUpDown_VCutlong"
        Me.NumericUpDown_VCutlong.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_VCutlong.TabIndex = 13
        Me.NumericUpDown_VCutlong.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown_VCutwide
        '
        Me.NumericUpDown_VCutwide.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_VCutwide.DecimalPlaces = 1
        Me.NumericUpDown_VCutwide.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_VCutwide.Location = New System.Drawing.Point(170, 291)
        Me.NumericUpDown_VCutwide.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_VCutwide.Name = "NumericUpDown_VCutwide"
        Me.NumericUpDown_VCutwide.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_VCutwide.TabIndex = 12
        Me.NumericUpDown_VCutwide.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label102
        '
        Me.Label102.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label102.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(5, 288)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(157, 24)
        Me.Label102.TabIndex = 34
        Me.Label102.Text = "Crew V-Cut Width"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label80
        '
        Me.Label80.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label80.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(5, 2)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(157, 24)
        Me.Label80.TabIndex = 2
        Me.Label80.Text = "Neck Width"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown_Neckwide
        '
        Me.NumericUpDown_Neckwide.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_Neckwide.DecimalPlaces = 1
        Me.NumericUpDown_Neckwide.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_Neckwide.Location = New System.Drawing.Point(170, 5)
        Me.NumericUpDown_Neckwide.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_Neckwide.Name = "NumericUpDown_Neckwide"
        Me.NumericUpDown_Neckwide.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_Neckwide.TabIndex = 1
        Me.NumericUpDown_Neckwide.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown_UwidthF
        '
        Me.NumericUpDown_UwidthF.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_UwidthF.DecimalPlaces = 1
        Me.NumericUpDown_UwidthF.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_UwidthF.Location = New System.Drawing.Point(170, 83)
        Me.NumericUpDown_UwidthF.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_UwidthF.Name = "NumericUpDown_UwidthF"
        Me.NumericUpDown_UwidthF.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_UwidthF.TabIndex = 4
        Me.NumericUpDown_UwidthF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label84
        '
        Me.Label84.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label84.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(5, 132)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(157, 24)
        Me.Label84.TabIndex = 19
        Me.Label84.Text = "Tab Width"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label76
        '
        Me.Label76.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label76.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(5, 80)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(157, 24)
        Me.Label76.TabIndex = 17
        Me.Label76.Text = """U"" Width Front "
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown_Tabwide
        '
        Me.NumericUpDown_Tabwide.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_Tabwide.DecimalPlaces = 1
        Me.NumericUpDown_Tabwide.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_Tabwide.Location = New System.Drawing.Point(170, 135)
        Me.NumericUpDown_Tabwide.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_Tabwide.Name = "NumericUpDown_Tabwide"
        Me.NumericUpDown_Tabwide.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_Tabwide.TabIndex = 6
        Me.NumericUpDown_Tabwide.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label77
        '
        Me.Label77.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label77.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(5, 262)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(157, 24)
        Me.Label77.TabIndex = 15
        Me.Label77.Text = "Crew Keyhole Length"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown_KeyholeLong
        '
        Me.NumericUpDown_KeyholeLong.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_KeyholeLong.DecimalPlaces = 1
        Me.NumericUpDown_KeyholeLong.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_KeyholeLong.Location = New System.Drawing.Point(170, 265)
        Me.NumericUpDown_KeyholeLong.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_KeyholeLong.Name = "NumericUpDown_KeyholeLong"
        Me.NumericUpDown_KeyholeLong.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_KeyholeLong.TabIndex = 11
        Me.NumericUpDown_KeyholeLong.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown_KeyholeWide
        '
        Me.NumericUpDown_KeyholeWide.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_KeyholeWide.DecimalPlaces = 1
        Me.NumericUpDown_KeyholeWide.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_KeyholeWide.Location = New System.Drawing.Point(170, 239)
        Me.NumericUpDown_KeyholeWide.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_KeyholeWide.Name = "NumericUpDown_KeyholeWide"
        Me.NumericUpDown_KeyholeWide.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_KeyholeWide.TabIndex = 10
        Me.NumericUpDown_KeyholeWide.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label79
        '
        Me.Label79.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label79.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(5, 236)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(157, 24)
        Me.Label79.TabIndex = 13
        Me.Label79.Text = "Crew Keyhole Width"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label74.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label74.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Location = New System.Drawing.Point(5, 106)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(157, 24)
        Me.Label74.TabIndex = 33
        Me.Label74.Text = """U"" Width Back"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown_UwidthB
        '
        Me.NumericUpDown_UwidthB.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_UwidthB.DecimalPlaces = 1
        Me.NumericUpDown_UwidthB.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_UwidthB.Location = New System.Drawing.Point(170, 109)
        Me.NumericUpDown_UwidthB.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_UwidthB.Name = "NumericUpDown_UwidthB"
        Me.NumericUpDown_UwidthB.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_UwidthB.TabIndex = 5
        Me.NumericUpDown_UwidthB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label81
        '
        Me.Label81.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label81.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(5, 54)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(157, 24)
        Me.Label81.TabIndex = 1
        Me.Label81.Text = "Back Length"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown_NecklongB
        '
        Me.NumericUpDown_NecklongB.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_NecklongB.DecimalPlaces = 1
        Me.NumericUpDown_NecklongB.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_NecklongB.Location = New System.Drawing.Point(170, 57)
        Me.NumericUpDown_NecklongB.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_NecklongB.Name = "NumericUpDown_NecklongB"
        Me.NumericUpDown_NecklongB.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_NecklongB.TabIndex = 3
        Me.NumericUpDown_NecklongB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown_NecklongF
        '
        Me.NumericUpDown_NecklongF.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_NecklongF.DecimalPlaces = 1
        Me.NumericUpDown_NecklongF.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_NecklongF.Location = New System.Drawing.Point(170, 31)
        Me.NumericUpDown_NecklongF.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_NecklongF.Name = "NumericUpDown_NecklongF"
        Me.NumericUpDown_NecklongF.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_NecklongF.TabIndex = 2
        Me.NumericUpDown_NecklongF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label82
        '
        Me.Label82.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label82.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(5, 28)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(157, 24)
        Me.Label82.TabIndex = 4
        Me.Label82.Text = "Front Length"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBoxDesignBackNecklines
        '
        Me.ComboBoxDesignBackNecklines.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanelNeckline.SetColumnSpan(Me.ComboBoxDesignBackNecklines, 2)
        Me.ComboBoxDesignBackNecklines.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxDesignBackNecklines.ForeColor = System.Drawing.Color.DarkBlue
        Me.ComboBoxDesignBackNecklines.FormattingEnabled = True
        Me.ComboBoxDesignBackNecklines.Items.AddRange(New Object() {"ADJUSTABLE CREW", "CREW + TAB ", "CREW + V-CUT", "CREW + KEYHOLE", "V-NECK", "V-NECK + TAB", "NOTCH V-NECK", "ROUNDED V-NECK", "S-CURVE V-NECK", "U-NECK", "INVERTED U-NECK", "SQUARE NECK", "BOAT NECK", "CREW + S-CURVE VEE ", "CREW + NOTCH VEE "})
        Me.ComboBoxDesignBackNecklines.Location = New System.Drawing.Point(5, 421)
        Me.ComboBoxDesignBackNecklines.Name = "ComboBoxDesignBackNecklines"
        Me.ComboBoxDesignBackNecklines.Size = New System.Drawing.Size(225, 23)
        Me.ComboBoxDesignBackNecklines.TabIndex = 15
        Me.ComboBoxDesignBackNecklines.Text = "ADJUSTABLE CREW"
        '
        'Label97
        '
        Me.Label97.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
                    Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanelNeckline.SetColumnSpan(Me.Label97, 2)
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label97.Location = New System.Drawing.Point(5, 401)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(225, 15)
        Me.Label97.TabIndex = 31
        Me.Label97.Text = "BACK NECKLINE STYLES"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBoxDesignFrontNecklines
        '
        Me.ComboBoxDesignFrontNecklines.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanelNeckline.SetColumnSpan(Me.ComboBoxDesignFrontNecklines, 2)
        Me.ComboBoxDesignFrontNecklines.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxDesignFrontNecklines.FormattingEnabled = True
        Me.ComboBoxDesignFrontNecklines.Items.AddRange(New Object() {"ADJUSTABLE CREW", "CREW + TAB ", "CREW + V-CUT", "CREW + KEYHOLE", "V-NECK", "V-NECK + TAB", "NOTCH V-NECK", "ROUNDED V-NECK", "S-CURVE V-NECK", "U-NECK", "INVERTED U-NECK", "SQUARE NECK", "BOAT NECK"})
        Me.ComboBoxDesignFrontNecklines.Location = New System.Drawing.Point(5, 369)
        Me.ComboBoxDesignFrontNecklines.Name = "ComboBoxDesignFrontNecklines"
        Me.ComboBoxDesignFrontNecklines.Size = New System.Drawing.Size(225, 23)
        Me.ComboBoxDesignFrontNecklines.TabIndex = 14
        Me.ComboBoxDesignFrontNecklines.Text = "ADJUSTABLE CREW"
        '
        'Label96
        '
        Me.Label96.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
                    Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Label96.AutoSize = True
        Me.Label96.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanelNeckline.SetColumnSpan(Me.Label96, 2)
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.Blue
        Me.Label96.Location = New System.Drawing.Point(5, 349)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(225, 15)
        Me.Label96.TabIndex = 30
        Me.Label96.Text = "FRONT NECKLINE STYLES"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label110
        '
        Me.Label110.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label110.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(5, 314)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(157, 24)
        Me.Label110.TabIndex = 35
        Me.Label110.Text = "Crew V-Cut Length"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label83
        '
        Me.Label83.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label83.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(5, 158)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(157, 24)
        Me.Label83.TabIndex = 18
        Me.Label83.Text = "Tab Length"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown_Tablong
        '
        Me.NumericUpDown_Tablong.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_Tablong.DecimalPlaces = 1
        Me.NumericUpDown_Tablong.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_Tablong.Location = New System.Drawing.Point(170, 161)
        Me.NumericUpDown_Tablong.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_Tablong.Name = "NumericUpDown_Tablong"
        Me.NumericUpDown_Tablong.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_Tablong.TabIndex = 7
        Me.NumericUpDown_Tablong.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown_Notchlong
        '
        Me.NumericUpDown_Notchlong.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_Notchlong.DecimalPlaces = 1
        Me.NumericUpDown_Notchlong.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_Notchlong.Location = New System.Drawing.Point(170, 213)
        Me.NumericUpDown_Notchlong.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_Notchlong.Name = "NumericUpDown_Notchlong"
        Me.NumericUpDown_Notchlong.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_Notchlong.TabIndex = 9
        Me.NumericUpDown_Notchlong.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label75.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label75.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Location = New System.Drawing.Point(5, 210)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(157, 24)
        Me.Label75.TabIndex = 16
        Me.Label75.Text = "V-Neck Notch Length"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label78.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label78.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(5, 184)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(157, 24)
        Me.Label78.TabIndex = 14
        Me.Label78.Text = "V-Neck Notch Width"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown_Notchwide
        '
        Me.NumericUpDown_Notchwide.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_Notchwide.DecimalPlaces = 1
        Me.NumericUpDown_Notchwide.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_Notchwide.Location = New System.Drawing.Point(170, 187)
        Me.NumericUpDown_Notchwide.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_Notchwide.Name = "NumericUpDown_Notchwide"
        Me.NumericUpDown_Notchwide.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_Notchwide.TabIndex = 8
        Me.NumericUpDown_Notchwide.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPageSizingSleeve
        '
        Me.TabPageSizingSleeve.BackColor = System.Drawing.Color.LightGray
        Me.TabPageSizingSleeve.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageSizingSleeve.Controls.Add(Me.TableLayoutPanelSleeve)
        Me.TabPageSizingSleeve.Location = New System.Drawing.Point(4, 22)
        Me.TabPageSizingSleeve.Name = "TabPageSizingSleeve"
        Me.TabPageSizingSleeve.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageSizingSleeve.Size = New System.Drawing.Size(237, 460)
        Me.TabPageSizingSleeve.TabIndex = 2
        Me.TabPageSizingSleeve.Text = "Sleeve"
        '
        'TableLayoutPanelSleeve
        '
        Me.TableLayoutPanelSleeve.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanelSleeve.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanelSleeve.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanelSleeve.ColumnCount = 2
        Me.TableLayoutPanelSleeve.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 71.67382!))
        Me.TableLayoutPanelSleeve.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.32618!))
        Me.TableLayoutPanelSleeve.Controls.Add(Me.Label54, 0, 11)
        Me.TableLayoutPanelSleeve.Controls.Add(Me.NumericUpDown_Ragwide, 1, 11)
        Me.TableLayoutPanelSleeve.Controls.Add(Me.Label85, 0, 10)
        Me.TableLayoutPanelSleeve.Controls.Add(Me.NumericUpDown_InsetB, 1, 10)
        Me.TableLayoutPanelSleeve.Controls.Add(Me.Label87, 0, 9)
        Me.TableLayoutPanelSleeve.Controls.Add(Me.Label86, 0, 6)
        Me.TableLayoutPanelSleeve.Controls.Add(Me.Label95, 0, 8)
        Me.TableLayoutPanelSleeve.Controls.Add(Me.Label94, 0, 7)
        Me.TableLayoutPanelSleeve.Controls.Add(Me.NumericUpDown_InsetF, 1, 9)
        Me.TableLayoutPanelSleeve.Controls.Add(Me.NumericUpDown_Capwide, 1, 8)
        Me.TableLayoutPanelSleeve.Controls.Add(Me.Label88, 0, 5)
        Me.TableLayoutPanelSleeve.Controls.Add(Me.NumericUpDown_Cap, 1, 7)
        Me.TableLayoutPanelSleeve.Controls.Add(Me.Label89, 0, 4)
        Me.TableLayoutPanelSleeve.Controls.Add(Me.NumericUpDown_Cuffwide, 1, 6)
        Me.TableLayoutPanelSleeve.Controls.Add(Me.Label90, 0, 3)
        Me.TableLayoutPanelSleeve.Controls.Add(Me.NumericUpDown_Lowarm, 1, 5)
        Me.TableLayoutPanelSleeve.Controls.Add(Me.Label91, 0, 2)
        Me.TableLayoutPanelSleeve.Controls.Add(Me.NumericUpDown_Midarm, 1, 4)
        Me.TableLayoutPanelSleeve.Controls.Add(Me.Label92, 0, 1)
        Me.TableLayoutPanelSleeve.Controls.Add(Me.NumericUpDown_Uparm, 1, 3)
        Me.TableLayoutPanelSleeve.Controls.Add(Me.Label93, 0, 0)
        Me.TableLayoutPanelSleeve.Controls.Add(Me.NumericUpDown_Cufflong, 1, 2)
        Me.TableLayoutPanelSleeve.Controls.Add(Me.NumericUpDown_Midarmlong, 1, 1)
        Me.TableLayoutPanelSleeve.Controls.Add(Me.NumericUpDown_Sleeve, 1, 0)
        Me.TableLayoutPanelSleeve.Controls.Add(Me.ComboBoxDesignSleeveStyles, 0, 14)
        Me.TableLayoutPanelSleeve.Controls.Add(Me.Label99, 0, 13)
        Me.TableLayoutPanelSleeve.Controls.Add(Me.Label100, 0, 12)
        Me.TableLayoutPanelSleeve.Controls.Add(Me.NumericUpDown_RagInset, 1, 12)
        Me.TableLayoutPanelSleeve.Location = New System.Drawing.Point(2, 1)
        Me.TableLayoutPanelSleeve.Name = "TableLayoutPanelSleeve"
        Me.TableLayoutPanelSleeve.RowCount = 16
        Me.TableLayoutPanelSleeve.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.751443!))
        Me.TableLayoutPanelSleeve.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.751443!))
        Me.TableLayoutPanelSleeve.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.751443!))
        Me.TableLayoutPanelSleeve.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.751443!))
        Me.TableLayoutPanelSleeve.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.751443!))
        Me.TableLayoutPanelSleeve.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.751443!))
        Me.TableLayoutPanelSleeve.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.751443!))
        Me.TableLayoutPanelSleeve.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.751443!))
        Me.TableLayoutPanelSleeve.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.751443!))
        Me.TableLayoutPanelSleeve.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.751443!))
        Me.TableLayoutPanelSleeve.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.751443!))
        Me.TableLayoutPanelSleeve.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.751443!))
        Me.TableLayoutPanelSleeve.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.987423!))
        Me.TableLayoutPanelSleeve.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.768363!))
        Me.TableLayoutPanelSleeve.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.226894!))
        Me.TableLayoutPanelSleeve.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelSleeve.Size = New System.Drawing.Size(235, 448)
        Me.TableLayoutPanelSleeve.TabIndex = 28
        '
        'Label54
        '
        Me.Label54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label54.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(5, 321)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(158, 27)
        Me.Label54.TabIndex = 21
        Me.Label54.Text = "Raglan Width"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown_Ragwide
        '
        Me.NumericUpDown_Ragwide.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_Ragwide.DecimalPlaces = 1
        Me.NumericUpDown_Ragwide.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_Ragwide.Location = New System.Drawing.Point(171, 324)
        Me.NumericUpDown_Ragwide.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_Ragwide.Name = "NumericUpDown_Ragwide"
        Me.NumericUpDown_Ragwide.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown_Ragwide.TabIndex = 11
        Me.NumericUpDown_Ragwide.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label85
        '
        Me.Label85.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label85.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(5, 292)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(158, 27)
        Me.Label85.TabIndex = 20
        Me.Label85.Text = "Back Inset"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown_InsetB
        '
        Me.NumericUpDown_InsetB.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_InsetB.DecimalPlaces = 1
        Me.NumericUpDown_InsetB.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_InsetB.Location = New System.Drawing.Point(171, 295)
        Me.NumericUpDown_InsetB.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_InsetB.Name = "NumericUpDown_InsetB"
        Me.NumericUpDown_InsetB.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown_InsetB.TabIndex = 10
        Me.NumericUpDown_InsetB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label87
        '
        Me.Label87.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label87.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(5, 263)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(158, 27)
        Me.Label87.TabIndex = 17
        Me.Label87.Text = "Front Inset"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label86
        '
        Me.Label86.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label86.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(5, 176)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(158, 27)
        Me.Label86.TabIndex = 16
        Me.Label86.Text = "Cuff Circumference"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label95
        '
        Me.Label95.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label95.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(5, 234)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(158, 27)
        Me.Label95.TabIndex = 19
        Me.Label95.Text = "Cap Width"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label94
        '
        Me.Label94.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label94.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(5, 205)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(158, 27)
        Me.Label94.TabIndex = 18
        Me.Label94.Text = "Cap Depth"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown_InsetF
        '
        Me.NumericUpDown_InsetF.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_InsetF.DecimalPlaces = 1
        Me.NumericUpDown_InsetF.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_InsetF.Location = New System.Drawing.Point(171, 266)
        Me.NumericUpDown_InsetF.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_InsetF.Name = "NumericUpDown_InsetF"
        Me.NumericUpDown_InsetF.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown_InsetF.TabIndex = 9
        Me.NumericUpDown_InsetF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown_Capwide
        '
        Me.NumericUpDown_Capwide.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_Capwide.DecimalPlaces = 1
        Me.NumericUpDown_Capwide.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_Capwide.Location = New System.Drawing.Point(171, 237)
        Me.NumericUpDown_Capwide.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_Capwide.Name = "NumericUpDown_Capwide"
        Me.NumericUpDown_Capwide.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown_Capwide.TabIndex = 8
        Me.NumericUpDown_Capwide.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label88
        '
        Me.Label88.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label88.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(5, 147)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(158, 27)
        Me.Label88.TabIndex = 15
        Me.Label88.Text = "Lower Arm Circ."
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown_Cap
        '
        Me.NumericUpDown_Cap.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_Cap.DecimalPlaces = 1
        Me.NumericUpDown_Cap.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_Cap.Location = New System.Drawing.Point(171, 208)
        Me.NumericUpDown_Cap.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_Cap.Name = "NumericUpDown_Cap"
        Me.NumericUpDown_Cap.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown_Cap.TabIndex = 7
        Me.NumericUpDown_Cap.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label89
        '
        Me.Label89.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label89.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(5, 118)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(158, 27)
        Me.Label89.TabIndex = 14
        Me.Label89.Text = "Mid-Arm Circ."
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown_Cuffwide
        '
        Me.NumericUpDown_Cuffwide.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_Cuffwide.DecimalPlaces = 1
        Me.NumericUpDown_Cuffwide.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_Cuffwide.Location = New System.Drawing.Point(171, 179)
        Me.NumericUpDown_Cuffwide.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_Cuffwide.Name = "NumericUpDown_Cuffwide"
        Me.NumericUpDown_Cuffwide.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown_Cuffwide.TabIndex = 6
        Me.NumericUpDown_Cuffwide.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label90
        '
        Me.Label90.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label90.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(5, 89)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(158, 27)
        Me.Label90.TabIndex = 13
        Me.Label90.Text = "Upper Arm Circ."
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown_Lowarm
        '
        Me.NumericUpDown_Lowarm.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_Lowarm.DecimalPlaces = 1
        Me.NumericUpDown_Lowarm.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_Lowarm.Location = New System.Drawing.Point(171, 150)
        Me.NumericUpDown_Lowarm.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_Lowarm.Name = "NumericUpDown_Lowarm"
        Me.NumericUpDown_Lowarm.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown_Lowarm.TabIndex = 5
        Me.NumericUpDown_Lowarm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label91
        '
        Me.Label91.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label91.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(5, 60)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(158, 27)
        Me.Label91.TabIndex = 2
        Me.Label91.Text = "Cuff Length"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown_Midarm
        '
        Me.NumericUpDown_Midarm.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_Midarm.DecimalPlaces = 1
        Me.NumericUpDown_Midarm.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_Midarm.Location = New System.Drawing.Point(171, 121)
        Me.NumericUpDown_Midarm.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_Midarm.Name = "NumericUpDown_Midarm"
        Me.NumericUpDown_Midarm.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown_Midarm.TabIndex = 4
        Me.NumericUpDown_Midarm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label92
        '
        Me.Label92.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label92.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(5, 31)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(158, 27)
        Me.Label92.TabIndex = 1
        Me.Label92.Text = "Mid-arm Length"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown_Uparm
        '
        Me.NumericUpDown_Uparm.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    End Sub

#End Region

End Class
