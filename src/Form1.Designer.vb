Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SizingFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PatternFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PatternTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SizingFileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PatternDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MeasurementsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PatternInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PatternTextToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.PatternTextToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.PanelGraphicsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PatternTextToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.PanelGraphicsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BackPanelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MeasurementsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.NewSizingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SizingChartToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.DesignScreenToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.GraphicsScreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPageInfo = New System.Windows.Forms.TabPage
        Me.PanelStart = New System.Windows.Forms.Panel
        Me.ButtonNewUser = New System.Windows.Forms.Button
        Me.PictureBoxWedding = New System.Windows.Forms.PictureBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.PictureBoxPriraria = New System.Windows.Forms.PictureBox
        Me.TextBoxStart = New System.Windows.Forms.TextBox
        Me.ButtonStart = New System.Windows.Forms.Button
        Me.PictureBoxStart = New System.Windows.Forms.PictureBox
        Me.ButtonPatternSave = New System.Windows.Forms.Button
        Me.ButtonPatternLoad = New System.Windows.Forms.Button
        Me.Button_GoToSizing = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TextBoxComments = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.NumericUpDownRG = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownSG = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBoxYarnName = New System.Windows.Forms.TextBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.NumericUpDownConeCost = New System.Windows.Forms.NumericUpDown
        Me.Label117 = New System.Windows.Forms.Label
        Me.NumericUpDownConeYards = New System.Windows.Forms.NumericUpDown
        Me.Label116 = New System.Windows.Forms.Label
        Me.NumericUpDownSwatchWt = New System.Windows.Forms.NumericUpDown
        Me.RadioButtonCM = New System.Windows.Forms.RadioButton
        Me.NumericUpDownSwatchYd = New System.Windows.Forms.NumericUpDown
        Me.Label6 = New System.Windows.Forms.Label
        Me.NumericUpDownSwatchRows = New System.Windows.Forms.NumericUpDown
        Me.Label7 = New System.Windows.Forms.Label
        Me.NumericUpDownSwatchStitches = New System.Windows.Forms.NumericUpDown
        Me.Label19 = New System.Windows.Forms.Label
        Me.NumericUpDownSwatchLength = New System.Windows.Forms.NumericUpDown
        Me.RadioButtonInch = New System.Windows.Forms.RadioButton
        Me.NumericUpDownSwatchWidth = New System.Windows.Forms.NumericUpDown
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.NumericUpDownTensionRib = New System.Windows.Forms.NumericUpDown
        Me.Label13 = New System.Windows.Forms.Label
        Me.NumericUpDownTensionMain = New System.Windows.Forms.NumericUpDown
        Me.Label10 = New System.Windows.Forms.Label
        Me.NumericUpDownNeedles = New System.Windows.Forms.NumericUpDown
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBoxNAME = New System.Windows.Forms.TextBox
        Me.TextBoxPATTERN = New System.Windows.Forms.TextBox
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Label8 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBoxStyles = New System.Windows.Forms.GroupBox
        Me.RadioButtonCardigan = New System.Windows.Forms.RadioButton
        Me.RadioButtonPullover = New System.Windows.Forms.RadioButton
        Me.TableLayoutPanelSelectStyle = New System.Windows.Forms.TableLayoutPanel
        Me.RadioButtonSideways = New System.Windows.Forms.RadioButton
        Me.RadioButtonSetinCap = New System.Windows.Forms.RadioButton
        Me.RadioButtonGusset = New System.Windows.Forms.RadioButton
        Me.RadioButtonSetinRound = New System.Windows.Forms.RadioButton
        Me.RadioButtonDrop = New System.Windows.Forms.RadioButton
        Me.RadioButtonSetinAngle = New System.Windows.Forms.RadioButton
        Me.RadioButtonRagStraight = New System.Windows.Forms.RadioButton
        Me.RadioButtonSetinSquare = New System.Windows.Forms.RadioButton
        Me.RadioButtonRagCurve = New System.Windows.Forms.RadioButton
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.ComboBoxNeckBack = New System.Windows.Forms.ComboBox
        Me.ComboBoxNeckFront = New System.Windows.Forms.ComboBox
        Me.TabPageSizing = New System.Windows.Forms.TabPage
        Me.Label109 = New System.Windows.Forms.Label
        Me.ButtonConvertInch_CM = New System.Windows.Forms.Button
        Me.TableLayoutPanelTextSleeve = New System.Windows.Forms.TableLayoutPanel
        Me.Label37 = New System.Windows.Forms.Label
        Me.TextBoxMIDARMLONG = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.TextBoxMIDARM = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.TextBoxUPARM = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.TextBoxLOWARM = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.TextBoxCUFFWIDE = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.TextBoxCUFFLONG = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.TextBoxSLEEVE = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.LabelNeckBack = New System.Windows.Forms.Label
        Me.LabelNeckFront = New System.Windows.Forms.Label
        Me.LabelStyle = New System.Windows.Forms.Label
        Me.TableLayoutPanelTextBodyLong = New System.Windows.Forms.TableLayoutPanel
        Me.Label31 = New System.Windows.Forms.Label
        Me.TextBoxNECKLONGB = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.TextBoxNECKLONGF = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.TextBoxRIBLONG = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.TextBoxARMHOLE = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.TextBoxWAISTLONG = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.TextBoxLENGTH = New System.Windows.Forms.TextBox
        Me.ButtonSizingChart = New System.Windows.Forms.Button
        Me.TableLayoutPanelTextBodyWide = New System.Windows.Forms.TableLayoutPanel
        Me.Label29 = New System.Windows.Forms.Label
        Me.TextBoxTAPER = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.TextBoxSHOULDER = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.TextBoxNECKWIDE = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.TextBoxRIBWIDE = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.TextBoxBOTTOM = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.TextBoxWAIST = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TextBoxCHEST = New System.Windows.Forms.TextBox
        Me.ButtonSizingSave = New System.Windows.Forms.Button
        Me.ButtonSizingLoad = New System.Windows.Forms.Button
        Me.GroupBoxStarterSizing = New System.Windows.Forms.GroupBox
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.ComboBoxSizingChild = New System.Windows.Forms.ComboBox
        Me.ComboBoxSizingMisses = New System.Windows.Forms.ComboBox
        Me.ComboBoxSizingWomen = New System.Windows.Forms.ComboBox
        Me.ComboBoxSizingMen = New System.Windows.Forms.ComboBox
        Me.Label105 = New System.Windows.Forms.Label
        Me.ButtonLoadDesignScreen = New System.Windows.Forms.Button
        Me.GroupBoxNewSizing = New System.Windows.Forms.GroupBox
        Me.RichTextBoxSizeGuide = New System.Windows.Forms.RichTextBox
        Me.ComboBoxEaseSize = New System.Windows.Forms.ComboBox
        Me.ComboBoxEaseSex = New System.Windows.Forms.ComboBox
        Me.ButtonNewSizingReset = New System.Windows.Forms.Button
        Me.ButtonSizingNew = New System.Windows.Forms.Button
        Me.NumericUpDownSizeFinished = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownEase = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownSizeActual = New System.Windows.Forms.NumericUpDown
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.PictureBoxSizeGuide = New System.Windows.Forms.PictureBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.LabelNEWSIZING = New System.Windows.Forms.Label
        Me.TabPageDesign = New System.Windows.Forms.TabPage
        Me.ProgressBar = New System.Windows.Forms.ProgressBar
        Me.PictureBox_DesignS = New System.Windows.Forms.PictureBox
        Me.PictureBox_DesignB = New System.Windows.Forms.PictureBox
        Me.PictureBox_DesignFL = New System.Windows.Forms.PictureBox
        Me.PictureBox_DesignFR = New System.Windows.Forms.PictureBox
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPageSizingBody = New System.Windows.Forms.TabPage
        Me.TableLayoutPanelBody = New System.Windows.Forms.TableLayoutPanel
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.NumericUpDown_Taper = New System.Windows.Forms.NumericUpDown
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.NumericUpDown_Shoulder = New System.Windows.Forms.NumericUpDown
        Me.Label58 = New System.Windows.Forms.Label
        Me.NumericUpDown_Ribwide = New System.Windows.Forms.NumericUpDown
        Me.Label62 = New System.Windows.Forms.Label
        Me.NumericUpDown_Bottom = New System.Windows.Forms.NumericUpDown
        Me.Label59 = New System.Windows.Forms.Label
        Me.NumericUpDown_Waist = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_Chest = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_Riblong = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_Armhole = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_Waistlong = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_Length = New System.Windows.Forms.NumericUpDown
        Me.Label98 = New System.Windows.Forms.Label
        Me.ComboBoxDesignBodyStyles = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.NumericUpDownAngleFrontL = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownAngleBack = New System.Windows.Forms.NumericUpDown
        Me.Label103 = New System.Windows.Forms.Label
        Me.NumericUpDownAngleSleeve = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownScalefactor = New System.Windows.Forms.NumericUpDown
        Me.TabPageSizingNeck = New System.Windows.Forms.TabPage
        Me.TableLayoutPanelNeckline = New System.Windows.Forms.TableLayoutPanel
        Me.NumericUpDown_VCutlong = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_VCutwide = New System.Windows.Forms.NumericUpDown
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.NumericUpDown_Neckwide = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_UwidthF = New System.Windows.Forms.NumericUpDown
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.NumericUpDown_Tabwide = New System.Windows.Forms.NumericUpDown
        Me.Label77 = New System.Windows.Forms.Label
        Me.NumericUpDown_KeyholeLong = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_KeyholeWide = New System.Windows.Forms.NumericUpDown
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.NumericUpDown_UwidthB = New System.Windows.Forms.NumericUpDown
        Me.Label81 = New System.Windows.Forms.Label
        Me.NumericUpDown_NecklongB = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_NecklongF = New System.Windows.Forms.NumericUpDown
        Me.Label82 = New System.Windows.Forms.Label
        Me.ComboBoxDesignBackNecklines = New System.Windows.Forms.ComboBox
        Me.Label97 = New System.Windows.Forms.Label
        Me.ComboBoxDesignFrontNecklines = New System.Windows.Forms.ComboBox
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.NumericUpDown_Tablong = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_Notchlong = New System.Windows.Forms.NumericUpDown
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.NumericUpDown_Notchwide = New System.Windows.Forms.NumericUpDown
        Me.TabPageSizingSleeve = New System.Windows.Forms.TabPage
        Me.TableLayoutPanelSleeve = New System.Windows.Forms.TableLayoutPanel
        Me.Label54 = New System.Windows.Forms.Label
        Me.NumericUpDown_Ragwide = New System.Windows.Forms.NumericUpDown
        Me.Label85 = New System.Windows.Forms.Label
        Me.NumericUpDown_InsetB = New System.Windows.Forms.NumericUpDown
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.NumericUpDown_InsetF = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_Capwide = New System.Windows.Forms.NumericUpDown
        Me.Label88 = New System.Windows.Forms.Label
        Me.NumericUpDown_Cap = New System.Windows.Forms.NumericUpDown
        Me.Label89 = New System.Windows.Forms.Label
        Me.NumericUpDown_Cuffwide = New System.Windows.Forms.NumericUpDown
        Me.Label90 = New System.Windows.Forms.Label
        Me.NumericUpDown_Lowarm = New System.Windows.Forms.NumericUpDown
        Me.Label91 = New System.Windows.Forms.Label
        Me.NumericUpDown_Midarm = New System.Windows.Forms.NumericUpDown
        Me.Label92 = New System.Windows.Forms.Label
        Me.NumericUpDown_Uparm = New System.Windows.Forms.NumericUpDown
        Me.Label93 = New System.Windows.Forms.Label
        Me.NumericUpDown_Cufflong = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_Midarmlong = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_Sleeve = New System.Windows.Forms.NumericUpDown
        Me.ComboBoxDesignSleeveStyles = New System.Windows.Forms.ComboBox
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.NumericUpDown_RagInset = New System.Windows.Forms.NumericUpDown
        Me.ToolStripDESIGN = New System.Windows.Forms.ToolStrip
        Me.ToolStripButtonDRAW = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButtonCALC = New System.Windows.Forms.ToolStripDropDownButton
        Me.ToolStripMenuItemCalcALL = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemCalcFR = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemCalcFL = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemCalcBack = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemCalcSleeve = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButtonUndoALL = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButtonUNDO = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButtonREDO = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButtonToPAINT = New System.Windows.Forms.ToolStripDropDownButton
        Me.ToolStripMenuItemCopyFR = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemCopyFL = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemCopyBack = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemCopySleeve = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemCopyFreeStyle = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButtonFromPAINT = New System.Windows.Forms.ToolStripDropDownButton
        Me.ToolStripMenuItemPasteFR = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemPasteFL = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemPasteBack = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemPasteSleeve = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemPasteFreeStyle = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButtonGOTO = New System.Windows.Forms.ToolStripDropDownButton
        Me.TEXTOUTPUTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GRAPHICOUTPUTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.COLLARDESIGNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PictureBox_CopyDesignB = New System.Windows.Forms.PictureBox
        Me.PictureBox_CopyDesignFR = New System.Windows.Forms.PictureBox
        Me.PictureBox_CopyDesignFL = New System.Windows.Forms.PictureBox
        Me.PictureBox_CopyDesignS = New System.Windows.Forms.PictureBox
        Me.TabPageText = New System.Windows.Forms.TabPage
        Me.ListBoxRTF = New System.Windows.Forms.ListBox
        Me.PanelPatternType = New System.Windows.Forms.Panel
        Me.TextBoxPrintouts = New System.Windows.Forms.TextBox
        Me.RadioButtonEstimated = New System.Windows.Forms.RadioButton
        Me.RadioButtonTopToBottom = New System.Windows.Forms.RadioButton
        Me.RadioButtonBottomToTop = New System.Windows.Forms.RadioButton
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.ButtonTextRedo = New System.Windows.Forms.Button
        Me.ButtonTextUndo = New System.Windows.Forms.Button
        Me.ButtonTextFontSize = New System.Windows.Forms.Button
        Me.ButtonTextPaste = New System.Windows.Forms.Button
        Me.ButtonTextClear = New System.Windows.Forms.Button
        Me.ButtonTextCopy = New System.Windows.Forms.Button
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.TextBoxPullover = New System.Windows.Forms.TextBox
        Me.CheckedListBoxPanelText = New System.Windows.Forms.CheckedListBox
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.ButtonTextToFile = New System.Windows.Forms.Button
        Me.ButtonTextToWordpad = New System.Windows.Forms.Button
        Me.ButtonTextToClip = New System.Windows.Forms.Button
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.ButtonPatternGraphic = New System.Windows.Forms.Button
        Me.ButtonTextFromFile = New System.Windows.Forms.Button
        Me.ButtonTextFromDesignScreen = New System.Windows.Forms.Button
        Me.RichTextBoxOutput = New System.Windows.Forms.RichTextBox
        Me.TabPageGraphics = New System.Windows.Forms.TabPage
        Me.PictureBoxCutNSewCopy = New System.Windows.Forms.PictureBox
        Me.PictureBoxCutNSew = New System.Windows.Forms.PictureBox
        Me.PanelCutNSew = New System.Windows.Forms.Panel
        Me.ButtonCutNSewCopy25 = New System.Windows.Forms.Button
        Me.ButtonCutNSewPrint25 = New System.Windows.Forms.Button
        Me.ButtonCutNSewCopy50 = New System.Windows.Forms.Button
        Me.ButtonCutNSewCancel = New System.Windows.Forms.Button
        Me.ButtonCutNSewCopy100 = New System.Windows.Forms.Button
        Me.ButtonCutNSewPrint100 = New System.Windows.Forms.Button
        Me.ButtonCutNSewPrint50 = New System.Windows.Forms.Button
        Me.ButtonGridZoomOut = New System.Windows.Forms.Button
        Me.ToolStripGRAPHICS = New System.Windows.Forms.ToolStrip
        Me.ToolStripDropDownButton4 = New System.Windows.Forms.ToolStripDropDownButton
        Me.ToolStripMenuGraphicRSGrid = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuGraphicSizingGrid = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuGraphicRSNoGrid = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuGraphicSizingNoGrid = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuGraphicRSGridOnly = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuGraphicSizingGridOnly = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuGraphicIncreaseFont = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuGraphicDecreaseFont = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator
        Me.FontColorBlackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FontColorBlueRedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuGraphic1X1Grid = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButtonCutNSew = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButtonPPDGrid = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripDropDownButton3 = New System.Windows.Forms.ToolStripDropDownButton
        Me.ToPatternOutputToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuGraphicToFile = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuGraphicToClip = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuGraphicToPAINT = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuGraphicToPrinter = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuGraphicToWordpad = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonGridZoomIn = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.PictureBoxGraphicsBack = New System.Windows.Forms.PictureBox
        Me.PictureBoxGraphicsFrontR = New System.Windows.Forms.PictureBox
        Me.PictureBoxGraphicsFrontL = New System.Windows.Forms.PictureBox
        Me.PictureBoxGraphicsSleeve = New System.Windows.Forms.PictureBox
        Me.PictureBoxGraphicsLarge = New System.Windows.Forms.PictureBox
        Me.TabPageCollars = New System.Windows.Forms.TabPage
        Me.ListBoxRTFCollar = New System.Windows.Forms.ListBox
        Me.ButtonCollarUNDO = New System.Windows.Forms.Button
        Me.ButtonCollarPASTE = New System.Windows.Forms.Button
        Me.ButtonCollarCOPY = New System.Windows.Forms.Button
        Me.PictureBoxCollars = New System.Windows.Forms.PictureBox
        Me.ButtonCollarCUT = New System.Windows.Forms.Button
        Me.PictureBoxCollarTypes = New System.Windows.Forms.PictureBox
        Me.ButtonCollarPrintText = New System.Windows.Forms.Button
        Me.ButtonCollarADDGraphic = New System.Windows.Forms.Button
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.TextBoxCollarNecklongB = New System.Windows.Forms.TextBox
        Me.GroupBoxLapel = New System.Windows.Forms.GroupBox
        Me.NumericUpDownLapelNotchwide = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownLapelLong = New System.Windows.Forms.NumericUpDown
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.NumericUpDownLapelwide = New System.Windows.Forms.NumericUpDown
        Me.Label111 = New System.Windows.Forms.Label
        Me.ButtonCollarRefresh = New System.Windows.Forms.Button
        Me.TextBoxCollarNecklongF = New System.Windows.Forms.TextBox
        Me.TextBoxCollarNeckwide = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.NumericUpDownCollarWidth = New System.Windows.Forms.NumericUpDown
        Me.Label48 = New System.Windows.Forms.Label
        Me.NumericUpDownCollarTensionRib = New System.Windows.Forms.NumericUpDown
        Me.Label47 = New System.Windows.Forms.Label
        Me.NumericUpDownCollarTensionMain = New System.Windows.Forms.NumericUpDown
        Me.Label46 = New System.Windows.Forms.Label
        Me.NumericUpDownCollarRG = New System.Windows.Forms.NumericUpDown
        Me.Label45 = New System.Windows.Forms.Label
        Me.NumericUpDownCollarSG = New System.Windows.Forms.NumericUpDown
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.TextBoxCollarNeckB = New System.Windows.Forms.TextBox
        Me.Label115 = New System.Windows.Forms.Label
        Me.TextBoxCollarNeckF = New System.Windows.Forms.TextBox
        Me.Label114 = New System.Windows.Forms.Label
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.ComboBoxCollars1 = New System.Windows.Forms.ComboBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.ComboBoxCollars2 = New System.Windows.Forms.ComboBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.RichTextBoxCollars = New System.Windows.Forms.RichTextBox
        Me.TabPageHelp = New System.Windows.Forms.TabPage
        Me.ButtonPriraria_com = New System.Windows.Forms.Button
        Me.ButtonEmail = New System.Windows.Forms.Button
        Me.ButtonWebForward = New System.Windows.Forms.Button
        Me.ButtonWebBack = New System.Windows.Forms.Button
        Me.ButtonManual = New System.Windows.Forms.Button
        Me.ButtonWebBrowser = New System.Windows.Forms.Button
        Me.TextBoxWebAddress = New System.Windows.Forms.TextBox
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.AddFulllGridToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddOutsideGridToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddOuterGridRwsStsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddOuterGridInchCmsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CreateGridRwsStsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CreateGridSizingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PanelWithoutGridToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.MenuStripPELRINEX1 = New System.Windows.Forms.MenuStrip
        Me.ToolStripMenuItemFile = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemNewDesign = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuFileOpenSizing = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuFileOpenInfo = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuFileOpenText = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuFileOpenGraphic = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenu_SaveFileSizing = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuSaveFileInfo = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuSaveFileText = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuSaveGraphic = New System.Windows.Forms.ToolStripMenuItem
        Me.StartUpFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem_OpenStartupPattern = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem_SaveStartupFile = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem_KillStartupFile = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem31 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemPrintText = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemPrintGraphic = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemCopy = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItemFileExit = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemStyles = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemNecklines = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemSizing = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemStarterSizes = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemNewSizing = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemSizeAdjust = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemSizeChart = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemSizeGuide = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemManual = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemSamples = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemAskPriraria = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemWebsite = New System.Windows.Forms.ToolStripMenuItem
        Me.PELRINEXWebsiteVideoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemEmail = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.HDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SizeIncreaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SizeDecreaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemCutSewSize = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripComboBoxTemplate = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.NumericUpDown12 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown13 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown14 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown15 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown16 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown17 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown18 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown19 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown20 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown21 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown22 = New System.Windows.Forms.NumericUpDown
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPageInfo.SuspendLayout()
        Me.PanelStart.SuspendLayout()
        CType(Me.PictureBoxWedding, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPriraria, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxStart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericUpDownRG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.NumericUpDownConeCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownConeYards, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSwatchWt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSwatchYd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSwatchRows, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSwatchStitches, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSwatchLength, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSwatchWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.NumericUpDownTensionRib, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownTensionMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownNeedles, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.GroupBoxStyles.SuspendLayout()
        Me.TableLayoutPanelSelectStyle.SuspendLayout()
        Me.TabPageSizing.SuspendLayout()
        Me.TableLayoutPanelTextSleeve.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanelTextBodyLong.SuspendLayout()
        Me.TableLayoutPanelTextBodyWide.SuspendLayout()
        Me.GroupBoxStarterSizing.SuspendLayout()
        Me.GroupBoxNewSizing.SuspendLayout()
        CType(Me.NumericUpDownSizeFinished, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownEase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSizeActual, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.PictureBoxSizeGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageDesign.SuspendLayout()
        CType(Me.PictureBox_DesignS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_DesignB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_DesignFL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_DesignFR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl2.SuspendLayout()
        Me.TabPageSizingBody.SuspendLayout()
        Me.TableLayoutPanelBody.SuspendLayout()
        CType(Me.NumericUpDown_Taper, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Shoulder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Ribwide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Bottom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Waist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Chest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Riblong, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Armhole, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Waistlong, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Length, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownAngleFrontL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownAngleBack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownAngleSleeve, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownScalefactor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageSizingNeck.SuspendLayout()
        Me.TableLayoutPanelNeckline.SuspendLayout()
        CType(Me.NumericUpDown_VCutlong, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_VCutwide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Neckwide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_UwidthF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Tabwide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_KeyholeLong, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_KeyholeWide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_UwidthB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_NecklongB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_NecklongF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Tablong, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Notchlong, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Notchwide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageSizingSleeve.SuspendLayout()
        Me.TableLayoutPanelSleeve.SuspendLayout()
        CType(Me.NumericUpDown_Ragwide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_InsetB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_InsetF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Capwide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Cap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Cuffwide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Lowarm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Midarm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Uparm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Cufflong, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Midarmlong, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Sleeve, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_RagInset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStripDESIGN.SuspendLayout()
        CType(Me.PictureBox_CopyDesignB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_CopyDesignFR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_CopyDesignFL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_CopyDesignS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageText.SuspendLayout()
        Me.PanelPatternType.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.TabPageGraphics.SuspendLayout()
        CType(Me.PictureBoxCutNSewCopy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxCutNSew, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelCutNSew.SuspendLayout()
        Me.ToolStripGRAPHICS.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PictureBoxGraphicsBack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxGraphicsFrontR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxGraphicsFrontL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxGraphicsSleeve, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxGraphicsLarge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageCollars.SuspendLayout()
        CType(Me.PictureBoxCollars, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxCollarTypes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBoxLapel.SuspendLayout()
        CType(Me.NumericUpDownLapelNotchwide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownLapelLong, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownLapelwide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownCollarWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownCollarTensionRib, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownCollarTensionMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownCollarRG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownCollarSG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel12.SuspendLayout()
        Me.TabPageHelp.SuspendLayout()
        Me.MenuStripPELRINEX1.SuspendLayout()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Image = CType(resources.GetObject("NewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.ShowShortcutKeys = False
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.NewToolStripMenuItem.Text = "Start &New Design"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SizingFileToolStripMenuItem, Me.PatternFileToolStripMenuItem, Me.PatternTextToolStripMenuItem})
        Me.OpenToolStripMenuItem.Image = CType(resources.GetObject("OpenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.ShowShortcutKeys = False
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.OpenToolStripMenuItem.Text = "&Open File"
        '
        'SizingFileToolStripMenuItem
        '
        Me.SizingFileToolStripMenuItem.Name = "SizingFileToolStripMenuItem"
        Me.SizingFileToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.SizingFileToolStripMenuItem.Text = "Measurements File"
        '
        'PatternFileToolStripMenuItem
        '
        Me.PatternFileToolStripMenuItem.Name = "PatternFileToolStripMenuItem"
        Me.PatternFileToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.PatternFileToolStripMenuItem.Text = "Pattern Info File"
        '
        'PatternTextToolStripMenuItem
        '
        Me.PatternTextToolStripMenuItem.Name = "PatternTextToolStripMenuItem"
        Me.PatternTextToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.PatternTextToolStripMenuItem.Text = "Pattern Text File"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(147, 6)
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Image = CType(resources.GetObject("SaveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.ShowShortcutKeys = False
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.SaveToolStripMenuItem.Text = "&Save File"
        '
        'SizingFileToolStripMenuItem1
        '
        Me.SizingFileToolStripMenuItem1.Name = "SizingFileToolStripMenuItem1"
        Me.SizingFileToolStripMenuItem1.Size = New System.Drawing.Size(178, 22)
        Me.SizingFileToolStripMenuItem1.Text = "Measurements"
        '
        'PatternDataToolStripMenuItem
        '
        Me.PatternDataToolStripMenuItem.Name = "PatternDataToolStripMenuItem"
        Me.PatternDataToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.PatternDataToolStripMenuItem.Text = "Pattern Informaton"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MeasurementsToolStripMenuItem, Me.PatternInformationToolStripMenuItem, Me.PatternTextToolStripMenuItem1})
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.SaveAsToolStripMenuItem.Text = "Save File &As"
        '
        'MeasurementsToolStripMenuItem
        '
        Me.MeasurementsToolStripMenuItem.Name = "MeasurementsToolStripMenuItem"
        Me.MeasurementsToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.MeasurementsToolStripMenuItem.Text = "Measurements"
        '
        'PatternInformationToolStripMenuItem
        '
        Me.PatternInformationToolStripMenuItem.Name = "PatternInformationToolStripMenuItem"
        Me.PatternInformationToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.PatternInformationToolStripMenuItem.Text = "Pattern Information"
        '
        'PatternTextToolStripMenuItem1
        '
        Me.PatternTextToolStripMenuItem1.Name = "PatternTextToolStripMenuItem1"
        Me.PatternTextToolStripMenuItem1.Size = New System.Drawing.Size(178, 22)
        Me.PatternTextToolStripMenuItem1.Text = "Pattern Text"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(147, 6)
        '
        'PatternTextToolStripMenuItem2
        '
        Me.PatternTextToolStripMenuItem2.Name = "PatternTextToolStripMenuItem2"
        Me.PatternTextToolStripMenuItem2.Size = New System.Drawing.Size(155, 22)
        Me.PatternTextToolStripMenuItem2.Text = "Pattern Text"
        '
        'PanelGraphicsToolStripMenuItem
        '
        Me.PanelGraphicsToolStripMenuItem.Name = "PanelGraphicsToolStripMenuItem"
        Me.PanelGraphicsToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.PanelGraphicsToolStripMenuItem.Text = "Panel Graphics"
        '
        'PatternTextToolStripMenuItem3
        '
        Me.PatternTextToolStripMenuItem3.Name = "PatternTextToolStripMenuItem3"
        Me.PatternTextToolStripMenuItem3.Size = New System.Drawing.Size(155, 22)
        Me.PatternTextToolStripMenuItem3.Text = "Pattern Text"
        '
        'PanelGraphicsToolStripMenuItem1
        '
        Me.PanelGraphicsToolStripMenuItem1.Name = "PanelGraphicsToolStripMenuItem1"
        Me.PanelGraphicsToolStripMenuItem1.Size = New System.Drawing.Size(155, 22)
        Me.PanelGraphicsToolStripMenuItem1.Text = "Panel Graphics"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(147, 6)
        '
        'BackPanelToolStripMenuItem
        '
        Me.BackPanelToolStripMenuItem.Name = "BackPanelToolStripMenuItem"
        Me.BackPanelToolStripMenuItem.Size = New System.Drawing.Size(78, 22)
        '
        'MeasurementsToolStripMenuItem1
        '
        Me.MeasurementsToolStripMenuItem1.Name = "MeasurementsToolStripMenuItem1"
        Me.MeasurementsToolStripMenuItem1.Size = New System.Drawing.Size(88, 20)
        Me.MeasurementsToolStripMenuItem1.Text = "Measurements"
        '
        'NewSizingToolStripMenuItem
        '
        Me.NewSizingToolStripMenuItem.Name = "NewSizingToolStripMenuItem"
        Me.NewSizingToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.NewSizingToolStripMenuItem.Text = "New Sizing"
        '
        'SizingChartToolStripMenuItem1
        '
        Me.SizingChartToolStripMenuItem1.Name = "SizingChartToolStripMenuItem1"
        Me.SizingChartToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.SizingChartToolStripMenuItem1.Text = "Sizing &Chart"
        '
        'DesignScreenToolStripMenuItem2
        '
        Me.DesignScreenToolStripMenuItem2.Name = "DesignScreenToolStripMenuItem2"
        Me.DesignScreenToolStripMenuItem2.Size = New System.Drawing.Size(89, 20)
        Me.DesignScreenToolStripMenuItem2.Text = "Design Screen"
        '
        'GraphicsScreenToolStripMenuItem
        '
        Me.GraphicsScreenToolStripMenuItem.Name = "GraphicsScreenToolStripMenuItem"
        Me.GraphicsScreenToolStripMenuItem.Size = New System.Drawing.Size(98, 20)
        Me.GraphicsScreenToolStripMenuItem.Text = "Graphics Screen"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.ContentsToolStripMenuItem.Text = "&User Manual"
        '
        'IndexToolStripMenuItem
        '
        Me.IndexToolStripMenuItem.Name = "IndexToolStripMenuItem"
        Me.IndexToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.IndexToolStripMenuItem.Text = "&Ask Priraria"
        '
        'SearchToolStripMenuItem
        '
        Me.SearchToolStripMenuItem.Name = "SearchToolStripMenuItem"
        Me.SearchToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.SearchToolStripMenuItem.Text = "Sample Printouts"
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(162, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.AboutToolStripMenuItem.Text = "&About..."
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl1.Controls.Add(Me.TabPageInfo)
        Me.TabControl1.Controls.Add(Me.TabPageSizing)
        Me.TabControl1.Controls.Add(Me.TabPageDesign)
        Me.TabControl1.Controls.Add(Me.TabPageText)
        Me.TabControl1.Controls.Add(Me.TabPageGraphics)
        Me.TabControl1.Controls.Add(Me.TabPageCollars)
        Me.TabControl1.Controls.Add(Me.TabPageHelp)
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Location = New System.Drawing.Point(3, 26)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.ShowToolTips = True
        Me.TabControl1.Size = New System.Drawing.Size(801, 548)
        Me.TabControl1.TabIndex = 0
        '
        'TabPageInfo
        '
        Me.TabPageInfo.AllowDrop = True
        Me.TabPageInfo.AutoScroll = True
        Me.TabPageInfo.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPageInfo.Controls.Add(Me.PanelStart)
        Me.TabPageInfo.Controls.Add(Me.ButtonPatternSave)
        Me.TabPageInfo.Controls.Add(Me.ButtonPatternLoad)
        Me.TabPageInfo.Controls.Add(Me.Button_GoToSizing)
        Me.TabPageInfo.Controls.Add(Me.Panel1)
        Me.TabPageInfo.Controls.Add(Me.GroupBox2)
        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()
        Call Me.InitializeComponentPart5()
        Call Me.InitializeComponentPart6()
        Call Me.InitializeComponentPart7()
        Call Me.InitializeComponentPart8()
        Call Me.InitializeComponentPart9()
    End Sub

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
    Friend WithEvents GroupBoxNewSizing As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBoxSizeGuide As System.Windows.Forms.PictureBox
    Friend WithEvents TableLayoutPanelTextBodyWide As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBoxCHEST As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTAPER As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSHOULDER As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNECKWIDE As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxRIBWIDE As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxBOTTOM As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxWAIST As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanelTextSleeve As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TextBoxMIDARMLONG As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMIDARM As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxUPARM As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxLOWARM As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCUFFWIDE As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCUFFLONG As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSLEEVE As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanelTextBodyLong As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TextBoxNECKLONGB As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNECKLONGF As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxRIBLONG As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxARMHOLE As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxWAISTLONG As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxLENGTH As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents ButtonLoadDesignScreen As System.Windows.Forms.Button
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents RichTextBoxSizeGuide As System.Windows.Forms.RichTextBox
    Friend WithEvents ButtonSizingSave As System.Windows.Forms.Button
    Friend WithEvents ButtonSizingLoad As System.Windows.Forms.Button
    Friend WithEvents LabelNEWSIZING As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownSizeFinished As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownEase As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownSizeActual As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ButtonSizingNew As System.Windows.Forms.Button
    Friend WithEvents DesignScreenToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GraphicsScreenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Men34 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Men36 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Men38 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Men40 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Men42 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Men44 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Men46 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Men48 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Men50 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Women34 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Women36 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Women38 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Women40 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Women42 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Women44 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Women46 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Women48 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Women50 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Miss6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Miss8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Miss10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Miss12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Miss14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Miss16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Miss18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Child2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Child4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Child6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Child8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Child10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Child12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Child14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Child16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Child18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPageCollars As System.Windows.Forms.TabPage
    Friend WithEvents ButtonSizingChart As System.Windows.Forms.Button
    Friend WithEvents TabPageHelp As System.Windows.Forms.TabPage
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents RichTextBoxCollars As System.Windows.Forms.RichTextBox
    Friend WithEvents PictureBoxCollarTypes As System.Windows.Forms.PictureBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxCollars2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxCollars1 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDownCollarSG As System.Windows.Forms.NumericUpDown
    Friend WithEvents ButtonCollarPrintText As System.Windows.Forms.Button
    Friend WithEvents ButtonCollarADDGraphic As System.Windows.Forms.Button
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownCollarWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownCollarTensionRib As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownCollarTensionMain As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownCollarRG As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TextBoxCollarNecklongB As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCollarNecklongF As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCollarNeckwide As System.Windows.Forms.TextBox
    Friend WithEvents ButtonWebBrowser As System.Windows.Forms.Button
    Friend WithEvents TextBoxWebAddress As System.Windows.Forms.TextBox
    Friend WithEvents ButtonCollarCUT As System.Windows.Forms.Button
    Friend WithEvents PanelPatternType As System.Windows.Forms.Panel
    Friend WithEvents RadioButtonTopToBottom As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonBottomToTop As System.Windows.Forms.RadioButton
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents RadioButtonEstimated As System.Windows.Forms.RadioButton
    Friend WithEvents AddFulllGridToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddOutsideGridToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddOuterGridRwsStsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddOuterGridInchCmsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents CreateGridRwsStsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreateGridSizingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBoxGraphicsFrontL As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PanelWithoutGridToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ButtonManual As System.Windows.Forms.Button
    Friend WithEvents TabPageDesign As System.Windows.Forms.TabPage
    Friend WithEvents ToolStripDESIGN As System.Windows.Forms.ToolStrip
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPageSizingBody As System.Windows.Forms.TabPage
    Friend WithEvents TabPageSizingNeck As System.Windows.Forms.TabPage
    Friend WithEvents TabPageSizingSleeve As System.Windows.Forms.TabPage
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents ToolStripGRAPHICS As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripDropDownButton3 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripMenuGraphicToPrinter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuGraphicToFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuGraphicToClip As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuGraphicToPAINT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuGraphicToWordpad As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripDropDownButton4 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripMenuGraphicRSGrid As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuGraphicSizingGrid As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuGraphicRSNoGrid As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuGraphicSizingNoGrid As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuGraphicRSGridOnly As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuGraphicSizingGridOnly As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuGraphic1X1Grid As System.Windows.Forms.ToolStripButton
    Friend WithEvents MenuStripPELRINEX1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItemFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemNewDesign As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuFileOpenSizing As System.Windows.Forms.ToolStripMenuItem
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
    Friend WithEvents NumericUpDown_UwidthF As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_Tablong As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_Tabwide As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_Neckwide As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_NecklongB As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_NecklongF As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanelSleeve As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents NumericUpDown_InsetB As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_InsetF As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_Capwide As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_Cap As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_Cuffwide As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_Lowarm As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_Midarm As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_Uparm As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_Cufflong As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_Midarmlong As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_Sleeve As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown17 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown18 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown19 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown20 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown21 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown22 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Button_GoToSizing As System.Windows.Forms.Button
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonUNDO As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonREDO As System.Windows.Forms.ToolStripButton
    Friend WithEvents ComboBoxDesignFrontNecklines As System.Windows.Forms.ComboBox
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxDesignBodyStyles As System.Windows.Forms.ComboBox
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxDesignSleeveStyles As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDownAngleFrontL As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownAngleBack As System.Windows.Forms.NumericUpDown
    Friend WithEvents ToolStripButtonCALC As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripButtonGOTO As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents TEXTOUTPUTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GRAPHICOUTPUTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemCalcALL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemCalcFL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemCalcFR As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemCalcBack As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemCalcSleeve As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NumericUpDown_Notchlong As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_Ragwide As System.Windows.Forms.NumericUpDown
    Friend WithEvents COLLARDESIGNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ButtonTextFontSize As System.Windows.Forms.Button
    Friend WithEvents ToolStripMenuItemStarterSizes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComboBoxSizingMen As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSizingWomen As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSizingChild As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSizingMisses As System.Windows.Forms.ComboBox
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents ButtonConvertInch_CM As System.Windows.Forms.Button
    Friend WithEvents ButtonNewSizingReset As System.Windows.Forms.Button
    Friend WithEvents ComboBoxEaseSize As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEaseSex As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonTextClear As System.Windows.Forms.Button
    Friend WithEvents ButtonTextPaste As System.Windows.Forms.Button
    Friend WithEvents ButtonTextCopy As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents ButtonTextUndo As System.Windows.Forms.Button
    Friend WithEvents ButtonTextRedo As System.Windows.Forms.Button
    Friend WithEvents TextBoxComments As System.Windows.Forms.TextBox
    Friend WithEvents ToPatternOutputToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ButtonPatternGraphic As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelStyle As System.Windows.Forms.Label
    Friend WithEvents LabelNeckBack As System.Windows.Forms.Label
    Friend WithEvents LabelNeckFront As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanelSelectStyle As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ComboBoxDesignBackNecklines As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBoxGraphicsLarge As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_DesignFR As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_DesignFL As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_DesignB As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_DesignS As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripButtonUndoALL As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonToPAINT As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripMenuItemCopyFR As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemCopyFL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemCopyBack As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemCopySleeve As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButtonFromPAINT As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripMenuItemPasteFR As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemPasteFL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemPasteBack As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemPasteSleeve As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonDRAW As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownAngleSleeve As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_RagInset As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_VCutlong As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_VCutwide As System.Windows.Forms.NumericUpDown
End Class
