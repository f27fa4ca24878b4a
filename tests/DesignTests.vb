''' <summary>The design screen: the four panels drawn from the measurements, and their counts.</summary>
Public Class DesignTests

    ''' <summary>
    ''' Bottom returns the lowest row that holds black, with its leftmost and rightmost black
    ''' columns, so HEM(2) - HEM(1) is the width of the drawn hem in pixels.
    ''' </summary>
    <Fact>
    Public Sub DesignScreenDrawsTheBackHemToScale()
        Using H As New FormHost
            H.Design()
            Dim B As Bitmap = H.Picture("PictureBox_DesignB")
            Dim HEM() As Integer = FormHost.Bottom(B)
            ' The expected span is half the rib width as a share of SCALEWIDE, taken of 0.99 of
            ' the bitmap width. The measured span may differ from it by two pixels either way.
            Dim EXPECTED As Single = 0.99 * B.Width * (H("RIBWIDE") / 2) / H("SCALEWIDE")
            Assert.InRange(HEM(2) - HEM(1), EXPECTED - 2, EXPECTED + 2)
            ' The hem row must sit near 0.995 of the height, anywhere from two rows above that row
            ' to one row below it.
            Assert.InRange(HEM(0), CInt(0.995 * B.Height) - 2, CInt(0.995 * B.Height) + 1)
            ' The other three panels only need some black. Bottom gives Nothing for a picture
            ' without any, so a blank panel fails NotNull.
            For Each BOX In {"PictureBox_DesignFL", "PictureBox_DesignFR", "PictureBox_DesignS"}
                Assert.NotNull(FormHost.Bottom(H.Picture(BOX)))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub EachStyleFamilyGivesItsOwnBodyAndSleeve()
        Using H As New FormHost
            H.Design()
            ' Print gives one 0/1 character per pixel, so each set counts distinct drawings. Two
            ' styles that drew alike would leave fewer than eight entries.
            Dim BODIES As New HashSet(Of String), SLEEVES As New HashSet(Of String)
            For Each STYLE In {"RadioButtonSetinCap", "RadioButtonSetinRound", "RadioButtonSetinAngle", "RadioButtonSetinSquare",
                               "RadioButtonRagCurve", "RadioButtonRagStraight", "RadioButtonDrop", "RadioButtonGusset"}
                CType(H(STYLE), RadioButton).Checked = True
                ' PanelDraw is invoked by name after each choice, so the pictures show the newly
                ' checked style before they are printed.
                H.Run("PanelDraw")
                BODIES.Add(FormHost.Print(H.Picture("PictureBox_DesignB")))
                SLEEVES.Add(FormHost.Print(H.Picture("PictureBox_DesignS")))
            Next
            Assert.Equal(8, BODIES.Count)
            Assert.Equal(8, SLEEVES.Count)
        End Using
    End Sub

    <Fact>
    Public Sub EachNecklineAndSleeveStyleGivesItsOwnShape()
        Using H As New FormHost
            H.Design()
            Dim FRONTS As New HashSet(Of String), BACKS As New HashSet(Of String), ARMS As New HashSet(Of String)
            ' The back list is walked through indices 0 to 14, the front list only through 12.
            ' Above 12 the front keeps its last choice and is not recorded, which gives 13 fronts
            ' and 15 backs.
            For N = 0 To 14
                H.Combo("ComboBoxNeckBack").SelectedIndex = N
                If N <= 12 Then H.Combo("ComboBoxNeckFront").SelectedIndex = N
                H.Run("PanelDraw")
                If N <= 12 Then FRONTS.Add(FormHost.Print(H.Picture("PictureBox_DesignFL")))
                BACKS.Add(FormHost.Print(H.Picture("PictureBox_DesignB")))
            Next
            Assert.Equal(13, FRONTS.Count)
            Assert.Equal(15, BACKS.Count)
            ' There is no PanelDraw call here, so the sleeve picture must change from the
            ' selection alone for the four prints to differ.
            For N = 0 To 3
                H.Combo("ComboBoxDesignSleeveStyles").SelectedIndex = N
                ARMS.Add(FormHost.Print(H.Picture("PictureBox_DesignS")))
            Next
            Assert.Equal(4, ARMS.Count)
        End Using
    End Sub

    <Fact>
    Public Sub DesignScreenListsChangeTheNecklineAndRedraw()
        Using H As New FormHost
            H.Design()
            Dim BEFORE As String = FormHost.Print(H.Picture("PictureBox_DesignFL"))
            ' The design screen's own lists set NF and NB to the chosen index, and the front
            ' choice carries over to ComboBoxNeckFront.
            H.Combo("ComboBoxDesignFrontNecklines").SelectedIndex = 4
            H.Combo("ComboBoxDesignBackNecklines").SelectedIndex = 11
            Assert.Equal(4.0F, CSng(H("NF")))
            Assert.Equal(11.0F, CSng(H("NB")))
            Assert.Equal("V-NECK", H.Combo("ComboBoxNeckFront").Text)
            Assert.Equal("V-NECK", H.Combo("ComboBoxDesignFrontNecklines").Text)
            Assert.NotEqual(BEFORE, FormHost.Print(H.Picture("PictureBox_DesignFL")))
        End Using
    End Sub

    <Fact>
    Public Sub TheRightFrontMirrorsTheLeftFront()
        Using H As New FormHost
            H.Design()
            Dim L As Bitmap = H.Picture("PictureBox_DesignFL"), R As Bitmap = H.Picture("PictureBox_DesignFR")
            Dim HEM() As Integer = FormHost.Bottom(L)
            Assert.Equal(L.Size, R.Size)
            ' Column X of the left front must equal column Width - 1 - X of the right front in
            ' every row. The first difference fails with its coordinates.
            For Y = 0 To L.Height - 1
                For X = 0 To L.Width - 1
                    If R.GetPixel(L.Width - 1 - X, Y).ToArgb <> L.GetPixel(X, Y).ToArgb Then Assert.True(False, $"({X}, {Y}) is not mirrored")
                Next
            Next
            ' The half-front hem is half the back's, about 80 stitches' worth.
            Dim EXPECTED As Single = 0.99 * L.Width * (H("RIBWIDE") / 4) / H("SCALEWIDE")
            ' RIBWIDE / 4 is half of the back's RIBWIDE / 2 in the same formula.
            Assert.InRange(HEM(2) - HEM(1), EXPECTED - 2, EXPECTED + 2)
        End Using
    End Sub

    <Fact>
    Public Sub AMeasurementMovesItsEdge()
        Using H As New FormHost
            H.Design()
            H.Num("NumericUpDown_Ribwide").Value = 30
            Dim B As Bitmap = H.Picture("PictureBox_DesignB")
            Dim HEM() As Integer = FormHost.Bottom(B)
            ' With the rib set to 30, the expected span uses 15, its half, written as a number
            ' rather than read back from RIBWIDE.
            Dim EXPECTED As Single = 0.99 * B.Width * 15 / H("SCALEWIDE")
            Assert.InRange(HEM(2) - HEM(1), EXPECTED - 2, EXPECTED + 2)
        End Using
    End Sub

    <Fact>
    Public Sub AngledAndSidewaysPanelsTurn()
        Using H As New FormHost
            H.Design()
            H.Num("NumericUpDownAngleBack").Value = 30
            Dim HEM() As Integer = FormHost.Bottom(H.Picture("PictureBox_DesignB"))
            ' A turned panel stands on a corner, not on its hem.
            Assert.InRange(HEM(2) - HEM(1), 0, 3)
            ' The angle goes back to 0 before body style 8 is chosen, so only the sideways layout
            ' acts on the next picture.
            H.Num("NumericUpDownAngleBack").Value = 0
            H.Combo("ComboBoxDesignBodyStyles").SelectedIndex = 8
            Dim B As Bitmap = H.Picture("PictureBox_DesignB")
            ' Sideways, the hem is the left edge: one column holds the whole hem width.
            Dim LEFT As Integer = B.Width, RUN As Integer = 0
            ' LEFT ends as the leftmost black column in the whole picture. Each row is scanned
            ' only to the left of the best column so far, and Exit For leaves just the inner loop.
            For Y = 0 To B.Height - 1
                For X = 0 To LEFT - 1
                    If FormHost.IsBlack(B, X, Y) Then LEFT = X : Exit For
                Next
            Next
            For Y = 0 To B.Height - 1
                If FormHost.IsBlack(B, LEFT, Y) Then RUN += 1
            Next
            ' This is the upright formula with the height in place of the width, since the hem now
            ' runs down the picture. The range allows three pixels short and two over.
            Dim EXPECTED As Single = 0.99 * B.Height * (H("RIBWIDE") / 2) / H("SCALEWIDE")
            Assert.InRange(RUN, EXPECTED - 3, EXPECTED + 2)
        End Using
    End Sub

    <Fact>
    Public Sub RowCalculatorCountsTheDrawnBack()
        Using H As New FormHost
            H.Design()
            H.Click("ToolStripMenuItemCalcBack")
            ' The back row calculator fills STARTROW_L and STARTROW_R. The entries at index
            ' TOTALROWS give the stitch span checked below.
            Dim C As Integer = H("TOTALROWS")
            Dim L() As Single = H("STARTROW_L"), R() As Single = H("STARTROW_R")
            ' SG 8 by half of a 40 inch rib: about 160 stitches across the hem.
            Assert.InRange(L(C) - R(C), 157, 163)
            ' RG 12 by a 25 inch length: about 300 rows.
            Assert.InRange(CSng(H("TOTALROWS_B")), 294, 306)
            ' The leftmost hem pixel of the design picture must be red at the same place in the
            ' calculated copy, so both pictures share coordinates.
            Dim RED As Bitmap = H.Picture("PictureBox_CopyDesignB")
            Dim HEM() As Integer = FormHost.Bottom(H.Picture("PictureBox_DesignB"))
            Assert.Equal(Color.Red.ToArgb, RED.GetPixel(HEM(1), HEM(0)).ToArgb)
        End Using
    End Sub

End Class
