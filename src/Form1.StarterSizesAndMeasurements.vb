' Turns either a picked standard size or a measured body size plus an ease allowance into the
' shared measurement fields that the form shows and draws from. Picking an entry in one of the
' four sizing combo boxes records SEX and a size number. OKSize then looks up base inch values in
' a table, derives the other measurements from them, and passes them to DataEntry, which scales
' them into the shown unit and writes them into text boxes and spinners. Each spinner's
' ValueChanged handler writes its value back into the shared field and redraws through PanelDraw
' while tab index 2 is selected. On the sizing panel, an ease chosen from EASE, the label's
' current prompt and the stored chest is added to an actual measurement to give a finished one.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes the finished size and the ease for whatever measurement the label is asking for.
    ''' The finished value is written first, from the current ease, because assigning an unchanged
    ''' ease raises no ValueChanged. When the ease does change, NumericUpDownEase_ValueChanged
    ''' rewrites the finished value. An EASE outside 1 to 4, as before any style is picked, leaves
    ''' the ease untouched.
    ''' </summary>
    Private Sub NumericUpDownSizeActual_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownSizeActual.ValueChanged

        NumericUpDownSizeActual.BackColor = Color.White
        NumericUpDownSizeFinished.Value = NumericUpDownSizeActual.Value + NumericUpDownEase.Value
        ' NO EASE forces the ease to 0, so the finished size equals the actual one.
        If EASE = 1 Then
            NumericUpDownEase.Value = 0
        ElseIf EASE = 2 Then 'NORMAL
            ' Only the chest prompt stores the actual value in CHESTACTUAL; armhole and cuff
            ' prompts size their ease from whatever CHESTACTUAL last held, so a chest entered
            ' earlier drives them.
            Select Case LabelNEWSIZING.Text
                Case "ENTER CHEST CIRCUMFERENCE"
                    CHESTACTUAL = NumericUpDownSizeActual.Value
                    ' Below 30 * CM the ease is a fraction of the chest, rounded by CInt (banker's
                    ' rounding, so 25 gives CInt(2.5) = 2); from 30 * CM up it is a flat amount.
                    ' The fraction times 30 gives the flat multiple (0.1 × 30 = 3), so both
                    ' branches meet at the threshold, and every proportional rule below does the
                    ' same, allowing for rounding in 0.067, 0.033 and 0.133.
                    If CHESTACTUAL < 30 * CM Then
                        NumericUpDownEase.Value = CInt(0.1 * CHESTACTUAL)
                    Else
                        NumericUpDownEase.Value = 3 * CM
                    End If
                Case "ARMHOLE LENGTH"
                    ' S of 1 or 4 gets the largest armhole ease, 2 the middle one and any other
                    ' value the smallest, each with a matching fraction and flat amount (0.067 ×
                    ' 30 ≈ 2, 0.05 × 30 = 1.5, 0.033 × 30 ≈ 1).
                    Select Case S
                        Case 1, 4
                            If CHESTACTUAL < 30 * CM Then
                                NumericUpDownEase.Value = CInt(0.067 * CHESTACTUAL)
                            Else
                                NumericUpDownEase.Value = 2 * CM
                            End If
                        Case 2
                            If CHESTACTUAL < 30 * CM Then
                                NumericUpDownEase.Value = CInt(0.05 * CHESTACTUAL)
                            Else
                                ' Results such as 1.5 * CM are Double and are converted implicitly
                                ' to Decimal; a value outside the control's Minimum and Maximum
                                ' makes the assignment throw ArgumentOutOfRangeException.
                                NumericUpDownEase.Value = 1.5 * CM
                            End If
                        Case Else
                            If CHESTACTUAL < 30 * CM Then
                                NumericUpDownEase.Value = CInt(0.033 * CHESTACTUAL)
                            Else
                                NumericUpDownEase.Value = CM
                            End If
                    End Select
                Case "CUFF CIRCUMFERENCE"
                    ' Cuff ease is stepped, not proportional: a chest below the threshold gets 0.5
                    ' * CM, any other chest CM.
                    If CHESTACTUAL < 30 * CM Then
                        NumericUpDownEase.Value = 0.5 * CM
                    Else
                        NumericUpDownEase.Value = CM
                    End If
                ' Any other prompt, NECKLINE WIDTH included under NORMAL, gets no ease.
                Case Else
                    NumericUpDownEase.Value = 0
            End Select
        ElseIf EASE = 3 Then 'LOOSE
            Select Case LabelNEWSIZING.Text
                ' LOOSE chest ease is 1.5 times NORMAL's: 0.15 of the chest or 4.5 * CM.
                Case "ENTER CHEST CIRCUMFERENCE"
                    CHESTACTUAL = NumericUpDownSizeActual.Value
                    If CHESTACTUAL < 30 * CM Then
                        NumericUpDownEase.Value = CInt(0.15 * CHESTACTUAL)
                    Else
                        NumericUpDownEase.Value = 4.5 * CM
                    End If
                ' Neckline width gets ease only in the LOOSE and OVERSIZE styles.
                Case "NECKLINE WIDTH"
                    NumericUpDownEase.Value = 0.5 * CM
                Case "ARMHOLE LENGTH"
                    ' Armhole rows move one step up from NORMAL: S 2 here gets NORMAL's S 1 or 4
                    ' amounts, and any other S gets NORMAL's S 2 amounts.
                    Select Case S
                        Case 1, 4
                            If CHESTACTUAL < 30 * CM Then
                                NumericUpDownEase.Value = CInt(0.1 * CHESTACTUAL)
                            Else
                                NumericUpDownEase.Value = 3 * CM
                            End If
                        Case 2
                            If CHESTACTUAL < 30 * CM Then
                                NumericUpDownEase.Value = CInt(0.067 * CHESTACTUAL)
                            Else
                                NumericUpDownEase.Value = 2 * CM
                            End If
                        Case Else
                            If CHESTACTUAL < 30 * CM Then
                                NumericUpDownEase.Value = CInt(0.05 * CHESTACTUAL)
                            Else
                                NumericUpDownEase.Value = 1.5 * CM
                            End If
                    End Select
                Case "CUFF CIRCUMFERENCE"
                    If CHESTACTUAL < 30 * CM Then
                        NumericUpDownEase.Value = 0.75 * CM
                    Else
                        NumericUpDownEase.Value = 1.25 * CM
                    End If
                Case Else
                    NumericUpDownEase.Value = 0
            End Select
        ElseIf EASE = 4 Then 'OVERSIZE
            Select Case LabelNEWSIZING.Text
                ' OVERSIZE chest ease is twice NORMAL's: 0.2 of the chest or 6 * CM.
                Case "ENTER CHEST CIRCUMFERENCE"
                    CHESTACTUAL = NumericUpDownSizeActual.Value
                    If CHESTACTUAL < 30 * CM Then
                        NumericUpDownEase.Value = CInt(0.2 * CHESTACTUAL)
                    Else
                        NumericUpDownEase.Value = 6 * CM
                    End If
                Case "NECKLINE WIDTH"
                    NumericUpDownEase.Value = CM
                Case "ARMHOLE LENGTH"
                    ' Again one step up: S 2 and other values reuse LOOSE's S 1 or 4 and S 2
                    ' amounts, and S 1 or 4 reaches 0.133 of the chest or 4 * CM.
                    Select Case S
                        Case 1, 4
                            If CHESTACTUAL < 30 * CM Then
                                NumericUpDownEase.Value = CInt(0.133 * CHESTACTUAL)
                            Else
                                NumericUpDownEase.Value = 4 * CM
                            End If
                        Case 2
                            If CHESTACTUAL < 30 * CM Then
                                NumericUpDownEase.Value = CInt(0.1 * CHESTACTUAL)
                            Else
                                NumericUpDownEase.Value = 3 * CM
                            End If
                        Case Else
                            If CHESTACTUAL < 30 * CM Then
                                NumericUpDownEase.Value = CInt(0.067 * CHESTACTUAL)
                            Else
                                NumericUpDownEase.Value = 2 * CM
                            End If
                    End Select
                Case "CUFF CIRCUMFERENCE"
                    If CHESTACTUAL < 30 * CM Then
                        NumericUpDownEase.Value = CM
                    Else
                        NumericUpDownEase.Value = 1.5 * CM
                    End If
                Case Else
                    NumericUpDownEase.Value = 0
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Keeps finished equal to actual plus ease whenever the ease changes, whether typed or set by
    ''' the handler above.
    ''' </summary>
    Private Sub NumericUpDownEase_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownEase.ValueChanged

        NumericUpDownSizeFinished.Value = NumericUpDownSizeActual.Value + NumericUpDownEase.Value

    End Sub
    ''' <summary>
    ''' Zeroing the actual value raises its ValueChanged while the label still holds the previous
    ''' prompt, so the ease rules run for that prompt before the label returns to the chest prompt.
    ''' If the value was already 0, no event is raised.
    ''' </summary>
    Private Sub ButtonNewSizingReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNewSizingReset.Click

        NumericUpDownSizeActual.Value = 0
        PictureBoxSizeGuide.Image = My.Resources.chest
        LabelNEWSIZING.Text = "ENTER CHEST CIRCUMFERENCE"

    End Sub
    ''' <summary>
    ''' Maps the text to SEX 1 to 4; empty or unlisted text leaves SEX as it was.
    ''' </summary>
    Private Sub ComboBoxEaseSex_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxEaseSex.SelectedIndexChanged

        Select Case ComboBoxEaseSex.Text

            Case "MEN"
                SEX = 1
            Case "WOMEN"
                SEX = 2
            Case "MISSES"
                SEX = 3
            Case "CHILD"
                SEX = 4
            Case ""
        End Select

    End Sub
    ''' <summary>
    ''' Maps the style text to EASE 1 to 4, which the actual-size handler branches on; empty or
    ''' unlisted text keeps the old EASE. A new style only takes effect on the next change of the
    ''' actual value.
    ''' </summary>
    Private Sub ComboBoxEaseSize_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxEaseSize.SelectedIndexChanged

        Select Case ComboBoxEaseSize.Text

            Case "NO EASE"
                EASE = 1
            Case "NORMAL"
                EASE = 2
            Case "LOOSE"
                EASE = 3
            Case "OVERSIZE"
                EASE = 4
            Case ""
        End Select

    End Sub
    ''' <summary>
    ''' A men's pick sets SEX 1, blanks the other three sizing combos so only one shows a size, and
    ''' refills every measurement through OKSize.
    ''' </summary>
    Private Sub ComboBoxSizingMen_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSizingMen.SelectedIndexChanged

        SEX = 1
        ' Val reads the leading number of the text, so "40" gives 40 and text with no leading
        ' digits gives 0, which matches no table row.
        STANDARD = Val(ComboBoxSizingMen.Text)
        ComboBoxSizingWomen.Text = ""
        ComboBoxSizingMisses.Text = ""
        ComboBoxSizingChild.Text = ""
        OKSize()

    End Sub
    Private Sub ComboBoxSizingWomen_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSizingWomen.SelectedIndexChanged

        ' Same steps as the men's handler, with SEX 2.
        SEX = 2
        STANDARD = Val(ComboBoxSizingWomen.Text)
        ComboBoxSizingMen.Text = ""
        ComboBoxSizingMisses.Text = ""
        ComboBoxSizingChild.Text = ""
        OKSize()

    End Sub
    Private Sub ComboBoxSizingMisses_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSizingMisses.SelectedIndexChanged

        ' Same steps as the men's handler, with SEX 3.
        SEX = 3
        STANDARD = Val(ComboBoxSizingMisses.Text)
        ComboBoxSizingMen.Text = ""
        ComboBoxSizingWomen.Text = ""
        ComboBoxSizingChild.Text = ""
        OKSize()

    End Sub
    Private Sub ComboBoxSizingChild_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSizingChild.SelectedIndexChanged

        ' Same steps as the men's handler, with SEX 4.
        SEX = 4
        STANDARD = Val(ComboBoxSizingChild.Text)
        ComboBoxSizingMen.Text = ""
        ComboBoxSizingWomen.Text = ""
        ComboBoxSizingMisses.Text = ""
        OKSize()

    End Sub
    ''' <summary>
    ''' Loads the base measurements for SEX and STANDARD in inches, derives the rest from them, and
    ''' shows everything through DataEntry in the shown unit. A pair with no table row keeps the
    ''' previous base values, now in inches, and still recomputes every derived value from them.
    ''' </summary>
    Private Sub OKSize()
        Cursor = Cursors.WaitCursor
        ' Kept values are in the shown unit. Back in inches, a size with no row is scaled only once.
        If RadioButtonCM.Checked = True Then LENGTH = LENGTH / 2.54 : CHEST = CHEST / 2.54 : ARMHOLE = ARMHOLE / 2.54 : SLEEVE = SLEEVE / 2.54 : CUFFWIDE = CUFFWIDE / 2.54
        ' Rows are in inches; SEX 1 with STANDARD 40 gives LENGTH 25, CHEST 40, ARMHOLE 9.5,
        ' SLEEVE 19 and CUFFWIDE 7.5. In the SEX 2 rows, CHEST runs four above the size number.
        Select Case SEX
            Case 1
                Select Case STANDARD
                    Case 34 : LENGTH = 22 : CHEST = 34 : ARMHOLE = 8 : SLEEVE = 17.5 : CUFFWIDE = 7
                    Case 36 : LENGTH = 23 : CHEST = 36 : ARMHOLE = 8.5 : SLEEVE = 18 : CUFFWIDE = 7
                    Case 38 : LENGTH = 24 : CHEST = 38 : ARMHOLE = 9 : SLEEVE = 18.5 : CUFFWIDE = 7.5
                    Case 40 : LENGTH = 25 : CHEST = 40 : ARMHOLE = 9.5 : SLEEVE = 19 : CUFFWIDE = 7.5
                    Case 42 : LENGTH = 26 : CHEST = 42 : ARMHOLE = 10 : SLEEVE = 19.5 : CUFFWIDE = 8
                    Case 44 : LENGTH = 26.5 : CHEST = 44 : ARMHOLE = 10.5 : SLEEVE = 20 : CUFFWIDE = 8
                    Case 46 : LENGTH = 27.5 : CHEST = 46 : ARMHOLE = 11 : SLEEVE = 20 : CUFFWIDE = 8.5
                    Case 48 : LENGTH = 28.5 : CHEST = 48 : ARMHOLE = 11.5 : SLEEVE = 20.5 : CUFFWIDE = 8.5
                    Case 50 : LENGTH = 29.5 : CHEST = 50 : ARMHOLE = 12 : SLEEVE = 20.5 : CUFFWIDE = 8.5
                End Select
            Case 2
                Select Case STANDARD
                    Case 34 : LENGTH = 20 : CHEST = 38 : ARMHOLE = 7.5 : SLEEVE = 17 : CUFFWIDE = 6.5
                    Case 36 : LENGTH = 20.5 : CHEST = 40 : ARMHOLE = 7.5 : SLEEVE = 17.5 : CUFFWIDE = 6.5
                    Case 38 : LENGTH = 21 : CHEST = 42 : ARMHOLE = 8 : SLEEVE = 18 : CUFFWIDE = 7
                    Case 40 : LENGTH = 21.5 : CHEST = 44 : ARMHOLE = 8.5 : SLEEVE = 18 : CUFFWIDE = 7
                    Case 42 : LENGTH = 22 : CHEST = 46 : ARMHOLE = 9 : SLEEVE = 18.5 : CUFFWIDE = 7.5
                    Case 44 : LENGTH = 22.5 : CHEST = 48 : ARMHOLE = 9.5 : SLEEVE = 18.5 : CUFFWIDE = 7.5
                    Case 46 : LENGTH = 23 : CHEST = 50 : ARMHOLE = 10 : SLEEVE = 19 : CUFFWIDE = 8
                    Case 48 : LENGTH = 23.5 : CHEST = 52 : ARMHOLE = 10.5 : SLEEVE = 19 : CUFFWIDE = 8
                    Case 50 : LENGTH = 24 : CHEST = 54 : ARMHOLE = 11 : SLEEVE = 19.5 : CUFFWIDE = 8.5
                End Select
            Case 3
                Select Case STANDARD
                    ' Sizes 6 and 8 share every value except CHEST.
                    Case 6 : LENGTH = 19.5 : CHEST = 31 : ARMHOLE = 7 : SLEEVE = 16.5 : CUFFWIDE = 6
                    Case 8 : LENGTH = 19.5 : CHEST = 32 : ARMHOLE = 7 : SLEEVE = 16.5 : CUFFWIDE = 6
                    Case 10 : LENGTH = 20 : CHEST = 33 : ARMHOLE = 7.5 : SLEEVE = 17 : CUFFWIDE = 6.5
                    Case 12 : LENGTH = 20.5 : CHEST = 34 : ARMHOLE = 7.5 : SLEEVE = 17 : CUFFWIDE = 6.5
                    Case 14 : LENGTH = 21 : CHEST = 36 : ARMHOLE = 8 : SLEEVE = 17.5 : CUFFWIDE = 7
                    Case 16 : LENGTH = 21.5 : CHEST = 38 : ARMHOLE = 8 : SLEEVE = 17.5 : CUFFWIDE = 7
                    Case 18 : LENGTH = 22 : CHEST = 40 : ARMHOLE = 8.5 : SLEEVE = 18 : CUFFWIDE = 7.5
                End Select
            Case 4
                Select Case STANDARD
                    Case 2 : LENGTH = 14 : CHEST = 23 : ARMHOLE = 5.5 : SLEEVE = 9 : CUFFWIDE = 5
                    Case 4 : LENGTH = 15 : CHEST = 25 : ARMHOLE = 6 : SLEEVE = 11 : CUFFWIDE = 5
                    Case 6 : LENGTH = 16 : CHEST = 27 : ARMHOLE = 6.5 : SLEEVE = 13 : CUFFWIDE = 5.5
                    Case 8 : LENGTH = 17 : CHEST = 29 : ARMHOLE = 7 : SLEEVE = 14 : CUFFWIDE = 6
                    Case 10 : LENGTH = 18 : CHEST = 30 : ARMHOLE = 7 : SLEEVE = 15 : CUFFWIDE = 6
                    Case 12 : LENGTH = 19 : CHEST = 31 : ARMHOLE = 7.5 : SLEEVE = 16 : CUFFWIDE = 6.5
                    Case 14 : LENGTH = 20 : CHEST = 32 : ARMHOLE = 7.5 : SLEEVE = 16.5 : CUFFWIDE = 6.5
                    Case 16 : LENGTH = 21 : CHEST = 33 : ARMHOLE = 8 : SLEEVE = 17 : CUFFWIDE = 7
                    Case 18 : LENGTH = 22 : CHEST = 34 : ARMHOLE = 8 : SLEEVE = 17.5 : CUFFWIDE = 7
                End Select
        End Select

        '--------------------
        WAISTLONG = 0.75 * LENGTH
        ' Derived values come from the inch values above. With the men's 40 row they are WAISTLONG
        ' 18.75, SHOULDER 16, UPARM 19, LOWARM 8.5, MIDARM 13.75, MIDARMLONG 9.5 and CAP 6.65.
        ' RIBLONG, CUFFLONG and the neckline detail sizes are fixed inch amounts, so they show
        ' 2.54 times larger in centimetres.
        RIBLONG = 1.5
        ' WAIST, BOTTOMS and RIBWIDE all start equal to CHEST; only their own spinners change them
        ' afterwards.
        WAIST = CHEST
        BOTTOMS = CHEST
        RIBWIDE = BOTTOMS
        SHOULDER = 0.4 * CHEST
        UPARM = 2 * ARMHOLE
        LOWARM = CUFFWIDE + 1
        MIDARM = 0.5 * (UPARM + LOWARM)
        MIDARMLONG = 0.5 * SLEEVE
        CUFFLONG = 1.5
        INSETF = 0
        INSETB = 0
        CAP = 0.7 * ARMHOLE
        CAPWIDE = 0
        'Neckline
        NECKWIDE = CInt(0.2 * CHEST)
        ' NECKWIDE is a whole number of inches from CInt(0.2 * CHEST): CHEST 40 gives 8, and CHEST
        ' 38 gives CInt(7.6) = 8. The front and back U widths each take half of it.
        NECKLONGB = 1
        UWIDTHF = NECKWIDE / 2 : UWIDTHB = NECKWIDE / 2
        KEYWIDE = 1
        KEYLONG = 2
        CUTWIDE = 1
        CUTLONG = 2
        ' CInt rounds, so NECKWIDE 8 gives a notch width of CInt(2.67) = 3.
        NOTCHWIDE = CInt(NECKWIDE / 3)
        NOTCHLONG = 1
        TABWIDE = 2
        TABLONG = 3
        ' RAGWIDE is not rounded; NECKWIDE 8 gives 2.
        RAGWIDE = NECKWIDE / 4
        INSET = 1
        TAPER = 0
        'Front or back neckline
        Select Case NF
            ' Front neck depth follows NF. Values 1, 5 and 10 take CInt(0.1 * CHEST), which is 4
            ' for CHEST 40. Values 8 and 9 take the full neck width (8), and any other value takes
            ' half of it (4).
            Case 1, 5 : NECKLONGF = CInt(0.1 * CHEST)
            Case 8, 9 : NECKLONGF = NECKWIDE
            Case 10 : NECKLONGF = CInt(0.1 * CHEST)
            Case Else : NECKLONGF = NECKWIDE / 2
        End Select
        ' Every time a size is applied, these row fields are set back to Nothing, their type's
        ' default, before display.
        FROW = Nothing : FL_STARTROW = Nothing : FL_ENDROW = Nothing : FR_STARTROW = Nothing : FR_ENDROW = Nothing
        BROW = Nothing : BSTARTROW = Nothing : BENDROW = Nothing : BSTARTROW_LC = Nothing : BSTARTROW_RC = Nothing
        SROW = Nothing : SSTARTROW = Nothing : SENDROW = Nothing
        ' HOLDCM is the factor DataEntry multiplies each inch value by: 2.54 with the centimetre
        ' option checked, otherwise 1.
        If RadioButtonCM.Checked = True Then HOLDCM = 2.54 Else HOLDCM = 1
        DataEntry()
        Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Writes each measurement, times HOLDCM, into its text box and spinner. For the spinners whose
    ''' handlers follow, each assignment that changes the value raises ValueChanged, and the handler
    ''' stores the scaled number back into the shared field and redraws on tab index 2. In
    ''' centimetres, CHEST 40 is shown as 101.6 and CHEST then holds 101.6.
    ''' </summary>
    Private Sub DataEntry()
        TextBoxCHEST.Text = Format(CHEST * HOLDCM, "0.0")
        ' The Double product is converted to Decimal; a result beyond the spinner's Minimum or
        ' Maximum makes the assignment throw.
        NumericUpDown_Chest.Value = CHEST * HOLDCM
        TextBoxWAIST.Text = Format(WAIST * HOLDCM, "0.0")
        NumericUpDown_Waist.Value = WAIST * HOLDCM
        TextBoxBOTTOM.Text = Format(BOTTOMS * HOLDCM, "0.0")
        NumericUpDown_Bottom.Value = BOTTOMS * HOLDCM
        TextBoxRIBWIDE.Text = Format(RIBWIDE * HOLDCM, "0.0")
        NumericUpDown_Ribwide.Value = RIBWIDE * HOLDCM
        TextBoxNECKWIDE.Text = Format(NECKWIDE * HOLDCM, "0.0")
        NumericUpDown_Neckwide.Value = NECKWIDE * HOLDCM
        TextBoxSHOULDER.Text = Format(SHOULDER * HOLDCM, "0.0")
        NumericUpDown_Shoulder.Value = SHOULDER * HOLDCM
        TextBoxTAPER.Text = Format(TAPER * HOLDCM, "0.0")
        NumericUpDown_Taper.Value = TAPER * HOLDCM
        TextBoxLENGTH.Text = Format(LENGTH * HOLDCM, "0.0")
        NumericUpDown_Length.Value = LENGTH * HOLDCM
        TextBoxWAISTLONG.Text = Format(WAISTLONG * HOLDCM, "0.0")
        NumericUpDown_Waistlong.Value = WAISTLONG * HOLDCM
        TextBoxARMHOLE.Text = Format(ARMHOLE * HOLDCM, "0.0")
        NumericUpDown_Armhole.Value = ARMHOLE * HOLDCM
        TextBoxRIBLONG.Text = Format(RIBLONG * HOLDCM, "0.0")
        NumericUpDown_Riblong.Value = RIBLONG * HOLDCM
        TextBoxNECKLONGF.Text = Format(NECKLONGF * HOLDCM, "0.0")
        NumericUpDown_NecklongF.Value = NECKLONGF * HOLDCM
        TextBoxNECKLONGB.Text = Format(NECKLONGB * HOLDCM, "0.0")
        NumericUpDown_NecklongB.Value = NECKLONGB * HOLDCM
        TextBoxCUFFLONG.Text = Format(CUFFLONG * HOLDCM, "0.0")
        NumericUpDown_Cufflong.Value = CUFFLONG * HOLDCM
        TextBoxCUFFWIDE.Text = Format(CUFFWIDE * HOLDCM, "0.0")
        NumericUpDown_Cuffwide.Value = CUFFWIDE * HOLDCM
        TextBoxLOWARM.Text = Format(LOWARM * HOLDCM, "0.0")
        NumericUpDown_Lowarm.Value = LOWARM * HOLDCM
        TextBoxUPARM.Text = Format(UPARM * HOLDCM, "0.0")
        NumericUpDown_Uparm.Value = UPARM * HOLDCM
        TextBoxMIDARM.Text = Format(MIDARM * HOLDCM, "0.0")
        NumericUpDown_Midarm.Value = MIDARM * HOLDCM
        TextBoxMIDARMLONG.Text = Format(MIDARMLONG * HOLDCM, "0.0")
        NumericUpDown_Midarmlong.Value = MIDARMLONG * HOLDCM
        TextBoxSLEEVE.Text = Format(SLEEVE * HOLDCM, "0.0")
        NumericUpDown_Sleeve.Value = SLEEVE * HOLDCM
        NumericUpDown_Ragwide.Value = RAGWIDE * HOLDCM
        NumericUpDown_RagInset.Value = INSET * HOLDCM
        NumericUpDown_Tabwide.Value = TABWIDE * HOLDCM
        NumericUpDown_Tablong.Value = TABLONG * HOLDCM
        NumericUpDown_UwidthF.Value = UWIDTHF * HOLDCM
        NumericUpDown_UwidthB.Value = UWIDTHB * HOLDCM
        NumericUpDown_Notchwide.Value = NOTCHWIDE * HOLDCM
        NumericUpDown_Notchlong.Value = NOTCHLONG * HOLDCM
        NumericUpDown_KeyholeWide.Value = KEYWIDE * HOLDCM
        NumericUpDown_KeyholeLong.Value = KEYLONG * HOLDCM
        NumericUpDown_VCutwide.Value = CUTWIDE * HOLDCM
        NumericUpDown_VCutlong.Value = CUTLONG * HOLDCM
        ' CAP falls back to 0.7 times ARMHOLE when it is 0.
        If CAP = 0 Then CAP = 0.7 * ARMHOLE
        NumericUpDown_Cap.Value = CAP * HOLDCM
        NumericUpDown_Capwide.Value = CAPWIDE * HOLDCM
        ' HOLDCM returns to 1 so a later scaling by it leaves values unchanged until OKSize sets
        ' it again.
        HOLDCM = 1
    End Sub
    '======================
    Private Sub NumericUpDown_Chest_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Chest.ValueChanged

        ' This handler and the ones after it follow one pattern. Each copies the spinner into its
        ' shared field, mirrors it in the text box with one decimal, and calls PanelDraw only
        ' while tab index 2 is selected, so edits on other tabs update values without drawing.
        ' Changing CHEST here does not recompute WAIST, SHOULDER, NECKWIDE or other values OKSize
        ' derived from it.
        CHEST = NumericUpDown_Chest.Value
        TextBoxCHEST.Text = Format(CHEST, "0.0")
        If TabControl1.SelectedIndex = 2 Then PanelDraw()

    End Sub
    Private Sub NumericUpDown_Waist_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Waist.ValueChanged

        WAIST = NumericUpDown_Waist.Value
        TextBoxWAIST.Text = Format(WAIST, "0.0")
        If TabControl1.SelectedIndex = 2 Then PanelDraw()

    End Sub
    Private Sub NumericUpDown_Bottom_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Bottom.ValueChanged

        BOTTOMS = NumericUpDown_Bottom.Value
        TextBoxBOTTOM.Text = Format(BOTTOMS, "0.0")
        If TabControl1.SelectedIndex = 2 Then PanelDraw()

    End Sub
    Private Sub NumericUpDown_Ribwide_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Ribwide.ValueChanged

        RIBWIDE = NumericUpDown_Ribwide.Value
        TextBoxRIBWIDE.Text = Format(RIBWIDE, "0.0")
        If TabControl1.SelectedIndex = 2 Then PanelDraw()

    End Sub
    Private Sub NumericUpDown_Neckwide_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Neckwide.ValueChanged

        NECKWIDE = NumericUpDown_Neckwide.Value
        TextBoxNECKWIDE.Text = Format(NECKWIDE, "0.0")
        If TabControl1.SelectedIndex = 2 Then PanelDraw()

    End Sub
    Private Sub NumericUpDown_Shoulder_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Shoulder.ValueChanged

        SHOULDER = NumericUpDown_Shoulder.Value
        TextBoxSHOULDER.Text = Format(SHOULDER, "0.0")
        If TabControl1.SelectedIndex = 2 Then PanelDraw()

    End Sub
    Private Sub NumericUpDown_Taper_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Taper.ValueChanged

        ' TAPER is 0 after each OKSize; a value set here lasts until the next size is applied.
        TAPER = NumericUpDown_Taper.Value
        TextBoxTAPER.Text = Format(TAPER, "0.0")
        If TabControl1.SelectedIndex = 2 Then PanelDraw()

    End Sub
    Private Sub NumericUpDown_Length_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Length.ValueChanged

        ' Changing LENGTH here leaves WAISTLONG at its own spinner value.
        LENGTH = NumericUpDown_Length.Value
        TextBoxLENGTH.Text = Format(LENGTH, "0.0")
        If TabControl1.SelectedIndex = 2 Then PanelDraw()

    End Sub
    Private Sub NumericUpDown_Waistlong_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Waistlong.ValueChanged

        WAISTLONG = NumericUpDown_Waistlong.Value
        TextBoxWAISTLONG.Text = Format(WAISTLONG, "0.0")
        If TabControl1.SelectedIndex = 2 Then PanelDraw()

    End Sub
    Private Sub NumericUpDown_Armhole_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Armhole.ValueChanged

        ' Changing ARMHOLE here leaves UPARM, MIDARM and CAP at their own spinner values.
        ARMHOLE = NumericUpDown_Armhole.Value
        TextBoxARMHOLE.Text = Format(ARMHOLE, "0.0")
        If TabControl1.SelectedIndex = 2 Then PanelDraw()

    End Sub
    Private Sub NumericUpDown_Riblong_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Riblong.ValueChanged

        ' RIBLONG starts at a fixed 1.5 inches from OKSize and is changed only here.
        RIBLONG = NumericUpDown_Riblong.Value
        TextBoxRIBLONG.Text = Format(RIBLONG, "0.0")
        If TabControl1.SelectedIndex = 2 Then PanelDraw()

    End Sub
    Private Sub NumericUpDown_NecklongF_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_NecklongF.ValueChanged

        NECKLONGF = NumericUpDown_NecklongF.Value
        TextBoxNECKLONGF.Text = Format(NECKLONGF, "0.0")
        ' Values of 0.1 or less are raised to 0.1. The field and text box first take the low
        ' value. The reset raises this handler again, which stores 0.1 and redraws; 0.1 then
        ' passes the check without changing the value, so the nesting stops. On tab index 2,
        ' PanelDraw then runs once more in the outer call.
        If NECKLONGF <= 0.1 Then NumericUpDown_NecklongF.Value = 0.1D
        If TabControl1.SelectedIndex = 2 Then PanelDraw()

    End Sub
End Class
