' Handles the grid menu and the cut-and-sew page tool on the large panel picture. Grid menu items
' and right clicks set GRIDTYPE, INCREMENT, the font settings and the picture-box size, then leave
' the drawing to DrawGrid. The cut-and-sew button puts the form in page-picking mode (GRIDTYPE
' -1). A mouse-down then maps the click to one paper-sized cell of the panel bitmap, crops that
' cell into PictureBoxCutNSew and records its size in inches in XWIDE and YLONG. While XWIDE is
' above zero the grid items refuse to run, so Cancel, which zeroes XWIDE and YLONG, has to come
' before any other grid change. The copy and print buttons rescale the cropped page to the chosen
' paper size and percentage through the clipboard, and printing also saves that content to a file
' and opens it with the process in WORDPADPATH.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Declarations"
#End Region

    Private Sub ToolStripMenuGraphicSizingGridOnly_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuGraphicSizingGridOnly.Click
        If XWIDE > 0 Then
            MsgBox("Click Cut and Sew CANCEL Button!")
            Exit Sub
        Else
            GRIDTYPE = 6
            ' 0.62 and 0.91 are fractions of the tab control size, and GRIDADJUST divides only the
            ' width, so the picture's aspect ratio changes with GRIDADJUST.
            PictureBoxGraphicsLarge.Width = 0.62 * TabControl1.Width / GRIDADJUST
            PictureBoxGraphicsLarge.Height = 0.91 * TabControl1.Height
            PanelCutNSew.Visible = False
            DrawGrid()
        End If
    End Sub

    Private Sub ToolStripMenuGraphicIncreaseFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuGraphicIncreaseFont.Click
        ' The increase and decrease factors are not exact inverses. One increase followed by one
        ' decrease leaves CHANGEFONT at 1.1 × 0.9 = 0.99 of its starting value, so repeated pairs
        ' slowly shrink the font.
        CHANGEFONT = CHANGEFONT * 1.1
        DrawGrid()
    End Sub

    Private Sub ToolStripMenuGraphicDecreaseFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuGraphicDecreaseFont.Click
        CHANGEFONT = CHANGEFONT * 0.9
        DrawGrid()
    End Sub

    Private Sub FontColorBlack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontColorBlackToolStripMenuItem.Click
        FONTCOLOR = Brushes.Black
        DrawGrid()
    End Sub

    Private Sub FontColorBlueRed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontColorBlueRedToolStripMenuItem.Click
        FONTCOLOR = Brushes.Green
        DrawGrid()
    End Sub

    ''' <summary>
    ''' The fine grid is type 1 with a spacing of 1. It is the only type the click handler keeps at
    ''' INCREMENT 1.
    ''' </summary>
    Private Sub ToolStripMenuGraphic1X1Grid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuGraphic1X1Grid.Click
        If XWIDE > 0 Then
            MsgBox("Click Cut and Sew CANCEL Button!")
            Exit Sub
        Else
            GRIDTYPE = 1
            INCREMENT = 1
            ' The height follows the width by the panel's scale ratio. The ratio is inverted when
            ' S is 4 on a non-sleeve panel, which is the same condition CutNSew treats as the
            ' sideways style. With width 800, SCALELONG 60 and SCALEWIDE 40, the else branch gives
            ' a height of 1200 and this branch gives about 533.
            If S = 4 And PANEL <> 4 Then
                PictureBoxGraphicsLarge.Width = 0.8 * TabControl1.Width / GRIDADJUST
                PictureBoxGraphicsLarge.Height = PictureBoxGraphicsLarge.Width * SCALEWIDE / SCALELONG
            Else
                PictureBoxGraphicsLarge.Width = 0.8 * TabControl1.Width / GRIDADJUST
                PictureBoxGraphicsLarge.Height = PictureBoxGraphicsLarge.Width * SCALELONG / SCALEWIDE
            End If

            PanelCutNSew.Visible = False
            DrawGrid()
        End If
    End Sub

    ''' <summary>
    ''' Uses the same fixed sizing as the grid-only item, but also sets a spacing of 1.
    ''' </summary>
    Private Sub ToolStripButtonPPDGrid_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButtonPPDGrid.Click
        If XWIDE > 0 Then
            MsgBox("Click Cut and Sew CANCEL Button!")
            Exit Sub
        End If
        GRIDTYPE = 7
        INCREMENT = 1
        PictureBoxGraphicsLarge.Width = 0.62 * TabControl1.Width / GRIDADJUST
        PictureBoxGraphicsLarge.Height = 0.91 * TabControl1.Height
        PanelCutNSew.Visible = False
        DrawGrid()
    End Sub

    Private Sub ToolStripButtonCutNSew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonCutNSew.Click
        'Cut-N-Sew Overlay Preparations
        Select Case PANEL
            ' Each panel number has its own angle setting, and any nonzero angle blocks the
            ' overlay. Panel numbers outside 1 to 4 match no case and go straight to the XWIDE
            ' check.
            Case 1, 2
                If ANGLE_F <> 0 Then
                    MsgBox("CUT-N-SEW Overlay Can Not be Used for Angled Front Panels!")
                    Exit Sub
                End If
            Case 3
                If ANGLE_B <> 0 Then
                    MsgBox("CUT-N-SEW Overlay Can Not be Used for Angled Back Panel!")
                    Exit Sub
                End If
            Case 4
                If ANGLE_S <> 0 Then
                    MsgBox("CUT-N-SEW Overlay Can Not be Used for Angled Sleeve Panel!")
                    Exit Sub
                End If
        End Select

        If XWIDE > 0 Then
            MsgBox("Click Cut and Sew CANCEL Button!")
            Exit Sub
        Else
            ' PanelCutNSew is shown after CutNSew returns, including when CutNSew exits early
            ' because there is no picture.
            CutNSew()
            PanelCutNSew.Visible = True
        End If
    End Sub

    Sub CutNSew()
        ' GRIDTYPE is set to -1 before any check. From then on the mouse-down handler picks pages
        ' and right clicks stop cycling grid types, even if the picture check below then fails.
        GRIDTYPE = -1
        If PictureBoxGraphicsLarge.Image Is Nothing Then
            MsgBox("No Panel Picture Available for Grid Overlay!" & vbCr & _
                    " Did You Calculate Panel Stitches on Design Tab #3?")
            Exit Sub
        ElseIf S = 4 And PANEL <> 4 Then
            MsgBox("Style will be Switched from Sideways to Drop-Shoulder for Front/Back Cut-N-Sew Pieces!" & vbCr & _
                    "Style will be Reset to Sideways by Cut-N-Sew Cancel Button!")
            ' For a front or back panel with S at 4, the style is switched, the matching panel
            ' picture is copied into the large picture, and HOLDCUTSEWSideways is set so Cancel
            ' can restore the sideways button. The method then calls itself, and that call reaches
            ' the sizing branch only if S no longer equals 4 by then.
            RadioButtonDrop.Checked = True
            If PANEL = 1 Then
                PictureBoxGraphicsLarge.Image = PictureBoxGraphicsFrontR.Image
            End If
            If PANEL = 2 Then
                PictureBoxGraphicsLarge.Image = PictureBoxGraphicsFrontL.Image
            End If
            If PANEL = 3 Then
                PictureBoxGraphicsLarge.Image = PictureBoxGraphicsBack.Image
            End If
            HOLDCUTSEWSideways = 1
            CutNSew()
            Exit Sub
        Else
            ' The picture is shrunk to the same fractions the grid-only item uses before DrawGrid
            ' lays the page grid over it.
            PictureBoxGraphicsLarge.Width = 0.62 * TabControl1.Width / GRIDADJUST 'Decrease ImageBox x-Axis Size
            PictureBoxGraphicsLarge.Height = 0.91 * TabControl1.Height 'Decrease ImageBox y-Axis Size
            DrawGrid()
            MsgBox("Click in Dotted Lines to Select Desired Pattern Page!")
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' MouseDown fires before this handler on each click. In page mode the page is therefore
    ''' cropped first, and the grid is then redrawn with INCREMENT 5.
    ''' </summary>
    Private Sub PictureBoxGraphicsLarge_Mouseclick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxGraphicsLarge.MouseDoubleClick, PictureBoxGraphicsLarge.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right And GRIDTYPE <> -1 Then
            ' Right clicks step through the grid types and wrap from 5 or more to 0; page
            ' selection (-1) keeps its type. Left clicks keep the type but still reset INCREMENT
            ' and redraw. Only type 1 uses 1-unit spacing.
            GRIDTYPE = GRIDTYPE + 1
            If GRIDTYPE >= 5 Then
                GRIDTYPE = 0
            End If
        End If
        If GRIDTYPE = 1 Then
            INCREMENT = 1
        Else
            INCREMENT = 5
        End If
        DrawGrid()
    End Sub

    Private Sub PictureBoxGraphicsLarge_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxGraphicsLarge.MouseDown
        ' The crop is measured against the bitmap's own pixel size, not the picture box size. The
        ' cast assumes the picture holds a Bitmap.
        Dim bmap As Bitmap = CType(PictureBoxGraphicsLarge.Image, Bitmap)
        ' X is the click's offset from the picture's centre, in units where the whole width spans
        ' SCALEFACTOR × SCALEWIDE / CM. Y runs down from the top over SCALELONG / CM. With width
        ' 600, a span of 30 and e.X 450, X = (450 − 300) / (600 / 30) = 7.5.
        X = (e.X - 0.5 * PictureBoxGraphicsLarge.Width) / (PictureBoxGraphicsLarge.Width / (SCALEFACTOR * SCALEWIDE / CM)) 'mouseclick-XY->CM->grid readings
        Y = (e.Y / PictureBoxGraphicsLarge.Height) * SCALELONG / CM
        Dim nlong As Single
        Dim slong As Single
        Dim nwide As Single
        Dim swide As Single

        ' There are four page columns, two on each side of the centre, each PAPERWIDE wide, and
        ' five rows from the top, each PAPERLONG long. Select Case takes the first range that
        ' matches, so X = 7.5 with PAPERWIDE 7.5 falls in the 0 To PAPERWIDE column, and a click
        ' on a row border goes to the upper row.
        If GRIDTYPE = -1 Then
            'Calculate approximate X-Y Grid based upon Mouseclick location
            Select Case X
                Case -2 * PAPERWIDE To -PAPERWIDE
                    ' Column edges are converted to bitmap pixels here, while row edges stay in
                    ' grid units until after the Select.
                    nwide = (0.5 * bmap.Width - (2 * PAPERWIDE) * bmap.Width / (SCALEFACTOR * SCALEWIDE / CM))
                    swide = (0.5 * bmap.Width - PAPERWIDE * bmap.Width / (SCALEFACTOR * SCALEWIDE / CM))
                    Select Case Y
                        Case 0 To PAPERLONG
                            nlong = 0
                            slong = PAPERLONG
                        Case 1 * PAPERLONG To 2 * PAPERLONG
                            nlong = PAPERLONG
                            slong = 2 * PAPERLONG
                        Case 2 * PAPERLONG To 3 * PAPERLONG
                            nlong = 2 * PAPERLONG
                            slong = 3 * PAPERLONG
                        Case 3 * PAPERLONG To 4 * PAPERLONG
                            nlong = 3 * PAPERLONG
                            slong = 4 * PAPERLONG
                        Case 4 * PAPERLONG To 5 * PAPERLONG
                            nlong = 4 * PAPERLONG
                            slong = 5 * PAPERLONG
                    End Select
                Case -PAPERWIDE To 0
                    nwide = (0.5 * bmap.Width - PAPERWIDE * bmap.Width / (SCALEFACTOR * SCALEWIDE / CM))
                    swide = (0.5 * bmap.Width)
                    Select Case Y
                        Case 0 To PAPERLONG
                            nlong = 0
                            slong = PAPERLONG
                        Case 1 * PAPERLONG To 2 * PAPERLONG
                            nlong = PAPERLONG
                            slong = 2 * PAPERLONG
                        Case 2 * PAPERLONG To 3 * PAPERLONG
                            nlong = 2 * PAPERLONG
                            slong = 3 * PAPERLONG
                        Case 3 * PAPERLONG To 4 * PAPERLONG
                            nlong = 3 * PAPERLONG
                            slong = 4 * PAPERLONG
                        Case 4 * PAPERLONG To 5 * PAPERLONG
                            nlong = 4 * PAPERLONG
                            slong = 5 * PAPERLONG
                    End Select

                ' With a bitmap 1200 pixels wide, a span of 30 and PAPERWIDE 7.5, this column runs
                ' from pixel 600 to 600 + 7.5 × 1200 / 30 = 900.
                Case 0 To PAPERWIDE
                    nwide = (0.5 * bmap.Width)
                    swide = (0.5 * bmap.Width + PAPERWIDE * bmap.Width / (SCALEFACTOR * SCALEWIDE / CM))
                    Select Case Y
                        Case 0 To PAPERLONG
                            nlong = 0
                            slong = PAPERLONG
                        Case 1 * PAPERLONG To 2 * PAPERLONG
                            nlong = PAPERLONG
                            slong = 2 * PAPERLONG
                        Case 2 * PAPERLONG To 3 * PAPERLONG
                            nlong = 2 * PAPERLONG
                            slong = 3 * PAPERLONG
                        Case 3 * PAPERLONG To 4 * PAPERLONG
                            nlong = 3 * PAPERLONG
                            slong = 4 * PAPERLONG
                        Case 4 * PAPERLONG To 5 * PAPERLONG
                            nlong = 4 * PAPERLONG
                            slong = 5 * PAPERLONG
                    End Select
                Case PAPERWIDE To 2 * PAPERWIDE
                    nwide = (0.5 * bmap.Width + (1 * PAPERWIDE) * bmap.Width / (SCALEFACTOR * SCALEWIDE / CM))
                    swide = (0.5 * bmap.Width + (2 * PAPERWIDE) * bmap.Width / (SCALEFACTOR * SCALEWIDE / CM))
                    Select Case Y
                        Case 0 To PAPERLONG
                            nlong = 0
                            slong = PAPERLONG
                        Case 1 * PAPERLONG To 2 * PAPERLONG
                            nlong = PAPERLONG
                            slong = 2 * PAPERLONG
                        Case 2 * PAPERLONG To 3 * PAPERLONG
                            nlong = 2 * PAPERLONG
                            slong = 3 * PAPERLONG
                        Case 3 * PAPERLONG To 4 * PAPERLONG
                            nlong = 3 * PAPERLONG
                            slong = 4 * PAPERLONG
                        Case 4 * PAPERLONG To 5 * PAPERLONG
                            nlong = 4 * PAPERLONG
                            slong = 5 * PAPERLONG
                    End Select
            End Select
            ' A click beside the page columns or below the fifth row picks no page.
            If swide = nwide Or slong = nlong Then Exit Sub
            ' Row edges convert to pixels by the bitmap height over SCALELONG / CM. With a height
            ' of 1500, SCALELONG / CM of 50 and PAPERLONG 10, the second row covers pixels 300 to
            ' 600.
            nlong = bmap.Height * nlong / (SCALELONG / CM)
            slong = bmap.Height * slong / (SCALELONG / CM)
            'Create a rectangle of the image to display
            Dim rect As New Rectangle(nwide, nlong, swide - nwide, slong - nlong)
            'create a new bitmap that will hold the display image
            Dim imageView As New Bitmap(CInt(swide - nwide), CInt(slong - nlong))
            'create a new graphics object that will hold the partial image of the source
            Dim g As Graphics = Graphics.FromImage(imageView)
            ' Only the cell's pixels are copied, and they are placed at the new bitmap's origin.
            g.DrawImage(PictureBoxGraphicsLarge.Image, 0, 0, rect, GraphicsUnit.Pixel)
            g.Dispose()
            PictureBoxCutNSew.Image = imageView
            ' Pixels divided by DPI give the page size in inches. A 96 DPI crop 300 pixels wide
            ' gives an XWIDE of 3.125.
            XWIDE = (PictureBoxCutNSew.Image.Width / PictureBoxCutNSew.Image.HorizontalResolution)
            YLONG = (PictureBoxCutNSew.Image.Height / PictureBoxCutNSew.Image.VerticalResolution)
            ' The raw cropped page goes onto the clipboard at once, before any copy button is
            ' used.
            Clipboard.SetImage(imageView)
            'Set PictureBoxCutNSew Image Size to Fit
            If PictureBoxCutNSew.Image.Width > 0.6 * PictureBoxGraphicsLarge.Width _
                        Or PictureBoxCutNSew.Image.Height > 0.6 * PictureBoxGraphicsLarge.Height Then
                ' A page larger than 60% of the large picture in either direction is shown at 60%
                ' size. Both branches stretch the height by SCALELONG / SCALEWIDE to match the
                ' panel's aspect.
                PictureBoxCutNSew.Width = 0.6 * PictureBoxCutNSew.Image.Width
                PictureBoxCutNSew.Height = 0.6 * PictureBoxCutNSew.Image.Height * SCALELONG / SCALEWIDE
            Else
                PictureBoxCutNSew.Width = PictureBoxCutNSew.Image.Width
                PictureBoxCutNSew.Height = PictureBoxCutNSew.Image.Height * SCALELONG / SCALEWIDE
            End If
            ' The page box is centred over the large picture, and Abs keeps the offset positive
            ' when the page box is the larger of the two.
            PictureBoxCutNSew.Left = PictureBoxGraphicsLarge.Left + (Math.Abs(PictureBoxGraphicsLarge.Width - PictureBoxCutNSew.Width) / 2)
            PictureBoxCutNSew.Top = PictureBoxGraphicsLarge.Top + (Math.Abs(PictureBoxGraphicsLarge.Height - PictureBoxCutNSew.Height) / 2)
            PictureBoxCutNSew.SizeMode = PictureBoxSizeMode.StretchImage
            PictureBoxCutNSew.Visible = True
        End If
    End Sub

    Private Sub ButtonCutNSewCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCutNSewCancel.Click
        ' Hides and empties the page box, then zeroes XWIDE and YLONG so the grid items run again.
        PictureBoxCutNSew.Visible = False
        PictureBoxCutNSew.Image = Nothing
        PanelCutNSew.Visible = False
        XWIDE = 0
        YLONG = 0
        ' The sideways style is restored only when CutNSew was the one that switched it.
        If HOLDCUTSEWSideways = 1 Then
            RadioButtonSideways.Checked = True
            HOLDCUTSEWSideways = 0
        End If
        ' DrawGrid reloads the selected panel's picture. The large picture passes through the
        ' clipboard, which replaces any page copied there.
        My.Computer.Clipboard.SetImage(PictureBoxGraphicsLarge.Image)
        PictureBoxGraphicsLarge.Image = My.Computer.Clipboard.GetImage
        GRIDTYPE = 3
        DrawGrid()
    End Sub

    Private Sub ButtonCutNSewCopy100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCutNSewCopy100.Click
        If PictureBoxCutNSew.Image Is Nothing Then
            MsgBox("Click on Panel Section to Copy!")
            Exit Sub
        End If
        ' The copy buttons differ only in CUTSEWSCALE, which ButtonCutNSewPrint reads to size its
        ' output.
        CUTSEWSCALE = 1.0 '100% Resolution MultiPage
        ButtonCutNSewPrint()
        MsgBox("100% Scale Pattern Page Copied to Clipboard.")
    End Sub

    Private Sub ButtonCutNSewCopy50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCutNSewCopy50.Click
        If PictureBoxCutNSew.Image Is Nothing Then
            MsgBox("Click on Panel Section to Copy!")
            Exit Sub
        End If
        CUTSEWSCALE = 0.5 '50% Resolution MultiPage
        ButtonCutNSewPrint()
        MsgBox("50% Scale Pattern Page Copied to Clipboard.")
    End Sub

    Private Sub ButtonCutNSewCopy25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCutNSewCopy25.Click
        If PictureBoxCutNSew.Image Is Nothing Then
            MsgBox("Click on Panel Section to Copy!")
            Exit Sub
        End If
        CUTSEWSCALE = 0.25 '25% Resolution One Page
        ButtonCutNSewPrint()
        MsgBox("25% Scale Pattern Page Copied to Clipboard.")
    End Sub

    Private Sub ButtonCutNSewPrint100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCutNSewPrint100.Click
        If PictureBoxCutNSew.Image Is Nothing Then
            MsgBox("Click on Panel Section to Print!")
            Exit Sub
        End If
        CUTSEWSCALE = 1.0 '100% Resolution MULTIPAGE
        ButtonCutNSewPrint()
        ' The scaled page left on the clipboard is pasted into a cleared RichTextBoxCollars. It is
        ' saved in RTF under a relative file name, so the file lands in the current working
        ' directory, and that file is passed as the argument to the process in WORDPADPATH. The
        ' other two print buttons repeat these steps at their own scale.
        RichTextBoxCollars.Clear()
        RichTextBoxCollars.Paste()
        RichTextBoxCollars.SaveFile("PELRINEX_XV_Pattern")
        WORDPADPATH.Arguments = "PELRINEX_XV_Pattern"
        WORDPADPATH.WindowStyle = System.Diagnostics.ProcessWindowStyle.Maximized
        Process.Start(WORDPADPATH)
    End Sub

    Private Sub ButtonCutNSewPrint50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCutNSewPrint50.Click
        If PictureBoxCutNSew.Image Is Nothing Then
            MsgBox("Click on Panel Section to Print!")
            Exit Sub
        End If
        CUTSEWSCALE = 0.5 '50% Resolution MULTIPAGE
        ButtonCutNSewPrint()
        RichTextBoxCollars.Clear()
        RichTextBoxCollars.Paste()
        RichTextBoxCollars.SaveFile("PELRINEX_XV_Pattern")
        WORDPADPATH.Arguments = "PELRINEX_XV_Pattern"
        WORDPADPATH.WindowStyle = System.Diagnostics.ProcessWindowStyle.Maximized
        Process.Start(WORDPADPATH)
    End Sub

    Private Sub ButtonCutNSewPrint25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCutNSewPrint25.Click
        If PictureBoxCutNSew.Image Is Nothing Then
            MsgBox("Click on Panel Section to Print!")
            Exit Sub
        End If
        CUTSEWSCALE = 0.25 '25% Resolution ONEPAGEONLY
        ButtonCutNSewPrint()
        RichTextBoxCollars.Clear()
        RichTextBoxCollars.Paste()
        RichTextBoxCollars.SaveFile("PELRINEX_XV_Pattern")
        WORDPADPATH.Arguments = "PELRINEX_XV_Pattern"
        WORDPADPATH.WindowStyle = System.Diagnostics.ProcessWindowStyle.Maximized
        Process.Start(WORDPADPATH)
    End Sub

    Private Sub ToolStripComboBoxTemplate_SelectedIndex(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBoxTemplate.SelectedIndexChanged
        Select Case ToolStripComboBoxTemplate.SelectedIndex
            Case 0 'Letter Portrait
                ' Values are in inches, as the message below reports. An index outside 0 to 5,
                ' such as -1 when nothing is selected, keeps the previous sizes.
                PAPERLONG = 10
                PAPERWIDE = 7.5
                ToolStripComboBoxTemplate.Text = "Letter Portrait"
            Case 1 'Letter Landscape
                PAPERLONG = 7.5
                PAPERWIDE = 10
                ToolStripComboBoxTemplate.Text = "Letter Landscape"
            Case 2 'Legal Portrait
                PAPERLONG = 13
                PAPERWIDE = 7.5
                ToolStripComboBoxTemplate.Text = "Legal Portrait"
            Case 3 'Legal Landscape
                PAPERLONG = 7.5
                PAPERWIDE = 13
                ToolStripComboBoxTemplate.Text = "Legal Landscape"
            Case 4 'A4 Portrait
                PAPERLONG = 10.7
                PAPERWIDE = 7.3
                ToolStripComboBoxTemplate.Text = "A4 Portrait"
            Case 5 'A4 Landscape
                PAPERLONG = 7.3
                PAPERWIDE = 10.7
                ToolStripComboBoxTemplate.Text = "A4 Landscape"
        End Select
        If CHEST > 0 Then
            MsgBox("Cut-and-Sew Page Templates will be " & PAPERWIDE & " inches wide by " & PAPERLONG & " inches long." & vbCr & vbCr & _
                "=== Click the 'CUT AND SEW' TEMPLATE GRID Button to Begin. ===")
        End If
    End Sub

    ''' <summary>
    ''' Scales the held page to CUTSEWSCALE of the chosen paper size and leaves the result both on
    ''' the clipboard and in PictureBoxCutNSewCopy. It needs XWIDE and YLONG from a page pick, since
    ''' they are used as divisors.
    ''' </summary>
    Sub ButtonCutNSewPrint()
        'From PRINT IMAGE
        '***TYPE REQUIRED***
        'CUT-N-SEW MULTIPAGE = CUTSEWSCALE of 1.0 (=100% Resolution)
        'CUT-N-SEW MULTIPAGE = CUTSEWSCALE of 0.5 (=50% Resolution)
        'CUT-N-SEW ONEPAGEONLY = CUTSEWSCALE of 0.25 (=25% Resolution)
        If PictureBoxCutNSew.Visible = False Then Exit Sub

        PictureBoxCutNSew.BackColor = Color.White
        ' The source area is the page scaled by the paper size against letter portrait (7.5 by
        ' 10). For letter portrait that is the whole page, and for legal portrait it reaches 1.3
        ' times the page height. Because XWIDE is the page width over DPI, the output width comes
        ' to CUTSEWSCALE × PAPERWIDE × DPI whatever the page's pixel width. At 96 DPI and 7.5
        ' inches that is 720 pixels at 100%, 360 at 50% and 180 at 25%.
        Dim rect As New Rectangle(0, 0, PictureBoxCutNSew.Image.Width * PAPERWIDE / 7.5, _
                                        PictureBoxCutNSew.Image.Height * PAPERLONG / 10)
        'create a new bitmap that will hold the display image
        Dim imageView As New Bitmap(CInt(PictureBoxCutNSew.Image.Width * CUTSEWSCALE * PAPERWIDE / XWIDE), _
                                    CInt(PictureBoxCutNSew.Image.Height * CUTSEWSCALE * PAPERLONG / YLONG))
        'create a new graphics object that will hold the partial image of the source
        Dim g As Graphics = Graphics.FromImage(imageView)
        'set this graphics object to have a white background
        g.FillRectangle(Brushes.White, 0, 0, CInt(PictureBoxCutNSew.Image.Width * CUTSEWSCALE * PAPERWIDE / XWIDE), _
                                              CInt(PictureBoxCutNSew.Image.Height * CUTSEWSCALE * PAPERLONG / YLONG))
        'set the graphics objects transform to the appropriate zoom and resize factors
        g.ScaleTransform(CUTSEWSCALE * PAPERWIDE / XWIDE, CUTSEWSCALE * PAPERLONG / YLONG, System.Drawing.Drawing2D.MatrixOrder.Prepend)
        'draw the part of the image from the source that is viewable on screen to our non-viewable bitmap
        g.DrawImage(PictureBoxCutNSew.Image, 0, 0, rect, GraphicsUnit.Pixel)
        g.Dispose()
        ' The scale transform uses the same factors as the bitmap size, so the page fills the new
        ' bitmap. A 300-pixel page with an XWIDE of 3.125 and a PAPERWIDE of 7.5 is stretched by
        ' 2.4 at 100%, giving 720 pixels.
        PictureBoxCutNSewCopy.Image = imageView
        ' This replaces whatever was on the clipboard, including the raw page placed there when it
        ' was picked.
        My.Computer.Clipboard.SetImage(PictureBoxCutNSewCopy.Image)
    End Sub

End Class
