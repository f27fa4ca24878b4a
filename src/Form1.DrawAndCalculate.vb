' Saves the current measurements to a numbered undo file, checks and clamps them, works out the
' drawing scale, and redraws the four garment panels. RowCalculator then scans one panel's bitmap
' for opaque black outline pixels row by row and turns their positions into per-row stitch
' offsets, row numbers and a stitch total in that panel's arrays. It reads SCALEWIDE, SCALELONG,
' BODYWIDE, BODYLONG, SLEEVEWIDE and SLEEVELONG, which PanelDraw sets, so a panel must be drawn
' before it is calculated. The menu handlers set PANEL or GRIDTYPE and then call RowCalculator or
' DrawGrid.
Option Explicit On

Imports System
Imports System.Drawing
Imports System.IO
Imports System.Math


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each draw writes a new snapshot file, PATHNAME\UNDO followed by the counter (for example
    ''' UNDO 3 becomes file "UNDO4"), before redrawing. KILLFILES counts how many such files exist.
    ''' </summary>
    Private Sub ButtonDraw()
        UNDO += 1 'keep "UNDO" file from overwriting
        KILLFILES += 1 'mark the files for deletion when program closes
        ToolStripButtonUNDO.Enabled = True
        FILENAME = PATHNAME & "\UNDO" & UNDO
        FileOpen(1, FILENAME, OpenMode.Output)
        ' The order of fields here is the file's layout, so it must match whatever reads these
        ' undo files back.
        PrintLine(1, NF, NB, LENGTH, WAISTLONG, RIBLONG, CHEST, WAIST, BOTTOMS, ARMHOLE, SHOULDER, _
                 NECKWIDE, NECKLONGF, NECKLONGB, KEYWIDE, NOTCHWIDE, KEYLONG, NOTCHLONG, SLEEVE, MIDARMLONG, _
                 CUFFLONG, UPARM, MIDARM, LOWARM, CUFFWIDE, TAPER, CAP, CAPWIDE, RAGWIDE, RAGTYPE, INSET, _
                 TABWIDE, TABLONG, SLEEVESTYLE, RIBWIDE, INSETF, INSETB, UWIDTHF, UWIDTHB, OVERLAP_L, OVERLAP_R, _
                 VESTINSET, NECKLONGF_L, NECKLONGF_R, PELRINEX, CM, SADDLEWIDE, BUSTLONG, DARTW, DARTL, _
                 MIDRIFF, MIDRIFFLONG, CHESTBAND, YOKELONG, YOKEWIDE, YOKESECTIONS, SKIRTLONG, BANDLONG, BANDWIDE, _
                 HEM, HEMLONG, HIPSHAPE, PANTLONG, INSEAM, HIPLONG, KNEELONG, LEGCUFFLONG, WAISTLINE, HIP, THIGH, KNEE, LEGBOTTOM, _
                 LEGCUFF, FCROTCH, BCROTCH, CROTCHWIDE, CROTCHLONG, DARTWIDE, DARTLONG, PANELS, SHORTSLONG, _
                 SG, RG, S, SETS, PANT_S, SKIRT_S, BRIEF_S)

        FileClose(1)
        PanelDraw()
    End Sub


    ''' <summary>
    ''' Validates the measurements, sets the shared scale values, then calls each panel drawing
    ''' routine and copies the results to the graphics tab.
    ''' </summary>
    Private Sub PanelDraw()
        '--if no measurement checks to see if Screen Resolution can be adjusted
        '-- or if form has been resized
        On Error GoTo 1
        ' Later steps divide by CHEST, SG and RG, so any zero stops the draw and sends the user to
        ' the sizing tab.
        If CHEST = 0 Or RG = 0 Or SG = 0 Then
            MsgBox("CHECK YARN GAUGES OR MEASUREMENTS ARE NOT '0'!")
            TabControl1.SelectTab(TabPageSizing)
        Else

            ' Upper arm width is tied to the armhole, at twice its value.
            NumericUpDown_Uparm.Value = 2 * NumericUpDown_Armhole.Value
            ' Colours are reset first so only values clamped on this pass are shown in red.
            NumericUpDown_NecklongF.ForeColor = Color.Black
            NumericUpDown_NecklongB.ForeColor = Color.Black
            NumericUpDown_Neckwide.ForeColor = Color.Black
            NumericUpDown_Shoulder.ForeColor = Color.Black



            ' Neck depths have a floor of 0.1 and neck width a floor of CM. A value raised to its
            ' floor is flagged red.
            If NECKLONGF <= 0.1 Then
                NECKLONGF = 0.1
                NumericUpDown_NecklongF.ForeColor = Color.Red

            End If
            If (NECKLONGB) <= 0.1 Then
                NECKLONGB = 0.1
                NumericUpDown_NecklongB.ForeColor = Color.Red
            End If
            If NECKWIDE <= CM Then
                NECKWIDE = CM
                NumericUpDown_Neckwide.ForeColor = Color.Red
            End If
            ' Shoulder is capped just under half the chest. For example, CHEST 40 gives a cap of
            ' 19.5.
            If SHOULDER >= (CHEST / 2 - 0.5) Then
                SHOULDER = CHEST / 2 - 0.5
                NumericUpDown_Shoulder.ForeColor = Color.Red
            End If
            ' MAXBODY becomes the largest of chest, waist and bottom widths, and MAXSLEEVE the
            ' largest of the three arm widths.
            If CHEST >= WAIST Then
                MAXBODY = CHEST
            Else
                MAXBODY = WAIST
            End If
            If BOTTOMS > MAXBODY Then
                MAXBODY = BOTTOMS
            End If
            If UPARM >= MIDARM Then
                MAXSLEEVE = UPARM
            Else
                MAXSLEEVE = MIDARM
            End If
            If LOWARM > MAXSLEEVE Then
                MAXSLEEVE = LOWARM
            End If

            ' The drawing width fits the wider of half the body and the widest sleeve. For
            ' example, MAXBODY 40 gives 20; against MAXSLEEVE 14, SCALEWIDE is 20.
            If MAXBODY / 2 >= MAXSLEEVE Then
                SCALEWIDE = MAXBODY / 2
            Else
                SCALEWIDE = MAXSLEEVE
            End If
            ' S picks the sleeve construction. Each case sets how far the sleeve reaches above the
            ' underarm, SETIN, and the drawing length SCALELONG, which is the longer of body and
            ' sleeve.
            Select Case S


                Case 1
                    SETIN = 0
                    If LENGTH > SLEEVE Then
                        SCALELONG = LENGTH
                    Else
                        SCALELONG = SLEEVE
                    End If
                ' In case 2 the sleeve runs the full armhole depth. INSET and RAGWIDE get defaults
                ' of CM and a quarter of the neck width when they are zero.
                Case 2
                    SETIN = 0
                    If LENGTH > SLEEVE + ARMHOLE Then
                        SCALELONG = LENGTH
                    Else
                        SCALELONG = SLEEVE + ARMHOLE
                    End If
                    If INSET = 0 Then
                        INSET = CM
                    End If
                    If RAGWIDE = 0 Then RAGWIDE = NECKWIDE / 4
                Case 3
                    ' SETIN is how far the shoulder line falls short of the body edge on each
                    ' side. For example, CHEST 40 and SHOULDER 16 give 10 - 8 = 2.
                    SETIN = CHEST / 4 - SHOULDER / 2
                    If SETS = 1 Then
                        ' When SETS is 1 the sleeve uses a cap, defaulting to 0.7 of the armhole
                        ' when unset, instead of SETIN.
                        If NumericUpDown_Cap.Value = 0 Then NumericUpDown_Cap.Value = 0.7 * ARMHOLE
                        If LENGTH > SLEEVE + CAP Then
                            SCALELONG = LENGTH
                        Else
                            SCALELONG = SLEEVE + CAP
                        End If
                    Else
                        If LENGTH > SLEEVE + SETIN Then
                            SCALELONG = LENGTH
                        Else
                            SCALELONG = SLEEVE + SETIN
                        End If

                        ' With no overhang, the shoulder is widened to half the chest.
                        If SETIN <= 0 Then
                            NumericUpDown_Shoulder.Value = CHEST / 2
                        End If

                    End If

                Case 4
                    SETIN = 0

                    If LENGTH > SLEEVE Then
                        SCALELONG = LENGTH
                    Else
                        SCALELONG = SLEEVE
                    End If
                    ' Case 4 panels are knitted sideways, so the body length in stitches must fit
                    ' on the machine. For example, SG 5, LENGTH 25 and RIBLONG 3 need 110 needles.
                    If MAXNEEDLE < SG * (LENGTH - RIBLONG) Then
                        MsgBox("NOT ENOUGH NEEDLES FOR YOUR STITCHES!" & vbLf & _
                               "Reduce Stitch Gauge or Sweater Length!", 16, "MESSAGE")
                    End If
                    ' This style allows no bottom shaping or taper, so the waist is forced to the
                    ' chest and the taper is cleared.
                    If BOTTOMS <> WAIST Then
                        NumericUpDown_Waist.Value = CHEST 'SHAPING TOP WITHOUT BOTTOM
                    End If
                    If TAPER > 0 Then NumericUpDown_Taper.Value = 0
            End Select

            ' These values feed the angled-panel scaling in RowCalculator.
            BODYWIDE = MAXBODY / 2
            BODYLONG = LENGTH
            Select Case (S)
                Case 1, 4
                    SLEEVEWIDE = MAXSLEEVE
                    SLEEVELONG = SLEEVE
                Case 2
                    SLEEVEWIDE = MAXSLEEVE
                    SLEEVELONG = SLEEVE + ARMHOLE
                Case 3
                    SLEEVEWIDE = MAXSLEEVE
                    If SETS = 1 Then
                        SLEEVELONG = SLEEVE + CAP
                    Else
                        SLEEVELONG = SLEEVE + SETIN
                    End If
            End Select

            ' Computed once, on the first draw, as the form's size relative to an 800 by 600
            ' reference with a 5% margin. Later draws reuse the stored values.
            If HEIGHTADJUST = 0 Then 'ADJUSTED FOR DIFFERENT SCREEN AND FORM SIZES
                HEIGHTADJUST = 0.95 * Me.Height / 600
                WIDTHADJUST = 0.95 * Me.Width / 800
            End If

            If Err.Number = 0 Then
                SleevePanel()
            End If
            If Err.Number = 0 Then
                FrontLPanel()
            End If
            ' FrontRPanel mirrors the left front image, so FrontLPanel must run before it.
            If Err.Number = 0 Then
                FrontRPanel()
            End If
            If Err.Number = 0 Then
                BackPanel()
            End If

            ' Clears the error state before the designs are copied to the graphics tab boxes.
            Err.Number = 0
            PictureBoxGraphicsFrontL.Image = PictureBox_DesignFL.Image
            PictureBoxGraphicsFrontR.Image = PictureBox_DesignFR.Image
            PictureBoxGraphicsBack.Image = PictureBox_DesignB.Image
            PictureBoxGraphicsSleeve.Image = PictureBox_DesignS.Image

        End If
        Exit Sub

1:
        ' Reached only through the error jump.
        MsgBox("CHECK FOR INCORRECT PANEL MEASUREMENTS!")

    End Sub

    ''' <summary>
    ''' Builds the right front as a mirror image of the left front. The image passes through the
    ''' system clipboard, which replaces whatever the user had copied.
    ''' </summary>
    Sub FrontRPanel()

        ' Both sides are based on the tab height, so the box starts square before the width and
        ' height adjustments.
        PictureBox_DesignFR.Width = 0.9 * TabControl1.Height * WIDTHADJUST
        PictureBox_DesignFR.Height = 0.9 * TabControl1.Height * HEIGHTADJUST
        Dim B As New Bitmap(PictureBox_DesignFR.Width, PictureBox_DesignFR.Height)
        My.Computer.Clipboard.SetImage(PictureBox_DesignFL.Image) 'COPY DESIGN 
        B = My.Computer.Clipboard.GetImage 'LOAD BITMAP FROM CLIPBOARD
        ' A horizontal flip turns the left front shape into the right front.
        B.RotateFlip(RotateFlipType.RotateNoneFlipX)
        PictureBox_DesignFR.Image = B

        ' Both picture boxes now refer to the same bitmap object.
        PictureBox_CopyDesignFR.Image = B

    End Sub

    Private Sub ToolStripMenuItemCalcFR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemCalcFR.Click
        ' PANEL tells RowCalculator which image to scan and which arrays to fill: 1 right front, 2
        ' left front, 3 back, 4 sleeve.
        PANEL = 1 'front right
        RowCalculator()

    End Sub

    Private Sub ToolStripMenuItemCalcFL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemCalcFL.Click
        PANEL = 2 'front left
        RowCalculator()
    End Sub

    Private Sub ToolStripMenuItemCalcBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemCalcBack.Click
        PANEL = 3 'back 
        RowCalculator()
    End Sub

    Private Sub ToolStripMenuItemCalcSleeve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemCalcSleeve.Click
        PANEL = 4 'sleeve 
        RowCalculator()
    End Sub

    Private Sub ToolStripMenuItemCalcALL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemCalcALL.Click
        ' Runs all four panels in turn. PANEL is left at 5 after the loop.
        For PANEL = 1 To 4
            RowCalculator()
        Next
        ' Style 4 shows Yes and No buttons, and a return value of 6 means Yes.
        X = MsgBox("ALL PANELS CALCULATED!   GO TO TEXT PRINTOUT?", 4, )
        If X = 6 Then
            TabControl1.SelectTab(TabPageText) 'Yes
            PrintDesignText()
        End If

    End Sub

    ''' <summary>
    ''' Converts one panel outline into knitting rows. Every row between the top and bottom outline
    ''' pixels gets its left and right edge turned into signed stitch counts from the centre, with a
    ''' row count alongside.
    ''' </summary>
    Sub RowCalculator()
        'SAVES BITMAP WITH ROWS AND PIXELS TO MEMORY
        ReDim ROW(Me.Height), STARTROW_L(Me.Height), ENDROW_R(Me.Height)
        ReDim Preserve FROW(Me.Height)

        Dim ANGLE As Single
        Dim PICTURE As Bitmap = PictureBox_DesignB.Image
        Select Case PANEL
            Case 1 'FRONT RIGHT
                ReDim FROW(Me.Height), FR_STARTROW(Me.Height), FR_ENDROW(Me.Height)
                PICTURE = PictureBox_DesignFR.Image
                ProgressBar.Left = PictureBox_CopyDesignFR.Left
                ProgressBar.Top = PictureBox_CopyDesignFR.Top
                ANGLE = ANGLE_F
            Case 2  'FRONT LEFT
                ReDim FROW(Me.Height), FL_STARTROW(Me.Height), FL_ENDROW(Me.Height)
                PICTURE = PictureBox_DesignFL.Image
                ProgressBar.Left = PictureBox_CopyDesignFL.Left
                ProgressBar.Top = PictureBox_CopyDesignFL.Top
                ANGLE = ANGLE_F

            Case 3 'BACK
                ReDim BROW(Me.Height), BSTARTROW(Me.Height), BENDROW(Me.Height)
                ReDim BSTARTROW_LC(Me.Height), BSTARTROW_RC(Me.Height)
                PICTURE = PictureBox_DesignB.Image

                ProgressBar.Left = PictureBox_CopyDesignB.Left
                ProgressBar.Top = PictureBox_CopyDesignB.Top
                ANGLE = ANGLE_B
            Case 4 'SLEEVE
                ReDim SROW(Me.Height), SSTARTROW(Me.Height), SENDROW(Me.Height)
                PICTURE = PictureBox_DesignS.Image

                ProgressBar.Left = PictureBox_CopyDesignS.Left
                ProgressBar.Top = PictureBox_CopyDesignS.Top
                ANGLE = ANGLE_S
        End Select
        ProgressBar.Value = 1
        ' Straight panels use a fixed 0.99 factor; angled panels use the user's scale factor
        ' instead.
        If ANGLE = 0 Then
            SCALEFACTOR = 0.99
        Else
            SCALEFACTOR = NumericUpDownScalefactor.Value

        End If
        ' The scan works on a copy, so the red marks land on the copy shown in the CopyDesign box
        ' and not on the design image.
        Dim ROWGRAPHIC As New Bitmap(PICTURE)
        Dim C As Integer = 0 'counter number
        Dim I, J As Integer
        Dim T, B As Single
        Dim PIXELCOLOR_RED As Color

        Me.Cursor = Cursors.WaitCursor
        ProgressBar.Visible = True
        ' Scanning up from the bottom, T becomes the lowest row with an opaque black pixel.
        ' Antialiased grey pixels do not match. If nothing is found, T stays 0.
        For I = ROWGRAPHIC.Height - 1 To 0 Step -1 'textrr bottom row
            For J = 0 To ROWGRAPHIC.Width - 1
                PIXELCOLOR_RED = ROWGRAPHIC.GetPixel(J, I)
                If PIXELCOLOR_RED = Color.FromArgb(255, 0, 0, 0) Then 'BLACK
                    T = I
                    Exit For
                End If
            Next
            ProgressBar.Increment(1)
            If T > 0 Then Exit For
        Next

        ' Scanning down from the top, B becomes the highest row with an outline pixel.
        For I = 0 To ROWGRAPHIC.Height - 1
            For J = 0 To ROWGRAPHIC.Width - 1

                PIXELCOLOR_RED = ROWGRAPHIC.GetPixel(J, I)
                If PIXELCOLOR_RED = Color.FromArgb(255, 0, 0, 0) Then
                    B = I
                    Exit For
                End If
            Next
            ProgressBar.Increment(1)
            If B > 0 Then Exit For
        Next


        Me.Cursor = Cursors.Default
        ProgressBar.Maximum = 2 * (T - B) 'rough guess
        ' SCALESTS is pixels per stitch and SCALEROW is pixels per row. For example, a 400 px wide
        ' image with SG 5 and SCALEWIDE 20 gives 400 / 100 = 4 px per stitch.
        If ANGLE = 0 Then
            SCALESTS = ROWGRAPHIC.Width / (SG * SCALEWIDE)
            SCALEROW = ROWGRAPHIC.Height / (RG * SCALELONG)
        Else
            Select Case PANEL

                ' For angled panels one axis is reduced by the panel's aspect ratio, so stitches
                ' and rows keep the shape's proportions.
                Case 4 'SLEEVE
                    If SLEEVELONG >= SLEEVEWIDE Then
                        SCALESTS = SLEEVEWIDE / SLEEVELONG * ROWGRAPHIC.Width / (SG * SLEEVEWIDE)
                        SCALEROW = ROWGRAPHIC.Height / (RG * SLEEVELONG)
                    Else
                        SCALESTS = ROWGRAPHIC.Width / (SG * SLEEVEWIDE)
                        SCALEROW = SLEEVELONG / SLEEVEWIDE * ROWGRAPHIC.Height / (RG * SLEEVELONG)
                    End If

                Case Else
                    SCALESTS = ROWGRAPHIC.Width / (SG * BODYWIDE)
                    SCALEROW = BODYLONG / BODYWIDE * ROWGRAPHIC.Height / (RG * BODYLONG)
            End Select
        End If
        ' Body panels in style 4 lie sideways, so the horizontal axis is scaled by length and
        ' stitch gauge and the vertical axis by width and row gauge.
        If S = 4 And PANEL <> 4 Then
            SCALESTS = ROWGRAPHIC.Width / (SG * SCALELONG)
            SCALEROW = ROWGRAPHIC.Height / (RG * SCALEWIDE)
        End If
        Me.Cursor = Cursors.WaitCursor
        C = 1
        ' Left edge pass. For each row from B down to T, the first black pixel from the left is
        ' marked red. If the row has none, J ends at the image width. C is incremented before
        ' storing, so entries start at index 2.
        For I = B To T Step +1
            ProgressBar.Increment(1)
            For J = 0 To ROWGRAPHIC.Width - 1
                PIXELCOLOR_RED = ROWGRAPHIC.GetPixel(J, I)
                If PIXELCOLOR_RED = Color.FromArgb(255, 0, 0, 0) Then
                    ROWGRAPHIC.SetPixel(J, I, Color.Red)

                    Exit For
                End If
            Next
            C += 1
            If S = 4 And PANEL <> 4 Then
                ' Offsets are measured from the centre. For example, SG 5 and SCALEWIDE 20 put the
                ' centre at 50 stitches; J 80 at 4 px per stitch is 20, so (50 - 20) / 0.99 rounds
                ' to 30.
                STARTROW_L(C) = CInt((RG * SCALEWIDE / 2 - J / SCALESTS) / SCALEFACTOR)
            Else
                STARTROW_L(C) = CInt((SG * SCALEWIDE / 2 - J / SCALESTS) / SCALEFACTOR)
            End If
            ' This counts rows up from the bottom line T, but the right edge pass below overwrites
            ' every ROW entry with counts from the top.
            ROW(C) = (0 - CInt(((I - T - 1) / SCALEROW) / SCALEFACTOR))

        Next
        C = 1

        For I = B To T Step +1
            ProgressBar.Increment(1)
            ' Right edge pass: the same rows are scanned from the right to find the outer right
            ' edge.
            For J = ROWGRAPHIC.Width - 1 To 0 Step -1

                PIXELCOLOR_RED = ROWGRAPHIC.GetPixel(J, I)
                If PIXELCOLOR_RED = Color.FromArgb(255, 0, 0, 0) Then
                    ROWGRAPHIC.SetPixel(J, I, Color.Red)
                    Exit For
                End If
            Next
            C += 1
            If S = 4 And PANEL <> 4 Then
                STARTROW_R(C) = CInt((RG * SCALEWIDE / 2 - J / SCALESTS) / SCALEFACTOR)
            Else
                STARTROW_R(C) = CInt((SG * SCALEWIDE / 2 - J / SCALESTS) / SCALEFACTOR)
            End If
            ROW(C) = CInt(((I - B + 1) / SCALEROW) / SCALEFACTOR)
        Next
        Me.Cursor = Cursors.Default
        ' For an unangled back not in style 4, two more passes scan outward from the vertical
        ' centre line. They find the nearest outline pixel on each side, which marks the inner
        ' edge that B_STITCHSUM measures against. If the left side has none, J ends at -1.
        If PANEL = 3 And S <> 4 And ANGLE_B = 0 Then
            Me.Cursor = Cursors.WaitCursor
            C = 1
            For I = B To T Step +1
                For J = ROWGRAPHIC.Width / 2 To 0 Step -1

                    PIXELCOLOR_RED = ROWGRAPHIC.GetPixel(J, I)
                    If PIXELCOLOR_RED = Color.FromArgb(255, 0, 0, 0) Then
                        ROWGRAPHIC.SetPixel(J, I, Color.Red)
                        Exit For
                    End If
                Next
                C += 1

                BSTARTROW_LC(C) = CInt((SG * SCALEWIDE / 2 - J / SCALESTS) / SCALEFACTOR)
                BROW(C) = CInt(((I - B + 1) / SCALEROW) / SCALEFACTOR)
                ProgressBar.Increment(1)
            Next
            C = 1
            For I = B To T Step +1
                For J = ROWGRAPHIC.Width / 2 To ROWGRAPHIC.Width - 1 Step +1

                    PIXELCOLOR_RED = ROWGRAPHIC.GetPixel(J, I)
                    If PIXELCOLOR_RED = Color.FromArgb(255, 0, 0, 0) Then
                        ROWGRAPHIC.SetPixel(J, I, Color.Red)
                        Exit For
                    End If
                Next
                C += 1
                BSTARTROW_RC(C) = CInt((SG * SCALEWIDE / 2 - J / SCALESTS) / SCALEFACTOR)
                BROW(C) = CInt(((I - B + 1) / SCALEROW) / SCALEFACTOR)
                ProgressBar.Increment(1)
            Next
            Me.Cursor = Cursors.Default
        End If
        Me.Cursor = Cursors.WaitCursor
        Dim S_STITCHSUM, FL_STITCHSUM, FR_STITCHSUM, B_STITCHSUM As Single


        ' C is the last array index written, and the loops below use it as their upper limit.
        TOTALROWS = C 'FOR LOOP IN DESIGN LAYOUT
        Select Case PANEL
            Case 1
                PictureBox_CopyDesignFR.Image = ROWGRAPHIC
                FR_STITCHSUM = 0
                ' Steps through the pixel-row arrays by SCALEROW and divides the index by it, so
                ' each stored entry holds one knitted row.
                For I = 1 To TOTALROWS Step SCALEROW
                    FROW(I / SCALEROW) = ROW(I)
                    FR_STARTROW(I / SCALEROW) = STARTROW_L(I)
                    FR_ENDROW(I / SCALEROW) = STARTROW_R(I)
                    ' Each row adds its edge-to-edge width. The total is rounded to the nearest
                    ' hundred; for example, 1234 becomes 12.34, then 12, then 1200.
                    FR_STITCHSUM += Abs(STARTROW_L(I) - (STARTROW_R(I) + 1))
                Next
                FR_Stitches = 100 * CInt(FR_STITCHSUM / 100)
                ' Angled panels take their row count from the pixel height T - B instead of the
                ' scaled count.
                TOTALROWS_FR = (C / SCALEROW)
                If ANGLE_F <> 0 Then
                    TOTALROWS_FR = (T - B)
                End If
            Case 2
                PictureBox_CopyDesignFL.Image = ROWGRAPHIC
                FL_STITCHSUM = 0
                For I = 1 To TOTALROWS Step SCALEROW
                    FROW(I / SCALEROW) = ROW(I)
                    FL_STARTROW(I / SCALEROW) = STARTROW_L(I)
                    FL_ENDROW(I / SCALEROW) = STARTROW_R(I)
                    FL_STITCHSUM += Abs(STARTROW_L(I) - (STARTROW_R(I) + 1))
                Next
                FL_Stitches = 100 * CInt(FL_STITCHSUM / 100)
                TOTALROWS_FL = (C / SCALEROW)
                If ANGLE_F <> 0 Then
                    TOTALROWS_FL = (T - B)
                End If
            Case 3
                PictureBox_CopyDesignB.Image = ROWGRAPHIC
                B_STITCHSUM = 0
                For I = 1 To TOTALROWS Step SCALEROW
                    BROW(I / SCALEROW) = ROW(I)
                    BSTARTROW(I / SCALEROW) = STARTROW_L(I)
                    BENDROW(I / SCALEROW) = STARTROW_R(I)
                    BSTARTROW_LC(I / SCALEROW) = BSTARTROW_LC(I)
                    BSTARTROW_RC(I / SCALEROW) = BSTARTROW_RC(I)
                    ' For the back, only the two strips between each outer edge and the inner
                    ' centre-side outline count toward the stitch total.
                    B_STITCHSUM = B_STITCHSUM + Abs(STARTROW_L(I) - BSTARTROW_LC(I)) + Abs(STARTROW_R(I) - BSTARTROW_RC(I))
                Next
                B_Stitches = 100 * CInt(B_STITCHSUM / 100)
                TOTALROWS_B = (C / SCALEROW)
                If ANGLE_B <> 0 Then
                    TOTALROWS_B = (T - B)
                End If
            Case 4
                PictureBox_CopyDesignS.Image = ROWGRAPHIC
                S_STITCHSUM = 0
                For I = 1 To TOTALROWS Step SCALEROW
                    SROW(I / SCALEROW) = ROW(I)
                    SSTARTROW(I / SCALEROW) = STARTROW_L(I)
                    SENDROW(I / SCALEROW) = STARTROW_R(I)
                    ' The sleeve width is taken without the extra stitch that the front panels
                    ' add.
                    S_STITCHSUM += Abs(STARTROW_L(I) - STARTROW_R(I))
                Next
                S_Stitches = 100 * CInt(S_STITCHSUM / 100)
                TOTALROWS_S = (C / SCALEROW)
                If ANGLE_S <> 0 Then
                    TOTALROWS_S = T - B
                End If

        End Select
        PICTURE = ROWGRAPHIC

        Me.Cursor = Cursors.Default

        ProgressBar.Visible = False
    End Sub


    Private Sub ToolStripMenuGraphicRSGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuGraphicRSGrid.Click
        ' Grid views are blocked while a cut-and-sew width is active.
        If XWIDE > 0 Then
            MsgBox("Click Cut and Sew CANCEL Button!")
            Exit Sub
        End If
        ' GRIDTYPE selects what DrawGrid renders: 1, 2 and 5 are the right-side views with an
        ' INCREMENT of 5, and 3 and 4 are the sizing views.
        GRIDTYPE = 1
        INCREMENT = 5

        ' The large picture is sized from the tab control; GRIDADJUST narrows the width.
        PictureBoxGraphicsLarge.Width = 0.62 * TabControl1.Width / GRIDADJUST
        PictureBoxGraphicsLarge.Height = 0.91 * TabControl1.Height
        PanelCutNSew.Visible = False
        DrawGrid()

    End Sub

    Private Sub ToolStripMenuGraphicRSNoGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuGraphicRSNoGrid.Click
        If XWIDE > 0 Then
            MsgBox("Click Cut and Sew CANCEL Button!")
            Exit Sub
        End If
        GRIDTYPE = 2
        INCREMENT = 5

        PictureBoxGraphicsLarge.Width = 0.62 * TabControl1.Width / GRIDADJUST
        PictureBoxGraphicsLarge.Height = 0.91 * TabControl1.Height
        PanelCutNSew.Visible = False
        DrawGrid()
    End Sub

    Private Sub ToolStripMenuGraphicRSGridOnly_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuGraphicRSGridOnly.Click
        If XWIDE > 0 Then
            MsgBox("Click Cut and Sew CANCEL Button!")
            Exit Sub
        End If
        GRIDTYPE = 5
        INCREMENT = 5

        PictureBoxGraphicsLarge.Width = 0.62 * TabControl1.Width / GRIDADJUST
        PictureBoxGraphicsLarge.Height = 0.91 * TabControl1.Height
        PanelCutNSew.Visible = False
        DrawGrid()

    End Sub

    ''' <summary>
    ''' Also runs on a double-click of the large picture. Unlike the right-side handlers, GRIDTYPE
    ''' is set before the cut-and-sew check, and INCREMENT is left at its earlier value.
    ''' </summary>
    Private Sub ToolStripMenuGraphicSizingGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuGraphicSizingGrid.Click, PictureBoxGraphicsLarge.DoubleClick
        GRIDTYPE = 3
        If XWIDE > 0 Then
            MsgBox("Click Cut and Sew CANCEL Button!")
            Exit Sub
        End If

        PictureBoxGraphicsLarge.Width = 0.62 * TabControl1.Width / GRIDADJUST
        PictureBoxGraphicsLarge.Height = 0.91 * TabControl1.Height
        PanelCutNSew.Visible = False
        DrawGrid()
    End Sub

    ''' <summary>
    ''' Sizing view without the grid. It shares the earlier ordering: GRIDTYPE changes even when the
    ''' message blocks the redraw.
    ''' </summary>
    Private Sub ToolStripMenuGraphicSizingNoGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuGraphicSizingNoGrid.Click
        GRIDTYPE = 4
        If XWIDE > 0 Then
            MsgBox("Click Cut and Sew CANCEL Button!")
            Exit Sub
        End If
        PictureBoxGraphicsLarge.Width = 0.62 * TabControl1.Width / GRIDADJUST
        PictureBoxGraphicsLarge.Height = 0.91 * TabControl1.Height
        PanelCutNSew.Visible = False
        DrawGrid()
    End Sub

End Class
