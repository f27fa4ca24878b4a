Imports System.Drawing.Drawing2D
Imports System.Math

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' The design panels. Each routine draws one closed outline in opaque black, one pixel wide and
    ' not antialiased, because RowCalculator finds the edges by pixels that are exactly black.
    ' Outlines are built in garment units: X is the distance from the centre line and H the
    ' height above the hem or cuff edge. PanelGraphics then maps them onto the bitmap in the
    ' scales that RowCalculator and DrawGrid read back.

    Sub SleevePanel()
        Dim B As Bitmap = PanelBitmap(PictureBox_DesignS)
        Dim P As New GraphicsPath
        Dim TOPX As Single = 0
        Dim TOPH As Single = SLEEVE
        P.AddLine(0, 0, CUFFWIDE / 2, 0)
        PanelTo(P, CUFFWIDE / 2, CUFFLONG)
        PanelTo(P, LOWARM / 2, CUFFLONG)
        Select Case SLEEVESTYLE
            Case 1 'CURVED SLEEVE
                P.AddCurve(New PointF() {New PointF(LOWARM / 2, CUFFLONG), New PointF(MIDARM / 2, SLEEVE - MIDARMLONG), New PointF(UPARM / 2, SLEEVE)})
            Case 2 'BELL SLEEVE #1: flares below the mid-arm point
                PanelQuarter(P, MIDARM / 2, SLEEVE - MIDARMLONG, False)
                PanelTo(P, UPARM / 2, SLEEVE)
            Case 3 'BELL SLEEVE #2: one flare from the underarm
                PanelQuarter(P, UPARM / 2, SLEEVE, False)
            Case Else 'STRAIGHT SLEEVE
                PanelTo(P, MIDARM / 2, SLEEVE - MIDARMLONG)
                PanelTo(P, UPARM / 2, SLEEVE)
        End Select
        Select Case S
            Case 2 'RAGLAN
                PanelTo(P, UPARM / 2 - INSET, SLEEVE)
                PanelRaglan(P, RAGWIDE / 2, SLEEVE + ARMHOLE)
                TOPX = RAGWIDE / 2
                TOPH = SLEEVE + ARMHOLE
            Case 3 'SET-IN
                TOPX = UPARM / 2 - SETIN
                TOPH = SLEEVE + SETIN
                Select Case SETS
                    Case 1 'CAP SLEEVE
                        TOPX = CAPWIDE / 2
                        TOPH = SLEEVE + CAP
                        PanelQuarter(P, TOPX, TOPH, True)
                    Case 2 'ANGLED
                        PanelTo(P, TOPX, TOPH)
                    Case 4 'GUSSET: a point on the centre line
                        TOPX = 0
                        PanelTo(P, TOPX, TOPH)
                    Case 5 'ROUNDED
                        PanelQuarter(P, TOPX, TOPH, True)
                    Case Else 'SQUARE
                        TOPX = UPARM / 2
                        PanelTo(P, TOPX, TOPH)
                End Select
            Case Else 'DROP SHOULDER AND SIDEWAYS: flat top
                TOPX = UPARM / 2
        End Select
        PanelTo(P, 0, TOPH)

        Dim G As Graphics = PanelGraphics(B, 0, SLEEVELONG, Max(SLEEVELONG, SLEEVEWIDE), ANGLE_S, False)
        PanelHalves(G, P)
        PictureBox_DesignS.Image = B
        PictureBox_CopyDesignS.Image = B
    End Sub

    Sub FrontLPanel()
        Dim B As Bitmap = PanelBitmap(PictureBox_DesignFL)
        Dim P As GraphicsPath = PanelBody(INSETF, NF, NECKLONGF, UWIDTHF)
        Dim BOT As Single = P.GetLastPoint.Y
        Dim I As Integer
        If NF = 3 Then 'KEYHOLE: half of it dips into the centre-front edge
            Dim PTS(24) As PointF
            For I = 0 To 24
                PTS(I) = New PointF(KEYWIDE / 2 * Sin(I * PI / 24), BOT - KEYLONG / 2 + KEYLONG / 2 * Cos(I * PI / 24))
            Next
            P.AddLines(PTS)
        End If
        ' Closing the figure draws the centre-front edge down to the hem.
        P.CloseFigure()
        Dim G As Graphics = PanelGraphics(B, BODYWIDE / 4, LENGTH, BODYWIDE, ANGLE_F, S = 4)
        G.DrawPath(New Pen(Color.Black, 0), P)
        PictureBox_DesignFL.Image = B
        PictureBox_CopyDesignFL.Image = B
    End Sub

    Sub BackPanel()
        Dim B As Bitmap = PanelBitmap(PictureBox_DesignB)
        Dim P As GraphicsPath = PanelBody(INSETB, NB, NECKLONGB, UWIDTHB)
        Dim G As Graphics = PanelGraphics(B, 0, LENGTH, BODYWIDE, ANGLE_B, S = 4)
        PanelHalves(G, P)
        If NB = 3 Then 'KEYHOLE hanging from the neck's lowest point
            G.DrawEllipse(New Pen(Color.Black, 0), -KEYWIDE / 2, LENGTH - NECKLONGB - KEYLONG, KEYWIDE, KEYLONG)
        End If
        PictureBox_DesignB.Image = B
        PictureBox_CopyDesignB.Image = B
    End Sub

    ''' <summary>
    ''' One half of the body, from the hem on the centre line out to the side, up the side and
    ''' armhole to the neck point, then along the neckline back to the centre line.
    ''' </summary>
    Private Function PanelBody(ByVal INSETX As Single, ByVal NECK As Single, ByVal DEEP As Single, ByVal UWIDE As Single) As GraphicsPath
        Dim P As New GraphicsPath
        Dim UNDERARM As Single = LENGTH - ARMHOLE
        Dim HW As Single = CHEST / 4 - INSETX
        P.AddLine(0, 0, RIBWIDE / 4, 0)
        PanelTo(P, RIBWIDE / 4, RIBLONG)
        PanelTo(P, BOTTOMS / 4, RIBLONG)
        If LENGTH - WAISTLONG > RIBLONG And LENGTH - WAISTLONG < UNDERARM Then PanelTo(P, WAIST / 4, LENGTH - WAISTLONG)
        PanelTo(P, CHEST / 4, UNDERARM)
        PanelTo(P, HW, UNDERARM)
        Select Case S
            Case 2 'RAGLAN: no shoulder line
                PanelTo(P, HW - INSET, UNDERARM)
                PanelRaglan(P, NECKWIDE / 2, LENGTH)
            Case 3 'SET-IN
                Select Case SETS
                    Case 1 : PanelQuarter(P, HW - SETIN, UNDERARM + ARMHOLE / 2, False) 'CAP SLEEVE
                    Case 2 : PanelTo(P, HW - SETIN, UNDERARM + SETIN) 'ANGLED
                    Case 3 : PanelTo(P, HW - SETIN, UNDERARM) 'SQUARE
                    Case 5 : PanelQuarter(P, HW - SETIN, UNDERARM + SETIN, False) 'ROUNDED
                End Select
                ' The gusset insert (SETS 4) slants straight to the armhole top.
                PanelTo(P, HW - SETIN, LENGTH - TAPER)
                PanelTo(P, NECKWIDE / 2, LENGTH)
            Case Else 'DROP SHOULDER AND SIDEWAYS
                PanelTo(P, HW, LENGTH - TAPER)
                PanelTo(P, NECKWIDE / 2, LENGTH)
        End Select

        Dim BOT As Single = LENGTH - DEEP
        Dim TW As Single = Min(TABWIDE, NECKWIDE) / 2
        Dim CW As Single = Min(CUTWIDE, NECKWIDE) / 2
        Dim NW As Single = Min(NOTCHWIDE, NECKWIDE) / 2
        Select Case NECK
            Case 0, 3 'ADJUSTABLE CREW, CREW + KEYHOLE
                PanelQuarter(P, 0, BOT, True)
            Case 1 'CREW + TAB
                PanelQuarter(P, TW, BOT, True)
                PanelTo(P, TW, BOT - TABLONG)
                PanelTo(P, 0, BOT - TABLONG)
            Case 2 'CREW + V-CUT
                PanelQuarter(P, CW, BOT, True)
                PanelTo(P, 0, BOT - CUTLONG)
            Case 4 'V-NECK
                PanelTo(P, 0, BOT)
            Case 5 'V-NECK + TAB
                PanelTo(P, TW, BOT)
                PanelTo(P, TW, BOT - TABLONG)
                PanelTo(P, 0, BOT - TABLONG)
            Case 6 'NOTCH V-NECK
                PanelTo(P, NW, BOT + NOTCHLONG)
                PanelTo(P, NW, BOT)
                PanelTo(P, 0, BOT)
            Case 7 'ROUNDED V-NECK: |x/a|^1.5 + |y/b|^1.5 = 1
                Dim PTS(24) As PointF
                Dim I As Integer
                For I = 0 To 24
                    PTS(I) = New PointF(NECKWIDE / 2 * Cos(I * PI / 48) ^ (4 / 3), LENGTH - DEEP * Sin(I * PI / 48) ^ (4 / 3))
                Next
                P.AddLines(PTS)
            Case 8 'S-CURVE V-NECK
                P.AddBezier(NECKWIDE / 2, LENGTH, NECKWIDE / 2, LENGTH - DEEP / 2, 0, LENGTH - DEEP / 2, 0, BOT)
            Case 9 'U-NECK
                PanelQuarter(P, Min(UWIDE, NECKWIDE) / 2, BOT, True)
                PanelTo(P, 0, BOT)
            Case 10 'INVERTED U-NECK
                PanelQuarter(P, 0, BOT, False)
            Case 11 'SQUARE NECK
                PanelTo(P, NECKWIDE / 2, BOT)
                PanelTo(P, 0, BOT)
            Case 12 'BOAT NECK
                PanelTo(P, 0, LENGTH)
            Case 13 'CREW + S-CURVE VEE
                PanelQuarter(P, CW, BOT, True)
                P.AddBezier(CW, BOT, CW, BOT - CUTLONG / 2, 0, BOT - CUTLONG / 2, 0, BOT - CUTLONG)
            Case 14 'CREW + NOTCH VEE
                PanelQuarter(P, NW, BOT, True)
                PanelTo(P, 0, BOT - NOTCHLONG)
        End Select
        Return P
    End Function

    Private Sub PanelTo(ByVal P As GraphicsPath, ByVal X As Single, ByVal H As Single)
        P.AddLine(P.GetLastPoint, New PointF(X, H))
    End Sub

    ''' <summary>
    ''' A quarter ellipse from the path's last point to (X1, H1). DOWNFIRST leaves the start
    ''' straight up or down and meets the end level, as a crew neck does; otherwise it leaves the
    ''' start level and meets the end going straight up or down.
    ''' </summary>
    Private Sub PanelQuarter(ByVal P As GraphicsPath, ByVal X1 As Single, ByVal H1 As Single, ByVal DOWNFIRST As Boolean)
        Dim START As PointF = P.GetLastPoint
        Dim PTS(24) As PointF
        Dim I As Integer
        For I = 0 To 24
            If DOWNFIRST Then
                PTS(I) = New PointF(X1 + (START.X - X1) * Cos(I * PI / 48), START.Y + (H1 - START.Y) * Sin(I * PI / 48))
            Else
                PTS(I) = New PointF(START.X + (X1 - START.X) * Sin(I * PI / 48), H1 - (H1 - START.Y) * Cos(I * PI / 48))
            End If
        Next
        P.AddLines(PTS)
    End Sub

    ''' <summary>
    ''' The raglan line: straight for RAGTYPE 2, a curve bowing into the panel for RAGTYPE 1.
    ''' </summary>
    Private Sub PanelRaglan(ByVal P As GraphicsPath, ByVal X As Single, ByVal H As Single)
        If RAGTYPE = 1 Then
            PanelQuarter(P, X, H, False)
        Else
            PanelTo(P, X, H)
        End If
    End Sub

    Private Sub PanelHalves(ByVal G As Graphics, ByVal P As GraphicsPath)
        Dim PEN As New Pen(Color.Black, 0)
        G.DrawPath(PEN, P)
        ' The mirror image about the centre line completes the outline.
        G.ScaleTransform(-1, 1)
        G.DrawPath(PEN, P)
        G.ScaleTransform(-1, 1)
    End Sub

    Private Function PanelBitmap(ByVal BOX As PictureBox) As Bitmap
        BOX.Width = 0.9 * TabControl1.Height * WIDTHADJUST
        BOX.Height = 0.9 * TabControl1.Height * HEIGHTADJUST
        Return New Bitmap(BOX.Width, BOX.Height)
    End Function

    ''' <summary>
    ''' Clears the bitmap and sets the transform from garment units to pixels. Upright panels take
    ''' 0.99 * Width / SCALEWIDE across and 0.99 * Height / SCALELONG up, with the centre line at
    ''' the middle (XC moved there) and the hem at 0.995 * Height. TURN lays the panel sideways,
    ''' hem on the left. An angled panel is turned counter-clockwise about its own centre at the
    ''' image centre, in the scale of the scale factor over D.
    ''' </summary>
    Private Function PanelGraphics(ByVal B As Bitmap, ByVal XC As Single, ByVal PANELLONG As Single, ByVal D As Single, ByVal PANELANGLE As Single, ByVal TURN As Boolean) As Graphics
        Dim G As Graphics = Graphics.FromImage(B)
        Dim SF As Single = NumericUpDownScalefactor.Value
        G.Clear(Color.White)
        If PANELANGLE <> 0 Then
            G.TranslateTransform(B.Width / 2, B.Height / 2)
            G.RotateTransform(-PANELANGLE)
            G.ScaleTransform(SF * B.Width / D, -SF * B.Height / D)
            G.TranslateTransform(-XC, -PANELLONG / 2)
        ElseIf TURN Then
            G.TranslateTransform(B.Width / 2, B.Height / 2)
            G.RotateTransform(90)
            G.ScaleTransform(0.99 * B.Height / SCALEWIDE, -0.99 * B.Width / SCALELONG)
            G.TranslateTransform(-XC, -PANELLONG / 2)
        Else
            G.TranslateTransform(B.Width / 2, 0.995 * B.Height)
            G.ScaleTransform(0.99 * B.Width / SCALEWIDE, -0.99 * B.Height / SCALELONG)
            G.TranslateTransform(-XC, 0)
        End If
        Return G
    End Function

End Class
