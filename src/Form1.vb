' Declares the fields of the main window, a Windows Forms form marked as designer-generated. It is
' declared Partial, so members of any other Form1 declaration share these fields. The first block
' declares the menu items, tab pages, picture boxes, numeric boxes, radio buttons, list boxes and
' buttons as WithEvents fields, so event handlers in Form1 can attach to them through Handles
' clauses. The second block is a long run of class-level String, Boolean, Single and Integer
' variables that all Form1 methods share. A value one handler writes is what the next handler
' reads, so the order in which handlers run decides what each one sees.
Imports System.Drawing.Text
Imports System.Drawing
Imports System.ComponentModel
Imports System
Imports Microsoft.VisualBasic
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms
Imports System.Drawing.Printing

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form1
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Container for non-visual components, kept apart from the visible controls below; it is the
    ''' only field in the first block declared without WithEvents, so no Handles clause can name it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents means any Form1 method can handle this item's events with a Handles clause, and
    ''' if a new object is ever assigned to the field, VB detaches those handlers from the old
    ''' object and attaches them to the new one automatically.
    ''' </summary>
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IndexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SizingFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PatternFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PatternTextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The numeric suffixes mark separate objects, not copies: SizingFileToolStripMenuItem and
    ''' SizingFileToolStripMenuItem1 each raise their own Click events, so a handler must list every
    ''' one it should respond to.
    ''' </summary>
    Friend WithEvents SizingFileToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PatternDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MeasurementsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PatternInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' PatternTextToolStripMenuItem1, 2 and 3 are three distinct menu items despite the shared base
    ''' name; a handler written for one does not fire for the others unless its Handles clause lists
    ''' them too.
    ''' </summary>
    Friend WithEvents PatternTextToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PatternTextToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PanelGraphicsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PatternTextToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PanelGraphicsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackPanelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MeasurementsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WomenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MissesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewSizingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SizingChartToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChildrenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabbedCrewToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The tab control holds the sizing, text, graphics and info pages declared next; only the page
    ''' selected in the TabControl is shown, and its SelectedTab property identifies that page.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPageSizing As System.Windows.Forms.TabPage
    Friend WithEvents TabPageText As System.Windows.Forms.TabPage
    Friend WithEvents TabPageGraphics As System.Windows.Forms.TabPage
    Friend WithEvents TabPageInfo As System.Windows.Forms.TabPage
    ''' <summary>
    ''' A RichTextBox keeps formatted text, so content added to it can carry font and colour runs,
    ''' unlike the plain TextBox fields elsewhere on the form.
    ''' </summary>
    Friend WithEvents RichTextBoxOutput As System.Windows.Forms.RichTextBox
    Friend WithEvents PictureBoxGraphicsFrontR As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal, so copying it into one of the Single fields below narrows
    ''' it to about seven significant digits; for example 12.3456789 becomes roughly 12.34568.
    ''' </summary>
    Friend WithEvents NumericUpDownSwatchWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownSwatchRows As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownSwatchStitches As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownSwatchLength As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' These two radio buttons exclude each other only while they share a parent container;
    ''' checking one with AutoCheck on clears the other, and code that reads the unit choice needs
    ''' to test just one of them.
    ''' </summary>
    Friend WithEvents RadioButtonCM As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonInch As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    ''' <summary>
    ''' A DateTimePicker's Value is a DateTime that defaults to the moment the control is created,
    ''' so it is never empty even if the user never touches it.
    ''' </summary>
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPATTERN As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNAME As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Four picture boxes share the CopyDesign prefix and differ only in their suffix letter;
    ''' assigning a new Image to one of them replaces its reference but does not dispose the image
    ''' it held before.
    ''' </summary>
    Friend WithEvents PictureBox_CopyDesignB As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_CopyDesignFR As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_CopyDesignFL As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_CopyDesignS As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonGridZoomOut As System.Windows.Forms.Button
    Friend WithEvents ButtonGridZoomIn As System.Windows.Forms.Button
    Friend WithEvents ToolStripMenuFileOpenGraphic As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuSaveGraphic As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Setting ProgressBar.Value outside its Minimum to Maximum range throws
    ''' ArgumentOutOfRangeException, so any step count driving it must stay within that range; with
    ''' the default range of 0 to 100, a value of 101 fails.
    ''' </summary>
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents StartUpFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_SaveStartupFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_KillStartupFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_OpenStartupPattern As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Like the unit buttons, this cardigan and pullover pair excludes each other only inside one
    ''' parent container; the Boolean PULLOVER field further down is a separate value and does not
    ''' follow these buttons by itself.
    ''' </summary>
    Friend WithEvents RadioButtonCardigan As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonPullover As System.Windows.Forms.RadioButton
    Friend WithEvents TextBoxPullover As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A ToolStripButton sits on a tool strip rather than in a menu, yet it raises Click the same
    ''' way, so it can share a handler with a menu item through one Handles clause.
    ''' </summary>
    Friend WithEvents ToolStripButtonPPDGrid As System.Windows.Forms.ToolStripButton
    Friend WithEvents PictureBoxCollars As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonCollarPASTE As System.Windows.Forms.Button
    Friend WithEvents ButtonCollarCOPY As System.Windows.Forms.Button
    ''' <summary>
    ''' Setting a NumericUpDown's Value in code outside Minimum to Maximum throws
    ''' ArgumentOutOfRangeException, while text the user types is clamped into that range when the
    ''' control validates it.
    ''' </summary>
    Friend WithEvents NumericUpDownLapelwide As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents ButtonCollarUNDO As System.Windows.Forms.Button
    Friend WithEvents ButtonCollarRefresh As System.Windows.Forms.Button
    Friend WithEvents GroupBoxLapel As System.Windows.Forms.GroupBox
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownLapelNotchwide As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownLapelLong As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBoxCollarNeckB As System.Windows.Forms.TextBox
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents TextBoxCollarNeckF As System.Windows.Forms.TextBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents HDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SizeIncreaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SizeDecreaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemCopyFreeStyle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemPasteFreeStyle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Although its name says button, this field is typed as a ToolStripSeparator, and code that
    ''' uses it must treat it as one.
    ''' </summary>
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownConeCost As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownConeYards As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBoxCutNSew As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonCutNSewPrint100 As System.Windows.Forms.Button
    Friend WithEvents ButtonCutNSewCopy100 As System.Windows.Forms.Button
    Friend WithEvents ButtonCutNSewCancel As System.Windows.Forms.Button
    Friend WithEvents ButtonCutNSewPrint50 As System.Windows.Forms.Button
    Friend WithEvents ToolStripButtonCutNSew As System.Windows.Forms.ToolStripButton
    Friend WithEvents PanelCutNSew As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxCutNSewCopy As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonCutNSewCopy50 As System.Windows.Forms.Button
    Friend WithEvents ButtonWebBack As System.Windows.Forms.Button
    Friend WithEvents ButtonWebForward As System.Windows.Forms.Button
    Friend WithEvents PanelStart As System.Windows.Forms.Panel
    Friend WithEvents ButtonStart As System.Windows.Forms.Button
    Friend WithEvents PictureBoxStart As System.Windows.Forms.PictureBox
    Friend WithEvents TextBoxStart As System.Windows.Forms.TextBox
    Friend WithEvents PictureBoxPriraria As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxWedding As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripMenuItemEmail As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ButtonEmail As System.Windows.Forms.Button
    Friend WithEvents ButtonPriraria_com As System.Windows.Forms.Button
    Friend WithEvents ButtonNewUser As System.Windows.Forms.Button
    Friend WithEvents ToolStripMenuGraphicDecreaseFont As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuGraphicIncreaseFont As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator23 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator24 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TextBoxPrintouts As System.Windows.Forms.TextBox
    Friend WithEvents Label118 As System.Windows.Forms.Label
    ''' <summary>
    ''' Because NumericUpDown Value, Minimum, Maximum and Increment are all Decimal, a scale read
    ''' from this box keeps its exact decimal digits until it is converted to Single.
    ''' </summary>
    Friend WithEvents NumericUpDownScalefactor As System.Windows.Forms.NumericUpDown
    Friend WithEvents ToolStripMenuItemCutSewSize As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A ToolStripComboBox reports SelectedIndex as -1 while nothing is chosen, so code that
    ''' indexes by the selection needs that case covered.
    ''' </summary>
    Friend WithEvents ToolStripComboBoxTemplate As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripSeparator25 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripMenuItemSizeGuide As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemSizeAdjust As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Two list boxes are declared side by side; each keeps its own Items collection and
    ''' SelectedIndex, which is -1 when no row is selected.
    ''' </summary>
    Friend WithEvents ListBoxRTF As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxRTFCollar As System.Windows.Forms.ListBox
    Friend WithEvents ToolStripSeparator26 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FontColorBlackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FontColorBlueRedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ButtonCutNSewPrint25 As System.Windows.Forms.Button
    Friend WithEvents ButtonCutNSewCopy25 As System.Windows.Forms.Button
    ''' <summary>
    ''' This is the last control field; the plain class-level variables follow, and none of them is
    ''' WithEvents, so none can raise events of its own.
    ''' </summary>
    Friend WithEvents PELRINEXWebsiteVideoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ' Variables
    Dim NAM As String
    ''' <summary>
    ''' A class-level Dim is Private to Form1 yet visible to all of its methods, and each String
    ''' field starts as Nothing; VB's = operator treats Nothing as equal to an empty string, but
    ''' calling a member such as .Length on Nothing throws NullReferenceException.
    ''' </summary>
    Dim DAT As String
    Dim YARN As String
    Dim PATTERN As String
    Dim COMMENTS As String
    Dim YARNUNIT As String
    ''' <summary>
    ''' The one Boolean in this block starts as False, so until something assigns it, any test of it
    ''' takes the False branch.
    ''' </summary>
    Dim PULLOVER As Boolean
    Dim STYLE As String
    Dim ARMSTYLE As String
    Dim FRONTNECKLINE As String
    Dim BACKNECKLINE As String
    Dim SIZES As String
    Dim UNIT As String
    Dim UNITS As String
    Dim FILENAME As String
    Dim COLLARNAME As String
    Dim AppName As String
    ''' <summary>
    ''' Every Single field starts at 0.0, and Single division by zero raises no exception; it gives
    ''' Infinity or, for 0 divided by 0, NaN, and that result then spreads silently through later
    ''' arithmetic.
    ''' </summary>
    Dim RG As Single
    Dim SG As Single
    Dim S As Single
    Dim SETS As Single
    Dim RAGTYPE As Single
    Dim TENSIONM As Single
    Dim TENSIONR As Single
    Dim AUTOPRINT As Single
    Dim LENGTH As Single
    Dim WAISTLONG As Single
    Dim RIBLONG As Single
    Dim RIBWIDE As Single
    Dim CHEST As Single
    Dim WAIST As Single
    Dim BOTTOMS As Single
    Dim CHESTACTUAL As Single
    Dim SEX As Single
    Dim EASE As Single
    Dim ARMHOLE As Single
    Dim SHOULDER As Single
    Dim SETIN As Single
    Dim TAPER As Single
    Dim RAGWIDE As Single
    Dim INSETF As Single
    Dim INSETB As Single
    Dim NECKWIDE As Single
    Dim NECKLONGB As Single
    Dim NECKLONGF As Single
    Dim NECKLONGF_L As Single
    Dim NECKLONGF_R As Single
    Dim NECKSTYLE As Single
    Dim NF As Single
    Dim NB As Single
    Dim UWIDTHF As Single
    Dim UWIDTHB As Single
    Dim RADIUS As Single
    Dim ANGLE As Single
    Dim ASPECT As Single
    Dim KEYWIDE As Single
    Dim KEYLONG As Single
    Dim NOTCHWIDE As Single
    Dim NOTCHLONG As Single
    Dim TABWIDE As Single
    Dim TABLONG As Single
    Dim CUTWIDE As Single
    Dim CUTLONG As Single
    Dim SLEEVE As Single
    Dim MIDARMLONG As Single
    Dim CUFFLONG As Single
    Dim CUFFWIDE As Single
    Dim SLEEVESTYLE As Single
    Dim UPARM As Single
    Dim MIDARM As Single
    Dim LOWARM As Single
    Dim CAP As Single
    Dim CAPWIDE As Single
    Dim INSET As Single
    Dim DARTYPE As Single
    Dim SADDLEWIDE As Single
    Dim BUSTLONG As Single
    Dim DARTW As Single
    Dim DARTL As Single
    Dim MIDRIFF As Single
    Dim MIDRIFFLONG As Single
    Dim CHESTBAND As Single
    Dim STRAPWIDE As Single
    Dim STRAPLONG As Single
    Dim YOKELONG As Single
    Dim YOKEWIDE As Single
    Dim YOKEBOTTOM As Single
    Dim YOKESECTIONS As Single
    Dim OVERLAP_L As Single
    Dim OVERLAP_R As Single
    Dim VESTINSET As Single
    Dim SKIRTLONG As Single
    Dim BANDLONG As Single
    Dim BANDWIDE As Single
    Dim HEM As Single
    Dim HEMLONG As Single
    Dim PANTLONG As Single
    Dim SHORTSLONG As Single
    Dim INSEAM As Single
    Dim INSEAMLONG As Single
    Dim HIPLONG As Single
    Dim LEGCUFFLONG As Single
    Dim WAISTLINE As Single
    Dim HIP As Single
    Dim THIGH As Single
    Dim LEGBOTTOM As Single
    Dim LEGCUFF As Single
    Dim FCROTCH As Single
    Dim BCROTCH As Single
    Dim CROTCHWIDE As Single
    Dim CROTCHLONG As Single
    ''' <summary>
    ''' These two String fields start as Nothing like the others, so a Select Case on one matches a
    ''' Case "" branch until a real value is stored.
    ''' </summary>
    Dim PANTSTYLE As String
    Dim SKIRTSTYLE As String
    Dim PANT_S As Single
    Dim SKIRT_S As Single
    Dim BRIEF_S As Single
    Dim PANELS As Single
    Dim DARTWIDE As Single
    Dim DARTLONG As Single
    Dim KNEE As Single
    Dim KNEELONG As Single
    Dim HIPSHAPE As Single
    Dim HEIGHTADJUST As Single
    Dim WIDTHADJUST As Single
    Dim ADJUSTDISPLAY As Single
    Dim SIZECHECK As Single
    Dim SUMCHANGER As Single
    Dim STANDARD As Single
    Dim PANEL As Single
    Dim COUNTS As Single
    Dim ERR_OK As Single
    Dim DRAWPANEL As Single
    ''' <summary>
    ''' Being fields rather than locals, these values persist between calls; a method that reads one
    ''' before setting it sees whatever the last method wrote, or 0 on the first use.
    ''' </summary>
    Dim RWS As Single
    Dim STS As Single
    Dim T As Single
    Dim OVERLAY As Single
    Dim SEAM As Single
    Dim SCALELONG As Single
    Dim SCALEWIDE As Single
    Dim MAXBODY As Single
    Dim MAXSLEEVE As Single
    Dim PANELROWS As Single
    Dim PANELSTS As Single
    Dim BODYLONG As Single
    Dim BODYWIDE As Single
    Dim SLEEVELONG As Single
    Dim SLEEVEWIDE As Single
    Dim Ycenter As Single
    Dim ANGLE_F As Single
    Dim ANGLE_B As Single
    Dim ANGLE_S As Single
    ''' <summary>
    ''' Single uses binary fractions, so decimal steps are inexact; adding 0.1 ten times gives a
    ''' value near 1 but not exactly 1, and an equality test against 1 may fail where a tolerance or
    ''' a rounded comparison would not.
    ''' </summary>
    Dim INCREMENT As Single
    Dim CUTSEWSCALE As Single
    Dim QUADRANT As Single
    Dim XWIDE As Single
    Dim YLONG As Single
    Dim HOLDCUTSEWSideways As Single
    Dim GRIDWORK As Single
    Dim GRIDTYPE As Single
    Dim GRIDROWS As Single
    Dim GRIDCOLS As Single
    Dim GRIDCOLORS As Single
    Dim FR_Stitches As Single
    Dim FL_Stitches As Single
    Dim B_Stitches As Single
    Dim S_Stitches As Single
    Dim G_Stitches As Single
    ''' <summary>
    ''' Whole numbers held in Single fields stay exact only up to 16,777,216; past that, adding 1
    ''' can leave the stored value unchanged.
    ''' </summary>
    Dim TOTALROWS As Single
    Dim STOTALROWS As Single
    Dim PRINTPANEL As Single
    Dim YARNCOST As Single
    Dim YARNLENGTH As Single
    Dim CONEYARD As Single
    Dim CONECOST As Single
    Dim SWATCHWIDE As Single
    Dim SWATCHLONG As Single
    Dim SWATCHSTITCH As Single
    Dim SWATCHROW As Single
    Dim SWATCHYARD As Single
    Dim SWATCHWEIGHT As Single
    Dim COLLARTYPE As Single
    Dim TRIMWIDE As Single
    Dim LAPELWIDE As Single
    Dim LAPELDEEP As Single
    Dim LAPELNOTCH As Single
    Dim HYPOTENUSE As Single
    Dim STG As Single
    Dim RWG As Single
    Dim YF As Single
    Dim YB As Single
    Dim FACTOR As Single
    Dim BACKSTITCHES As Single
    Dim FRONTSTITCHES As Single
    Dim BUTTONLENGTH As Single
    Dim BUTTONROWS As Single
    Dim TENSIONC_M As Single
    Dim TENSIONC_R As Single
    Dim SETINS As Single
    Dim ROWDIF As Single
    Dim STDIF As Single
    Dim SDIF As Single
    Dim RDIF As Single
    ''' <summary>
    ''' These short-named Single fields are shared by every Form1 method, so two methods that both
    ''' use one of them overwrite each other's value if one calls the other partway through.
    ''' </summary>
    Dim R1 As Single
    Dim R2 As Single
    Dim S1 As Single
    Dim S2 As Single
    Dim X1 As Single
    Dim X2 As Single
    Dim STITCHCHANGE As Single
    Dim RATECHANGE As Single
    Dim SLOPE As Single
    Dim X As Single
    Dim Y As Single
    Dim NECKWIDTH As Single
    Dim NECKLONG As Single
    Dim NECKTYPE As Single
    Dim ROWSTART As Single
    Dim ROWEND As Single
    Dim Y1 As Single
    Dim Y2 As Single
    ''' <summary>
    ''' ROW1BOTTOM and ROW1TOP are the only Integer fields in this block; storing a Single in them
    ''' converts with rounding to the nearest even value on a half, so 2.5 becomes 2 and 3.5 becomes
    ''' 4, and any value beyond about 2.1 billion throws OverflowException.
    ''' </summary>
    Dim ROW1BOTTOM As Integer
    Dim ROW1TOP As Integer
    Dim SCALESTS As Single
    Dim SCALEROW As Single
    ''' <summary>
    ''' Four separate totals are kept in matching fields, so code that recomputes them one at a time
    ''' can leave the set briefly out of step, with some holding new values while others still hold
    ''' the last run's.
    ''' </summary>
    Dim TOTALROWS_FR As Single
    Dim TOTALROWS_FL As Single
    Dim TOTALROWS_B As Single
    Dim TOTALROWS_S As Single
    ' COLORS SECTION

#End Region
End Class
