''' <summary>The start screen, help, the about box and the screen size.</summary>
Public Class StartTests

    <Fact>
    Public Sub FormOpensOnTheStartScreenAndStartShowsTheTabs()
        Using H As New FormHost
            ' The form is visible once hosted, with the start panel shown until Start hides it.
            Assert.True(H.Form.Visible)
            Assert.True(CType(H("PanelStart"), Panel).Visible)
            H.Click("ButtonStart")
            Assert.False(CType(H("PanelStart"), Panel).Visible)
        End Using
    End Sub

    <Fact>
    Public Sub HelpItemsOpenTheManualAtTheirSection()
        Using H As New FormHost
            Dim ADDRESS As TextBox = CType(H("TextBoxWebAddress"), TextBox)
            ' The manual is read from the RESOURCES folder so that each anchor the menus use can
            ' be checked to exist in the page.
            Dim MANUAL As String = File.ReadAllText(Path.Combine(FormHost.FOLDER, "RESOURCES", "MANUALXV.HTM"))
            H.Click("ButtonNewUser")
            Assert.Same(H("TabPageHelp"), CType(H("TabControl1"), TabControl).SelectedTab)
            ' New User jumps to the help tab at the Styles anchor of the manual path.
            Assert.Equal(H("UMPATH") & "#Styles", ADDRESS.Text)
            H.Click("ButtonStart")
            ' An empty anchor means the address is the bare manual path, with no # appended.
            For Each ITEM In {New Object() {"ToolStripMenuItemManual", ""}, New Object() {"ToolStripMenuItemSamples", "SampleOutput"},
                              New Object() {"ToolStripMenuItemAskPriraria", "FAQ"}, New Object() {"ToolStripMenuItemSizeGuide", "SIZEGUIDE"},
                              New Object() {"ToolStripMenuItemSizeChart", "SIZECHART"}}
                H.Click(ITEM(0))
                Assert.Equal(H("UMPATH") & If(ITEM(1) = "", "", "#" & ITEM(1)), ADDRESS.Text)
                If ITEM(1) <> "" Then Assert.Contains("name=""" & ITEM(1) & """", MANUAL)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub AboutBoxNamesTheProgram()
        Using H As New FormHost
            H.Click("ToolStripMenuAbout")
            Assert.Contains(H.ASKED, Function(M) M.StartsWith("Design-A-Pattern"))
        End Using
    End Sub

    <Fact>
    Public Sub ClosingAsksWhetherToSaveThePattern()
        Using H As New FormHost
            ' Answering No in advance lets the close go ahead without saving once the save
            ' question is asked.
            H.Answer(DialogResult.No)
            H.Form.Close()
            Assert.Contains("DO YOU WANT TO SAVE CURRENT PATTERN INFORMATION?", H.ASKED)
            Assert.False(H.Form.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ScreenSizeGrowsAndShrinksByATenth()
        Using H As New FormHost
            Dim WIDE As Integer = H.Form.Width
            ' The handlers are invoked by name. A 10% growth can round by a pixel or two, hence
            ' the ±2 range, and shrinking is enabled after growing.
            H.Run("SizeIncreaseToolStripMenuItem_Click", Nothing, EventArgs.Empty)
            Assert.InRange(H.Form.Width, CInt(1.1 * WIDE) - 2, CInt(1.1 * WIDE) + 2)
            Assert.True(CType(H("SizeDecreaseToolStripMenuItem"), ToolStripMenuItem).Enabled)
            H.Run("SizeDecreaseToolStripMenuItem_Click", Nothing, EventArgs.Empty)
            Assert.InRange(H.Form.Width, WIDE - 2, WIDE + 2)
        End Using
    End Sub

End Class
