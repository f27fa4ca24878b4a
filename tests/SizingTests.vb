''' <summary>Gauges, units, starter sizes, the sizing wizard and the sizing chart.</summary>
Public Class SizingTests

    ''' <summary>
    ''' With 30 stitches and 50 rows the asserted gauges are 6 and 10, which is each count divided
    ''' by 5. Setting the width to 0 is then ignored, so 40 stitches are still divided by 5 and give
    ''' 8.
    ''' </summary>
    <Fact>
    Public Sub SwatchGivesTheGaugesAndIgnoresAWidthOfOneOrLess()
        Using H As New FormHost
            H.Num("NumericUpDownSwatchStitches").Value = 30
            H.Num("NumericUpDownSwatchRows").Value = 50
            Assert.Equal(6D, H.Num("NumericUpDownSG").Value)
            Assert.Equal(10D, H.Num("NumericUpDownRG").Value)
            H.Num("NumericUpDownSwatchWidth").Value = 0
            H.Num("NumericUpDownSwatchStitches").Value = 40
            Assert.Equal(8D, H.Num("NumericUpDownSG").Value)
        End Using
    End Sub

    <Fact>
    Public Sub StarterSizeFillsEveryMeasurement()
        Using H As New FormHost
            ' Women's row 3 loads a chest of 44, a length of 21.5 and an upper arm of 17. The
            ' shoulder is 0.4 of the chest, 17.6, rounded to 4 places to absorb floating-point
            ' error. SEX becomes 2.
            H.Combo("ComboBoxSizingWomen").SelectedIndex = 3
            Assert.Equal(44D, H.Num("NumericUpDown_Chest").Value)
            Assert.Equal(21.5D, H.Num("NumericUpDown_Length").Value)
            Assert.Equal(17D, H.Num("NumericUpDown_Uparm").Value)
            Assert.Equal(CDec(0.4 * 44), Math.Round(H.Num("NumericUpDown_Shoulder").Value, 4))
            Assert.Equal("44.0", CType(H("TextBoxCHEST"), TextBox).Text)
            Assert.Equal(2.0F, CSng(H("SEX")))
            ' Picking a child's size fills the fields from that list's own row, with a chest of
            ' 23, and blanks the women's list.
            H.Combo("ComboBoxSizingChild").SelectedIndex = 0
            Assert.Equal(23D, H.Num("NumericUpDown_Chest").Value)
            Assert.Equal("", H.Combo("ComboBoxSizingWomen").Text)
        End Using
    End Sub

    <Fact>
    Public Sub CentimetresScaleStarterSizesAndConvertBothWays()
        Using H As New FormHost
            ' Checking centimetres sets CM to 2.54, and starter sizes are multiplied by it: men's
            ' row 3 has a 40 inch chest, giving 101.6. Its rib length becomes 3.81, which is 1.5 ×
            ' 2.54.
            CType(H("RadioButtonCM"), RadioButton).Checked = True
            Assert.Equal(2.54F, CSng(H("CM")))
            H.Combo("ComboBoxSizingMen").SelectedIndex = 3
            Assert.Equal(101.6D, Math.Round(H.Num("NumericUpDown_Chest").Value, 3))
            ' An emptied list has no row and keeps the size, scaled once.
            H.Combo("ComboBoxSizingMen").SelectedIndex = -1
            Assert.Equal(101.6D, Math.Round(H.Num("NumericUpDown_Chest").Value, 3))
            Assert.Equal(3.81D, Math.Round(H.Num("NumericUpDown_Riblong").Value, 3))
            ' Back in inches, men's row 4 loads a 42 inch chest. The first convert click
            ' multiplies lengths by 2.54, giving 106.68, and divides gauges, so 8 stitches per
            ' inch become about 3.15 per centimetre.
            CType(H("RadioButtonInch"), RadioButton).Checked = True
            H.Combo("ComboBoxSizingMen").SelectedIndex = 4
            H.Click("ButtonConvertInch_CM")
            Assert.Equal(2.54F, CSng(H("CM")))
            Assert.Equal(Math.Round(8 / 2.54, 2), Math.Round(CDbl(H.Num("NumericUpDownSG").Value), 2))
            Assert.Equal(106.68D, Math.Round(H.Num("NumericUpDown_Chest").Value, 3))
            ' A second click converts back, restoring CM to 1, the chest to 42 and the gauge to 8.
            H.Click("ButtonConvertInch_CM")
            Assert.Equal(1.0F, CSng(H("CM")))
            Assert.Equal(42D, Math.Round(H.Num("NumericUpDown_Chest").Value, 2))
            Assert.Equal(8D, Math.Round(H.Num("NumericUpDownSG").Value, 2))
        End Using
    End Sub

    <Fact>
    Public Sub WizardEaseFollowsTheFitAndTheChest()
        Using H As New FormHost
            Dim ACTUAL As NumericUpDown = H.Num("NumericUpDownSizeActual")
            ' Each row holds a fit index, an actual chest and the expected ease. Ease grows with
            ' fit, giving 0, 3, 4.5 and 6 at 36 but only 2, 3 and 4 at 20. The finished size is
            ' the actual plus the ease, for example 36 + 4.5 = 40.5.
            For Each FIT In {New Object() {0, 36, 0D}, New Object() {1, 36, 3D}, New Object() {2, 36, 4.5D}, New Object() {3, 36, 6D},
                             New Object() {1, 20, 2D}, New Object() {2, 20, 3D}, New Object() {3, 20, 4D}}
                H.Combo("ComboBoxEaseSize").SelectedIndex = FIT(0)
                ' Setting 0 first makes the next assignment a real change, so the value-changed
                ' handling runs even if the value was already FIT(1).
                ACTUAL.Value = 0
                ACTUAL.Value = FIT(1)
                Assert.Equal(FIT(2), H.Num("NumericUpDownEase").Value)
                Assert.Equal(FIT(1) + FIT(2), H.Num("NumericUpDownSizeFinished").Value)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub WizardArmholeEaseFollowsTheStyle()
        Using H As New FormHost
            H.Combo("ComboBoxEaseSize").SelectedIndex = 1
            H.Num("NumericUpDownSizeActual").Value = 36
            ' Writing the wizard label directly places it on the armhole step.
            CType(H("LabelNEWSIZING"), Label).Text = "ARMHOLE LENGTH"
            For Each STYLE In {New Object() {"RadioButtonDrop", 2D}, New Object() {"RadioButtonRagCurve", 1.5D}, New Object() {"RadioButtonSetinSquare", 1D}}
                CType(H(STYLE(0)), RadioButton).Checked = True
                H.Num("NumericUpDownSizeActual").Value = 0
                H.Num("NumericUpDownSizeActual").Value = 9
                ' With fit 1, drop shoulders get 2 of ease, raglan curves 1.5 and square set-in 1.
                Assert.Equal(STYLE(1), H.Num("NumericUpDownEase").Value)
            Next
        End Using
    End Sub

    ''' <summary>Steps from the chest to the garment length; returns the length suggested.</summary>
    Private Shared Function LengthSuggested(ByVal H As FormHost, ByVal SEX As Integer) As Decimal
        ' Fit 0 adds no ease, and the reset makes 36 the chest answer. Seven next clicks then
        ' reach the garment length step.
        H.Combo("ComboBoxEaseSex").SelectedIndex = SEX
        H.Combo("ComboBoxEaseSize").SelectedIndex = 0
        H.Click("ButtonNewSizingReset")
        H.Num("NumericUpDownSizeActual").Value = 36
        For STEP_ = 1 To 7
            H.Click("ButtonSizingNew")
        Next
        Assert.Equal("TOTAL GARMENT LENGTH", CType(H("LabelNEWSIZING"), Label).Text)
        Return H.Num("NumericUpDownSizeActual").Value
    End Function

    <Fact>
    Public Sub WizardStepsThroughTheMeasurementsWithSuggestionsBySex()
        Using H As New FormHost
            ' Sex 0 suggests 8.36 + 0.45 × 36 = 24.56 and sex 1 suggests 11.5 + 0.25 × 36 = 20.5.
            ' The 36 also fills the chest field, with a shoulder of 14.4.
            Assert.Equal(CDec(8.36 + 0.45 * 36), Math.Round(LengthSuggested(H, 0), 4))
            Assert.Equal(36D, H.Num("NumericUpDown_Chest").Value)
            Assert.Equal(CDec(0.4 * 36), Math.Round(H.Num("NumericUpDown_Shoulder").Value, 4))
            Assert.Equal(CDec(11.5 + 0.25 * 36), Math.Round(LengthSuggested(H, 1), 4))
            H.Click("ButtonNewSizingReset")
            Assert.Equal("ENTER CHEST CIRCUMFERENCE", CType(H("LabelNEWSIZING"), Label).Text)
        End Using
    End Sub

    <Fact>
    Public Sub SizingChartShowsTheStarterSizes()
        Using H As New FormHost
            H.Click("ButtonSizingChart")
            Dim TEXT As String = CType(H("RichTextBoxOutput"), RichTextBox).Text
            ' The last entry is one tab-separated starter row, so values are checked as well as
            ' headings.
            For Each LINE In {"MEN'S SIZES", "WOMEN'S SIZES", "MISSES' SIZES", "CHILDREN'S SIZES", "40" & vbTab & "25" & vbTab & "40" & vbTab & "9.5" & vbTab & "19" & vbTab & "7.5"}
                Assert.Contains(LINE, TEXT)
            Next
            Assert.Same(H("TabPageText"), CType(H("TabControl1"), TabControl).SelectedTab)
        End Using
    End Sub

End Class
