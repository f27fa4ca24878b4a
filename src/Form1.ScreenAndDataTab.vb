' Scales the form and its nested controls to the screen, lets the user grow or shrink the layout
' in ten-percent steps, and connects the menus, buttons, tab pages and input controls to shared
' form fields and drawing routines. AdjustScreen works as a toggle: its first call works out scale
' factors from the working area and screen DPI, and every call multiplies the control tree by the
' current factors and then inverts them, so successive calls alternate between the scaled layout
' and the designed layout. The size menu handlers depend on this by calling it twice, once to
' return to design sizes and once to apply changed factors. Input handlers copy control values
' into form-level fields, and the neckline, sleeve and tab handlers call ButtonDraw only once the
' values they check are non-zero.
Option Explicit
Imports System.Math
Imports System.IO


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Must be called in pairs. An odd number of calls leaves the controls scaled and the factors
    ''' inverted, and an even number leaves the design sizes with the real factors stored. Callers
    ''' that change WIDTHADJUST have to do it between the two calls of a pair.
    ''' </summary>
    Public Sub AdjustScreen()
        'This sub adjusts CONTROLS to different screen sizes
        'There are no parameters and no value is returned

        'DECLARE VARIABLES
        Dim A, B, C, D, G As Control
        ' F is reused as the fifth-level loop variable, so this starting value is replaced as soon
        ' as that loop runs.
        Dim F As Control = Label37
        ' The Graphics object is used only to read the window's DPI and is disposed at the end of
        ' the sub.
        Dim GRAPHICS As System.Drawing.Graphics = System.Drawing.Graphics.FromHwnd(Me.Handle)

        ' HEIGHTADJUST is zero only before the first call. After that it holds either a factor or
        ' its inverse, so this block runs just once.
        If HEIGHTADJUST = 0 Then
            'IF WindowState IS 'Normal' SET INITIAL SIZE AND POSITION FOR COMMON SCREEN RESOLUTIONS (1024 X 768) 
            Me.Size = New Size(1 * WorkingRectangle.Width - 10, 1 * WorkingRectangle.Height - 10)
            ' Forces a 4:3 shape from the available height. For example, a 1366 x 728 working area
            ' gives a 1356 x 718 form, and the width then becomes 1.33 * 718 = 955.
            Me.Width = 1.33 * Me.Height
            ' Centres the form horizontally and places it 5 pixels below the top of the working
            ' area.
            Me.Location = New Point((WorkingRectangle.Width - Me.Width) / 2, 5)

            'Compute pixel sizes on screen (original sizes were designed for a 1536 x 864 screen) 
            WIDTHADJUST = 96 / GRAPHICS.DpiX * (0.95 * Me.Width / 800)
            HEIGHTADJUST = 96 / GRAPHICS.DpiY * (0.95 * Me.Height / 600)

            ' The black pen's width is set to the form's aspect ratio, about 1.33 after the line
            ' above.
            PenBlack.Width = Me.Width / Me.Height


            ' The increase menu item is enabled only for working areas wider than 1.35 times their
            ' height, for example 1366 > 1.35 * 728 = 983. It is never disabled here.
            If WorkingRectangle.Width > (1.35 * WorkingRectangle.Height) Then SizeIncreaseToolStripMenuItem.Enabled = True

        End If

        ' These four lines run on every call. They place the tab control as fractions of the
        ' current form size rather than scaling it, so it follows Me.Width after the size menus
        ' change it.
        TabControl1.Left = 0.03 * Me.Width
        TabControl1.Width = 0.94 * Me.Width
        TabControl1.Top = 0.05 * Me.Height
        TabControl1.Height = 0.87 * Me.Height
        ' The menu font follows the height factor, whereas the nested controls below use the width
        ' factor.
        MenuStripPELRINEX1.Font = New Font("Arial", 8 * HEIGHTADJUST, FontStyle.Bold)

        'LOOP THROUGH ALL CONTROLS AND ADJUST SIZE AND LOCATION
        'RESIZE CONTROLS
        For Each A In Me.Controls
            'RESIZE POSITION/CONTROL SIZE OF 1st-LEVEL CONTROL
            For Each B In A.Controls
                'RESIZE POSITION/CONTROL SIZE OF 2nd-LEVEL CONTROL
                B.Height *= HEIGHTADJUST
                ' Control sizes and positions are whole pixels, so each product is rounded. A
                ' restoring pass therefore returns to the design size only within a pixel.
                B.Width *= WIDTHADJUST
                B.Top *= HEIGHTADJUST
                B.Left *= WIDTHADJUST
                ' The font size is rebuilt from 8 points times the current factor instead of being
                ' scaled, so a restoring pass sets 8 / factor points, not the original font.
                B.Font = New Font("Arial", 8 * WIDTHADJUST, FontStyle.Bold)

                ' Each level checks HasChildren before looping, so leaf controls stop the descent.
                If B.HasChildren = True Then
                    For Each C In B.Controls
                        'RESIZE POSITION/CONTROL SIZE OF 3rd-LEVEL CONTROL
                        C.Height *= HEIGHTADJUST
                        C.Width *= WIDTHADJUST
                        C.Top *= HEIGHTADJUST
                        C.Left *= WIDTHADJUST
                        C.Font = New Font("Arial", 8 * WIDTHADJUST, FontStyle.Bold)

                        If C.HasChildren = True Then
                            For Each D In C.Controls
                                'RESIZE POSITION/CONTROL SIZE OF 4th-LEVEL CONTROL
                                D.Height *= HEIGHTADJUST
                                D.Width *= WIDTHADJUST
                                D.Top *= HEIGHTADJUST
                                D.Left *= WIDTHADJUST
                                D.Font = New Font("Arial", 8 * WIDTHADJUST, FontStyle.Bold)

                                If D.HasChildren = True Then
                                    For Each F In D.Controls
                                        'RESIZE POSITION/CONTROL SIZE OF 5th-LEVEL CONTROL
                                        F.Height *= HEIGHTADJUST
                                        F.Width *= WIDTHADJUST
                                        F.Top *= HEIGHTADJUST
                                        F.Left *= WIDTHADJUST
                                        F.Font = New Font("Arial", 8 * WIDTHADJUST, FontStyle.Bold)

                                        If F.HasChildren = True Then
                                            For Each G In F.Controls
                                                'RESIZE POSITION/CONTROL SIZE OF 6th-LEVEL CONTROL
                                                G.Height *= HEIGHTADJUST
                                                G.Width *= WIDTHADJUST
                                                G.Top *= HEIGHTADJUST
                                                G.Left *= WIDTHADJUST
                                                G.Font = New Font("Arial", 8 * WIDTHADJUST, FontStyle.Bold)
                                            Next
                                        End If
                                    Next
                                End If

                            Next
                        End If
                    Next
                End If
            Next
        Next


        'Adjust size of rich text controls to fit contents using a fixed sized font
        RichTextBoxCollars.Font = New Font("Courier New", 8 * WIDTHADJUST, FontStyle.Bold)
        ' Courier New is used so that columns of text in the collar and output boxes stay aligned.
        ' The output box uses a larger 10-point base.
        RichTextBoxOutput.Font = New Font("Courier New", 10 * WIDTHADJUST, FontStyle.Bold)

        'Enlarge fonts on starting screen
        ButtonStart.Font = New Font("Times New Roman", 12 * HEIGHTADJUST, FontStyle.Bold)
        ButtonNewUser.Font = New Font("Times New Roman", 12 * HEIGHTADJUST, FontStyle.Bold)
        TextBoxStart.Font = New Font("Times New Roman", 12 * HEIGHTADJUST, FontStyle.Italic)
        TextBox1.Font = New Font("Times New Roman", 10 * HEIGHTADJUST, FontStyle.Bold)

        ' The checked list box is sized after the loop so that it exactly fills Panel13 at that
        ' panel's new size.
        CheckedListBoxPanelText.Height = Panel13.Height
        CheckedListBoxPanelText.Width = Panel13.Width

        'Reset HEIGHTADJUST and WIDTHADJUST to the inverse of their original value for next time AdJUST_SCREEN is called
        HEIGHTADJUST = 1 / HEIGHTADJUST
        WIDTHADJUST = 1 / WIDTHADJUST
        GRAPHICS.Dispose()

    End Sub

    ''' <summary>
    ''' Steps the layout up by ten percent. The first AdjustScreen call restores design sizes and
    ''' leaves the real factors stored, WIDTHADJUST is then raised by 10%, and the second call
    ''' applies it. The form stays hidden in between so that the intermediate layout is never shown.
    ''' </summary>
    Private Sub SizeIncreaseToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SizeIncreaseToolStripMenuItem.Click
        'Make application disappear, change size, restore size, and reposition application (5 pixels from top)
        Me.Visible = False
        AdjustScreen()
        ' The height and HEIGHTADJUST are unchanged, so only the width grows and the 4:3 shape is
        ' stretched.
        Me.Width *= 1.1
        TabControl1.Width *= 1.1
        WIDTHADJUST *= 1.1
        ' GRIDADJUST is a shared field that holds this step's ratio for the picture box lines
        ' below.
        GRIDADJUST = 1.1

        'Resize pictureboxes to maximize pixel utilization
        PictureBoxPriraria.Width /= GRIDADJUST
        PictureBoxWedding.Width /= GRIDADJUST
        PictureBoxSizeGuide.Width /= GRIDADJUST

        PictureBox_CopyDesignB.Width /= GRIDADJUST
        ' The three other design copies take the back copy's width so that all four panels stay
        ' the same width.
        PictureBox_CopyDesignFR.Width = PictureBox_CopyDesignB.Width
        PictureBox_CopyDesignFL.Width = PictureBox_CopyDesignB.Width
        PictureBox_CopyDesignS.Width = PictureBox_CopyDesignB.Width
        PictureBoxGraphicsLarge.Width /= GRIDADJUST
        PictureBoxCutNSew.Width /= GRIDADJUST

        PictureBoxGraphicsBack.Width /= GRIDADJUST
        ' The front, left and sleeve graphics boxes likewise copy the back box's width.
        PictureBoxGraphicsFrontR.Width = PictureBoxGraphicsBack.Width
        PictureBoxGraphicsFrontL.Width = PictureBoxGraphicsBack.Width
        PictureBoxGraphicsSleeve.Width = PictureBoxGraphicsBack.Width

        AdjustScreen()
        ' The form is centred again because its width has changed.
        Me.Location = New Point((WorkingRectangle.Width - Me.Width) / 2, 5)

        'Don't allow super large font for Windoze 7
        If Me.Width > 0.9 * WorkingRectangle.Width Then
            SizeIncreaseToolStripMenuItem.Enabled = False
        Else
            SizeIncreaseToolStripMenuItem.Enabled = True
        End If

        SizeDecreaseToolStripMenuItem.Enabled = True


        Me.Visible = True

    End Sub

    ''' <summary>
    ''' The mirror of the increase handler. WIDTHADJUST is divided by 1.1 between the two
    ''' AdjustScreen calls, and GRIDADJUST becomes 1 / 1.1, so dividing by it widens each picture
    ''' box by 10% before the smaller factor is applied. The net picture box width is again
    ''' unchanged.
    ''' </summary>
    Private Sub SizeDecreaseToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SizeDecreaseToolStripMenuItem.Click

        'Make application disappear, change size, restore size, and reposition application (5 pixels from top)
        Me.Visible = False
        AdjustScreen()
        Me.Width /= 1.1
        TabControl1.Width /= 1.1
        WIDTHADJUST /= 1.1
        GRIDADJUST = 1 / 1.1

        'Resize pictureboxes to maximize pixel utilization
        PictureBoxPriraria.Width /= GRIDADJUST
        PictureBoxWedding.Width /= GRIDADJUST
        PictureBoxSizeGuide.Width /= GRIDADJUST
        PictureBox_CopyDesignB.Width /= GRIDADJUST
        PictureBox_CopyDesignFR.Width = PictureBox_CopyDesignB.Width
        PictureBox_CopyDesignFL.Width = PictureBox_CopyDesignB.Width
        PictureBox_CopyDesignS.Width = PictureBox_CopyDesignB.Width
        PictureBoxGraphicsLarge.Width /= GRIDADJUST
        PictureBoxCutNSew.Width /= GRIDADJUST
        PictureBoxGraphicsBack.Width /= GRIDADJUST
        PictureBoxGraphicsFrontR.Width = PictureBoxGraphicsBack.Width
        PictureBoxGraphicsFrontL.Width = PictureBoxGraphicsBack.Width
        PictureBoxGraphicsSleeve.Width = PictureBoxGraphicsBack.Width

        AdjustScreen()
        Me.Location = New Point((WorkingRectangle.Width - Me.Width) / 2, 5)

        'Don't allow super small font for Windoze 7 
        If Me.Width < 1.4 * WorkingRectangle.Height Then
            SizeDecreaseToolStripMenuItem.Enabled = False
        Else
            SizeDecreaseToolStripMenuItem.Enabled = True
        End If

        SizeIncreaseToolStripMenuItem.Enabled = True
        Me.Visible = True
    End Sub

    Private Sub ButtonStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStart.Click
        ' Hiding the start panel uncovers the tab pages beneath it.
        PanelStart.Visible = False
    End Sub

    Private Sub ButtonNewUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNewUser.Click
        TabControl1.SelectTab(TabPageHelp)
    End Sub

    ''' <summary>
    ''' The help page chooses an anchor in the manual at UMPATH. It uses the styles section while
    ''' the new-user button is still visible, the sample output section while the pattern type panel
    ''' is highlighted gold, and otherwise the top of the manual.
    ''' </summary>
    Private Sub TabPageHelp_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPageHelp.Enter
        If ButtonNewUser.Visible = True Then
            TextBoxWebAddress.Text = UMPATH + "#Styles"
        ElseIf PanelPatternType.BackColor = Color.Gold Then
            TextBoxWebAddress.Text = UMPATH + "#SampleOutput"
        Else : TextBoxWebAddress.Text = UMPATH
        End If
        WebBrowser1.Navigate(TextBoxWebAddress.Text)
    End Sub

    Private Sub ButtonWebBrowser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWebBrowser.Click
        WebBrowser1.Navigate(TextBoxWebAddress.Text)
    End Sub

    ''' <summary>
    ''' Shared by the menu item and a button. The address box is filled first so that the text shown
    ''' matches the page being loaded.
    ''' </summary>
    Private Sub ToolStripMenuItemWebsite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemWebsite.Click, ButtonPriraria_com.Click
        TabControl1.SelectTab(TabPageHelp)
        TextBoxWebAddress.Text = "http://www.knittingstudio.example"
        WebBrowser1.Navigate(TextBoxWebAddress.Text)
    End Sub

    ''' <summary>
    ''' A mailto address with a prefilled subject and body is passed to the browser control, which
    ''' hands it to the system's mail handler. The help tab is not selected.
    ''' </summary>
    Private Sub ToolStripMenuItemEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemEmail.Click, ButtonEmail.Click
        TextBoxWebAddress.Text = "mailto:info@knittingstudio.example?Subject=PELRINEX question for Priraria&body=Please include your questions and e-mail address here."
        WebBrowser1.Navigate(TextBoxWebAddress.Text)
    End Sub

    Private Sub ToolStripMenuItemManual_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonManual.Click, ToolStripMenuItemManual.Click
        TabControl1.SelectTab(TabPageHelp)
        TextBoxWebAddress.Text = UMPATH
        WebBrowser1.Navigate(TextBoxWebAddress.Text)
    End Sub

    Private Sub ToolStripMenuItemAskPriraria_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemAskPriraria.Click
        TabControl1.SelectTab(TabPageHelp)
        TextBoxWebAddress.Text = UMPATH + "#FAQ"
        WebBrowser1.Navigate(TextBoxWebAddress.Text)

    End Sub

    Private Sub PELRINEXWebsiteVideoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PELRINEXWebsiteVideoToolStripMenuItem.Click
        TextBoxWebAddress.Text = "http://www.knittingstudio.example/Studio_2010/HOME/PELRINEX%20XV%20Overview.avi"
        ' MsgBox returns 6 for Yes with vbYesNo, so the large file is requested only when the user
        ' confirms. The shared field X holds the answer.
        X = MsgBox("Do you want to download and play a PELRINEX XV Overview video from our website for Windows Media Player (44 Mb .avi file)?", vbYesNo)
        If X = 6 Then WebBrowser1.Navigate(TextBoxWebAddress.Text)
    End Sub

    Private Sub ToolStripMenuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuAbout.Click
        ' Chr(13) inserts line breaks between the lines of the about text.
        MsgBox("Design-A-Pattern XV for Windows 7, Vista and XP (build 12/24/2010)" + Chr(13) + Chr(13) + "Written and Copyrighted in the USA by Sam Porter for" + Chr(13) + Chr(13) + "Priraria's Knitting Studio in Springfield (http://www.knittingstudio.example)")
    End Sub

    Private Sub ButtonWebBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWebBack.Click
        WebBrowser1.GoBack()
        ' After stepping back or forward, the address box is refreshed from the browser's current
        ' Url.
        TextBoxWebAddress.Text = WebBrowser1.Url.ToString
    End Sub

    Private Sub ButtonWebForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWebForward.Click
        WebBrowser1.GoForward()
        TextBoxWebAddress.Text = WebBrowser1.Url.ToString
    End Sub

    Private Sub Button_GoToSizing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_GoToSizing.Click
        TabControl1.SelectTab(TabPageSizing)
    End Sub

    Private Sub ButtonLoadDesignScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoadDesignScreen.Click

        ' Measurements and gauges are checked before switching, so that ButtonDraw is not reached
        ' with zero values from this button.
        If CHEST = 0 Or RG = 0 Or SG = 0 Then
            MsgBox("CHECK THAT MEASUREMENTS OR YARN GAUGES ARE NOT '0'!")
        Else
            TabControl1.SelectTab(TabPageDesign)
            ' ButtonDraw is called directly after selecting the page. TabPageDesign_Enter also
            ' calls it when the page is entered.
            ButtonDraw()

        End If
    End Sub

    Private Sub TabPageDesign_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPageDesign.Enter

        ' A zero CHEST sends the user back to the sizing page, and zero gauges send the user to
        ' the info page. The zero checks come before anything is deleted or drawn.
        If CHEST = 0 Then
            MsgBox("CHECK THAT MEASUREMENTS ARE NOT '0'!")
            TabControl1.SelectTab(TabPageSizing)
        ElseIf RG = 0 Or SG = 0 Then
            MsgBox("CHECK THAT YARN GAUGES ARE NOT '0'!")
            TabControl1.SelectTab(TabPageInfo)
        Else
            ' Each entry into the design page clears the saved undo files from UNDO-1 through UNDO
            ' followed by KILLFILES in PATHNAME. For example, with KILLFILES = 3 it removes
            ' UNDO-1, UNDO0, UNDO1, UNDO2 and UNDO3 where they exist, and then resets the UNDO
            ' counter to -1. The shared field X serves as the loop counter.
            For X = -1 To KILLFILES
                'Delete any existing copies first
                FILENAME = PATHNAME + "\UNDO" & X
                If My.Computer.FileSystem.FileExists(FILENAME) Then
                    My.Computer.FileSystem.DeleteFile(FILENAME)
                End If
            Next
            UNDO = -1
            ButtonDraw()
        End If
    End Sub

    Private Sub TabPageGraphics_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPageGraphics.Enter
        'Copy graphics from the original pictureboxes to this screen (do it this way to prevent ring around outside edge of pictureboxes)
        PictureBoxGraphicsFrontR.Image = PictureBox_CopyDesignFR.Image
        PictureBoxGraphicsFrontL.Image = PictureBox_CopyDesignFL.Image
        PictureBoxGraphicsBack.Image = PictureBox_CopyDesignB.Image
        PictureBoxGraphicsSleeve.Image = PictureBox_CopyDesignS.Image

        If PictureBoxGraphicsBack.Image IsNot Nothing Then
            ' The large view is filled only the first time it is empty. PANEL is set to 3 at the
            ' same time that the back image is chosen. A large image chosen earlier is kept.
            If PictureBoxGraphicsLarge.Image Is Nothing Then
                PictureBoxGraphicsLarge.Image = PictureBox_CopyDesignB.Image
                PANEL = 3
            End If
        End If
    End Sub

    Private Sub GRAPHICOUTPUTToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GRAPHICOUTPUTToolStripMenuItem.Click
        TabControl1.SelectTab(TabPageGraphics)
    End Sub

    Private Sub TEXTOUTPUTToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TEXTOUTPUTToolStripMenuItem.Click
        ' The text output is regenerated every time this menu item is used, not only when the tab
        ' is shown.
        TabControl1.SelectTab(TabPageText)
        PrintDesignText()
    End Sub

    Private Sub COLLARDESIGNToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles COLLARDESIGNToolStripMenuItem.Click
        TabControl1.SelectTab(TabPageCollars)
    End Sub

    Private Sub TabPageCollars_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPageCollars.Enter
        ' The collar page takes its neckline names from the shared fields and its sizes from the
        ' info page text boxes, then rebuilds its text view with CollarTextView.
        TextBoxCollarNeckF.Text = FRONTNECKLINE
        TextBoxCollarNeckB.Text = BACKNECKLINE
        TextBoxCollarNeckwide.Text = TextBoxNECKWIDE.Text
        TextBoxCollarNecklongF.Text = TextBoxNECKLONGF.Text
        TextBoxCollarNecklongB.Text = TextBoxNECKLONGB.Text
        CollarTextView()
    End Sub

    Private Sub ToolStripMenuItemNewSizing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemNewSizing.Click
        TabControl1.SelectTab(TabPageSizing)
        ' Menu items highlight their target area in gold. The matching MouseMove handlers clear
        ' the highlight as soon as the pointer passes over it.
        GroupBoxNewSizing.BackColor = Color.Gold
    End Sub

    Private Sub GroupBoxNewSizing_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBoxNewSizing.MouseMove
        GroupBoxNewSizing.BackColor = Color.LightGray
    End Sub

    Private Sub ToolStripMenuItemStarterSizes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemStarterSizes.Click
        TabControl1.SelectTab(TabPageSizing)
        GroupBoxStarterSizing.BackColor = Color.Gold
    End Sub

    Private Sub GroupBoxStarterSizing_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBoxStarterSizing.MouseMove
        GroupBoxStarterSizing.BackColor = Color.LightGray
    End Sub

    Private Sub ToolStripMenuItemStyles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemStyles.Click
        TabControl1.SelectTab(TabPageInfo)
        TableLayoutPanelSelectStyle.BackColor = Color.Gold
    End Sub

    Private Sub GroupBoxStyles_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBoxStyles.MouseMove
        TableLayoutPanelSelectStyle.BackColor = Color.White
    End Sub

    Private Sub ToolStripMenuItemNecklines_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemNecklines.Click
        TabControl1.SelectTab(TabPageInfo)
        ComboBoxNeckFront.BackColor = Color.Gold
        ComboBoxNeckBack.BackColor = Color.Gold

    End Sub

    Private Sub TextBoxNAME_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNAME.TextChanged
        ' These handlers copy each edited value straight into a form-level field, so the fields
        ' always hold the latest input.
        NAM = TextBoxNAME.Text
    End Sub

    Private Sub TextBoxPATTERN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxPATTERN.TextChanged
        PATTERN = TextBoxPATTERN.Text
    End Sub

    Private Sub TextBoxYarnName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxYarnName.TextChanged
        YARN = TextBoxYarnName.Text
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        DAT = DateTimePicker1.Value
    End Sub

    Private Sub NumericUpDownTensionMain_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownTensionMain.ValueChanged
        TENSIONM = NumericUpDownTensionMain.Value
    End Sub

    Private Sub NumericUpDownTensionRib_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownTensionRib.ValueChanged
        TENSIONR = NumericUpDownTensionRib.Value
    End Sub

    Private Sub NumericUpDownNeedles_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownNeedles.ValueChanged
        MAXNEEDLE = NumericUpDownNeedles.Value
    End Sub

    ''' <summary>
    ''' The design screen list reaches this handler by setting ComboBoxNeckFront.Text.
    ''' </summary>
    Private Sub ComboBoxNeckFront_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxNeckFront.SelectedIndexChanged
        ' NF receives the selected index for indexes 0 through 12. With no selection (index -1),
        ' or any index above 12, NF keeps its previous value.
        Select Case ComboBoxNeckFront.SelectedIndex
            Case 0 : NF = 0
            Case 1 : NF = 1
            Case 2 : NF = 2
            Case 3 : NF = 3
            Case 4 : NF = 4
            Case 5 : NF = 5
            Case 6 : NF = 6
            Case 7 : NF = 7
            Case 8 : NF = 8
            Case 9 : NF = 9
            Case 10 : NF = 10
            Case 11 : NF = 11
            Case 12 : NF = 12
        End Select

        ' The chosen text is mirrored into the design page list. Setting that list's text can
        ' raise its own handler, which writes the same text back here. Because the text already
        ' matches, the cycle stops.
        FRONTNECKLINE = ComboBoxNeckFront.Text
        LabelNeckFront.Text = ComboBoxNeckFront.Text
        ComboBoxDesignFrontNecklines.Text = FRONTNECKLINE

    End Sub

    Private Sub ComboBoxDesignFrontNecklines_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxDesignFrontNecklines.SelectedIndexChanged
        ComboBoxNeckFront.Text = ComboBoxDesignFrontNecklines.Text
        ' A redraw happens only once LENGTH is non-zero, so changing the neckline before any
        ' sizing has been entered just records the choice.
        If LENGTH > 0 Then ButtonDraw()
    End Sub

    ''' <summary>
    ''' Moving over either neckline list clears the gold highlight on both lists, matching the
    ''' highlight set by the neckline menu item.
    ''' </summary>
    Private Sub ComboBoxNeckFront_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBoxNeckFront.MouseMove
        ComboBoxNeckFront.BackColor = Color.White
        ComboBoxNeckBack.BackColor = Color.White
    End Sub

    Private Sub ComboBoxNeckBack_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxNeckBack.SelectedIndexChanged

        ' The back list covers indexes 0 through 14. An index outside that range leaves NB
        ' unchanged.
        Select Case ComboBoxNeckBack.SelectedIndex
            Case 0 : NB = 0
            Case 1 : NB = 1
            Case 2 : NB = 2
            Case 3 : NB = 3
            Case 4 : NB = 4
            Case 5 : NB = 5
            Case 6 : NB = 6
            Case 7 : NB = 7
            Case 8 : NB = 8
            Case 9 : NB = 9
            Case 10 : NB = 10
            Case 11 : NB = 11
            Case 12 : NB = 12
            Case 13 : NB = 13
            Case 14 : NB = 14
        End Select

        BACKNECKLINE = ComboBoxNeckBack.Text
        LabelNeckBack.Text = ComboBoxNeckBack.Text
        ComboBoxDesignBackNecklines.Text = BACKNECKLINE

    End Sub

    Private Sub ComboBoxDesignBackNecklines_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxDesignBackNecklines.SelectedIndexChanged
        ComboBoxNeckBack.Text = ComboBoxDesignBackNecklines.Text
        If LENGTH > 0 Then ButtonDraw()
    End Sub

    Private Sub ComboBoxNeckBack_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBoxNeckBack.MouseMove
        ComboBoxNeckFront.BackColor = Color.White
        ComboBoxNeckBack.BackColor = Color.White
    End Sub

    Private Sub ComboBoxDesignSleeveStyles_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxDesignSleeveStyles.SelectedIndexChanged
        ' SLEEVESTYLE follows indexes 0 through 3, and the redraw is skipped while SLEEVE is zero.
        Select Case ComboBoxDesignSleeveStyles.SelectedIndex
            Case 0 : SLEEVESTYLE = 0
            Case 1 : SLEEVESTYLE = 1
            Case 2 : SLEEVESTYLE = 2
            Case 3 : SLEEVESTYLE = 3
        End Select
        If SLEEVE > 0 Then ButtonDraw()

    End Sub

    Private Sub NumericUpDownSG_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownSG.ValueChanged
        ' The gauge is mirrored into the collar page's control. Setting a NumericUpDown value
        ' outside its Minimum and Maximum throws, so the collar control's range must cover the
        ' main one.
        SG = NumericUpDownSG.Value
        NumericUpDownCollarSG.Value = SG
    End Sub

    Private Sub NumericUpDownRG_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownRG.ValueChanged
        RG = NumericUpDownRG.Value
        NumericUpDownCollarRG.Value = RG
    End Sub

    Private Sub RadioButtonPullover_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonPullover.CheckedChanged
        ' CheckedChanged fires both when the button is checked and when it is unchecked, so the
        ' Else branch runs when the cardigan option takes over. Either way the panel list is
        ' cleared and rebuilt with every item checked: three panels for a pullover, four for a
        ' cardigan with right and left fronts.
        If RadioButtonPullover.Checked Then
            PULLOVER = True
            TextBoxPullover.Text = "PULLOVER PANELS"
            CheckedListBoxPanelText.Items.Clear()
            CheckedListBoxPanelText.Items.Insert(0, "Front Panel")
            CheckedListBoxPanelText.SetItemChecked(0, True)
            CheckedListBoxPanelText.Items.Insert(1, "Back Panel")
            CheckedListBoxPanelText.SetItemChecked(1, True)
            CheckedListBoxPanelText.Items.Insert(2, "Sleeve Panel")
            CheckedListBoxPanelText.SetItemChecked(2, True)

        Else
            PULLOVER = False
            TextBoxPullover.Text = "CARDIGAN PANELS"
            CheckedListBoxPanelText.Items.Clear()
            CheckedListBoxPanelText.Items.Insert(0, "Front Panel Right")
            CheckedListBoxPanelText.SetItemChecked(0, True)
            CheckedListBoxPanelText.Items.Insert(1, "Front Panel Left")
            CheckedListBoxPanelText.SetItemChecked(1, True)
            CheckedListBoxPanelText.Items.Insert(2, "Back Panel")
            CheckedListBoxPanelText.SetItemChecked(2, True)
            CheckedListBoxPanelText.Items.Insert(3, "Sleeve Panel")
            CheckedListBoxPanelText.SetItemChecked(3, True)

        End If
    End Sub

    ''' <summary>
    ''' Only the newly checked button acts, because these handlers ignore the unchecked event.
    ''' Set-in styles set S to 3 with a distinct SETS value of 1, 5, 2 or 3.
    ''' </summary>
    Private Sub RadioButtonSetinCap_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonSetinCap.CheckedChanged
        If RadioButtonSetinCap.Checked Then
            STYLE = RadioButtonSetinCap.Text
            S = 3
            SETS = 1
            LabelStyle.Text = RadioButtonSetinCap.Text
            ' Copying STYLE into the design page's body style list keeps the two pages showing the
            ' same style.
            ComboBoxDesignBodyStyles.Text = STYLE
            CheckedListBoxPanelText.Enabled = True
            TextBoxPullover.Text = "PULLOVER PANELS"
        End If
    End Sub

    Private Sub RadioButtonSetinRound_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonSetinRound.CheckedChanged
        If RadioButtonSetinRound.Checked Then
            STYLE = RadioButtonSetinRound.Text
            S = 3
            SETS = 5
            LabelStyle.Text = RadioButtonSetinRound.Text
            ComboBoxDesignBodyStyles.Text = STYLE
            CheckedListBoxPanelText.Enabled = True
            TextBoxPullover.Text = "PULLOVER PANELS"
        End If
    End Sub

    Private Sub RadioButtonSetinAngle_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonSetinAngle.CheckedChanged
        If RadioButtonSetinAngle.Checked Then
            STYLE = RadioButtonSetinAngle.Text
            S = 3
            SETS = 2
            LabelStyle.Text = RadioButtonSetinAngle.Text
            ComboBoxDesignBodyStyles.Text = STYLE
            CheckedListBoxPanelText.Enabled = True
            TextBoxPullover.Text = "PULLOVER PANELS"
        End If
    End Sub

    Private Sub RadioButtonSetinSquare_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonSetinSquare.CheckedChanged
        If RadioButtonSetinSquare.Checked Then
            STYLE = RadioButtonSetinSquare.Text
            S = 3
            SETS = 3
            LabelStyle.Text = RadioButtonSetinSquare.Text
            ComboBoxDesignBodyStyles.Text = STYLE
            CheckedListBoxPanelText.Enabled = True
            TextBoxPullover.Text = "PULLOVER PANELS"
        End If
    End Sub


    ''' <summary>
    ''' Raglan styles set S to 2, set SETS to 0, and choose RAGTYPE 1 for this button or 2 for the
    ''' straight variant below.
    ''' </summary>
    Private Sub RadioButtonRagCurve_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonRagCurve.CheckedChanged
        If RadioButtonRagCurve.Checked Then
            STYLE = RadioButtonRagCurve.Text
            S = 2
            RAGTYPE = 1
            SETS = 0
            LabelStyle.Text = RadioButtonRagCurve.Text
            ComboBoxDesignBodyStyles.Text = STYLE
            CheckedListBoxPanelText.Enabled = True
            TextBoxPullover.Text = "PULLOVER PANELS"
        End If
    End Sub

    Private Sub RadioButtonRagStraight_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonRagStraight.CheckedChanged
        If RadioButtonRagStraight.Checked Then
            STYLE = RadioButtonRagStraight.Text
            S = 2
            RAGTYPE = 2
            SETS = 0
            LabelStyle.Text = RadioButtonRagStraight.Text
            ComboBoxDesignBodyStyles.Text = STYLE
            CheckedListBoxPanelText.Enabled = True
            TextBoxPullover.Text = "PULLOVER PANELS"
        End If
    End Sub

End Class
