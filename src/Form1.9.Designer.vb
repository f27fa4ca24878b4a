Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripMenuFileOpenInfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuFileOpenText As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem23 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenu_SaveFileSizing As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuSaveFileInfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuSaveFileText As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem31 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemPrintText As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemPrintGraphic As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItemFileExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemStyles As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemNecklines As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemSizing As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemNewSizing As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemSizeChart As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemManual As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemAskPriraria As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemWebsite As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemSamples As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuAbout As System.Windows.Forms.ToolStripMenuItem

    Friend WithEvents TableLayoutPanelBody As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents NumericUpDown_Length As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_Taper As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_Shoulder As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_Ribwide As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_Bottom As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_Waist As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_Chest As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_Riblong As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_Armhole As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_Waistlong As System.Windows.Forms.NumericUpDown
    Friend WithEvents TableLayoutPanelNeckline As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents NumericUpDown_Notchwide As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_KeyholeLong As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_KeyholeWide As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_UwidthB As System.Windows.Forms.NumericUpDown
End Class
