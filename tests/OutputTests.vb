''' <summary>Pattern text, graphics grids, cut-and-sew pages, the Paint round trip and collars.</summary>
Public Class OutputTests

    ''' <summary>
    ''' The log lives in the program folder, where reports of each file handed out are written.
    ''' Tests delete it first and then poll it.
    ''' </summary>
    Private Shared ReadOnly LOG As String = Path.Combine(FormHost.FOLDER, "STANDIN.LOG")

    ''' <summary>Waits for the stand-ins' report of a file name in STANDIN.LOG.</summary>
    Private Shared Function Reported(ByVal NAME As String) As Boolean
        ' Up to 50 tries 100 ms apart, about five seconds, since the report can arrive after the
        ' click returns. The whole log is re-read on each try.
        For I = 1 To 50
            ' File.Exists covers the first tries, before the log has been written at all.
            If File.Exists(LOG) AndAlso File.ReadAllText(LOG).Contains(NAME) Then Return True
            Threading.Thread.Sleep(100)
        Next
        Return False
    End Function

    Private Shared Function RedPixels(ByVal B As Bitmap) As Integer
        Dim N As Integer = 0
        For Y = 0 To B.Height - 1
            For X = 0 To B.Width - 1
                ' Only pixels whose ARGB equals Color.Red exactly are counted; other red shades
                ' are not.
                If B.GetPixel(X, Y).ToArgb = Color.Red.ToArgb Then N += 1
            Next
        Next
        Return N
    End Function

    <Fact>
    Public Sub CalculateAllMarksEveryPanelAndSaysSo()
        Using H As New FormHost
            H.Design()
            ' Calculating all panels must report it in a message box and leave more than 100 red
            ' pixels on each of the four copy pictures. BOX names the one that fails.
            H.Click("ToolStripMenuItemCalcALL")
            Assert.Contains(H.ASKED, Function(M) M.Contains("ALL PANELS CALCULATED!"))
            For Each BOX In {"PictureBox_CopyDesignFR", "PictureBox_CopyDesignFL", "PictureBox_CopyDesignB", "PictureBox_CopyDesignS"}
                Assert.True(RedPixels(H.Picture(BOX)) > 100, BOX)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub PatternTextShowsTheChosenSampleAndPrintsThroughWordPad()
        Using H As New FormHost
            Dim TEXT As RichTextBox = CType(H("RichTextBoxOutput"), RichTextBox)
            ' Each triple holds the sample's radio button, a heading the text must contain, and
            ' the garment radio button that the sample must also check.
            For Each SAMPLE In {New Object() {"RadioButtonTopToBottom", "TOP-TO-BOTTOM CARDIGAN", "RadioButtonCardigan"},
                                New Object() {"RadioButtonEstimated", "ESTIMATED PULLOVER", "RadioButtonPullover"},
                                New Object() {"RadioButtonBottomToTop", "BOTTOM-TO-TOP PULLOVER", "RadioButtonPullover"}}
                CType(H(SAMPLE(0)), RadioButton).Checked = True
                H.Click("ButtonTextFromDesignScreen")
                Assert.Contains(SAMPLE(1), TEXT.Text)
                Assert.True(CType(H(SAMPLE(2)), RadioButton).Checked)
            Next
            ' The examples notice must have appeared at least once across the three samples.
            Assert.Contains(H.ASKED, Function(M) M.Contains("ONLY PRINTOUT EXAMPLES"))
            ' The old log is deleted so Reported cannot match a line left from an earlier run.
            File.Delete(LOG)
            H.Click("ButtonTextToWordpad")
            ' The text is first written to PELRINEX_XV_Pattern in the program folder, and that is
            ' the name the log must report.
            Assert.True(File.Exists(Path.Combine(FormHost.FOLDER, "PELRINEX_XV_Pattern")))
            Assert.True(Reported("WORDPAD stand-in: PELRINEX_XV_Pattern"))
        End Using
    End Sub

    <Fact>
    Public Sub TextFromFileReadsPlainTextOrRichText()
        ' PANEL.TXT lies in the program folder while the dialog is given only the bare name. The
        ' RTF save goes to a fresh temp name.
        Dim PLAIN As String = Path.Combine(FormHost.FOLDER, "PANEL.TXT")
        Dim SAVED As String = Path.Combine(Path.GetTempPath, Guid.NewGuid.ToString("N") & ".RTF")
        Try
            Using H As New FormHost
                Dim DIALOG As OpenFileDialog = CType(H("OpenFileDialog1"), OpenFileDialog)
                Dim TEXT As RichTextBox = CType(H("RichTextBoxOutput"), RichTextBox)
                File.WriteAllText(PLAIN, "ROW 1" & vbCrLf & "ROW 2")
                DIALOG.FileName = "PANEL.TXT"
                ' FilterIndex 2 reads the file as plain text. Later, index 1 reads the same name
                ' as rich text, so the filter decides, not the extension.
                DIALOG.FilterIndex = 2
                H.Run("OpenFile")
                ' Line endings are made uniform first: LF becomes CRLF, then CR CRLF is folded
                ' back to CRLF, so either form of the box's text matches. A final CRLF is
                ' expected.
                Assert.Equal("ROW 1" & vbCrLf & "ROW 2" & vbCrLf, TEXT.Text.Replace(vbLf, vbCrLf).Replace(vbCr & vbCrLf, vbCrLf))
                ' OpenFile clears the dialog's FileName, which is why it is set again before the
                ' second read.
                Assert.Equal("", DIALOG.FileName)
                Assert.Same(H("TabPageText"), CType(H("TabControl1"), TabControl).SelectedTab)
                File.WriteAllText(PLAIN, "{\rtf1\ansi \b CAST ON\b0\par}")
                DIALOG.FileName = "PANEL.TXT"
                DIALOG.FilterIndex = 1
                H.Run("OpenFile")
                ' The RTF markup is parsed away, leaving only the words.
                Assert.Equal("CAST ON", TEXT.Text.Trim)
                ' Saved, then a cancelled save over it leaves the saved text.
                CType(H("SaveFileDialog1"), SaveFileDialog).FileName = SAVED
                ' The first save writes CAST ON, and the cancelled second save must not replace it
                ' with CAST OFF.
                H.Click("ButtonTextToFile")
                TEXT.Text = "CAST OFF"
                H.Answer(DialogResult.Cancel)
                H.Click("ButtonTextToFile")
                Assert.Contains("CAST ON", File.ReadAllText(SAVED))
            End Using
        Finally
            File.Delete(PLAIN)
            File.Delete(SAVED)
        End Try
    End Sub

    <Fact>
    Public Sub TextRightClickListZoomsAndResets()
        Using H As New FormHost
            Dim TEXT As RichTextBox = CType(H("RichTextBoxOutput"), RichTextBox)
            Dim LIST As ListBox = CType(H("ListBoxRTF"), ListBox)
            ' Item 7 sets a zoom of 1.12, and item 8 resets it to 1.0 and hides the list. Zoom is
            ' compared to two decimal places.
            LIST.SelectedIndex = 7
            Assert.Equal(1.12F, TEXT.ZoomFactor, 2)
            LIST.SelectedIndex = 8
            Assert.Equal(1.0F, TEXT.ZoomFactor, 2)
            Assert.False(LIST.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub GraphicsScreenLaysEachGridOverThePanel()
        Using H As New FormHost
            H.Design()
            CType(H("TabControl1"), TabControl).SelectedTab = CType(H("TabPageGraphics"), TabPage)
            ' DoEvents lets the tab change be handled before the thumbnail is clicked.
            Application.DoEvents()
            H.Click("PictureBoxGraphicsSleeve")
            Assert.Equal(4.0F, CSng(H("PANEL")))
            Dim SEEN As New HashSet(Of String)
            ' Five menu items and one toolbar button each lay down a different grid, so six
            ' distinct prints of the large picture are expected.
            For Each GRID In {"ToolStripMenuGraphicRSGrid", "ToolStripMenuGraphicSizingGrid", "ToolStripMenuGraphicRSNoGrid",
                              "ToolStripMenuGraphicSizingNoGrid", "ToolStripMenuGraphic1X1Grid", "ToolStripButtonPPDGrid"}
                H.Click(GRID)
                SEEN.Add(FormHost.Print(H.Picture("PictureBoxGraphicsLarge")))
            Next
            Assert.Equal(6, SEEN.Count)
            ' On the 1X1 design grid (7) a left click keeps the type and a right click wraps to 0.
            Dim LARGE As PictureBox = CType(H("PictureBoxGraphicsLarge"), PictureBox)
            ' The handler is invoked directly with a made-up single click at (5, 5). The
            ' MouseEventArgs values are button, clicks, X, Y and wheel delta.
            H.Run("PictureBoxGraphicsLarge_Mouseclick", LARGE, New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
            Assert.Equal(7.0F, CSng(H("GRIDTYPE")))
            H.Run("PictureBoxGraphicsLarge_Mouseclick", LARGE, New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))
            Assert.Equal(0.0F, CSng(H("GRIDTYPE")))
            ' Grid only starts from a white page, then draws as the rows and stitches grid.
            H.Click("ToolStripMenuGraphicRSGridOnly")
            Assert.Equal(1.0F, CSng(H("GRIDTYPE")))
            ' The sleeve's hem row from the design picture is checked on the grid-only picture at
            ' the same coordinates. At most half of that span may be black there, so the solid hem
            ' line must not be drawn.
            Dim SLEEVE As Bitmap = H.Picture("PictureBox_DesignS"), GRID_ As Bitmap = H.Picture("PictureBoxGraphicsLarge")
            Dim HEM() As Integer = FormHost.Bottom(SLEEVE), ON_HEM As Integer = 0
            For X = HEM(1) To HEM(2)
                If FormHost.IsBlack(GRID_, X, HEM(0)) Then ON_HEM += 1
            Next
            Assert.InRange(ON_HEM, 0, (HEM(2) - HEM(1)) \ 2)
        End Using
    End Sub

    <Fact>
    Public Sub CutAndSewPicksThePageUnderTheClickAndCancelRestores()
        Using H As New FormHost
            ' Template index 1 sets PAPERWIDE to 10, the width used for WIDE below.
            CType(H("ToolStripComboBoxTemplate"), ToolStripComboBox).SelectedIndex = 1
            Assert.Equal(10.0F, CSng(H("PAPERWIDE")))
            H.Design()
            CType(H("TabControl1"), TabControl).SelectedTab = CType(H("TabPageGraphics"), TabPage)
            Application.DoEvents()
            H.Click("ToolStripButtonCutNSew")
            ' Cut and sew mode shows as GRIDTYPE -1.
            Assert.Equal(-1.0F, CSng(H("GRIDTYPE")))
            Dim LARGE As PictureBox = CType(H("PictureBoxGraphicsLarge"), PictureBox)
            ' A click just right of the centre line and near the top picks the first page there.
            H.Run("PictureBoxGraphicsLarge_MouseDown", LARGE, New MouseEventArgs(MouseButtons.Left, 1, LARGE.Width \ 2 + 5, 5, 0))
            Dim PAGE As Image = CType(H("PictureBoxCutNSew"), PictureBox).Image
            ' Expected page size in pixels: 10 across over SCALEFACTOR times SCALEWIDE, and 7.5
            ' down over SCALELONG, each scaled by the picture's size. Two pixels either way are
            ' allowed.
            Dim WIDE As Single = 10 * LARGE.Image.Width / (H("SCALEFACTOR") * H("SCALEWIDE"))
            Dim LONG_ As Single = 7.5 * LARGE.Image.Height / H("SCALELONG")
            Assert.InRange(PAGE.Width, WIDE - 2, WIDE + 2)
            Assert.InRange(PAGE.Height, LONG_ - 2, LONG_ + 2)
            H.Click("ButtonCutNSewCancel")
            ' Cancel clears XWIDE, hides the page panel and leaves a picture on the large box.
            Assert.Equal(0.0F, CSng(H("XWIDE")))
            Assert.False(CType(H("PanelCutNSew"), Panel).Visible)
            Assert.NotNull(LARGE.Image)
            ' A click below the fifth row of a long panel picks no page.
            H.Num("NumericUpDown_Length").Value = 40
            H.Click("ToolStripButtonDRAW")
            H.Click("ToolStripButtonCutNSew")
            ' Lengthening the panel to 40, redrawing, then clicking the last pixel row leaves
            ' XWIDE at 0, which shows no page was taken.
            H.Run("PictureBoxGraphicsLarge_MouseDown", LARGE, New MouseEventArgs(MouseButtons.Left, 1, LARGE.Width \ 2 + 5, LARGE.Height - 1, 0))
            Assert.Equal(0.0F, CSng(H("XWIDE")))
        End Using
        ' A picture opened onto the graphics screen stays there after Cancel.
        Using H As New FormHost
            H.Design()
            Dim LARGE As PictureBox = CType(H("PictureBoxGraphicsLarge"), PictureBox)
            ' A blank 300 by 400 bitmap replaces the large picture. A width of 300 after Cancel
            ' shows that this picture, not a fresh drawing, was put back.
            LARGE.Image = New Bitmap(300, 400)
            CType(H("TabControl1"), TabControl).SelectedTab = CType(H("TabPageGraphics"), TabPage)
            Application.DoEvents()
            H.Click("ToolStripButtonCutNSew")
            H.Run("PictureBoxGraphicsLarge_MouseDown", LARGE, New MouseEventArgs(MouseButtons.Left, 1, LARGE.Width \ 2 + 5, 5, 0))
            H.Click("ButtonCutNSewCancel")
            Assert.Equal(300, LARGE.Image.Width)
        End Using
    End Sub

    ''' <summary>Sends NAME to the Paint stand-in with COPY, which must find it, makes Paint's edit
    ''' (a blue pixel in NAME in the program folder) and loads it back with PASTE.</summary>
    Private Shared Sub PaintTrip(ByVal H As FormHost, ByVal COPY As String, ByVal NAME As String, ByVal PASTE As String)
        ' The log is cleared so that only this click's report counts.
        File.Delete(LOG)
        H.Click(COPY)
        Assert.True(Reported("MSPAINT stand-in: " & NAME & " ("))
        ' Reported waits for the name followed by a space and an opening parenthesis. The pattern
        ' then checks that a byte count follows, with Regex.Escape keeping the dot in the file
        ' name literal.
        Assert.Matches(Text.RegularExpressions.Regex.Escape(NAME) & " \(\d+ bytes\)", File.ReadAllText(LOG))
        Dim PAINTED As String = Path.Combine(FormHost.FOLDER, NAME)
        ' A Bitmap built from a file keeps that file locked. The edit is therefore made on a copy,
        ' and B is disposed before the copy is saved over the same name.
        Using B As New Bitmap(PAINTED), EDITED As New Bitmap(B)
            EDITED.SetPixel(3, 3, Color.Blue)
            B.Dispose()
            EDITED.Save(PAINTED, Imaging.ImageFormat.Bmp)
        End Using
        H.Click(PASTE)
    End Sub

    <Fact>
    Public Sub ToPaintAndFromPaintRoundTripThePanelPicture()
        Using H As New FormHost
            H.Design()
            PaintTrip(H, "ToolStripMenuItemCopyBack", "PANEL_B.BMP", "ToolStripMenuItemPasteBack")
            ' Blue at (3, 3) shows the pasted picture came from the edited file, and the copy box
            ' must hold the very same Bitmap object.
            Assert.Equal(Color.Blue.ToArgb, H.Picture("PictureBox_DesignB").GetPixel(3, 3).ToArgb)
            Assert.Same(H.Picture("PictureBox_DesignB"), H.Picture("PictureBox_CopyDesignB"))
            ' The freestyle grid goes out and comes back onto the sleeve box.
            PaintTrip(H, "ToolStripMenuItemCopyFreeStyle", "FREESTYLE.BMP", "ToolStripMenuItemPasteFreeStyle")
            ' Fetching the freestyle file must not raise the could-not-be-located message.
            Assert.DoesNotContain(H.ASKED, Function(M) M.Contains("COULD NOT BE LOCATED"))
            Assert.Equal(Color.Blue.ToArgb, H.Picture("PictureBox_DesignS").GetPixel(3, 3).ToArgb)
            ' After the freestyle paste, the sleeve design box and the large graphics box share
            ' one Bitmap.
            Assert.Same(H.Picture("PictureBox_DesignS"), H.Picture("PictureBoxGraphicsLarge"))
        End Using
    End Sub

    <Fact>
    Public Sub EachCollarWritesItsOwnDirectionsFromTheNeckline()
        Using H As New FormHost
            H.Design()
            ' Front neckline index 4 is the V-neck used for FRONTSTITCHES below.
            H.Combo("ComboBoxNeckFront").SelectedIndex = 4
            CType(H("TabControl1"), TabControl).SelectedTab = CType(H("TabPageCollars"), TabPage)
            Application.DoEvents()
            Dim TEXT As RichTextBox = CType(H("RichTextBoxCollars"), RichTextBox)
            Dim SEEN As New HashSet(Of String)
            ' Seven choices from the first collar list and two from the second each write a
            ' heading with their own name, and all nine texts must differ.
            For I = 0 To 6
                H.Combo("ComboBoxCollars1").SelectedIndex = I
                Assert.Contains(H.Combo("ComboBoxCollars1").Text & " KNITTING INFORMATION", TEXT.Text)
                SEEN.Add(TEXT.Text)
            Next
            For Each I In {1, 3}
                H.Combo("ComboBoxCollars2").SelectedIndex = I
                Assert.Contains(H.Combo("ComboBoxCollars2").Text & " KNITTING INFORMATION", TEXT.Text)
                SEEN.Add(TEXT.Text)
            Next
            Assert.Equal(9, SEEN.Count)
            ' The back neck is a power mean of half the neck width and its depth; a V-neck front is
            ' the straight diagonal.
            Dim STG As Single = H("STG"), F As Double = 2.4 / 1.57
            ' F is about 1.529. Worked: 4^F is about 8.33, plus 1 gives 9.33, and its 1/F power is
            ' about 4.31, so BACKSTITCHES is about 8.62 × STG. The 4-by-4 diagonal is about 5.66 ×
            ' STG, and both compare to two decimal places.
            Assert.Equal(STG * 2 * (4 ^ F + 1 ^ F) ^ (1 / F), CDbl(H("BACKSTITCHES")), 2)
            Assert.Equal(STG * (4 ^ 2 + 4 ^ 2) ^ 0.5, CDbl(H("FRONTSTITCHES")), 2)
            ' A square neck runs half the width across and then its depth up.
            H.Combo("ComboBoxNeckFront").SelectedIndex = 11
            H.Combo("ComboBoxCollars1").SelectedIndex = 0
            Assert.Equal(STG * (4 + CSng(H("YF"))), CDbl(H("FRONTSTITCHES")), 2)
            Assert.NotNull(CType(H("PictureBoxCollars"), PictureBox).Image)
        End Using
    End Sub

End Class
