Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    '*****************************************************
    '* NOTE: The following procedure is required by the Windows Form Designer
    '*****************************************************
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label70.Size = New System.Drawing.Size(58, 13)
        Me.Label70.TabIndex = 1
        Me.Label70.Text = "Waist Circ."
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label71.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label71.AutoSize = True
        Me.Label71.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(16, 13)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(58, 13)
        Me.Label71.TabIndex = 4
        Me.Label71.Text = "Chest Circ."
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label72.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label72.AutoSize = True
        Me.Label72.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(11, 279)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(67, 13)
        Me.Label72.TabIndex = 18
        Me.Label72.Text = "Total Length"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label73.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label73.AutoSize = True
        Me.Label73.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(10, 317)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(70, 13)
        Me.Label73.TabIndex = 19
        Me.Label73.Text = "Waist Length"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.ControlDark
        Me.ClientSize = New System.Drawing.Size(807, 576)
        Me.Controls.Add(Me.MenuStripPELRINEX1)
        Me.Controls.Add(Me.TabControl1)
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStripPELRINEX1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Design-A-Pattern Demonstration  "
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageInfo.ResumeLayout(False)
        Me.TabPageInfo.PerformLayout()
        Me.PanelStart.ResumeLayout(False)
        Me.PanelStart.PerformLayout()
        CType(Me.PictureBoxWedding, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPriraria, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxStart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NumericUpDownRG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.NumericUpDownConeCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownConeYards, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSwatchWt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSwatchYd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSwatchRows, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSwatchStitches, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSwatchLength, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSwatchWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.NumericUpDownTensionRib, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownTensionMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownNeedles, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.GroupBoxStyles.ResumeLayout(False)
        Me.GroupBoxStyles.PerformLayout()
        Me.TableLayoutPanelSelectStyle.ResumeLayout(False)
        Me.TableLayoutPanelSelectStyle.PerformLayout()
        Me.TabPageSizing.ResumeLayout(False)
        Me.TableLayoutPanelTextSleeve.ResumeLayout(False)
        Me.TableLayoutPanelTextSleeve.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.TableLayoutPanelTextBodyLong.ResumeLayout(False)
        Me.TableLayoutPanelTextBodyLong.PerformLayout()
        Me.TableLayoutPanelTextBodyWide.ResumeLayout(False)
        Me.TableLayoutPanelTextBodyWide.PerformLayout()
        Me.GroupBoxStarterSizing.ResumeLayout(False)
        Me.GroupBoxNewSizing.ResumeLayout(False)
        CType(Me.NumericUpDownSizeFinished, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownEase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSizeActual, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.PictureBoxSizeGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageDesign.ResumeLayout(False)
        CType(Me.PictureBox_DesignS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_DesignB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_DesignFL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_DesignFR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPageSizingBody.ResumeLayout(False)
        Me.TableLayoutPanelBody.ResumeLayout(False)
        Me.TableLayoutPanelBody.PerformLayout()
        CType(Me.NumericUpDown_Taper, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Shoulder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Ribwide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Bottom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Waist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Chest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Riblong, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Armhole, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Waistlong, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Length, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownAngleFrontL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownAngleBack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownAngleSleeve, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownScalefactor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageSizingNeck.ResumeLayout(False)
        Me.TableLayoutPanelNeckline.ResumeLayout(False)
        Me.TableLayoutPanelNeckline.PerformLayout()
        CType(Me.NumericUpDown_VCutlong, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_VCutwide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Neckwide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_UwidthF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Tabwide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_KeyholeLong, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_KeyholeWide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_UwidthB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_NecklongB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_NecklongF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Tablong, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Notchlong, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Notchwide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageSizingSleeve.ResumeLayout(False)
        Me.TableLayoutPanelSleeve.ResumeLayout(False)
        Me.TableLayoutPanelSleeve.PerformLayout()
        CType(Me.NumericUpDown_Ragwide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_InsetB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_InsetF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Capwide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Cap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Cuffwide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Lowarm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Midarm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Uparm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Cufflong, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Midarmlong, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Sleeve, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_RagInset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStripDESIGN.ResumeLayout(False)
        Me.ToolStripDESIGN.PerformLayout()
        CType(Me.PictureBox_CopyDesignB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_CopyDesignFR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_CopyDesignFL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_CopyDesignS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageText.ResumeLayout(False)
        Me.PanelPatternType.ResumeLayout(False)
        Me.PanelPatternType.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.TabPageGraphics.ResumeLayout(False)
        Me.TabPageGraphics.PerformLayout()
        CType(Me.PictureBoxCutNSewCopy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCutNSew, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelCutNSew.ResumeLayout(False)
        Me.ToolStripGRAPHICS.ResumeLayout(False)
        Me.ToolStripGRAPHICS.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.PictureBoxGraphicsBack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxGraphicsFrontR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxGraphicsFrontL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxGraphicsSleeve, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxGraphicsLarge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageCollars.ResumeLayout(False)
        Me.TabPageCollars.PerformLayout()
        CType(Me.PictureBoxCollars, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCollarTypes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBoxLapel.ResumeLayout(False)
        CType(Me.NumericUpDownLapelNotchwide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownLapelLong, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownLapelwide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownCollarWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownCollarTensionRib, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownCollarTensionMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownCollarRG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownCollarSG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel12.ResumeLayout(False)
        Me.TabPageHelp.ResumeLayout(False)
        Me.TabPageHelp.PerformLayout()
        Me.MenuStripPELRINEX1.ResumeLayout(False)
        Me.MenuStripPELRINEX1.PerformLayout()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
