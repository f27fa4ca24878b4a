' Saves and reloads the form's pattern measurements as plain text files, and drives undo and redo
' by reloading numbered snapshot files through the same reader. SavePatternInfo writes a line of
' 90 numbers followed by eleven text fields, each preceded by a blank line. SaveMeasurements
' writes only the first 80 numbers, and GetMeasurements reads either layout by position into the
' shared form fields, then refreshes the controls and picks a tab from how many values it read.
' The undo buttons point OpenFileDialog1.FileName at PATHNAME\UNDOn before calling
' GetMeasurements, so that dialog property doubles as the reader's input path. The remaining
' handlers show sample printouts and start RowCalculator for a chosen panel.
Imports System.IO
Imports System.Security
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms.ToolStripTextBox
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the full info layout that GetMeasurements reads back by position, so the order of
    ''' every value here must match the Case numbers there; adding or moving a field means changing
    ''' both. COMMENTS is copied from the text box first so the latest edits are saved.
    ''' </summary>
    Sub SavePatternInfo()
        'Save Pattern Info
        COMMENTS = TextBoxComments.Text

        SaveFileDialog1.DefaultExt = True
        SaveFileDialog1.AddExtension = True
        SaveFileDialog1.Filter = ("PELRINEX Info files (*.DMO)|*.DMO|All files (*.*)|*.*")
        ' A cancelled dialog keeps its previous FileName, so clearing it here is what makes the
        ' write below skip; otherwise an earlier file would be overwritten without asking.
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then SaveFileDialog1.FileName = ""

        If SaveFileDialog1.FileName <> "" Then
            ' File number 1 is also used by GetMeasurements, so the two must not overlap; Output
            ' mode replaces any existing content of the chosen file.
            FileOpen(1, SaveFileDialog1.FileName, OpenMode.Output)

            ' All 90 numbers go on one line in the exact order of Cases 1 to 90 in
            ' GetMeasurements; the last ten, SG through MAXNEEDLE, are the ones SaveMeasurements
            ' leaves out.
            PrintLine(1, NF, NB, LENGTH, WAISTLONG, RIBLONG, CHEST, WAIST, BOTTOMS, ARMHOLE, SHOULDER, NECKWIDE,
                NECKLONGF, NECKLONGB, KEYWIDE, NOTCHWIDE, KEYLONG, NOTCHLONG, SLEEVE, MIDARMLONG, CUFFLONG, UPARM,
                MIDARM, LOWARM, CUFFWIDE, TAPER, CAP, CAPWIDE, RAGWIDE, RAGTYPE, INSET, TABWIDE, TABLONG, SLEEVESTYLE, RIBWIDE,
                INSETF, INSETB, UWIDTHF, UWIDTHB, OVERLAP_L, OVERLAP_R, VESTINSET, NECKLONGF_L, NECKLONGF_R, PELRINEX, CM,
                SADDLEWIDE, BUSTLONG, DARTW, DARTL, MIDRIFF, MIDRIFFLONG, CHESTBAND, YOKELONG, YOKEWIDE, YOKESECTIONS,
                SKIRTLONG, BANDLONG, BANDWIDE, HEM, HEMLONG, HIPSHAPE, PANTLONG, INSEAM, HIPLONG, KNEELONG, LEGCUFFLONG, WAISTLINE,
                HIP, THIGH, KNEE, LEGBOTTOM, LEGCUFF, FCROTCH, BCROTCH, CROTCHWIDE, CROTCHLONG, DARTWIDE, DARTLONG, PANELS,
                SHORTSLONG, SG, RG, S, SETS, PANT_S, SKIRT_S, BRIEF_S, TENSIONM, TENSIONR, MAXNEEDLE)
            ' Each empty PrintLine writes the blank separator line that GetMeasurements skips with
            ' its extra LineInput before reading the next text field.
            PrintLine(1)
            PrintLine(1, FRONTNECKLINE)
            PrintLine(1)
            PrintLine(1, BACKNECKLINE)
            PrintLine(1)
            PrintLine(1, ARMSTYLE)
            PrintLine(1)
            PrintLine(1, STYLE)
            PrintLine(1)
            PrintLine(1, PANTSTYLE)
            PrintLine(1)
            PrintLine(1, SKIRTSTYLE)
            PrintLine(1)
            PrintLine(1, NAM)
            PrintLine(1)
            PrintLine(1, PATTERN)
            PrintLine(1)
            PrintLine(1, YARN)
            PrintLine(1)
            PrintLine(1, DAT)
            PrintLine(1)
            ' COMMENTS must stay last because the reader treats every remaining line as comment
            ' text, so it may span several lines.
            PrintLine(1, COMMENTS)

            FileClose(1)
        End If
    End Sub
    ''' <summary>
    ''' Writes only the 80 body measurements, NF through SHORTSLONG, with no gauges, tensions or
    ''' text. GetMeasurements then stops at X = 80 and switches to the sizing tab. The values must
    ''' stay in the same order as the reader's first 80 cases.
    ''' </summary>
    Sub SaveMeasurements()
        'Save Size file
        SaveFileDialog1.DefaultExt = True
        SaveFileDialog1.AddExtension = True
        SaveFileDialog1.Filter = ("PELRINEX Size files (*.SIZ)|*.SIZ|All files (*.*)|*.*")
        ' Same cancel handling as SavePatternInfo: an empty name skips the write entirely.
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then SaveFileDialog1.FileName = ""
        If SaveFileDialog1.FileName <> "" Then
            FileOpen(1, SaveFileDialog1.FileName, OpenMode.Output)
            PrintLine(1, _
            NF, NB, LENGTH, WAISTLONG, RIBLONG, CHEST, WAIST, BOTTOMS, ARMHOLE, SHOULDER, NECKWIDE,
            NECKLONGF, NECKLONGB, KEYWIDE, NOTCHWIDE, KEYLONG, NOTCHLONG, SLEEVE, MIDARMLONG, CUFFLONG, UPARM,
            MIDARM, LOWARM, CUFFWIDE, TAPER, CAP, CAPWIDE, RAGWIDE, RAGTYPE, INSET, TABWIDE, TABLONG, SLEEVESTYLE, RIBWIDE,
            INSETF, INSETB, UWIDTHF, UWIDTHB, OVERLAP_L, OVERLAP_R, VESTINSET, NECKLONGF_L, NECKLONGF_R, PELRINEX, CM,
            SADDLEWIDE, BUSTLONG, DARTW, DARTL, MIDRIFF, MIDRIFFLONG, CHESTBAND, YOKELONG, YOKEWIDE, YOKESECTIONS,
            SKIRTLONG, BANDLONG, BANDWIDE, HEM, HEMLONG, HIPSHAPE, PANTLONG, INSEAM, HIPLONG, KNEELONG, LEGCUFFLONG,
            WAISTLINE, HIP, THIGH, KNEE, LEGBOTTOM, LEGCUFF, FCROTCH, BCROTCH, CROTCHWIDE, CROTCHLONG, DARTWIDE, DARTLONG,
            PANELS, SHORTSLONG)

            FileClose(1)
        End If
    End Sub
    ''' <summary>
    ''' Reads the path in OpenFileDialog1.FileName, set either by the dialog or directly by the undo
    ''' handlers. Values are assigned strictly by position: the Nth value read goes to the Nth Case.
    ''' Any field past the end of a short file keeps its earlier value; for example, loading an
    ''' 80-value size file leaves SG, RG, the tensions and all text fields unchanged.
    ''' </summary>
    Sub GetMeasurements()
        'Get Measurements from FILENAME
        Dim RESPONSES As String
        ' X counts the values read, and after the loop it tells which layout was loaded: 80 for a
        ' size file, 87 for a shorter design file, and anything else for a full info file.
        Dim X As Single = 0
        RESPONSES = ""
        Dim TEXTLINE As String = ""
        ' An empty path returns before any field or control is touched.
        If OpenFileDialog1.FileName = "" Then
            Exit Sub
        End If
        ' A missing file only warns and returns; callers such as the undo-all button still redraw
        ' afterwards.
        If Not My.Computer.FileSystem.FileExists(OpenFileDialog1.FileName) Then
            MsgBox(" File not found! " + Chr(13) + OpenFileDialog1.FileName)
            Exit Sub
        End If
        If OpenFileDialog1.FileName <> "" Then
            FileOpen(1, OpenFileDialog1.FileName, OpenMode.Input)
            ' Finally closes file 1 even when Input fails on a malformed value. The exception
            ' still reaches the caller, and the control updates below are skipped.
            Try
            X = 0
            While Not EOF(1)
                ' Up to 90 values are read with Input. After that, every pass first discards one
                ' line with LineInput, which lines up with the blank separator before each text
                ' field, and the Case then reads that field's own line, so each text field uses
                ' two lines.
                If X <= 89 Then
                    Input(1, T)
                Else
                    LineInput(1)
                End If
                X = X + 1
                ' X is incremented before the Select, so Case 1 handles the first value read.
                Select Case X
                    Case 1
                        NF = T
                    Case 2
                        NB = T
                    Case 3
                        LENGTH = T
                    Case 4
                        WAISTLONG = T
                    Case 5
                        RIBLONG = T
                    Case 6
                        CHEST = T
                    Case 7
                        WAIST = T
                    Case 8
                        BOTTOMS = T
                    Case 9
                        ARMHOLE = T
                    Case 10
                        SHOULDER = T
                    Case 11
                        NECKWIDE = T
                    Case 12
                        NECKLONGF = T
                    Case 13
                        NECKLONGB = T
                    Case 14
                        KEYWIDE = T
                    Case 15
                        NOTCHWIDE = T
                    Case 16
                        KEYLONG = T
                    Case 17
                        NOTCHLONG = T
                    Case 18
                        SLEEVE = T
                    Case 19
                        MIDARMLONG = T
                    Case 20
                        CUFFLONG = T
                    Case 21
                        UPARM = T
                    Case 22
                        MIDARM = T
                    Case 23
                        LOWARM = T
                    Case 24
                        CUFFWIDE = T
                    Case 25
                        TAPER = T
                    Case 26
                        CAP = T
                    Case 27
                        CAPWIDE = T
                    Case 28
                        RAGWIDE = T
                    Case 29
                        RAGTYPE = T
                    Case 30
                        INSET = T
                    Case 31
                        TABWIDE = T
                    Case 32
                        TABLONG = T
                    Case 33
                        SLEEVESTYLE = T
                    Case 34
                        RIBWIDE = T
                    Case 35
                        INSETF = T
                    Case 36
                        INSETB = T
                    Case 37
                        UWIDTHF = T
                    Case 38
                        UWIDTHB = T
                    Case 39
                        OVERLAP_L = T
                    Case 40
                        OVERLAP_R = T
                    Case 41
                        VESTINSET = T
                    Case 42
                        NECKLONGF_L = T
                    Case 43
                        NECKLONGF_R = T
                    Case 44
                        PELRINEX = T
                    Case 45
                        CM = T
                    Case 46
                        SADDLEWIDE = T
                    Case 47
                        BUSTLONG = T
                    Case 48
                        DARTW = T
                    Case 49
                        DARTL = T
                    Case 50
                        MIDRIFF = T
                    Case 51
                        MIDRIFFLONG = T
                    Case 52
                        CHESTBAND = T
                    Case 53
                        YOKELONG = T
                    Case 54
                        YOKEWIDE = T
                    Case 55
                        YOKESECTIONS = T
                    Case 56
                        SKIRTLONG = T
                    Case 57
                        BANDLONG = T
                    Case 58
                        BANDWIDE = T
                    Case 59
                        HEM = T
                    Case 60
                        HEMLONG = T
                    Case 61
                        HIPSHAPE = T
                    Case 62
                        PANTLONG = T
                    Case 63
                        INSEAM = T
                    Case 64
                        HIPLONG = T
                    Case 65
                        KNEELONG = T
                    Case 66
                        LEGCUFFLONG = T
                    Case 67
                        WAISTLINE = T
                    Case 68
                        HIP = T
                    Case 69
                        THIGH = T
                    Case 70
                        KNEE = T
                    Case 71
                        LEGBOTTOM = T
                    Case 72
                        LEGCUFF = T
                    Case 73
                        FCROTCH = T
                    Case 74
                        BCROTCH = T
                    Case 75
                        CROTCHWIDE = T
                    Case 76
                        CROTCHLONG = T
                    Case 77
                        DARTWIDE = T
                    Case 78
                        DARTLONG = T
                    Case 79
                        PANELS = T
                    Case 80
                        SHORTSLONG = T
                    Case 81
                        SG = T
                    Case 82
                        RG = T
                    Case 83
                        S = T
                    Case 84
                        SETS = T
                    Case 85
                        PANT_S = T
                    Case 86
                        SKIRT_S = T
                    Case 87
                        BRIEF_S = T
                    Case 88
                        TENSIONM = T
                    Case 89
                        TENSIONR = T
                    Case 90
                        MAXNEEDLE = T
                    Case 91
                        FRONTNECKLINE = LineInput(1)
                    Case 92
                        BACKNECKLINE = LineInput(1)
                    Case 93
                        ARMSTYLE = LineInput(1)
                    Case 94
                        STYLE = LineInput(1)
                    Case 95
                        PANTSTYLE = LineInput(1)
                    Case 96
                        SKIRTSTYLE = LineInput(1)
                    Case 97
                        NAM = LineInput(1)
                    Case 98
                        PATTERN = LineInput(1)
                    Case 99
                        YARN = LineInput(1)
                    Case 100
                        DAT = LineInput(1)
                    Case 101
                        ' Case 101 drains the rest of the file, so comments may have any number of
                        ' lines. Each line gets CR LF appended, so the result always ends with a
                        ' line break.
                        While Not EOF(1)
                            TEXTLINE = LineInput(1)
                            RESPONSES = RESPONSES + TEXTLINE & Chr(13) & Chr(10)
                        End While
                        COMMENTS = RESPONSES
                End Select
            End While
            Finally
            FileClose(1)
            End Try
        End If
        ' These controls are refreshed for every layout; a NumericUpDown throws if the value lies
        ' outside its Minimum and Maximum.
        NumericUpDownRG.Value = RG
        NumericUpDownSG.Value = SG
        ' The cap control is derived from ARMHOLE, not from the CAP value read at position 26; for
        ' example, an ARMHOLE of 20 shows 14.
        NumericUpDown_Cap.Value = 0.7 * ARMHOLE
        NumericUpDown_Capwide.Value = CAPWIDE
        'Standard if inserted
        If NOTCHWIDE = 0 Or NOTCHLONG = 0 Then
            NumericUpDown_Notchwide.Value = CM
            NumericUpDown_Notchlong.Value = CM
            NOTCHWIDE = CM
            NOTCHLONG = CM
        End If
        If TABWIDE = 0 Or TABLONG = 0 Then
            NumericUpDown_Tabwide.Value = 2 * CM
            NumericUpDown_Tablong.Value = 2 * CM
            TABWIDE = 2 * CM
            TABLONG = 2 * CM
        End If
        ' CUTWIDE and CUTLONG are in neither file layout, so they keep whatever value they had and
        ' are defaulted only while still zero.
        If CUTWIDE = 0 Or CUTLONG = 0 Then
            NumericUpDown_VCutwide.Value = CM
            NumericUpDown_VCutlong.Value = 2 * CM
            CUTWIDE = CM
            CUTLONG = 2 * CM
        End If
        If KEYWIDE = 0 Or KEYLONG = 0 Then
            NumericUpDown_KeyholeWide.Value = CM
            NumericUpDown_KeyholeLong.Value = 2 * CM
            KEYWIDE = CM
            KEYLONG = 2 * CM
        End If
        ' DataEntry runs after the defaults, so it sees the filled-in values.
        DataEntry()

        ' Dispatches on the count: a size file (80) or an 87-value file only switches tab. Any
        ' other count also restores the names, neckline choices, tensions, needles, comments and
        ' sleeve-style radio buttons.
        If X = 80 Then
            TabControl1.SelectTab(TabPageSizing)
        ElseIf X = 87 Then
            TabControl1.SelectTab(TabPageDesign)
        Else
            NumericUpDownRG.Value = RG
            NumericUpDownSG.Value = SG
            ComboBoxNeckFront.Text = FRONTNECKLINE
            ComboBoxNeckBack.Text = BACKNECKLINE
            TextBoxNAME.Text = NAM
            TextBoxPATTERN.Text = PATTERN
            TextBoxYarnName.Text = YARN
            NumericUpDownTensionMain.Value = TENSIONM
            NumericUpDownTensionRib.Value = TENSIONR
            NumericUpDownNeedles.Value = MAXNEEDLE
            TextBoxComments.Text = COMMENTS
            ' S picks the sleeve family: 1 is drop, 4 is sideways, and 2 is raglan, where RAGTYPE
            ' 1 means curved and any other value straight. 3 is set-in, with SETS choosing among
            ' five shapes. Other values leave the radio buttons as they were.
            Select Case S
                Case 1
                    RadioButtonDrop.Checked = True
                Case 4
                    RadioButtonSideways.Checked = True
                Case 2
                    If RAGTYPE = 1 Then
                        RadioButtonRagCurve.Checked = True
                    Else
                        RadioButtonRagStraight.Checked = True
                    End If
                Case 3
                    Select Case SETS
                        Case 1
                            RadioButtonSetinCap.Checked = True
                        Case 2
                            RadioButtonSetinAngle.Checked = True
                        Case 3
                            RadioButtonSetinSquare.Checked = True
                        Case 4
                            RadioButtonGusset.Checked = True
                        Case 5
                            RadioButtonSetinRound.Checked = True
                    End Select
            End Select
            TabControl1.SelectTab(TabPageInfo)
        End If
    End Sub

    Private Sub ButtonTextFromDesignScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTextFromDesignScreen.Click
        PrintDesignText()
    End Sub

    ''' <summary>
    ''' Reverts the Gold highlight set by PrintDesignText as soon as the mouse moves over the panel.
    ''' </summary>
    Private Sub PanelPatternType_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PanelPatternType.MouseMove
        PanelPatternType.BackColor = Color.LightGray
    End Sub

    ''' <summary>
    ''' Loads a fixed RTF sample chosen by the construction radio button and forces the garment-type
    ''' radio button to match it. If none of the three is checked, the output box keeps its old
    ''' content.
    ''' </summary>
    Sub PrintDesignText()
        'Insert Text Pattern for Computer Printout
        RichTextBoxOutput.RightMargin = RichTextBoxOutput.Width
        ButtonTextToWordpad.BackColor = Color.PaleGreen
        PanelPatternType.BackColor = Color.Gold
        If RadioButtonTopToBottom.Checked = True Then
            RadioButtonCardigan.Checked = True
            RichTextBoxOutput.Rtf = My.Resources.ManualExampleCardigan
        ElseIf RadioButtonEstimated.Checked = True Then
            RadioButtonPullover.Checked = True
            RichTextBoxOutput.Rtf = My.Resources.ManualExampleEstimated
        ElseIf RadioButtonBottomToTop.Checked = True Then
            RadioButtonPullover.Checked = True
            RichTextBoxOutput.Rtf = My.Resources.ManualExamplePullover
        End If
        ' vbDefaultButton2 makes No the default, so pressing Enter leaves the current tab alone. X
        ' here is not a local, unlike the X in GetMeasurements.
        X = MsgBox("ONLY PRINTOUT EXAMPLES ARE DISPLAYED FOR THIS DEMO PROGRAM!" + vbCr + vbCr _
                   + "== Select 'ROW-BY-ROW: BOTTOM-TO-TOP' for a PULLOVER Printout Sample ==" + vbCr _
                   + "== Select 'ROW-BY-ROW: TOP-TO-BOTTOM' for a CARDIGAN Printout Sample ==" + vbCr _
                       + "== Select 'ESTIMATED' for a MAGIC EQUATION PULLOVER Printout Sample ==" + vbCr + vbCr _
                      + "== CLICK the Green 'LOAD PATTERN TEXT' Button to View the Printout Sample ==" + vbCr + vbCr _
                    + "DO YOU WANT TO VIEW THE USER MANUAL EXAMPLE WITH GRAPHICS? ", vbYesNo + vbDefaultButton2)
        If X = vbYes Then
            TabControl1.SelectTab(TabPageHelp)
            ' The anchor is appended to UMPATH, and the address box holds the same text, so it
            ' shows exactly what was navigated.
            TextBoxWebAddress.Text = UMPATH + "#SampleOutput"
            WebBrowser1.Navigate(TextBoxWebAddress.Text)
        End If
    End Sub

    ''' <summary>
    ''' Each copy-design picture sets PANEL before testing the click, so PANEL changes even when
    ''' RowCalculator is not called.
    ''' </summary>
    Private Sub PictureBox_CopyDesignFR_Mouseclick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
        Handles PictureBox_CopyDesignFR.MouseClick, PictureBox_CopyDesignFR.MouseDoubleClick
        'Print FR Pattern
        PANEL = 1
        ' And binds tighter than Or, so this reads as (right button and single click) or any
        ' double click. A single left click does nothing; a double click with any button runs
        ' RowCalculator.
        If e.Button = Windows.Forms.MouseButtons.Right And e.Clicks = 1 Or e.Clicks = 2 Then
            RowCalculator()
        End If
    End Sub

    Private Sub PictureBox_CopyDesignFL_Mouseclick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
       Handles PictureBox_CopyDesignFL.MouseClick, PictureBox_CopyDesignFL.MouseDoubleClick
        'Print FL Pattern
        PANEL = 2
        ' Same click test as the FR handler, with PANEL 2.
        If e.Button = Windows.Forms.MouseButtons.Right And e.Clicks = 1 Or e.Clicks = 2 Then
            RowCalculator()
        End If
    End Sub

    Private Sub PictureBox_CopyDesignB_Mouseclick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
        Handles PictureBox_CopyDesignB.MouseClick, PictureBox_CopyDesignB.MouseDoubleClick
        'Print B Pattern
        PANEL = 3
        ' Same click test as the FR handler, with PANEL 3.
        If e.Button = Windows.Forms.MouseButtons.Right And e.Clicks = 1 Or e.Clicks = 2 Then
            RowCalculator()
        End If
    End Sub

    Private Sub PictureBox_CopyDesignS_Mouseclick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
       Handles PictureBox_CopyDesignS.MouseClick, PictureBox_CopyDesignS.MouseDoubleClick
        'Print S Pattern
        PANEL = 4
        ' Only when FILENAME is exactly PATHNAME plus \FREESTYLE.BMP does the handler add the
        ' message and copy the S image to the large graphics view. Any other path, including a
        ' differently written one, takes the Else branch.
        If FILENAME = PATHNAME + "\FREESTYLE.BMP" Then
            If e.Button = Windows.Forms.MouseButtons.Right And e.Clicks = 1 Or e.Clicks = 2 Then
                RowCalculator()
                MsgBox("Freestyle Row/Stitch Printout Not Available in Demonstration Program!" + Chr(13) _
                           + Chr(13) + "Freestyle Panel Graphic Will Be Displayed On Graphics Screen Tab.")
                PictureBoxGraphicsLarge.Image = PictureBox_CopyDesignS.Image
                TabControl1.SelectTab(TabPageGraphics)
            End If
        Else
            If e.Button = Windows.Forms.MouseButtons.Right And e.Clicks = 1 Or e.Clicks = 2 Then
                RowCalculator()
            End If
        End If
    End Sub

    Private Sub ToolStripButtonDRAW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonDRAW.Click
        'ReDraw Pattern Schematic
        If CHEST > 0 Then
            ButtonDraw()
        Else
            MsgBox("CHECK THAT MEASUREMENTS OR YARN GAUGES ARE NOT '0'!")
        End If
    End Sub
    ''' <summary>
    ''' Restores the first snapshot, UNDO0, without changing UNDO or the button states. If the file
    ''' is missing, GetMeasurements only warns, and PanelDraw still runs on the current values.
    ''' </summary>
    Private Sub ToolStripButtonUndoALL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonUndoALL.Click
        FILENAME = PATHNAME + "\UNDO" & 0
        OpenFileDialog1.FileName = FILENAME
        GetMeasurements()
        PanelDraw()
    End Sub

    ''' <summary>
    ''' Steps back one snapshot: with UNDO at 3, it loads UNDO2, and reaching 0 disables the button.
    ''' If the file is missing, UNDO is reset to 1 and undo is disabled, so the next redo looks for
    ''' UNDO2.
    ''' </summary>
    Private Sub ToolStripButtonUNDO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonUNDO.Click
        ToolStripButtonREDO.Enabled = True
        UNDO = UNDO - 1
        FILENAME = PATHNAME + "\UNDO" & UNDO
        If My.Computer.FileSystem.FileExists(FILENAME) Then
            OpenFileDialog1.FileName = FILENAME
            GetMeasurements()
            PanelDraw()
            If UNDO = 0 Then
                ToolStripButtonUNDO.Enabled = False
            End If
        Else
            ToolStripButtonUNDO.Enabled = False
            UNDO = 1
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Steps forward one snapshot. When the next file does not exist, redo is disabled but UNDO
    ''' stays incremented. For example, starting at 2 with no UNDO3, UNDO is left at 3, and the next
    ''' undo loads UNDO2 again.
    ''' </summary>
    Private Sub ToolStripButtonREDO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonREDO.Click
        ToolStripButtonUNDO.Enabled = True
        UNDO = UNDO + 1
        FILENAME = PATHNAME + "\UNDO" & UNDO
        If My.Computer.FileSystem.FileExists(FILENAME) Then
            OpenFileDialog1.FileName = FILENAME
            GetMeasurements()
            PanelDraw()
        Else
            ToolStripButtonREDO.Enabled = False
            Exit Sub
        End If
    End Sub

End Class
