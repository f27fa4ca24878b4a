Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownRG As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownSG As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxYarnName As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxStyles As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxNeckFront As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxNeckBack As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButtonSideways As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonGusset As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonDrop As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonRagStraight As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonRagCurve As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSetinSquare As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSetinAngle As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSetinRound As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSetinCap As System.Windows.Forms.RadioButton
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownNeedles As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownTensionRib As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownTensionMain As System.Windows.Forms.NumericUpDown
    Friend WithEvents ButtonPatternLoad As System.Windows.Forms.Button
    Friend WithEvents ButtonPatternSave As System.Windows.Forms.Button
    Friend WithEvents CheckedListBoxPanelText As System.Windows.Forms.CheckedListBox
    Friend WithEvents ButtonTextToClip As System.Windows.Forms.Button
    Friend WithEvents ButtonTextToFile As System.Windows.Forms.Button
    Friend WithEvents ButtonTextToWordpad As System.Windows.Forms.Button
    Friend WithEvents ButtonTextFromDesignScreen As System.Windows.Forms.Button
    Friend WithEvents PictureBoxGraphicsBack As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxGraphicsSleeve As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDownSwatchWt As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownSwatchYd As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ButtonTextFromFile As System.Windows.Forms.Button
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents GroupBoxStarterSizing As System.Windows.Forms.GroupBox

End Class
