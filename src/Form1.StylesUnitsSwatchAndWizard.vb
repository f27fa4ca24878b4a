' Handles the Form1 controls that choose the body style, switch between inch and centimetre units,
' turn a knitted swatch into stitch and row gauges, and step the user through a sizing wizard. The
' style combo box drives the style radio buttons by index, and each radio handler writes the style
' text and numeric style codes into fields shared across the form. Unit conversion rescales the
' gauges and the lapel and collar controls, then calls DataEntry and PanelDraw in that order. The
' sizing wizard keeps its position only in the text of LabelNEWSIZING. Each click stores the
' current entry plus ease into one measurement control and prefills a suggestion for the next one,
' and the last step opens the design tab and calls PanelDraw.
Partial Public Class Form1
    Inherits Form

#Region " 2011  TYPE OF Sweater STYLE TO WEAR WITH BODY RADIO BUTTONS "
    ''' <summary>
    ''' CheckedChanged fires on unchecking as well as checking, so the body is guarded by Checked
    ''' and only the newly selected style writes its fields. Drop, Gusset and Sideways give S the
    ''' codes 1, 3 and 4, and SETS the values 0, 4 and 0.
    ''' </summary>
    Private Sub RadioButtonDrop_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButtonDrop.CheckedChanged
        If Me.RadioButtonDrop.Checked = True Then
            STYLE = RadioButtonDrop.Text ' STYLE HOLDS DESCRIPTION OF SELECTED DECREASE METHOD (TEXT ONLY)
            S = 1 'DECREASE STYLE VARIABLE
            SETS = 0 'SET THE NUMBER OF EXPAND ROWS
            LabelStyle.Text = RadioButtonDrop.Text
            ComboBoxDesignBodyStyles.Text = STYLE
            CheckedListBoxPanelText.Enabled = True
            TextBoxPullover.Text = "PULLOVER PANELS"
        End If
    End Sub
    ''' <summary>
    ''' Follows the same pattern as the drop style, but it is the only one of these three that sets
    ''' four expand rows.
    ''' </summary>
    Private Sub RadioButtonGusset_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButtonGusset.CheckedChanged
        If Me.RadioButtonGusset.Checked = True Then
            STYLE = RadioButtonGusset.Text ' STYLE HOLDS DESCRIPTION OF SELECTED DECREASE METHOD (TEXT ONLY)
            S = 3 'DECREASE STYLE VARIABLE
            SETS = 4 'SET THE NUMBER OF EXPAND ROWS
            LabelStyle.Text = RadioButtonGusset.Text
            ComboBoxDesignBodyStyles.Text = STYLE
            CheckedListBoxPanelText.Enabled = True
            TextBoxPullover.Text = "PULLOVER PANELS"
        End If
    End Sub
    ''' <summary>
    ''' Sideways differs from the other two styles: it disables the panel text list and relabels the
    ''' pullover box as sideways panels.
    ''' </summary>
    Private Sub RadioButtonSideways_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButtonSideways.CheckedChanged
        If Me.RadioButtonSideways.Checked = True Then
            STYLE = RadioButtonSideways.Text ' STYLE HOLDS DESCRIPTION OF SELECTED DECREASE METHOD (TEXT ONLY)
            S = 4 'DECREASE STYLE VARIABLE
            SETS = 0 'SET THE NUMBER OF EXPAND ROWS
            LabelStyle.Text = RadioButtonSideways.Text
            ComboBoxDesignBodyStyles.Text = STYLE
            CheckedListBoxPanelText.Enabled = False
            TextBoxPullover.Text = "SIDEWAYS PANELS"
        End If
    End Sub
    ''' <summary>
    ''' Maps the list position to a style radio button. Checking a button raises that button's
    ''' CheckedChanged handler, and the shown handlers are where STYLE, S and SETS get set, so the
    ''' combo never writes them itself. Positions 0 to 8 must stay in the same order as the list
    ''' items.
    ''' </summary>
    Private Sub ComboBoxDesignBodyStyles_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxDesignBodyStyles.SelectedIndexChanged
        Select Case ComboBoxDesignBodyStyles.SelectedIndex
            Case 0
                Me.RadioButtonSetinCap.Checked = True
            Case 1
                Me.RadioButtonSetinRound.Checked = True
            Case 2
                Me.RadioButtonSetinAngle.Checked = True
            Case 3
                Me.RadioButtonSetinSquare.Checked = True
            Case 4
                Me.RadioButtonRagCurve.Checked = True
            Case 5
                Me.RadioButtonRagStraight.Checked = True
            Case 6
                Me.RadioButtonDrop.Checked = True
            Case 7
                Me.RadioButtonGusset.Checked = True
            Case 8
                Me.RadioButtonSideways.Checked = True
                ' The sideways choice also zeroes the front, back and sleeve angle controls.
                NumericUpDownAngleFrontL.Value = 0
                NumericUpDownAngleBack.Value = 0
                NumericUpDownAngleSleeve.Value = 0
        End Select
        ' The redraw happens only once LENGTH is positive, so picking a style before any garment
        ' length exists just records the choice. An index outside 0 to 8 changes no button but can
        ' still trigger the redraw.
        If LENGTH > 0 Then ButtonDraw()
    End Sub
#End Region

#Region " 2011  INCHES CM CHANGE FUNCTION CALLED FROM FORM1 'PATTERN DESIGN' RADIO BUTTONS OR CALLED FROM 'PATTERN FILE' MENU BUTTON ON FORMD "
    ''' <summary>
    ''' The Else branch runs when the inch button loses its check. It then forces the centimetre
    ''' button on, so this handler leaves CM at 1 for inches or 2.54 for centimetres.
    ''' </summary>
    Private Sub RadioButtonInch_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButtonInch.CheckedChanged
        'ROOT SUB AND MENU CALL
        'CALLED BY FORM1 RADIO BUTTON CHOICE OR BY FORM3 BUTTON GIVEN THIS IS DEFAULT UNITS TO INPUT INFO
        'CALLED FROM FORM1 SUB CM_CHANGE CAN CONVERT GUAGES IN BOTH FORM1 AND FORMI CAN ALSO CONVERT PATTERN CHANGES
        If Me.RadioButtonInch.Checked = True Then
            UNITS = RadioButtonInch.Text
            CM = 1
        Else
            Me.RadioButtonCM.Checked = True
            UNITS = RadioButtonCM.Text
            CM = 2.54
        End If
    End Sub
    ''' <summary>
    ''' Toggles the unit system: whichever of the two buttons is checked on entry, the other one is
    ''' selected, and the gauges and the four lapel and collar controls are rescaled by 2.54. Gauges
    ''' are counts per unit of length, so going to centimetres divides them (5 stitches per inch
    ''' becomes about 1.97 per cm). Lengths are multiplied instead (a 2 inch lapel becomes 5.08 cm).
    ''' </summary>
    Private Sub ButtonConvertInch_CM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonConvertInch_CM.Click
        'MAIN BUTTON ROUTIN FROM FORM1 TO CONVERT PATTERN YARN GAUGES AND NUMERICUPDOWN VALUES BETWEEN INCHES AND CENTIMETERS
        On Error GoTo conerror
        ' HOLDCM receives 2.54 when going to centimetres and 0.39370078, which is 1/2.54, when
        ' going back to inches.
        If RadioButtonInch.Checked = True Then
            Cursor = Cursors.WaitCursor
            ' Checking the centimetre button here can also clear the inch button and raise its
            ' handler. UNITS and CM are still set explicitly right after.
            RadioButtonCM.Checked = True
            UNITS = RadioButtonCM.Text
            CM = 2.54
            'CONVERTS ACROSS AND DOWN YARN GUAGES(1INCH SWATCH SIZE)
            RWS = RG / 2.54
            STS = SG / 2.54
            'CHANGES CONSEQUENTIAL VARIABLES TO INCH LENGTH AND CONVERTS LAPEL AND COLLAR WIDTHS IN FORM1
            HOLDCM = 2.54
            'CONVERTS usernumericupdown VALUES ON FORM1
            NumericUpDownLapelLong.Value = NumericUpDownLapelLong.Value * 2.54
            NumericUpDownLapelwide.Value = NumericUpDownLapelwide.Value * 2.54
            NumericUpDownLapelNotchwide.Value = NumericUpDownLapelNotchwide.Value * 2.54
            NumericUpDownCollarWidth.Value = NumericUpDownCollarWidth.Value * 2.54
        ElseIf RadioButtonCM.Checked = True Then
            Cursor = Cursors.WaitCursor
            RadioButtonInch.Checked = True
            UNITS = RadioButtonInch.Text
            CM = 1
            'CONVERTS ACROSS AND DOWN YARN GUAGES (1INCH SWATCH SIZE)
            RWS = RG * 2.54
            ' Going back to inches multiplies the gauges: 2 rows per cm becomes 5.08 per inch.
            STS = SG * 2.54
            'CHANGES CONSEQUENTIAL VARIABLES TO INCH LENGTH AND CONVERTS LAPEL AND COLLAR WIDTHS IN FORM1
            HOLDCM = 0.39370078
            'CONVERTS usernumericupdown VALUES ON FORM1
            NumericUpDownLapelLong.Value = NumericUpDownLapelLong.Value / 2.54
            NumericUpDownLapelwide.Value = NumericUpDownLapelwide.Value / 2.54
            NumericUpDownLapelNotchwide.Value = NumericUpDownLapelNotchwide.Value / 2.54
            NumericUpDownCollarWidth.Value = NumericUpDownCollarWidth.Value / 2.54
        End If
        ' The new gauges reach the gauge controls only after both branches, and before DataEntry
        ' and PanelDraw run, so those two calls see the converted values. If neither unit button
        ' was checked, RWS and STS keep whatever they held before.
        NumericUpDownRG.Value = RWS
        NumericUpDownSG.Value = STS
        DataEntry() 'PULLTO DATACALC DATAENTRY TO SET USERNUMERICUPDOWN VALUES
        PanelDraw()  '2011 PULLTO DRAWDU PANELDRAW TO APPLY SHAPE CHANGES AND CREATE SHAPING LISTS
        Cursor = Cursors.Default
        Exit Sub
' Any runtime error above jumps here, for example a converted value outside a control's Minimum or
' Maximum. By then the unit buttons, UNITS and CM may already have been switched, which is why the
' message sends the user to the information tab to check them.
conerror:
        MsgBox("CHECK YARN GAUGES AND MEASUREMENT UNITS ARE CORRECT ON PATTERN INFORMATION PAGE!")
        '^ CHECKS YARN GUAGES AND MEASUREMENT UNITS ON INFO PAGE
        TabControl1.SelectTab(TabPageInfo)
        Cursor = Cursors.Default
    End Sub
#End Region

#Region "  SHAWL SWATCH  2018 PAGE CODE DESIGN CUSTOMSHAWL DESIGN TAB CODE SEE   SUB CUSTOMSHAWL DESIGN "
    Private Sub NumericUpDownSwatchWt_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownSwatchWt.ValueChanged
        'SWATCHWEIGHT -  WEIGHT IN GRAMS.  USETO CALC YARN YARDAGE REQ.
        SWATCHWEIGHT = NumericUpDownSwatchWt.Value
    End Sub
    Private Sub NumericUpDownSwatchYd_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownSwatchYd.ValueChanged
        'SWATCHYARD -  YARDAGE IN A 50GRAM BALL.  USED TO CALC YARDAGE REQ
        SWATCHYARD = NumericUpDownSwatchYd.Value
    End Sub

    ''' <summary>
    ''' All four swatch count and size controls call NewRGSG, so the gauges are recomputed whichever
    ''' of them changes.
    ''' </summary>
    Private Sub NumericUpDownSwatchRows_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownSwatchRows.ValueChanged
        'CREATE GAUGE INPUT STATEMENTS FOR SWATCH GAUGE VARIABLES
        Call NewRGSG()
    End Sub
    Private Sub NumericUpDownSwatchLength_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownSwatchLength.ValueChanged
        Call NewRGSG()
    End Sub
    Private Sub NumericUpDownSwatchStitches_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownSwatchStitches.ValueChanged
        Call NewRGSG()
    End Sub
    Private Sub NumericUpDownSwatchWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownSwatchWidth.ValueChanged
        Call NewRGSG()
    End Sub
    ''' <summary>
    ''' Gauge is stitches or rows per unit of swatch size. For example, 22 stitches over a width of
    ''' 4 gives SG 5.5, and 30 rows over a length of 4 gives RG 7.5.
    ''' </summary>
    Public Sub NewRGSG()
        'CALCULATE STITCH AND ROW GAUGES (sg & rg)
        SWATCHROW = NumericUpDownSwatchRows.Value
        SWATCHSTITCH = NumericUpDownSwatchStitches.Value
        ' Width and length replace the stored values only when they are above 1. Entering 0 or 1
        ' therefore keeps the previous swatch size rather than dividing by zero or by a tiny
        ' swatch.
        If NumericUpDownSwatchWidth.Value > 1 Then SWATCHWIDE = NumericUpDownSwatchWidth.Value
        If NumericUpDownSwatchLength.Value > 1 Then SWATCHLONG = NumericUpDownSwatchLength.Value
        ' Until both stored sizes exceed 1, the gauges stay as they were. Rows and stitches are
        ' still copied into SWATCHROW and SWATCHSTITCH regardless.
        If SWATCHWIDE > 1 And SWATCHLONG > 1 Then
            SG = SWATCHSTITCH / SWATCHWIDE
            RG = SWATCHROW / SWATCHLONG
            NumericUpDownSG.Value = SG   'MAIN PAGE INFO NumericUpDown
            NumericUpDownRG.Value = RG   'MAIN PAGE INFO NumericUpDown
        End If
    End Sub
#End Region

#Region "  2018 SIZING TAB"
    ''' <summary>
    ''' Runs the sizing wizard one step per click. The current step is known only from
    ''' LabelNEWSIZING.Text, so each Case string must exactly match the text the previous step
    ''' wrote; any other label text makes the click do nothing. Each step saves the entry plus
    ''' NumericUpDownEase, rounded to one decimal by Format, into its measurement control. It then
    ''' shows the next prompt, guide text, picture and suggested value.
    ''' </summary>
    Private Sub ButtonSizingNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSizingNew.Click
        Select Case LabelNEWSIZING.Text
            Case "ENTER CHEST CIRCUMFERENCE"
                'set CHEST VARIABLE FROM NUM UP-DOWN VALUE ENTERED ON FORM1 PAGE
                CHESTACTUAL = NumericUpDownSizeActual.Value
                ' Ease is added to the entered body size: 36 actual plus 4 ease gives the string
                ' 42.0, which is converted to the control's Decimal. CHESTACTUAL keeps the
                ' unadjusted 36 for the proportion formulas in later steps.
                NumericUpDown_Chest.Value = Format(NumericUpDownSizeActual.Value + NumericUpDownEase.Value, "0.0")
                ' The check reads the CHEST field, not the value just written, so it passes only
                ' if CHEST already holds a positive chest. On failure the label stays on the chest
                ' step, and the next click repeats it.
                If CHEST < 1 Then
                    MsgBox("YOU MUST ENTER A CHEST MEASUREMENT!")
                    LabelNEWSIZING.Text = "ENTER CHEST CIRCUMFERENCE"
                Else
                    LabelNEWSIZING.Text = "WAIST CIRCUMFERENCE"
                    NumericUpDownSizeActual.Value = CHEST
                    RichTextBoxSizeGuide.Text = "Waist circumference is usually the same as the finished chest unless tapering is desired."
                    PictureBoxSizeGuide.Image = My.Resources.Resources.waist
                End If
            Case "WAIST CIRCUMFERENCE"
                NumericUpDown_Waist.Value = Format(NumericUpDownSizeActual.Value + NumericUpDownEase.Value, "0.0")
                LabelNEWSIZING.Text = "BOTTOM CIRCUMFERENCE"
                NumericUpDownSizeActual.Value = CHEST
                RichTextBoxSizeGuide.Text = "Garment bottom circumference is usually the same as the finished chest unless tapering is desired."
                PictureBoxSizeGuide.Image = My.Resources.Resources.bottom
            Case "BOTTOM CIRCUMFERENCE"
                NumericUpDown_Bottom.Value = Format(NumericUpDownSizeActual.Value + NumericUpDownEase.Value, "0.0")
                LabelNEWSIZING.Text = "RIBBING CIRCUMFERENCE"
                NumericUpDownSizeActual.Value = BOTTOMS
                RichTextBoxSizeGuide.Text = "Ribbing circumference is usually the same as the sweater bottom unless 'gathering' is desired."
                PictureBoxSizeGuide.Image = My.Resources.Resources.ribwide
            Case "RIBBING CIRCUMFERENCE"
                NumericUpDown_Ribwide.Value = Format((NumericUpDownSizeActual.Value + NumericUpDownEase.Value), "0.0")
                LabelNEWSIZING.Text = "NECKLINE WIDTH"
                ' The neck width suggestion is a fifth of CHEST, and the next step suggests two
                ' fifths for the shoulder: a 40 chest gives 8 and 16.
                NumericUpDownSizeActual.Value = 0.2 * CHEST
                RichTextBoxSizeGuide.Text = "For the program to give proper shaping, measure neck width at the base of the neck (add 1 inch if 1/2 inch neckline trim is used)."
                PictureBoxSizeGuide.Image = My.Resources.Resources.neckwide
            Case "NECKLINE WIDTH"
                NumericUpDown_Neckwide.Value = Format(NumericUpDownSizeActual.Value + NumericUpDownEase.Value, "0.0")
                LabelNEWSIZING.Text = "SHOULDER WIDTH"
                NumericUpDownSizeActual.Value = 0.4 * CHEST
                RichTextBoxSizeGuide.Text = "Measure a straight line between the end points of the collarbone for shoulder width (this measurement affects armhole set-in depth)."
                PictureBoxSizeGuide.Image = My.Resources.Resources.shoulder
            Case "SHOULDER WIDTH"
                NumericUpDown_Shoulder.Value = Format(NumericUpDownSizeActual.Value + NumericUpDownEase.Value, "0.0") 'TAKE IN EASE (2010..)
                LabelNEWSIZING.Text = "SHOULDER TAPER"
                ' Multiplying by CM keeps a one inch default in either unit system, showing 1 in
                ' inches and 2.54 in centimetres. The same approach prefills the back neck with
                ' one inch and the cuff length with one and a half inches.
                NumericUpDownSizeActual.Value = CM
                RichTextBoxSizeGuide.Text = "Measure shoulder drop at the neckline for desired shoulder tapering (normally about 1 inch)."
                PictureBoxSizeGuide.Image = My.Resources.Resources.taper
            Case "SHOULDER TAPER"
                ' Ease is added at every step, lengths and taper included, so a nonzero ease left
                ' over from a circumference step also lengthens these values.
                NumericUpDown_Taper.Value = Format(NumericUpDownSizeActual.Value + NumericUpDownEase.Value, "0.0")
                LabelNEWSIZING.Text = "TOTAL GARMENT LENGTH"
                Select Case SEX
                    Case 1 'WOMEN'S
                        ' The length suggestion is a linear fit on the actual chest, chosen by
                        ' SEX, with the constant scaled by CM so it holds in either unit. A woman
                        ' with a 36 inch chest gets 8.36 + 16.2 = 24.56; in centimetres this is
                        ' 21.23 + 41.15 = 62.38, the same length. A SEX outside 1 to 4 leaves the
                        ' previous suggestion in place.
                        NumericUpDownSizeActual.Value = 8.36 * CM + 0.45 * CHESTACTUAL  '2016  ACTUAL CHEST MEASUREMENT 'CHEST' MEASUREMENT SUB CHANGE4   SLEEVECAP SUB
                    Case 2 'MEN'S
                        NumericUpDownSizeActual.Value = 11.5 * CM + 0.25 * CHESTACTUAL
                    Case 3 'WOMEN'S CHILD
                        NumericUpDownSizeActual.Value = 11.5 * CM + 0.29 * CHESTACTUAL
                    Case 4 'MEN'S CHILD
                        NumericUpDownSizeActual.Value = -5.3 * CM + 0.9 * CHESTACTUAL
                End Select
                RichTextBoxSizeGuide.Text = "Measure garment length from the neck/shoulder junction to the desired garment bottom (including rib trim)."
                PictureBoxSizeGuide.Image = My.Resources.Resources.length
            Case "TOTAL GARMENT LENGTH"
                NumericUpDown_Length.Value = Format(NumericUpDownSizeActual.Value + NumericUpDownEase.Value, "0.0") 'TAKE IN EASE (2010..)
                LabelNEWSIZING.Text = "WAIST LENGTH"
                ' The waist length suggestion is three quarters of the LENGTH field, read from the
                ' field rather than from the control set just above.
                NumericUpDownSizeActual.Value = 0.75 * LENGTH
                RichTextBoxSizeGuide.Text = "Measure waist length from the neck/shoulder junction to the waistline."
                PictureBoxSizeGuide.Image = My.Resources.Resources.waistl
            Case "WAIST LENGTH"
                NumericUpDown_Waistlong.Value = Format(NumericUpDownSizeActual.Value + NumericUpDownEase.Value, "0.0") 'TAKE IN EASE (2010..)
                LabelNEWSIZING.Text = "ARMHOLE LENGTH"
                Select Case SEX
                    Case 1 'WOMEN'S
                        ' Ease is subtracted from the armhole suggestion so that accepting it
                        ' unchanged stores the plain formula value once the next click adds ease
                        ' back. For a woman with a 36 chest and ease 2, the wizard shows 7.5 and
                        ' stores 9.5.
                        NumericUpDownSizeActual.Value = 0.5 * CM + 0.25 * CHESTACTUAL - NumericUpDownEase.Value
                    Case 2 'MEN'S
                        NumericUpDownSizeActual.Value = -0.74 * CM + 0.23 * CHESTACTUAL - NumericUpDownEase.Value
                    Case 3 'WOMEN'S CHILD
                        NumericUpDownSizeActual.Value = 2.58 * CM + 0.16 * CHESTACTUAL - NumericUpDownEase.Value
                    Case 4 'MEN'S CHILD
                        NumericUpDownSizeActual.Value = -0.39 * CM + 0.28 * CHESTACTUAL - NumericUpDownEase.Value
                End Select
                RichTextBoxSizeGuide.Text = "Measure armhole length straight from the collarbone endpoint to the underarm (where chest circumference is measured)."
                PictureBoxSizeGuide.Image = My.Resources.Resources.armhole
            Case "ARMHOLE LENGTH"
                NumericUpDown_Armhole.Value = Format(NumericUpDownSizeActual.Value + NumericUpDownEase.Value, "0.0") 'TAKE IN EASE (2010..)
                ' Cap height is 0.7 of the stored armhole, so a 9.5 armhole gives 6.65. Cap width
                ' is reset to 0 on every pass.
                NumericUpDown_Cap.Value = 0.7 * NumericUpDown_Armhole.Value 'NEW CAP HEIGHT 2016
                NumericUpDown_Capwide.Value = 0
                LabelNEWSIZING.Text = "RIBBING LENGTH"
                NumericUpDownSizeActual.Value = CM
                RichTextBoxSizeGuide.Text = "If 1-2 inches of rib trim is added, this must be included in the total garment length."
                PictureBoxSizeGuide.Image = My.Resources.Resources.riblong
            Case "RIBBING LENGTH"
                NumericUpDown_Riblong.Value = Format(NumericUpDownSizeActual.Value + NumericUpDownEase.Value, "0.0") 'TAKE IN EASE (2010..)
                LabelNEWSIZING.Text = "FRONT NECK LENGTH"
                ' The front neck depth suggestion is half of ARMHOLE.
                NumericUpDownSizeActual.Value = 0.5 * ARMHOLE
                RichTextBoxSizeGuide.Text = "Measure front neckline depth straight from the neck/shoulder junction to the desired length (do not measure diagonally)."
                PictureBoxSizeGuide.Image = My.Resources.Resources.neckf
            Case "FRONT NECK LENGTH"
                NumericUpDown_NecklongF.Value = Format(NumericUpDownSizeActual.Value + NumericUpDownEase.Value, "0.0")
                LabelNEWSIZING.Text = "BACK NECK LENGTH"
                NumericUpDownSizeActual.Value = CM
                RichTextBoxSizeGuide.Text = "Measure back neckline depth straight from the neck/shoulder junction to the desired length (do not measure diagonally)."
                PictureBoxSizeGuide.Image = My.Resources.Resources.neckB
            Case "BACK NECK LENGTH"
                NumericUpDown_NecklongB.Value = Format(NumericUpDownSizeActual.Value + NumericUpDownEase.Value, "0.0")
                LabelNEWSIZING.Text = "SLEEVE LENGTH"
                Select Case SEX 'I CAN SET SLEEVES LENGTH UNDERARM WITH ARM BENT (2011)
                    Case 1 'WOMEN'S
                        NumericUpDownSizeActual.Value = 10.1 * CM + 0.23 * CHESTACTUAL  '2016
                    Case 2 'MEN'S
                        NumericUpDownSizeActual.Value = 12.4 * CM + 0.14 * CHESTACTUAL  '2016
                    Case 3 'WOMEN'S CHILD
                        NumericUpDownSizeActual.Value = 12.1 * CM + 0.16 * CHESTACTUAL  '2016
                    Case 4 'MEN'S CHILD
                        NumericUpDownSizeActual.Value = -10.2 * CM + 0.95 * CHESTACTUAL
                End Select
                RichTextBoxSizeGuide.Text = "Measure from pit of underarm to desired sleeve length with arm bent (include cuff length)."
                PictureBoxSizeGuide.Image = My.Resources.Resources.sleeve
            Case "SLEEVE LENGTH" 'USERNUMERICUPDOWN NOW = ARM LENGTH FRM UNDERARM AT ARM BENT- HERE LABEL IS NOT INCLUDING CUFF LENGTH
                NumericUpDown_Sleeve.Value = Format(NumericUpDownSizeActual.Value + NumericUpDownEase.Value, "0.0")
                LabelNEWSIZING.Text = "CUFF LENGTH"
                NumericUpDownSizeActual.Value = 1.5 * CM
                RichTextBoxSizeGuide.Text = "Add desired cuff length (this is included in the Total Sleeve Length)."
                PictureBoxSizeGuide.Image = My.Resources.Resources.cufflong
            Case "CUFF LENGTH"
                NumericUpDown_Cufflong.Value = Format(NumericUpDownSizeActual.Value + NumericUpDownEase.Value, "0.0")
                LabelNEWSIZING.Text = "CUFF CIRCUMFERENCE"
                Select Case SEX
                    Case 1 'WOMEN'S
                        ' As with the armhole, ease is taken off the cuff suggestion so that
                        ' accepting it stores the plain formula value.
                        NumericUpDownSizeActual.Value = 3.72 * CM + 0.108 * CHESTACTUAL - NumericUpDownEase.Value '2016 'USE ACTUAL CHEST
                    Case 2 'MEN'S
                        NumericUpDownSizeActual.Value = 2.14 * CM + 0.125 * CHESTACTUAL - NumericUpDownEase.Value
                    Case 3 'WOMEN'S CHILD
                        NumericUpDownSizeActual.Value = 1.57 * CM + 0.164 * CHESTACTUAL - NumericUpDownEase.Value '2016
                    Case 4 'MEN'S CHILD
                        NumericUpDownSizeActual.Value = -0.44 * CM + 0.25 * CHESTACTUAL - NumericUpDownEase.Value
                End Select
                RichTextBoxSizeGuide.Text = "Measure at desired sleeve length adding ~1 inch ease to allow hand to fit through cuff (measure at wrist for long sleeves)."
                PictureBoxSizeGuide.Image = My.Resources.Resources.cuff
            Case "CUFF CIRCUMFERENCE"
                NumericUpDown_Cuffwide.Value = Format(NumericUpDownSizeActual.Value + NumericUpDownEase.Value, "0.0")
                LabelNEWSIZING.Text = "LOWER ARM CIRCUMFERENCE"
                ' The lower arm suggestion is CUFFWIDE plus one inch in the current units.
                NumericUpDownSizeActual.Value = (CUFFWIDE + CM)
                RichTextBoxSizeGuide.Text = "Measure above cuff at desired sleeve length (add enough ease for desired fullness)."
                PictureBoxSizeGuide.Image = My.Resources.Resources.lowarm
            Case "LOWER ARM CIRCUMFERENCE"
                NumericUpDown_Lowarm.Value = Format(NumericUpDownSizeActual.Value + NumericUpDownEase.Value, "0.0")
                LabelNEWSIZING.Text = "UPPER ARM CIRCUMFERENCE"
                ' The upper arm suggestion is twice ARMHOLE, which is the minimum the guide text
                ' asks for.
                NumericUpDownSizeActual.Value = (2 * ARMHOLE)
                RichTextBoxSizeGuide.Text = "Normally equals 2X Armhole Depth (must NOT be smaller than 2X Armhole Depth)."
                PictureBoxSizeGuide.Image = My.Resources.Resources.uparm
            Case "UPPER ARM CIRCUMFERENCE"
                NumericUpDown_Uparm.Value = Format(NumericUpDownSizeActual.Value + NumericUpDownEase.Value, "0.0")
                LabelNEWSIZING.Text = "MID ARM CIRCUMFERENCE"
                ' The mid arm suggestion averages the upper arm and the cuff: an armhole of 9 and
                ' a cuff of 8 give (18 + 8) / 2 = 13.
                NumericUpDownSizeActual.Value = ((2 * ARMHOLE + CUFFWIDE) / 2)
                RichTextBoxSizeGuide.Text = "Normally measured at mid-point of desired sleeve length (at elbow for long sleeves)."
                PictureBoxSizeGuide.Image = My.Resources.Resources.midarm
            Case "MID ARM CIRCUMFERENCE"
                NumericUpDown_Midarm.Value = Format(NumericUpDownSizeActual.Value + NumericUpDownEase.Value, "0.0")
                LabelNEWSIZING.Text = "MID ARM LENGTH"
                ' The mid arm length suggestion is half the sleeve without its cuff: a sleeve of
                ' 18 and a cuff of 1.5 give 8.25.
                NumericUpDownSizeActual.Value = 0.5 * (SLEEVE - CUFFLONG)
                RichTextBoxSizeGuide.Text = "Measure from pit of underarm to mid-point of desired sleeve length (at elbow for long sleeves)."
                PictureBoxSizeGuide.Image = My.Resources.Resources.midlong
            Case "MID ARM LENGTH"
                NumericUpDown_Midarmlong.Value = Format(NumericUpDownSizeActual.Value + NumericUpDownEase.Value, "0.0")
                'SWITCHES TO DESIGN TAB FOR REVIEW AND TO ALLOW PANEL DESIGN
                TabControl1.SelectTab(TabPageDesign)
                ' PanelDraw runs after the design tab is selected and before the wizard resets, so
                ' the drawing uses every value stored during this pass.
                PanelDraw()
                'RESET THE LABEL AND LABEL FOR FUTURE SIZING TABLE UPON FIRST RETUEN TO SIZE TAB
                'TO ALLOW TO SET DIFFERENT SIZING
                'ONCE CALC HAS BEEN COMPLETED
                NumericUpDownSizeActual.Value = CHEST
                ' Setting the label back to the first Case string is what restarts the wizard.
                ' Without it, the next click would repeat the final step.
                PictureBoxSizeGuide.Image = My.Resources.Resources.chest
                LabelNEWSIZING.Text = "ENTER CHEST CIRCUMFERENCE"

        End Select

    End Sub
#End Region

End Class
