' DrawGrid puts a grid with numbered rows and columns over one garment panel, sized from the
' shared stitch, row and measurement fields. It copies the image chosen by PANEL into a new
' bitmap, scales and shifts that bitmap so the panel's width and length in world units fill it,
' draws horizontal lines and then vertical lines in the style chosen by GRIDTYPE, and shows the
' result in the large picture box. The collar list handlers set COLLARTYPE, COLLARNAME, a preview
' image and a default TRIMWIDE, push that width into its up-down control and then call
' CollarTextView. The up-down handlers copy control values into the shared fields TRIMWIDE,
' LAPELDEEP, LAPELWIDE and LAPELNOTCH.
Imports System.Drawing.Text.TextRenderingHint
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub DrawGrid()
        ' PANEL 1 and 2 take ANGLE_F, 3 takes ANGLE_B and 4 takes ANGLE_S. A zero angle fixes
        ' SCALEFACTOR at 0.99; any other angle reads it from the control. Any other PANEL value
        ' leaves the large image, ANGLE and SCALEFACTOR as they were.
        Select Case PANEL
            Case 1
                PictureBoxGraphicsLarge.Image = PictureBoxGraphicsFrontR.Image
                ANGLE = ANGLE_F
                If ANGLE = 0 Then
                    SCALEFACTOR = 0.99
                Else
                    SCALEFACTOR = NumericUpDownScalefactor.Value
                End If
            Case 2
                PictureBoxGraphicsLarge.Image = PictureBoxGraphicsFrontL.Image
                ANGLE = ANGLE_F
                If ANGLE = 0 Then
                    SCALEFACTOR = 0.99
                Else
                    SCALEFACTOR = NumericUpDownScalefactor.Value
                End If
            Case 3
                PictureBoxGraphicsLarge.Image = PictureBoxGraphicsBack.Image
                ANGLE = ANGLE_B
                If ANGLE = 0 Then
                    SCALEFACTOR = 0.99
                Else
                    SCALEFACTOR = NumericUpDownScalefactor.Value
                End If
            Case 4
                PictureBoxGraphicsLarge.Image = PictureBoxGraphicsSleeve.Image
                ANGLE = ANGLE_S
                If ANGLE = 0 Then
                    SCALEFACTOR = 0.99
                Else
                    SCALEFACTOR = NumericUpDownScalefactor.Value
                End If
        End Select
        ' Drawing goes onto a copy, so the small panel image keeps no grid lines. The copy cannot
        ' be made if the large box has no image.
        Dim bmp As New Bitmap(PictureBoxGraphicsLarge.Image)
        Dim graph As Graphics = Graphics.FromImage(bmp)
        ' The state is captured before any transform, so restoring it later keeps the copied image
        ' untransformed and uncleared.
        Dim state As Drawing2D.GraphicsState = graph.Save()
        Dim pen As New Pen(Color.Black, 1)
        pen.DashStyle = Drawing2D.DashStyle.Dot
        ' A width-0 pen draws one device pixel wide whatever the scale transform. The dotted pen
        ' of width 1 is scaled along with the world units.
        Dim pen0 As New Pen(Color.Gray, 0)
        pen0.DashStyle = Drawing2D.DashStyle.Solid
        Dim pen1 As New Pen(Color.Black, 0)
        pen1.DashStyle = Drawing2D.DashStyle.Solid
        Dim pen3 As New Pen(Color.DarkBlue, 0)
        pen3.DashStyle = Drawing2D.DashStyle.Solid
        ' Example: CHANGEFONT 10, CHEST 100, CM 1 and SCALEFACTOR 1 give 100. The transform at the
        ' scale step then scales the text too. A size of zero or less makes the Font constructor
        ' throw.
        Dim drawFont As New Font("ARIAL", CHANGEFONT * 0.1 * CHEST / CM / SCALEFACTOR)
        Dim drawFormat As New StringFormat
        ' Vertical direction is used only for the column labels, so their numbers read downward.
        drawFormat.FormatFlags = StringFormatFlags.DirectionVertical
        ' Types 5 and 6 start from a white sheet and are then rewritten in the shared field as 1
        ' and 3. A second call therefore draws over the panel image.
        If GRIDTYPE > 4 Then
            graph.Clear(Color.White)
            If GRIDTYPE = 5 Then GRIDTYPE = 1
            If GRIDTYPE = 6 Then GRIDTYPE = 3
        Else
            graph.Restore(state)
        End If
        ' Example: SG 20, SCALEWIDE 5 and SCALEFACTOR 0.99 give a width of about 101 units. When S
        ' is 4 on a body panel, the long and wide scales trade axes.
        Dim Panelwidth As Single = SG * SCALEWIDE / SCALEFACTOR
        Dim Panellong As Single = RG * SCALELONG / SCALEFACTOR
        If S = 4 And PANEL <> 4 Then
            Panelwidth = SG * SCALELONG / SCALEFACTOR
            Panellong = RG * SCALEWIDE / SCALEFACTOR
        End If
        ' For the sleeve, both axes take the larger of SLEEVELONG and SLEEVEWIDE. For a body, both
        ' branches reduce to SG*BODYWIDE and RG*BODYWIDE, divided by SCALEFACTOR. A zero dimension
        ' here yields an infinite or undefined extent.
        If ANGLE <> 0 Then
            Select Case PANEL
                Case 4
                    If SLEEVELONG >= SLEEVEWIDE Then
                        Panelwidth = (SLEEVELONG / SLEEVEWIDE * SG * SLEEVEWIDE) / SCALEFACTOR
                        Panellong = RG * SLEEVELONG / SCALEFACTOR
                    Else
                        Panelwidth = SG * SLEEVEWIDE / SCALEFACTOR
                        Panellong = (SLEEVEWIDE / SLEEVELONG * RG * SLEEVELONG) / SCALEFACTOR
                    End If
                Case Else 'case for bodies
                    If BODYLONG >= BODYWIDE Then
                        Panelwidth = SG * BODYWIDE / SCALEFACTOR
                        Panellong = RG * BODYLONG / SCALEFACTOR / (BODYLONG / BODYWIDE)
                    Else
                        Panelwidth = (SG * BODYWIDE) / SCALEFACTOR
                        Panellong = (BODYWIDE / BODYLONG * RG * BODYLONG) / SCALEFACTOR
                    End If
            End Select
        End If
        ' Example: a 400-pixel bitmap with Panelwidth 100 gives 4 pixels per unit across.
        graph.ScaleTransform(bmp.Width / Panelwidth, bmp.Height / Panellong)
        ' The translation is prepended, so it applies in world units before scaling. With Xcenter
        ' 0, x runs from -Panelwidth/2 to +Panelwidth/2 around the centre.
        graph.TranslateTransform(Xcenter + Panelwidth / 2, Ycenter / Panellong)
        ' A black FONTCOLOR stays black. Any other brush becomes DarkBlue for the row labels and
        ' later DarkRed for the column labels.
        If FONTCOLOR Is Brushes.Black Then 'bitmap color
            FONTCOLOR = Brushes.Black
        Else
            FONTCOLOR = Brushes.DarkBlue
        End If
        Select Case GRIDTYPE
            Case 1, 2 '/*ISO,RPLY DIN gridtype girono*/
                ' Types 1 and 2 both pass through here, but only type 1 draws the thin rows, one
                ' every INCREMENT units. A zero INCREMENT would never advance the loop.
                For COUNTER = 0 To Panellong Step INCREMENT
                    If GRIDTYPE = 1 Then
                        If S = 4 And PANEL <> 4 Then
                            graph.DrawLine(pen0, -(Panelwidth / 2), COUNTER, Me.PictureBoxGraphicsLarge.Width, COUNTER)
                        Else
                            graph.DrawLine(pen0, -Panelwidth / 2, COUNTER, Me.PictureBoxGraphicsLarge.Width, COUNTER)
                        End If
                    End If
                Next
                ' Only steps of twice INCREMENT that land on a multiple of 10 get a heavy line and
                ' labels. For example, INCREMENT 5 hits every step, while INCREMENT 3 hits only 0,
                ' 30, 60 and so on.
                For COUNTER = 0 To Panellong Step INCREMENT * 2
                    If COUNTER / 10 = CInt(COUNTER / 10) Then
                        If S = 4 And PANEL <> 4 Then
                            If GRIDTYPE = 1 Then graph.DrawLine(pen1, -Panelwidth / 2, COUNTER, Me.PictureBoxGraphicsLarge.Width, COUNTER)
                            ' One label counts down from the length rounded down to tens; its
                            ' partner converts back to COUNTER. Example: Panellong 87 gives a base
                            ' of 80, and at COUNTER 20 the labels read 60 and 20.
                            graph.DrawString("" & CInt(10 * Fix(Panellong / 10) - COUNTER), drawFont, FONTCOLOR, -Panelwidth / 2, COUNTER)
                            graph.DrawString("" & CInt(10 * Fix(Panellong / 10) - CInt(10 * Fix(Panellong / 10) - COUNTER)), drawFont, FONTCOLOR, 0.8 * Panelwidth / 2, COUNTER)
                        Else
                            If GRIDTYPE = 1 Then graph.DrawLine(pen3, -Panelwidth / 2, COUNTER, Me.PictureBoxGraphicsLarge.Width, COUNTER)
                            graph.DrawString("" & CInt(10 * Fix(Panellong / 10) - COUNTER), drawFont, FONTCOLOR, 0.37 * Panelwidth, COUNTER - 3)
                            graph.DrawString("" & CInt(10 * Fix(Panellong / 10) - CInt(10 * Fix(Panellong / 10) - COUNTER)), drawFont, FONTCOLOR, -0.47 * Panelwidth, COUNTER - 3)
                        End If
                    End If
                Next
            ' One row is drawn every RG*CM units and Y counts the rows. When CM is 1 the labels
            ' are whole numbers; otherwise they have one decimal. Type 4 keeps the labels but
            ' draws no lines.
            Case 3, 4, -1
                Y = 0
                For COUNTER = 0 To Panellong Step RG * CM
                    'THICK
                    If CM = 1 Then
                        ' Example: RG 3, CM 1, Panellong 90. At COUNTER 30, Y is 10, so the labels
                        ' read 10, (30), 20 and (61), and the line sits one row above at 27.
                        If GRIDTYPE <> 4 Then graph.DrawLine(pen0, -(Panelwidth / 2), COUNTER - RG, Me.PictureBoxGraphicsLarge.Width, COUNTER - RG)
                        'LEFT TOP
                        graph.DrawString("" & Strings.Format(CM * Y, "00"), drawFont, FONTCOLOR, -0.38 * Panelwidth, COUNTER - 3)
                        'LEFT BOTTOM
                        graph.DrawString("" & Strings.Format(COUNTER, "(00)"), drawFont, FONTCOLOR, -0.49 * Panelwidth, COUNTER - 3)
                        'RIGHT TOP
                        graph.DrawString("" & Strings.Format(Panellong / RG - CM * Y, "00"), drawFont, FONTCOLOR, 0.3 * Panelwidth, COUNTER - 3)
                        'RIGHT BOTTOM
                        graph.DrawString("" & Strings.Format(Panellong - COUNTER + 1, "(00)"), drawFont, FONTCOLOR, 0.37 * Panelwidth, COUNTER - 3)
                    Else
                        If GRIDTYPE <> 4 Then graph.DrawLine(pen0, -(Panelwidth / 2), COUNTER, Me.PictureBoxGraphicsLarge.Width, COUNTER)
                        'LEFT TOP
                        graph.DrawString("" & Strings.Format(CM * Y, "0.0"), drawFont, FONTCOLOR, -0.37 * Panelwidth, COUNTER - 2)
                        'LEFT BOTTOM
                        graph.DrawString("" & Strings.Format(COUNTER, "(00)"), drawFont, FONTCOLOR, -0.47 * Panelwidth, COUNTER - 2)
                        'RIGHT TOP
                        If Panellong / RG - CM * Y > 0 Then graph.DrawString("" & Strings.Format(Panellong / RG - CM * Y, "0.0"), drawFont, FONTCOLOR, 0.31 * Panelwidth, COUNTER - 2)
                        'RIGHT BOTTOM
                        If Panellong - COUNTER > 0 Then graph.DrawString("" & Strings.Format(Panellong - COUNTER, "(00)"), drawFont, FONTCOLOR, 0.41 * Panelwidth, COUNTER - 2)
                    End If
                    Y += 1
                Next
                ' Type -1 adds dotted rows every RG*PAPERLONG*CM units on top of the ordinary
                ' rows.
                If GRIDTYPE = -1 Then
                    For COUNTER = 0 To Panellong Step RG * PAPERLONG * CM
                        graph.DrawLine(pen, -Panelwidth / 2, COUNTER, Me.PictureBoxGraphicsLarge.Width, COUNTER)
                    Next
                End If
            ' Type 7 splits the length into MAXNEEDLE/2 equal rows, and every tenth row is heavy
            ' and labelled. Example: MAXNEEDLE 200 gives 100 rows spaced Panellong/100 apart.
            Case 7
                X = 0
                For COUNTER = 0 To Panellong Step Panellong / (MAXNEEDLE / 2)
                    graph.DrawLine(pen0, -CInt(Me.PictureBoxGraphicsLarge.Width / 2), COUNTER, CInt(Me.PictureBoxGraphicsLarge.Width / 2), COUNTER)
                    If X / 10 = CInt(X / 10) Then
                        graph.DrawLine(pen1, -CInt(Me.PictureBoxGraphicsLarge.Width / 2), COUNTER, CInt(Me.PictureBoxGraphicsLarge.Width / 2), COUNTER)
                        graph.DrawString("" & Strings.Format(X, "00"), drawFont, Brushes.Black, -Panelwidth / 2, COUNTER - 3)
                        graph.DrawString("" & Strings.Format(X, "00"), drawFont, Brushes.Black, 0.9 * Panelwidth / 2, COUNTER - 3)
                    End If
                    X += 1
                Next
        End Select
        ' Runs after the row block has already made any non-black colour DarkBlue, so the column
        ' labels turn DarkRed.
        If FONTCOLOR Is Brushes.Black Then 'bitmap color
            FONTCOLOR = Brushes.Black
        Else
            FONTCOLOR = Brushes.DarkRed
        End If
        Select Case GRIDTYPE
            Case 1, 2 '/*ISO,RPLY DIN gridtype girono*/
                If S <> 4 Then
                    ' Every whole unit across the width is tested. Columns fall on multiples of
                    ' INCREMENT, and labels on multiples of 10. Lines stop RG*RIBLONG units short
                    ' of the picture box height.
                    For COUNTER = -CInt(Panelwidth / 2) To CInt(Panelwidth / 2)
                        If COUNTER / INCREMENT = CInt(COUNTER / INCREMENT) Then
                            If GRIDTYPE = 1 Then graph.DrawLine(pen0, COUNTER, 0, COUNTER, (Me.PictureBoxGraphicsLarge.Height - (RG * RIBLONG)))
                            If COUNTER / 10 = CInt(COUNTER / 10) Then
                                If GRIDTYPE = 1 Then graph.DrawLine(pen1, COUNTER, 0, COUNTER, (Me.PictureBoxGraphicsLarge.Height - (RG * RIBLONG)))
                                graph.DrawString("" & COUNTER, drawFont, FONTCOLOR, COUNTER - 4, 0.03 * Panellong, drawFormat)
                                graph.DrawString("" & COUNTER, drawFont, FONTCOLOR, COUNTER - 4, 0.95 * Panellong, drawFormat)
                            End If
                        End If
                    Next
                Else
                    For COUNTER = -CInt(Panelwidth / 2) To CInt(Panelwidth / 2)
                        If COUNTER / INCREMENT = CInt(COUNTER / INCREMENT) Then
                            If GRIDTYPE = 1 Then graph.DrawLine(pen0, COUNTER, 0, COUNTER, (Me.PictureBoxGraphicsLarge.Height - (RG * RIBLONG)))
                            If COUNTER / 10 = CInt(COUNTER / 10) Then
                                If GRIDTYPE = 1 Then graph.DrawLine(pen1, COUNTER, 0, COUNTER, (Me.PictureBoxGraphicsLarge.Height - (RG * RIBLONG)))
                                ' With S equal to 4, the labels are shifted so the top label
                                ' counts up from the left edge and the bottom one counts down.
                                ' Example: Panelwidth 100 gives an offset of 50, so COUNTER -50
                                ' reads 0 on top and 100 below.
                                graph.DrawString("" & COUNTER + 10 * CInt(Panelwidth / 20), drawFont, FONTCOLOR, COUNTER - 4, 0.02 * Panellong, drawFormat)
                                graph.DrawString("" & 10 * CInt(Panelwidth / 20) - COUNTER, drawFont, FONTCOLOR, COUNTER - 4, 0.93 * Panellong, drawFormat)
                            End If
                        End If
                    Next
                End If
            Case 3, 4, -1
                X = 0
                ' Columns run outward from the centre, leftward first and then rightward, with X
                ' restarting at 0. Labels therefore count from the centre on each side, and the
                ' centre column is drawn twice.
                If S <> 4 Or PANEL = 4 Then
                    For COUNTER = 0 To -CInt(Panelwidth / 2) Step -SG * CM
                        If GRIDTYPE <> 4 Then graph.DrawLine(pen0, COUNTER, 0, COUNTER, (Me.PictureBoxGraphicsLarge.Height - (RG * RIBLONG)))
                        If CM = 1 Then
                            graph.DrawString("" & Fix(CM * X), drawFont, FONTCOLOR, COUNTER - 4, 0.03 * Panellong, drawFormat)
                            graph.DrawString("" & Fix(CM * X), drawFont, FONTCOLOR, COUNTER - 4, 0.97 * Panellong, drawFormat)
                        Else
                            graph.DrawString("" & Strings.Format(CM * X, "0.0"), drawFont, FONTCOLOR, COUNTER, 0.03 * Panellong, drawFormat)
                            graph.DrawString("" & Strings.Format(CM * X, "0.0"), drawFont, FONTCOLOR, COUNTER, 0.97 * Panellong, drawFormat)
                        End If
                        X += 1
                    Next
                    X = 0
                    For COUNTER = 0 To CInt(Panelwidth / 2) Step SG * CM
                        If GRIDTYPE <> 4 Then graph.DrawLine(pen0, COUNTER, 0, COUNTER, (Me.PictureBoxGraphicsLarge.Height - (RG * RIBLONG)))
                        If CM = 1 Then
                            graph.DrawString("" & Fix(CM * X), drawFont, FONTCOLOR, COUNTER - 4, 0.03 * Panellong, drawFormat)
                            graph.DrawString("" & Fix(CM * X), drawFont, FONTCOLOR, COUNTER - 4, 0.97 * Panellong, drawFormat)
                        Else
                            graph.DrawString("" & Strings.Format(CM * X, "0.0"), drawFont, FONTCOLOR, COUNTER, 0.03 * Panellong, drawFormat)
                            graph.DrawString("" & Strings.Format(CM * X, "0.0"), drawFont, FONTCOLOR, COUNTER, 0.97 * Panellong, drawFormat)
                        End If
                        X += 1
                    Next
                Else

                    ' One pass from the left edge numbers the columns 0, 1, 2 and so on from left
                    ' to right.
                    For COUNTER = -CInt(Panelwidth / 2) To CInt(Panelwidth / 2) Step SG * CM
                        If GRIDTYPE <> 4 Then graph.DrawLine(pen0, COUNTER, 0, COUNTER, (Me.PictureBoxGraphicsLarge.Height - (RG * RIBLONG)))
                        graph.DrawString("" & Fix(CM * X), drawFont, FONTCOLOR, COUNTER - 4, 0.03 * Panellong, drawFormat)
                        graph.DrawString("" & Fix(CM * X), drawFont, FONTCOLOR, COUNTER - 4, 0.94 * Panellong, drawFormat)
                        X += 1
                    Next
                End If
                ' Type -1 adds dotted columns every SG*PAPERWIDE*CM units outward from the centre
                ' in both directions.
                If GRIDTYPE = -1 Then
                    For COUNTER = 0 To CInt(Panelwidth / 2) Step SG * PAPERWIDE * CM
                        graph.DrawLine(pen, COUNTER, 0, COUNTER, Me.PictureBoxGraphicsLarge.Height)
                    Next
                    For COUNTER = 0 To -CInt(Panelwidth / 2) Step -SG * PAPERWIDE * CM
                        graph.DrawLine(pen, COUNTER, 0, COUNTER, Me.PictureBoxGraphicsLarge.Height)
                    Next
                End If
            Case 7
                Y = 0
                ' MAXNEEDLE/2 equal columns are drawn, starting at the left edge. Every tenth
                ' column is heavy and is labelled at the top and near the bottom.
                For COUNTER = -Panelwidth / 2 To Panelwidth / 2 Step Panelwidth / (MAXNEEDLE / 2)
                    graph.DrawLine(pen0, COUNTER, 0, COUNTER, Me.PictureBoxGraphicsLarge.Height)
                    If Y / 10 = CInt(Y / 10) Then
                        graph.DrawLine(pen1, COUNTER, 0, COUNTER, Me.PictureBoxGraphicsLarge.Height)
                        graph.DrawString("" & Y, drawFont, Brushes.Black, COUNTER - 3, 0)
                        graph.DrawString("" & Y, drawFont, Brushes.Black, COUNTER - 3, 0.97 * Panellong)
                    End If
                    Y += 1
                Next
        End Select
        ' The new bitmap replaces the reference to the panel image, which stays with its small
        ' picture box. The bitmap itself stays undisposed because the large box now shows it.
        PictureBoxGraphicsLarge.Image = bmp
        graph.Dispose() : pen.Dispose() : pen0.Dispose() : pen1.Dispose() : pen3.Dispose() : drawFont.Dispose() : drawFormat.Dispose()
    End Sub
    Private Sub ComboBoxCollars1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxCollars1.SelectedIndexChanged
        ' The other list is cleared so that only the list holding the current choice shows text.
        ComboBoxCollars2.Text = ""
        ' Each choice sets a preview image, a collar type code, a name and a default width.
        ' Example: NECKWIDE 16 gives 8 for the straight, Peter Pan, Italian and turtleneck
        ' collars, 4.8 for the mandarin and 9.6 for the rolled collar.
        Select Case ComboBoxCollars1.SelectedIndex
            Case 0
                PictureBoxCollarTypes.Image = My.Resources.V_TRIM
                COLLARTYPE = 5
                COLLARNAME = "NECKLINE TRIM"
                TRIMWIDE = CM
            Case 1
                PictureBoxCollarTypes.Image = My.Resources.STRAIGHT
                COLLARTYPE = 3
                COLLARNAME = "STRAIGHT COLLAR"
                TRIMWIDE = 0.5 * NECKWIDE
            Case 2
                PictureBoxCollarTypes.Image = My.Resources.PETERPAN
                COLLARTYPE = 2
                COLLARNAME = "PETER PAN COLLAR"
                TRIMWIDE = 0.5 * NECKWIDE
            Case 3
                PictureBoxCollarTypes.Image = My.Resources.ITALIAN
                COLLARTYPE = 6
                COLLARNAME = "ITALIAN COLLAR"
                TRIMWIDE = 0.5 * NECKWIDE
            Case 4
                PictureBoxCollarTypes.Image = My.Resources.STANDING
                COLLARTYPE = 4
                COLLARNAME = "MANDARIN COLLAR"
                TRIMWIDE = 0.3 * NECKWIDE
                ' The warning is advisory; the selection still applies when NF lies between 4 and
                ' 10.
                If NF > 3 And NF < 11 Then
                    MsgBox("THIS COLLAR IS DESIGNED FOR ROUNDED NECKLINES!")
                End If
            Case 5
                PictureBoxCollarTypes.Image = My.Resources.TURTLE
                COLLARTYPE = 0
                COLLARNAME = "TURTLENECK"
                TRIMWIDE = 0.5 * NECKWIDE
                If NF > 3 And NF < 11 Then
                    MsgBox("THIS COLLAR IS DESIGNED FOR ROUNDED NECKLINES!")
                End If
            Case 6
                PictureBoxCollarTypes.Image = My.Resources.POLO
                COLLARTYPE = 1
                COLLARNAME = "ROLLED COLLAR"
                TRIMWIDE = 0.6 * NECKWIDE
                If NF > 3 And NF < 11 Then
                    MsgBox("THIS COLLAR IS DESIGNED FOR ROUNDED NECKLINES!")
                End If
        End Select
        ' Setting Value raises ValueChanged when the value differs, and that handler writes it
        ' back into TRIMWIDE. A width outside the control's Minimum and Maximum makes the
        ' assignment throw before CollarTextView runs.
        NumericUpDownCollarWidth.Value = TRIMWIDE
        CollarTextView()
    End Sub
    Private Sub ComboBoxCollars2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxCollars2.SelectedIndexChanged
        ComboBoxCollars1.Text = ""
        ' Index 0 and the Italian collar use the same type codes as in the first list, so either
        ' list can set them.
        Select Case ComboBoxCollars2.SelectedIndex
            Case 0
                PictureBoxCollarTypes.Image = My.Resources.V_TRIM
                COLLARTYPE = 5
                COLLARNAME = "NECKLINE TRIM"
                TRIMWIDE = CM
            Case 1
                PictureBoxCollarTypes.Image = My.Resources.TAILORED
                COLLARTYPE = 8
                COLLARNAME = "TAILORED COLLAR"
                TRIMWIDE = 0.4 * NECKWIDE
                ' The tailored collar also seeds the lapel controls, whose handlers set LAPELDEEP,
                ' LAPELWIDE and LAPELNOTCH. Example: NECKWIDE 20 and NECKLONGF 10 give a width of
                ' 8, a lapel length of 9 and a notch of 4.8.
                NumericUpDownLapelLong.Value = 0.9 * NECKLONGF
                NumericUpDownLapelwide.Value = TRIMWIDE
                NumericUpDownLapelNotchwide.Value = 0.6 * TRIMWIDE
                ' The selection still applies when NF is below 4 or above 8; only the message
                ' warns.
                If NF < 4 Or NF > 8 Then
                    MsgBox("THIS COLLAR IS DESIGNED FOR V-SHAPED NECKLINES!")
                End If
            Case 2
                PictureBoxCollarTypes.Image = My.Resources.ITALIAN
                COLLARTYPE = 6
                COLLARNAME = "ITALIAN COLLAR"
                TRIMWIDE = 0.5 * NECKWIDE
            Case 3
                PictureBoxCollarTypes.Image = My.Resources.SHAWL
                COLLARTYPE = 7
                COLLARNAME = "SHAWL COLLAR"
                TRIMWIDE = 0.5 * NECKWIDE
                If NF < 4 Or NF > 8 Then
                    MsgBox("THIS COLLAR IS DESIGNED FOR V-SHAPED NECKLINES!")
                End If
        End Select
        NumericUpDownCollarWidth.Value = TRIMWIDE
        CollarTextView()
    End Sub
    Private Sub ButtonCollarRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCollarRefresh.Click
        ' Recomputes the collar text from the current fields, for example after widths were edited
        ' by hand, without changing the selection.
        CollarTextView()
    End Sub
    Private Sub NumericUpDownCollarWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownCollarWidth.ValueChanged
        ' Fires on user edits and on the assignments in the list handlers alike, keeping the field
        ' in step with the control.
        TRIMWIDE = NumericUpDownCollarWidth.Value
    End Sub
    Private Sub NumericUpDownLapelLong_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownLapelLong.ValueChanged
        LAPELDEEP = NumericUpDownLapelLong.Value
    End Sub
    Private Sub NumericUpDownLapelwide_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownLapelwide.ValueChanged
        LAPELWIDE = NumericUpDownLapelwide.Value
    End Sub
    Private Sub NumericUpDownLapelNotchwide_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownLapelNotchwide.ValueChanged
        LAPELNOTCH = NumericUpDownLapelNotchwide.Value
    End Sub

End Class
