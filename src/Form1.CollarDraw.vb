' Draws a to-scale knitting diagram of the collar or trim pieces into a fresh bitmap and shows it
' in PictureBoxCollars, replacing and disposing the previous image. Widths are stitch counts built
' from BACKSTITCHES, FRONTSTITCHES and STG, and depths are row counts built from RWG and TRIMWIDE.
' COLLARTYPE picks one shape, with a line of instructions above it, after a shared stitch ruler
' has been drawn. Option Strict Off lets the Double expressions below be passed straight into the
' Single and Integer drawing overloads.
Option Strict Off
Option Explicit On

Imports System
Imports System.Math
Imports System.Double
Imports System.Drawing
Imports System.Windows.Forms
Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms.PaintEventArgs
Imports Microsoft.VisualBasic

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub CollarDraw()
        Dim COMPOSITEbmp As New Bitmap(PictureBoxCollars.Width, PictureBoxCollars.Height)
        Dim COMPOSITEgraphic As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(COMPOSITEbmp)
        Dim path As GraphicsPath = New GraphicsPath()
        Dim MyFont As System.Drawing.Font = New Font("MS SERIF", 6)

        ' Both pens have width 0, which GDI+ always draws one pixel wide however large the scale
        ' is. MyPen draws dotted guide lines and myPen4 draws solid outlines.
        Dim MyPen As Pen = New Pen(Color.Black, 0)
        MyPen.DashStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Dim myPen4 As Pen = New Pen(Color.Black, 0)
        myPen4.DashStyle = System.Drawing.Drawing2D.DashStyle.Solid
        COMPOSITEgraphic.Clear(Color.White)
        ' The world is MAXNEEDLE + 10 needles wide and MAXNEEDLE units tall, so one unit is one
        ' needle across and one row down. Every coordinate below, and every string, passes through
        ' this transform.
        COMPOSITEgraphic.ScaleTransform(COMPOSITEbmp.Width / (10 + MAXNEEDLE), COMPOSITEbmp.Height / MAXNEEDLE)
        ' The translation is prepended, so it is applied before the scale. World x therefore runs
        ' from -MAXNEEDLE/2 to MAXNEEDLE/2 + 10 and world y from -MAXNEEDLE/2 to +MAXNEEDLE/2,
        ' with needle 0 at the vertical middle. Each piece is centred on x = 0.
        COMPOSITEgraphic.TranslateTransform(MAXNEEDLE / 2, MAXNEEDLE / 2)
        '***************************************************************************************************************
        For COUNTER = -CInt(5 + MAXNEEDLE / 2) To CInt(5 + MAXNEEDLE / 2)
            ' This is the ruler along y = 0. COUNTER / 5 is a Double, so it equals its rounded
            ' value only for multiples of 5. For example, -15 gives -3 = -3 and gets a tick, while
            ' 7 gives 1.4 ≠ 1 and gets none. The tick length is in world units, so on screen it is
            ' scaled again by Height / MAXNEEDLE.
            If COUNTER / 5 = CInt(COUNTER / 5) Then
                COMPOSITEgraphic.DrawLine(myPen4, COUNTER, 0, COUNTER, CInt(0.02 * PictureBoxCollars.Height))
                ' Every 20th needle gets a tick twice as long and a number. The number starts 5
                ' units to the left so that it sits roughly centred under its tick.
                If COUNTER / 20 = CInt(COUNTER / 20) Then
                    COMPOSITEgraphic.DrawLine(myPen4, COUNTER, 0, COUNTER, CInt(0.04 * PictureBoxCollars.Height))
                    COMPOSITEgraphic.DrawString("" & COUNTER, MyFont, Brushes.DarkBlue, COUNTER - 5, 0.03 * PictureBoxCollars.Height)
                End If
            End If
        Next COUNTER
        '***************************************************************************************************************
        Select Case COLLARTYPE
            ' These types knit separate back and front strips, each RWG * TRIMWIDE rows deep. The
            ' back strip is BACKSTITCHES wide, centred, with its top at -0.4 * MAXNEEDLE. The
            ' front strip is 2 * FRONTSTITCHES wide, with its top at 0.1 * MAXNEEDLE. Type 5 gets
            ' only this common outline.
            Case 0, 1, 5
                '**************************************************************************************************************
                COMPOSITEgraphic.DrawString("Knit Back Trim: " & CInt(RWG * TRIMWIDE) & " Rows of " & CInt(BACKSTITCHES) & " Stitches", MyFont, Brushes.Black, -MAXNEEDLE / 2, -CInt(0.95 * MAXNEEDLE / 2))
                'back strip
                COMPOSITEgraphic.DrawRectangle(myPen4, -BACKSTITCHES / 2, -CInt(0.4 * MAXNEEDLE), BACKSTITCHES, RWG * TRIMWIDE)
                ' This outline spans -FRONTSTITCHES to +FRONTSTITCHES. For a pullover it stands as
                ' one piece.
                COMPOSITEgraphic.DrawRectangle(myPen4, -FRONTSTITCHES, CInt(0.1 * MAXNEEDLE), (2 * FRONTSTITCHES), RWG * TRIMWIDE)

                ' The pullover label counts the whole front width, while the cardigan label counts
                ' one half for each of two pieces.
                If PULLOVER Then
                    COMPOSITEgraphic.DrawString("Knit Front Trim: " & CInt(RWG * TRIMWIDE) & " Rows of " & CInt(2 * FRONTSTITCHES) & " Stitches", MyFont, Brushes.Black, -MAXNEEDLE / 2, CInt(0.85 * MAXNEEDLE / 2))
                Else
                    COMPOSITEgraphic.DrawString("Knit 2 Front Trims: " & CInt(RWG * TRIMWIDE) & " Rows of " & CInt(FRONTSTITCHES) & " Stitches", MyFont, Brushes.Black, -MAXNEEDLE / 2, CInt(0.85 * MAXNEEDLE / 2))
                    ' A second rectangle over the left half puts a divider at x = 0. With
                    ' FRONTSTITCHES = 40, the outer box spans -40..40 and this one spans -40..0,
                    ' so the front shows as two 40-stitch trims.
                    COMPOSITEgraphic.DrawRectangle(myPen4, -FRONTSTITCHES, CInt(0.1 * MAXNEEDLE), (FRONTSTITCHES), RWG * TRIMWIDE)
                End If
                'stripes if tuxedo shawl
                If COLLARTYPE = 1 Then
                    ' Type 1 marks a dotted band from half to three quarters of the trim depth.
                    ' With 32 rows, that is rows 16 to 24.
                    COMPOSITEgraphic.DrawRectangle(MyPen, -BACKSTITCHES / 2, -CInt(0.4 * MAXNEEDLE) + RWG * TRIMWIDE / 2, BACKSTITCHES, RWG * TRIMWIDE / 4)
                    COMPOSITEgraphic.DrawRectangle(MyPen, -FRONTSTITCHES, CInt(0.1 * MAXNEEDLE + RWG * TRIMWIDE / 2), (2 * FRONTSTITCHES), RWG * TRIMWIDE / 4)
                End If

                '*****************************************************************
                If COLLARTYPE = 0 Then
                    ' Type 0 re-outlines the top half of each strip. It adds dotted bands from 1/6
                    ' to 2/6 and from 4/6 to 5/6 of the depth. With 30 rows, the fold is at row 15
                    ' and the bands cover rows 5–10 and 20–25.
                    COMPOSITEgraphic.DrawRectangle(myPen4, -BACKSTITCHES / 2, -CInt(0.4 * MAXNEEDLE), BACKSTITCHES, RWG * TRIMWIDE / 2)
                    COMPOSITEgraphic.DrawRectangle(MyPen, -BACKSTITCHES / 2, -CInt(0.4 * MAXNEEDLE) + RWG * TRIMWIDE / 6, BACKSTITCHES, RWG * TRIMWIDE / 6)
                    COMPOSITEgraphic.DrawRectangle(MyPen, -BACKSTITCHES / 2, -CInt(0.4 * MAXNEEDLE) + RWG * 4 * TRIMWIDE / 6, BACKSTITCHES, RWG * TRIMWIDE / 6)
                    COMPOSITEgraphic.DrawRectangle(myPen4, -FRONTSTITCHES, CInt(0.1 * MAXNEEDLE), (2 * FRONTSTITCHES), RWG * TRIMWIDE / 2)
                    COMPOSITEgraphic.DrawRectangle(MyPen, -FRONTSTITCHES, CInt(0.1 * MAXNEEDLE + RWG * TRIMWIDE / 6), (2 * FRONTSTITCHES), RWG * TRIMWIDE / 6)
                    COMPOSITEgraphic.DrawRectangle(MyPen, -FRONTSTITCHES, CInt(0.1 * MAXNEEDLE + RWG * 4 * TRIMWIDE / 6), (2 * FRONTSTITCHES), RWG * TRIMWIDE / 6)
                End If
            ' This type is one piece of 2 * FRONTSTITCHES + BACKSTITCHES stitches. Its side edges
            ' bulge outward and then come back. Y grows downward, so -CInt(0.4 * MAXNEEDLE -
            ' depth) lies depth rows below the top edge.
            Case 2
                '**************************************************************************************************************
                COMPOSITEgraphic.DrawString("Knit " & CInt(RWG * TRIMWIDE) & " Rows Starting with " & CInt(2 * FRONTSTITCHES + BACKSTITCHES) & " Stitches", MyFont, Brushes.Black, -MAXNEEDLE / 2, -CInt(0.95 * MAXNEEDLE / 2))
                COMPOSITEgraphic.DrawLine(myPen4, -CInt(FRONTSTITCHES + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE), CInt(FRONTSTITCHES + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE))
                ' Each side moves out by STG * TRIMWIDE / 4 at half depth, eases back to STG *
                ' TRIMWIDE / 5 at five-sixths depth, and returns to the starting width at the
                ' bottom. With a half-width of 50 and STG * TRIMWIDE = 40, the half-width reads
                ' 50, 60, 58 and then 50.
                COMPOSITEgraphic.DrawLine(myPen4, -CInt(FRONTSTITCHES + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE), -CInt((STG * TRIMWIDE / 4) + FRONTSTITCHES + BACKSTITCHES / 2), -CInt((0.4 * MAXNEEDLE) - RWG * TRIMWIDE / 2))
                COMPOSITEgraphic.DrawLine(myPen4, -CInt((STG * TRIMWIDE / 4) + FRONTSTITCHES + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE * 3 / 6), -CInt((STG * TRIMWIDE / 5) + FRONTSTITCHES + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE * 5 / 6))
                COMPOSITEgraphic.DrawLine(myPen4, -CInt((STG * TRIMWIDE / 5) + FRONTSTITCHES + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE * 5 / 6), -CInt(FRONTSTITCHES + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE))
                COMPOSITEgraphic.DrawLine(myPen4, -CInt(FRONTSTITCHES + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE), CInt(FRONTSTITCHES + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE))

                ' The right edge mirrors the left by flipping the sign of x.
                COMPOSITEgraphic.DrawLine(myPen4, CInt(FRONTSTITCHES + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE), CInt((STG * TRIMWIDE / 4) + FRONTSTITCHES + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE * 3 / 6))
                COMPOSITEgraphic.DrawLine(myPen4, CInt((STG * TRIMWIDE / 4) + FRONTSTITCHES + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE * 3 / 6), CInt((STG * TRIMWIDE / 5) + FRONTSTITCHES + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE * 5 / 6))
                COMPOSITEgraphic.DrawLine(myPen4, CInt((STG * TRIMWIDE / 5) + FRONTSTITCHES + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE * 5 / 6), CInt(FRONTSTITCHES + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE))
                'stripes if tuxedo shawl
                COMPOSITEgraphic.DrawLine(MyPen, -CInt((STG * TRIMWIDE / 4) + FRONTSTITCHES + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE * 3 / 6), CInt((STG * TRIMWIDE / 4) + FRONTSTITCHES + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE * 3 / 6))
                ' The two dotted lines join the bulge's corner points, so they span the piece at
                ' its widest at half depth and at five-sixths depth.
                COMPOSITEgraphic.DrawLine(MyPen, -CInt((STG * TRIMWIDE / 5) + FRONTSTITCHES + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE * 5 / 6), CInt((STG * TRIMWIDE / 5) + FRONTSTITCHES + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE * 5 / 6))
            Case 3
                '        ''************************************************
                COMPOSITEgraphic.DrawString("Knit : " & CInt(RWG * TRIMWIDE) & " Rows of " & CInt(2 * FRONTSTITCHES + BACKSTITCHES) & " Stitches", MyFont, Brushes.Black, -MAXNEEDLE / 2, -CInt(0.95 * MAXNEEDLE / 2))
                ' This type is a plain rectangle the full 2 * FRONTSTITCHES + BACKSTITCHES wide
                ' and RWG * TRIMWIDE deep.
                COMPOSITEgraphic.DrawRectangle(myPen4, -CInt(FRONTSTITCHES + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE), CInt(2 * FRONTSTITCHES + BACKSTITCHES), RWG * TRIMWIDE)
                'stripes if tuxedo shawl
                COMPOSITEgraphic.DrawRectangle(MyPen, -CInt(FRONTSTITCHES + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE) + RWG * TRIMWIDE / 2, CInt(2 * FRONTSTITCHES + BACKSTITCHES), RWG * TRIMWIDE / 4)
            ' This type has straight sides for the first half of its depth and then narrows. Only
            ' the top half is drawn as a rectangle, and line segments draw the rest.
            Case 4
                '        ''************************************************
                COMPOSITEgraphic.DrawString("Knit " & CInt(RWG * TRIMWIDE) & " Rows Starting with " & CInt(2 * (FRONTSTITCHES) + BACKSTITCHES) & " Stitches", MyFont, Brushes.Black, -MAXNEEDLE / 2, -CInt(0.95 * MAXNEEDLE / 2))
                COMPOSITEgraphic.DrawRectangle(myPen4, -CInt(FRONTSTITCHES + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE), CInt(2 * (FRONTSTITCHES) + BACKSTITCHES), CInt(RWG * TRIMWIDE / 2))
                ' Each side steps inward by STG * TRIMWIDE / 12 at five-sixths depth and by STG *
                ' TRIMWIDE / 4 at the bottom. With a half-width of 50 and STG * TRIMWIDE = 24, the
                ' insets are 2 and 6, so the bottom edge runs from -44 to 44.
                COMPOSITEgraphic.DrawLine(myPen4, -CInt(FRONTSTITCHES + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE / 2), -CInt(FRONTSTITCHES + BACKSTITCHES / 2 - STG * TRIMWIDE / 12), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE * 5 / 6))
                COMPOSITEgraphic.DrawLine(myPen4, -CInt(FRONTSTITCHES + BACKSTITCHES / 2 - STG * TRIMWIDE / 12), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE * 5 / 6), -CInt(FRONTSTITCHES + BACKSTITCHES / 2 - STG * TRIMWIDE / 4), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE))

                ' Subtracting the inset before negating keeps the right edge moving inward,
                ' mirroring the left.
                COMPOSITEgraphic.DrawLine(myPen4, CInt(FRONTSTITCHES + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE / 2), CInt(FRONTSTITCHES + BACKSTITCHES / 2 - STG * TRIMWIDE / 12), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE * 5 / 6))
                COMPOSITEgraphic.DrawLine(myPen4, CInt(FRONTSTITCHES + BACKSTITCHES / 2 - STG * TRIMWIDE / 12), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE * 5 / 6), CInt(FRONTSTITCHES + BACKSTITCHES / 2 - STG * TRIMWIDE / 4), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE))

                ' The bottom edge is narrower than the top by twice the final inset.
                COMPOSITEgraphic.DrawLine(myPen4, -CInt(FRONTSTITCHES + BACKSTITCHES / 2 - STG * TRIMWIDE / 4), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE), CInt(FRONTSTITCHES + BACKSTITCHES / 2 - STG * TRIMWIDE / 4), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE))
                'shawl attach line
                COMPOSITEgraphic.DrawLine(MyPen, -CInt(FRONTSTITCHES + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE * 5 / 6), CInt(FRONTSTITCHES + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE * 5 / 6))
            ' This type's sides slant outward by STG * CM stitches over the full trim depth, so
            ' its bottom edge is wider than the cast-on edge.
            Case 6
                COMPOSITEgraphic.DrawString("Knit " & CInt(RWG * TRIMWIDE) & " Rows Starting with " & CInt(2 * FRONTSTITCHES + BACKSTITCHES) & " Stitches", MyFont, Brushes.Black, -MAXNEEDLE / 2, -CInt(0.95 * MAXNEEDLE / 2))
                COMPOSITEgraphic.DrawLine(myPen4, -CInt(FRONTSTITCHES + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE), CInt(FRONTSTITCHES + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE))
                ' The dotted lines at one third and two thirds of the depth keep the cast-on
                ' width. They do not follow the slanted sides.
                COMPOSITEgraphic.DrawLine(MyPen, -CInt(FRONTSTITCHES + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE) + RWG * TRIMWIDE / 3, CInt(FRONTSTITCHES + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE) + RWG * TRIMWIDE / 3)
                COMPOSITEgraphic.DrawLine(MyPen, -CInt(FRONTSTITCHES + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE) + RWG * TRIMWIDE * 2 / 3, CInt(FRONTSTITCHES + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE) + RWG * TRIMWIDE * 2 / 3)
                COMPOSITEgraphic.DrawLine(myPen4, -CInt(FRONTSTITCHES + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE), -CInt(FRONTSTITCHES + BACKSTITCHES / 2 + STG * CM), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE))
                COMPOSITEgraphic.DrawLine(myPen4, CInt(FRONTSTITCHES + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE), CInt(FRONTSTITCHES + BACKSTITCHES / 2 + STG * CM), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE))
                ' The bottom edge runs between the ends of the two slanted sides.
                COMPOSITEgraphic.DrawLine(myPen4, -CInt(STG * CM + FRONTSTITCHES + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE), CInt(STG * CM + FRONTSTITCHES + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE))
            ' This type tapers in a straight line from the full half-width W at the top to 0.4 * W
            ' at the bottom.
            Case 7
                COMPOSITEgraphic.DrawString("Knit " & CInt(RWG * TRIMWIDE) & " Rows Starting with " & CInt(2 * FRONTSTITCHES + BACKSTITCHES) & " Stitches", MyFont, Brushes.Black, -MAXNEEDLE / 2, -CInt(0.95 * MAXNEEDLE / 2))
                COMPOSITEgraphic.DrawLine(myPen4, -CInt(FRONTSTITCHES + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE), CInt(FRONTSTITCHES + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE))
                COMPOSITEgraphic.DrawLine(myPen4, -CInt(0.4 * (FRONTSTITCHES + BACKSTITCHES / 2)), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE), CInt(0.4 * (FRONTSTITCHES + BACKSTITCHES / 2)), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE))
                ' The side edges join the top corners to the ends of the shorter bottom edge.
                COMPOSITEgraphic.DrawLine(myPen4, -CInt(FRONTSTITCHES + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE), -CInt(0.4 * (FRONTSTITCHES + BACKSTITCHES / 2)), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE))
                COMPOSITEgraphic.DrawLine(myPen4, CInt(FRONTSTITCHES + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE), CInt(0.4 * (FRONTSTITCHES + BACKSTITCHES / 2)), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE))
                ' The dotted lines lie on the taper. At depth fraction t the half-width is (1 -
                ' 0.6t) * W, which gives 0.8 * W at one third and 0.6 * W at two thirds. Their
                ' ends therefore touch the sides.
                COMPOSITEgraphic.DrawLine(MyPen, -CInt(0.8 * (FRONTSTITCHES + BACKSTITCHES / 2)), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE / 3), CInt(0.8 * (FRONTSTITCHES + BACKSTITCHES / 2)), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE / 3))
                COMPOSITEgraphic.DrawLine(MyPen, -CInt(0.6 * (FRONTSTITCHES + BACKSTITCHES / 2)), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE * 2 / 3), CInt(0.6 * (FRONTSTITCHES + BACKSTITCHES / 2)), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE * 2 / 3))
                '**************************************************************************************************************
            Case 8
                '        ''************************************************
                COMPOSITEgraphic.DrawString("Collar section: Knit " & CInt(RWG * TRIMWIDE) & " Rows Starting with " & CInt(2 * (STG + FRONTSTITCHES - HYPOTENUSE) + BACKSTITCHES) & " Stitches", MyFont, Brushes.Black, -MAXNEEDLE / 2, -CInt(0.95 * MAXNEEDLE / 2))
                'collar draw
                COMPOSITEgraphic.DrawString("Back Neck =", MyFont, Brushes.Black, -NECKWIDE * STG / 2, -CInt(0.4 * MAXNEEDLE))
                ' The back-neck label sits at -NECKWIDE * STG / 2 and at the height of the
                ' rectangle drawn next.
                COMPOSITEgraphic.DrawString(CInt(BACKSTITCHES) & " Stitches", MyFont, Brushes.Black, -NECKWIDE * STG / 2, -CInt(0.35 * MAXNEEDLE))
                ' This rectangle shows the back-neck part of the collar, BACKSTITCHES wide and the
                ' full trim depth deep.
                COMPOSITEgraphic.DrawRectangle(myPen4, -CInt(BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE), CInt(BACKSTITCHES), CInt(RWG * TRIMWIDE))

                ' The collar's top edge has a half-width of STG + FRONTSTITCHES - HYPOTENUSE +
                ' BACKSTITCHES / 2. This matches the stitch count printed in the label above.
                COMPOSITEgraphic.DrawLine(myPen4, -CInt(STG + FRONTSTITCHES - HYPOTENUSE + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE), CInt(STG + FRONTSTITCHES - HYPOTENUSE + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE))
                ' Each side runs straight down for RWG * (TRIMWIDE - LAPELNOTCH) rows. It then
                ' turns inward by STG stitches along a blue line to the bottom edge. The blue
                ' lines are where the lapels attach, as the label at the bottom says.
                COMPOSITEgraphic.DrawLine(myPen4, CInt(STG + FRONTSTITCHES - HYPOTENUSE + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE), CInt(STG + FRONTSTITCHES - HYPOTENUSE + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE - RWG * (TRIMWIDE - LAPELNOTCH)))
                COMPOSITEgraphic.DrawLine(Pens.Blue, CInt(STG + FRONTSTITCHES - HYPOTENUSE + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE - RWG * (TRIMWIDE - LAPELNOTCH)), CInt(FRONTSTITCHES - HYPOTENUSE + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE))
                COMPOSITEgraphic.DrawLine(myPen4, -CInt(STG + FRONTSTITCHES - HYPOTENUSE + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE), -CInt(STG + FRONTSTITCHES - HYPOTENUSE + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE - RWG * (TRIMWIDE - LAPELNOTCH)))
                COMPOSITEgraphic.DrawLine(Pens.Blue, -CInt(STG + FRONTSTITCHES - HYPOTENUSE + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE - RWG * (TRIMWIDE - LAPELNOTCH)), -CInt(FRONTSTITCHES - HYPOTENUSE + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE))
                ' The bottom edge joins the inner ends of the two blue notch lines.
                COMPOSITEgraphic.DrawLine(myPen4, -CInt(FRONTSTITCHES - HYPOTENUSE + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE), CInt(FRONTSTITCHES - HYPOTENUSE + BACKSTITCHES / 2), -CInt(0.4 * MAXNEEDLE - RWG * TRIMWIDE))
                '******LAPELS**************************************************************
                COMPOSITEgraphic.DrawLine(myPen4, -CInt(STG * LAPELDEEP + BACKSTITCHES / 2), CInt(0.1 * MAXNEEDLE), -CInt(BACKSTITCHES / 2), CInt(+0.1 * MAXNEEDLE))
                COMPOSITEgraphic.DrawLine(myPen4, -CInt(BACKSTITCHES / 2), +CInt(0.1 * MAXNEEDLE), -CInt(BACKSTITCHES / 2), CInt(RWG * LAPELWIDE + 0.1 * MAXNEEDLE))
                ' The lower half of the lapel's vertical edge is redrawn in blue to mark its
                ' attachment edge.
                COMPOSITEgraphic.DrawLine(Pens.Blue, -CInt(BACKSTITCHES / 2), CInt(RWG * LAPELWIDE / 2 + 0.1 * MAXNEEDLE), -CInt(BACKSTITCHES / 2), CInt(RWG * LAPELWIDE + 0.1 * MAXNEEDLE))
                COMPOSITEgraphic.DrawLine(myPen4, -CInt(BACKSTITCHES / 2), CInt((RWG * LAPELWIDE + 0.1 * MAXNEEDLE)), -CInt((STG * LAPELDEEP + BACKSTITCHES / 2)), CInt(0.1 * MAXNEEDLE))

                ' The right lapel mirrors the left, with the signs of x flipped.
                COMPOSITEgraphic.DrawLine(myPen4, +CInt((STG * LAPELDEEP + BACKSTITCHES / 2)), CInt(0.1 * MAXNEEDLE), CInt(BACKSTITCHES / 2), CInt(0.1 * MAXNEEDLE))
                COMPOSITEgraphic.DrawLine(myPen4, +CInt(BACKSTITCHES / 2), CInt(0.1 * MAXNEEDLE), CInt(BACKSTITCHES / 2), CInt(RWG * LAPELWIDE + 0.1 * MAXNEEDLE))
                COMPOSITEgraphic.DrawLine(Pens.Blue, CInt(BACKSTITCHES / 2), CInt(RWG * LAPELWIDE / 2 + 0.1 * MAXNEEDLE), CInt(BACKSTITCHES / 2), CInt(RWG * LAPELWIDE + 0.1 * MAXNEEDLE))
                COMPOSITEgraphic.DrawLine(myPen4, +CInt(BACKSTITCHES / 2), CInt(RWG * LAPELWIDE + 0.1 * MAXNEEDLE), CInt((STG * LAPELDEEP + BACKSTITCHES / 2)), CInt(0.1 * MAXNEEDLE))
                '**************************************************************************
                COMPOSITEgraphic.DrawString("Attach Lapels to Collar at BLUE lines.", MyFont, Brushes.Black, -MAXNEEDLE / 2, CInt(0.8 * MAXNEEDLE / 2))
        End Select
        COMPOSITEgraphic.DrawPath(PenBlack, path)
        ' The border starts at the top-left world corner. It is 8 + MAXNEEDLE wide, which ends 2
        ' units short of the right side, and 0.99 * MAXNEEDLE tall, so its bottom edge stays
        ' inside the bitmap.
        COMPOSITEgraphic.DrawRectangle(myPen4, -CInt(MAXNEEDLE / 2), -CInt(MAXNEEDLE / 2), CInt(8 + MAXNEEDLE), CInt(0.99 * MAXNEEDLE))
        ' The old image is kept until the new one is assigned, so the PictureBox never holds a
        ' disposed image. The new bitmap is not disposed here because the PictureBox now displays
        ' it.
        Dim OLD As Image = PictureBoxCollars.Image
        PictureBoxCollars.Image = COMPOSITEbmp
        If OLD IsNot Nothing Then OLD.Dispose()
        ' The Graphics, path, font and pens were created in this method and are released here
        ' after all drawing is done.
        COMPOSITEgraphic.Dispose() : path.Dispose() : MyFont.Dispose() : MyPen.Dispose() : myPen4.Dispose()
    End Sub
End Class
