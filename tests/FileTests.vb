''' <summary>Sizing (.SIZ) and pattern (.DMO) files, New Design, the start-up pattern and undo.</summary>
Public Class FileTests

    ''' <summary>
    ''' Joins the temp folder with a GUID in N form (32 hex digits, no hyphens) and EXT. Each test
    ''' therefore gets a name that no file has yet, which the missing-file test relies on.
    ''' </summary>
    Private Shared Function TempFile(ByVal EXT As String) As String
        Return Path.Combine(Path.GetTempPath, Guid.NewGuid.ToString("N") & EXT)
    End Function

    <Fact>
    Public Sub NewDesignLoadsTheDemoIntoEveryScreen()
        ' New Design loads the demo pattern. Its texts, measurements, body style and neckline are
        ' checked, along with the Info tab being selected.
        Using H As New FormHost
            H.Click("ToolStripMenuItemNewDesign")
            Assert.Equal("NEW DESIGN", CType(H("TextBoxPATTERN"), TextBox).Text)
            Assert.Equal("WOMEN'S SIZE 36", CType(H("TextBoxNAME"), TextBox).Text)
            Assert.Equal(20.5D, H.Num("NumericUpDown_Length").Value)
            Assert.Equal(40D, H.Num("NumericUpDown_Chest").Value)
            Assert.True(CType(H("RadioButtonSetinCap"), RadioButton).Checked)
            Assert.Equal("ADJUSTABLE CREW", H.Combo("ComboBoxNeckFront").Text)
            Assert.Same(H("TabPageInfo"), CType(H("TabControl1"), TabControl).SelectedTab)
        End Using
    End Sub

    <Fact>
    Public Sub SizingFileIsReadBackFieldByFieldOnTheSizingTab()
        Dim NAME As String = TempFile(".SIZ")
        Try
            Using H As New FormHost
                ' Men's size index 4 supplies the measurements read back below, such as LENGTH 26
                ' and CHEST 42. Necklines 2 and 5 are saved as NF and NB.
                H.Combo("ComboBoxSizingMen").SelectedIndex = 4
                H.Combo("ComboBoxNeckFront").SelectedIndex = 2
                H.Combo("ComboBoxNeckBack").SelectedIndex = 5
                ' FileName is set before the click, and FormHost's timer answers the save dialog
                ' with OK, so the save goes to this name.
                CType(H("SaveFileDialog1"), SaveFileDialog).FileName = NAME
                H.Click("ButtonSizingSave")
                ' A cancelled save leaves the file as it was.
                H.Answer(DialogResult.Cancel)
                ' After Answer(Cancel), the second save, made with size index 0, is cancelled. The
                ' file must therefore still hold the values of index 4.
                H.Combo("ComboBoxSizingMen").SelectedIndex = 0
                H.Click("ButtonSizingSave")
            End Using
            ' The file holds 80 entries. Splitting on spaces and line breaks and dropping empties
            ' counts them however they are laid out.
            Assert.Equal(80, File.ReadAllText(NAME).Split(New Char() {" "c, vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries).Length)
            Using H As New FormHost
                ' SG is set to 5 before loading, and the field check below expects it to still be
                ' 5 after reading.
                H.Num("NumericUpDownSG").Value = 5
                CType(H("OpenFileDialog1"), OpenFileDialog).FileName = NAME
                ' GetMeasurements is invoked directly. It takes the preset OpenFileDialog name,
                ' with the dialog again answered OK.
                H.Run("GetMeasurements")
                ' Each pair is a field name and its expected value. Both sides go through CSng, so
                ' whole numbers and 19.5 compare alike.
                For Each FIELD In {New Object() {"NF", 2}, New Object() {"NB", 5}, New Object() {"LENGTH", 26}, New Object() {"CHEST", 42},
                                   New Object() {"ARMHOLE", 10}, New Object() {"NECKWIDE", 8}, New Object() {"SLEEVE", 19.5},
                                   New Object() {"CUFFWIDE", 8}, New Object() {"RIBWIDE", 42}, New Object() {"CM", 1}, New Object() {"SG", 5}}
                    Assert.Equal(CSng(FIELD(1)), CSng(H(FIELD(0))))
                Next
                Assert.Equal(19.5D, H.Num("NumericUpDown_Sleeve").Value)
                Assert.Same(H("TabPageSizing"), CType(H("TabControl1"), TabControl).SelectedTab)
            End Using
        Finally
            ' This runs even when an assert fails, and File.Delete does not throw if the file was
            ' never written.
            File.Delete(NAME)
        End Try
    End Sub

    <Fact>
    Public Sub PatternFileIsReadBackWithItsTextsOnTheDataTab()
        Dim NAME As String = TempFile(".DMO")
        Try
            Using H As New FormHost
                ' Women's size index 0 gives the chest of 38 that is read back later.
                H.Combo("ComboBoxSizingWomen").SelectedIndex = 0
                CType(H("RadioButtonRagStraight"), RadioButton).Checked = True
                H.Combo("ComboBoxNeckFront").SelectedIndex = 4
                H.Num("NumericUpDownRG").Value = 14
                H.Num("NumericUpDownTensionMain").Value = 7
                H.Num("NumericUpDownNeedles").Value = 180
                CType(H("TextBoxNAME"), TextBox).Text = "ANNA"
                CType(H("TextBoxYarnName"), TextBox).Text = "LAMBSWOOL"
                CType(H("TextBoxComments"), TextBox).Text = "FIRST LINE" & vbCrLf & "SECOND LINE"
                CType(H("SaveFileDialog1"), SaveFileDialog).FileName = NAME
                H.Click("ButtonPatternSave")
                ' The second save, with the name changed to BEA, is cancelled, so ANNA must come
                ' back from the file.
                H.Answer(DialogResult.Cancel)
                CType(H("TextBoxNAME"), TextBox).Text = "BEA"
                H.Click("ButtonPatternSave")
            End Using
            Using H As New FormHost
                CType(H("OpenFileDialog1"), OpenFileDialog).FileName = NAME
                ' The same GetMeasurements routine reads the .DMO file, this time leaving the Info
                ' tab selected rather than Sizing.
                H.Run("GetMeasurements")
                Assert.Equal(38D, H.Num("NumericUpDown_Chest").Value)
                Assert.Equal(14D, H.Num("NumericUpDownRG").Value)
                Assert.Equal(7D, H.Num("NumericUpDownTensionMain").Value)
                Assert.Equal(180D, H.Num("NumericUpDownNeedles").Value)
                Assert.True(CType(H("RadioButtonRagStraight"), RadioButton).Checked)
                Assert.Equal("V-NECK", H.Combo("ComboBoxNeckFront").Text)
                Assert.Equal("ANNA", CType(H("TextBoxNAME"), TextBox).Text)
                Assert.Equal("LAMBSWOOL", CType(H("TextBoxYarnName"), TextBox).Text)
                ' StartsWith is used rather than Equal, because only the two written lines must
                ' open the comments read back.
                Assert.StartsWith("FIRST LINE" & vbCrLf & "SECOND LINE", CType(H("TextBoxComments"), TextBox).Text)
                Assert.Same(H("TabPageInfo"), CType(H("TabControl1"), TabControl).SelectedTab)
            End Using
        Finally
            File.Delete(NAME)
        End Try
    End Sub

    <Fact>
    Public Sub AMissingFileIsReportedAndChangesNothing()
        Using H As New FormHost
            ' Index 0 gives a chest of 34, which must survive the failed open, and the GUID name
            ' matches no file.
            H.Combo("ComboBoxSizingMen").SelectedIndex = 0
            CType(H("OpenFileDialog1"), OpenFileDialog).FileName = TempFile(".DMO")
            H.Run("GetMeasurements")
            ' The timer records each message box's text in ASKED, which is where the not-found
            ' message is looked for.
            Assert.Contains(H.ASKED, Function(M) M.Contains("File not found!"))
            Assert.Equal(34D, H.Num("NumericUpDown_Chest").Value)
        End Using
    End Sub

    <Fact>
    Public Sub StartUpPatternOpensWithTheProgramUntilDeleted()
        Dim STARTUP As String = Path.Combine(FormHost.FOLDER, "STARTUP.DMO")
        ' The demo is copied in as STARTUP.DMO before the form is built, overwriting any earlier
        ' copy. Building the form then opens it and shows its pattern name.
        File.Copy(Path.Combine(FormHost.FOLDER, "RESOURCES", "DEMONEW.DMO"), STARTUP, True)
        Try
            Using H As New FormHost
                Assert.Equal("NEW DESIGN", CType(H("TextBoxPATTERN"), TextBox).Text)
                H.Click("ToolStripMenuItem_KillStartupFile")
                Assert.False(File.Exists(STARTUP))
            End Using
        Finally
            ' Removes the copy even if the menu item did not.
            File.Delete(STARTUP)
        End Try
    End Sub

    <Fact>
    Public Sub UndoRedoAndUndoAllStepThroughTheSnapshots()
        Using H As New FormHost
            H.Design()
            ' Trace: Design leaves the chest at 40, then 44 is drawn and 46 is drawn. Undo gives
            ' 44, a second undo gives 40, redo gives 44 and undo all returns to 40.
            H.Num("NumericUpDown_Chest").Value = 44
            H.Click("ToolStripButtonDRAW")
            H.Num("NumericUpDown_Chest").Value = 46
            H.Click("ToolStripButtonDRAW")
            H.Click("ToolStripButtonUNDO")
            Assert.Equal(44D, H.Num("NumericUpDown_Chest").Value)
            H.Click("ToolStripButtonUNDO")
            Assert.Equal(40D, H.Num("NumericUpDown_Chest").Value)
            H.Click("ToolStripButtonREDO")
            Assert.Equal(44D, H.Num("NumericUpDown_Chest").Value)
            H.Click("ToolStripButtonUndoALL")
            Assert.Equal(40D, H.Num("NumericUpDown_Chest").Value)
            Assert.Same(H("TabPageDesign"), CType(H("TabControl1"), TabControl).SelectedTab)
        End Using
    End Sub

End Class
