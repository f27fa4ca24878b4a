' Handles one partial Form1's measurement spinners, its file and help menus, its output text
' editing commands, and the movement of panel pictures between picture boxes, the clipboard, rich
' text boxes and bitmap files. Each measurement spinner copies its value into a shared form-level
' field, and redraws through PanelDraw only while the tab at index 2 is selected. The three angle
' spinners always redraw, and they also pick pullover or cardigan and set SCALEFACTOR. Loading
' goes through OpenFileDialog1 and then GetMeasurements, and saving goes through SaveMeasurements
' or SavePatternInfo. Panel editing needs the Copy menu item to run first: it writes a bitmap
' under PATHNAME and enables the matching Paste item, which reads that bitmap back.
Option Strict Off
Option Explicit On

Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System
Imports System.Object
Imports System.Drawing.Printing
Imports System.IO
Imports System.Math


Partial Public Class Form1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Copies the back neck length into NECKLONGB, shows it to one decimal place, and keeps the
    ''' spinner at or above 0.1.
    ''' </summary>
    Private Sub NumericUpDown_NecklongB_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_NecklongB.ValueChanged
        NECKLONGB = NumericUpDown_NecklongB.Value
        TextBoxNECKLONGB.Text = Format(NECKLONGB, "0.0")
        ' Writing 0.1 back into the spinner raises ValueChanged again, so this handler re-enters.
        ' For an entry of 0, the outer call shows "0.0". The inner call then stores 0.1, shows
        ' "0.1" and finds the spinner already at 0.1, so no third event fires. When tab index 2 is
        ' selected, PanelDraw runs in both the inner and the outer call.
        If NECKLONGB <= 0.1 Then
            NumericUpDown_NecklongB.Value = 0.1
        End If
        ' Redraws only while the tab at index 2 is selected. On other tabs the field is still
        ' updated, and the next PanelDraw uses it.
        If TabControl1.SelectedIndex = 2 Then
            PanelDraw()
        End If
    End Sub

    ''' <summary>
    ''' The spinners from here through Midarmlong follow one pattern: store the value in its shared
    ''' field, echo it to its text box in "0.0" format, and redraw on tab index 2. None of them set
    ''' a lower limit, so a zero reaches the field and PanelDraw unchanged.
    ''' </summary>
    Private Sub NumericUpDown_Sleeve_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Sleeve.ValueChanged
        SLEEVE = NumericUpDown_Sleeve.Value
        TextBoxSLEEVE.Text = Format(SLEEVE, "0.0")
        If TabControl1.SelectedIndex = 2 Then
            PanelDraw()
        End If
    End Sub

    Private Sub NumericUpDown_Cufflong_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Cufflong.ValueChanged
        CUFFLONG = NumericUpDown_Cufflong.Value
        TextBoxCUFFLONG.Text = Format(CUFFLONG, "0.0")
        If TabControl1.SelectedIndex = 2 Then
            PanelDraw()
        End If
    End Sub

    Private Sub NumericUpDown_Cuffwide_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Cuffwide.ValueChanged
        CUFFWIDE = NumericUpDown_Cuffwide.Value
        TextBoxCUFFWIDE.Text = Format(CUFFWIDE, "0.0")
        If TabControl1.SelectedIndex = 2 Then
            PanelDraw()
        End If
    End Sub

    Private Sub NumericUpDown_Lowarm_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Lowarm.ValueChanged
        LOWARM = NumericUpDown_Lowarm.Value
        TextBoxLOWARM.Text = Format(LOWARM, "0.0")
        If TabControl1.SelectedIndex = 2 Then
            PanelDraw()
        End If
    End Sub

    Private Sub NumericUpDown_Uparm_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Uparm.ValueChanged
        UPARM = NumericUpDown_Uparm.Value
        TextBoxUPARM.Text = Format(UPARM, "0.0")
        If TabControl1.SelectedIndex = 2 Then
            PanelDraw()
        End If
    End Sub

    ''' <summary>
    ''' Shows a message only. It changes no spinner value and no field; UPARM is still written by
    ''' the ValueChanged handler above.
    ''' </summary>
    Private Sub NumericUpDown_Uparm_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Uparm.Click
        MsgBox("Upper Arm Circumference Must Equal 2X Armhole Length!" & vbCr & vbCr & "Change Upper Arm Circumference by Adjusting Armhole Length!")
    End Sub

    Private Sub NumericUpDown_Midarm_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Midarm.ValueChanged
        MIDARM = NumericUpDown_Midarm.Value
        TextBoxMIDARM.Text = Format(MIDARM, "0.0")
        If TabControl1.SelectedIndex = 2 Then
            PanelDraw()
        End If
    End Sub

    Private Sub NumericUpDown_Midarmlong_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Midarmlong.ValueChanged
        MIDARMLONG = NumericUpDown_Midarmlong.Value
        TextBoxMIDARMLONG.Text = Format(MIDARMLONG, "0.0")
        If TabControl1.SelectedIndex = 2 Then
            PanelDraw()
        End If
    End Sub

    ''' <summary>
    ''' From here through VCutlong, the spinners store their value without updating any text box and
    ''' then redraw on tab index 2. RagInset writes INSET, and the VCut pair writes CUTWIDE and
    ''' CUTLONG.
    ''' </summary>
    Private Sub NumericUpDown_Ragwide_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Ragwide.ValueChanged
        RAGWIDE = NumericUpDown_Ragwide.Value
        If TabControl1.SelectedIndex = 2 Then
            PanelDraw()
        End If
    End Sub

    Private Sub NumericUpDown_RagInset_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_RagInset.ValueChanged
        INSET = NumericUpDown_RagInset.Value
        If TabControl1.SelectedIndex = 2 Then
            PanelDraw()
        End If
    End Sub

    Private Sub NumericUpDown_Cap_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Cap.ValueChanged
        CAP = NumericUpDown_Cap.Value
        If TabControl1.SelectedIndex = 2 Then
            PanelDraw()
        End If
    End Sub

    Private Sub NumericUpDown_Capwide_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Capwide.ValueChanged
        CAPWIDE = NumericUpDown_Capwide.Value
        If TabControl1.SelectedIndex = 2 Then
            PanelDraw()
        End If
    End Sub

    Private Sub NumericUpDown_InsetF_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_InsetF.ValueChanged
        INSETF = NumericUpDown_InsetF.Value
        If TabControl1.SelectedIndex = 2 Then
            PanelDraw()
        End If
    End Sub

    Private Sub NumericUpDown_InsetB_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_InsetB.ValueChanged
        INSETB = NumericUpDown_InsetB.Value
        If TabControl1.SelectedIndex = 2 Then
            PanelDraw()
        End If
    End Sub

    Private Sub NumericUpDown_UwidthF_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_UwidthF.ValueChanged
        UWIDTHF = NumericUpDown_UwidthF.Value
        If TabControl1.SelectedIndex = 2 Then
            PanelDraw()
        End If
    End Sub

    Private Sub NumericUpDown_UwidthB_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_UwidthB.ValueChanged
        UWIDTHB = NumericUpDown_UwidthB.Value
        If TabControl1.SelectedIndex = 2 Then
            PanelDraw()
        End If
    End Sub

    ''' <summary>
    ''' Applies the same 0.1 floor as NECKLONGB, without a text box. The write back to the spinner
    ''' re-enters the handler, which stores 0.1 in KEYWIDE and finds nothing further to change.
    ''' </summary>
    Private Sub NumericUpDown_KeyholeWide_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_KeyholeWide.ValueChanged
        KEYWIDE = NumericUpDown_KeyholeWide.Value
        If KEYWIDE <= 0.1 Then
            NumericUpDown_KeyholeWide.Value = 0.1
        End If
        If TabControl1.SelectedIndex = 2 Then
            PanelDraw()
        End If
    End Sub

    ''' <summary>
    ''' Applies the same floor and re-entry for KEYLONG.
    ''' </summary>
    Private Sub NumericUpDown_KeyholeLong_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_KeyholeLong.ValueChanged
        KEYLONG = NumericUpDown_KeyholeLong.Value
        If KEYLONG <= 0.1 Then
            NumericUpDown_KeyholeLong.Value = 0.1
        End If
        If TabControl1.SelectedIndex = 2 Then
            PanelDraw()
        End If
    End Sub

    Private Sub NumericUpDown_Notchwide_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Notchwide.ValueChanged
        NOTCHWIDE = NumericUpDown_Notchwide.Value
        If TabControl1.SelectedIndex = 2 Then
            PanelDraw()
        End If
    End Sub

    Private Sub NumericUpDown_Notchlong_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Notchlong.ValueChanged
        NOTCHLONG = NumericUpDown_Notchlong.Value
        If TabControl1.SelectedIndex = 2 Then
            PanelDraw()
        End If
    End Sub

    Private Sub NumericUpDown_Tabwide_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Tabwide.ValueChanged
        TABWIDE = NumericUpDown_Tabwide.Value
        If TabControl1.SelectedIndex = 2 Then
            PanelDraw()
        End If
    End Sub

    Private Sub NumericUpDown_Tablong_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Tablong.ValueChanged
        TABLONG = NumericUpDown_Tablong.Value
        If TabControl1.SelectedIndex = 2 Then
            PanelDraw()
        End If
    End Sub

    Private Sub NumericUpDown_VCutwide_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_VCutwide.ValueChanged
        CUTWIDE = NumericUpDown_VCutwide.Value
        If TabControl1.SelectedIndex = 2 Then
            PanelDraw()
        End If
    End Sub

    Private Sub NumericUpDown_VCutlong_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_VCutlong.ValueChanged
        CUTLONG = NumericUpDown_VCutlong.Value
        If TabControl1.SelectedIndex = 2 Then
            PanelDraw()
        End If
    End Sub

    ''' <summary>
    ''' When S or SETS equals 4, the front angle is forced to 0 and the handler leaves before
    ''' ANGLE_F is assigned, so ANGLE_F keeps its earlier value. Resetting Value to 0 re-enters this
    ''' handler. On that pass the value is already 0, so no message appears and no further event
    ''' follows.
    ''' </summary>
    Private Sub NumericUpDownAngleFrontL_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownAngleFrontL.ValueChanged
        If S = 4 Or SETS = 4 Then
            If NumericUpDownAngleFrontL.Value <> 0 Then
                MsgBox("Angled Front Panels Unavailable for This Style!")
            End If
            NumericUpDownAngleFrontL.Value = 0
            Exit Sub
        End If
        ANGLE_F = NumericUpDownAngleFrontL.Value
        ' Any nonzero angle among front, back and sleeve selects the cardigan option. Pullover is
        ' chosen only when all three are 0.
        If ANGLE_F = 0 And ANGLE_B = 0 And ANGLE_S = 0 Then
            RadioButtonPullover.Checked = True
        Else
            RadioButtonCardigan.Checked = True
        End If
        ' SCALEFACTOR follows only the angle just changed. An angle of 0, 90 or -90 gives a fixed
        ' 0.99, and any other angle takes NumericUpDownScalefactor's value. For example, with
        ' ANGLE_F at 45, setting the sleeve spinner to 0 makes SCALEFACTOR 0.99.
        Select Case ANGLE_F
            Case 90, 0, -90
                SCALEFACTOR = 0.99
            Case Else
                SCALEFACTOR = NumericUpDownScalefactor.Value
        End Select
        ' Unlike the measurement spinners, angle changes redraw whichever tab is showing.
        PanelDraw()
    End Sub

    ''' <summary>
    ''' Does the same as the front-angle handler, but for ANGLE_B. It has the same lock when S or
    ''' SETS is 4 and the same re-entry when the value is reset to 0.
    ''' </summary>
    Private Sub NumericUpDownAngleBack_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownAngleBack.ValueChanged
        If S = 4 Or SETS = 4 Then
            If NumericUpDownAngleBack.Value <> 0 Then
                MsgBox("Angled Back Panels Unavailable for This Style!")
            End If
            NumericUpDownAngleBack.Value = 0
            Exit Sub
        End If
        ANGLE_B = NumericUpDownAngleBack.Value
        If ANGLE_B = 0 And ANGLE_F = 0 And ANGLE_S = 0 Then
            RadioButtonPullover.Checked = True
        Else
            RadioButtonCardigan.Checked = True
        End If
        Select Case ANGLE_B
            Case 90, 0, -90
                SCALEFACTOR = 0.99
            Case Else
                SCALEFACTOR = NumericUpDownScalefactor.Value
        End Select
        PanelDraw()
    End Sub

    ''' <summary>
    ''' Only S = 4 locks the sleeve angle. SETS is not tested here, unlike in the front and back
    ''' handlers.
    ''' </summary>
    Private Sub NumericUpDownAngleSleeve_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownAngleSleeve.ValueChanged
        If S = 4 Then
            If NumericUpDownAngleSleeve.Value <> 0 Then
                MsgBox(" Angled Sleeve Panels Unavailable for This Style!")
            End If
            NumericUpDownAngleSleeve.Value = 0
            Exit Sub
        End If
        ANGLE_S = NumericUpDownAngleSleeve.Value
        If ANGLE_S = 0 And ANGLE_B = 0 And ANGLE_F = 0 Then
            RadioButtonPullover.Checked = True
        Else
            RadioButtonCardigan.Checked = True
        End If
        Select Case ANGLE_S
            Case 90, 0, -90
                SCALEFACTOR = 0.99
            Case Else
                SCALEFACTOR = NumericUpDownScalefactor.Value
        End Select
        PanelDraw()
    End Sub

    ''' <summary>
    ''' Redraws only once LENGTH is positive. The new value is not copied into SCALEFACTOR here; the
    ''' angle handlers read it when an angle other than 0, 90 or -90 is set.
    ''' </summary>
    Private Sub NumericUpDownScalefactor_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownScalefactor.ValueChanged
        If LENGTH > 0 Then
            PanelDraw()
        End If
    End Sub

    Private Sub ToolStripMenu_SaveFileSizing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenu_SaveFileSizing.Click
        SaveMeasurements()
    End Sub

    Private Sub ToolStripMenuSaveFileInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuSaveFileInfo.Click
        SavePatternInfo()
    End Sub

    Private Sub ToolStripMenuItem_SaveStartupFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_SaveStartupFile.Click
        ' The name is placed in SaveFileDialog1 before SavePatternInfo runs, so any use that
        ' method makes of the dialog starts from STARTUP.DMO under PATHNAME.
        SaveFileDialog1.FileName = PATHNAME & "\" & "STARTUP.DMO"   'Changes filename to "STARTUP.DMO"
        SavePatternInfo()
    End Sub

    Private Sub ToolStripMenuItem_KillStartupFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_KillStartupFile.Click
        'IF "STARTUP" file exists in active directory,
        'Kill it so that it won't be loaded when progam is started
        If My.Computer.FileSystem.FileExists("STARTUP.DMO") Then
            ' FileExists and DeleteFile receive the bare name, so both resolve it against the
            ' process's current directory rather than against PATHNAME.
            My.Computer.FileSystem.DeleteFile("STARTUP.DMO")
            MsgBox("DEFAULT START-UP PATTERN DELETED FROM DESIGN-A-PATTERN DIRECTORY.")
        Else
            MsgBox("DEFAULT START-UP PATTERN NOT PRESENT IN DESIGN-A-PATTERN DIRECTORY.")
        End If

    End Sub

   
    ''' <summary>
    ''' The dialog result is not tested. GetMeasurements gets the file to read through
    ''' OpenFileDialog1.FileName, as ToolStripMenuItemNewDesign shows by setting that name and
    ''' calling it with no dialog. Because the name is cleared first, a cancelled dialog leaves
    ''' GetMeasurements an empty name.
    ''' </summary>
    Private Sub ToolStripMenuFileOpenSizing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuFileOpenSizing.Click
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "PELRINEX Size files (*.SIZ)|*.SIZ|All files (*.*)|*.*"
        OpenFileDialog1.ShowDialog()
        GetMeasurements()
    End Sub


    ''' <summary>
    ''' Uses the same flow as the size-file open. Size and info files are both read by
    ''' GetMeasurements; only the dialog filter differs.
    ''' </summary>
    Private Sub ToolStripMenuFileOpenInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuFileOpenInfo.Click
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "PELRINEX Info files (*.DMO)|*.DMO|All files (*.*)|*.*"
        OpenFileDialog1.ShowDialog()
        GetMeasurements()
    End Sub

    Private Sub ToolStripMenuItem_OpenStartupPattern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_OpenStartupPattern.Click
        ' Pre-fills the name without a folder, then lets the user confirm it or pick another file
        ' before GetMeasurements runs.
        OpenFileDialog1.FileName = "STARTUP.DMO"
        OpenFileDialog1.Filter = "PELRINEX Info files (*.DMO)|*.DMO|All files (*.*)|*.*"
        OpenFileDialog1.ShowDialog()
        GetMeasurements()
    End Sub


    Private Sub ToolStripMenuFileOpenGraphic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuFileOpenGraphic.Click
        ' Input external bitmap file to PictureBox                               *
        Dim image_from_file As Bitmap
        Dim bm As Bitmap
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "PELRINEX Graphics (*.BMP)|*.BMP|PELRINEX graphics (*.JPG)|*.JPG|All files (*.*)|*.*"
        OpenFileDialog1.ShowDialog()            'File selection dialog box.

        If OpenFileDialog1.FileName = "" Then Exit Sub    'Check for empty file name; user may have cancelled.

        'This code uses a FIX from the Microsoft MSDN Knowledge Base
        'to solve the problem where "EXTERNAL PICTURE FILES LOCK UP WHEN THEY ARE SIZED OR LOADED"

        image_from_file = New Bitmap(OpenFileDialog1.FileName)
        ' A Bitmap built from a path keeps that file open for as long as it lives. Copying it into
        ' a new in-memory Bitmap and disposing the first releases the file, so the file can be
        ' overwritten or deleted while the picture is on screen.
        bm = New Bitmap(image_from_file)
        image_from_file.Dispose()
        PictureBoxGraphicsLarge.Image = bm              'Load PictureBox from image-formerfrom-file.
        TabControl1.SelectTab(TabPageGraphics)
    End Sub

    

    Private Sub ToolStripMenuItemNewDesign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemNewDesign.Click
        ' Starts a new design by pointing OpenFileDialog1.FileName at the blank design in
        ' RESOURCES under PATHNAME and calling GetMeasurements without showing the dialog. If the
        ' file is missing, the user only gets a message.
        OpenFileDialog1.FileName = PATHNAME & "\" & "RESOURCES" & "\" & "DEMONEW.DMO"
        If My.Computer.FileSystem.FileExists(OpenFileDialog1.FileName) Then
            GetMeasurements()
        Else
            MsgBox("Could not find " & OpenFileDialog1.FileName)
        End If
    End Sub

    Private Sub ToolStripMenuFileOpenText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuFileOpenText.Click
        OpenFile()
    End Sub

    Private Sub ToolStripMenuItemPrintText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemPrintText.Click
        'Prints out design, an alternative to saving as a file.
        RichTextBoxOutput.SelectAll()           'Select all text.
        ' Copying also replaces the clipboard contents; the save below does not depend on that.
        ' SaveFile with only a path writes RTF, and the bare name puts the file in the current
        ' directory. The same bare name is passed to WORDPADPATH as its argument.
        RichTextBoxOutput.Copy()                'We want all text.
        RichTextBoxOutput.SaveFile("PELRINEX_XV_Pattern")    'Save data to a file.
        WORDPADPATH.Arguments = "PELRINEX_XV_Pattern"
        WORDPADPATH.WindowStyle = ProcessWindowStyle.Maximized
        Process.Start(WORDPADPATH)              'Launch WORDPAD in MAXIMIZED window and pass file to Open command.
    End Sub

    Private Sub ToolStripMenuGraphicToPrinter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuGraphicToPrinter.Click, ToolStripMenuItemPrintGraphic.Click
        'Prints out the graphic panel image.
        If PictureBoxGraphicsLarge.Image Is Nothing Then
            MsgBox("Click the panel picture to print!")
            Exit Sub
        End If
        ' Pasting the clipboard image into RichTextBoxCollars embeds the picture in RTF, and
        ' SaveFile writes that RTF under the same file name the text print uses. The two print
        ' commands therefore overwrite each other's file. RichTextBoxCollars loses its earlier
        ' contents, and the clipboard keeps the image.
        My.Computer.Clipboard.SetImage(PictureBoxGraphicsLarge.Image)       ' Puts image into clipboard 
        RichTextBoxCollars.Clear()      'Clear rich text box
        RichTextBoxCollars.Paste()      ' Paste image into rich text box 
        RichTextBoxCollars.SaveFile("PELRINEX_XV_Pattern")
        WORDPADPATH.Arguments = "PELRINEX_XV_Pattern"
        WORDPADPATH.WindowStyle = ProcessWindowStyle.Maximized
        ' The message box blocks until it is dismissed, so WORDPADPATH is started only after the
        ' user closes it.
        X = MsgBox("Use WORDPAD to PREVIEW, ADJUST and PRINT the Panel Picture.", MsgBoxStyle.Information)
        Process.Start(WORDPADPATH)              'Launch WORDPAD in MAXIMIZED window and pass file to Open command.
    End Sub

    Private Sub ToolStripMenuGraphicToFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuGraphicToFile.Click, ToolStripMenuSaveGraphic.Click
        'Saves the Panels as jpeg or bitmap to disk
        If PictureBoxGraphicsLarge.Image Is Nothing Then
            MsgBox("Click the panel picture to save!")
            Exit Sub                                'Nothing to Save
        End If
        SaveFileDialog1.DefaultExt = "JPG"
        SaveFileDialog1.Filter = "JPG files (*.jpg)|*.jpg|Bitmap files (*.bmp)|*.bmp|All files (*.*)|*.*"
        ' Any result other than OK clears the name, so the next test handles Cancel and an empty
        ' entry in the same way.
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then SaveFileDialog1.FileName = ""
        If SaveFileDialog1.FileName = "" Then Exit Sub
        'Save the contents of the panel PictureBox to file.
        Select Case SaveFileDialog1.FilterIndex        'Save as file type selected.
            Case 1, 3
                PictureBoxGraphicsLarge.Image.Save(SaveFileDialog1.FileName, ImageFormat.Jpeg)
            Case 2
                PictureBoxGraphicsLarge.Image.Save(SaveFileDialog1.FileName, ImageFormat.Bmp)
        End Select
    End Sub

    Private Sub ButtonPatternSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPatternSave.Click
        SavePatternInfo()
    End Sub


    ''' <summary>
    ''' Runs the same open-and-load sequence as the File menu's info-file open.
    ''' </summary>
    Private Sub ButtonPatternLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPatternLoad.Click
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "PELRINEX Info files (*.DMO)|*.DMO|All files (*.*)|*.*"
        OpenFileDialog1.ShowDialog()
        GetMeasurements()
    End Sub

    Private Sub ButtonSizingSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSizingSave.Click
        SaveMeasurements()
    End Sub


    ''' <summary>
    ''' Runs the same open-and-load sequence as the File menu's size-file open.
    ''' </summary>
    Private Sub ButtonSizingLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSizingLoad.Click
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "PELRINEX Size files (*.SIZ)|*.SIZ|All files (*.*)|*.*"
        OpenFileDialog1.ShowDialog()
        GetMeasurements()
    End Sub

    Private Sub ButtonTextToFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTextToFile.Click, ToolStripMenuSaveFileText.Click
        'Saves designed text as RTF or normal text file, user selects type
        SaveFileDialog1.DefaultExt = "RTF"
        SaveFileDialog1.AddExtension = True
        SaveFileDialog1.Filter = "Rich Text files (*.RTF)|*.RTF|Text files (*.TXT)|*.TXT|All files (*.*)|*.*"
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then SaveFileDialog1.FileName = "" ' Make certain the file is saved in WordPad-ready format.
        If SaveFileDialog1.FileName <> "" Then
            RichTextBoxOutput.SaveFile(SaveFileDialog1.FileName)
        End If             'FileName = "" if user canceled
    End Sub

    Private Sub ButtonTextFromFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTextFromFile.Click
        OpenFileDialog1.AddExtension = True
        OpenFileDialog1.FilterIndex = 1
        OpenFileDialog1.DefaultExt = 1                  ' *.RTF File = 1; *.TXT File = 2.
        OpenFile()
    End Sub
    
    Private Sub ToolStripMenuItemSizeGuide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemSizeGuide.Click
        'Select Help tab and navigate to Size Guide anchor
        TabControl1.SelectTab(TabPageHelp)
        ' The address box is filled first and Navigate reads it back, so the box shows the page
        ' that was asked for. UMPATH supplies the document, and the fragment after "#" selects the
        ' anchor.
        TextBoxWebAddress.Text = UMPATH & "#SIZEGUIDE"
        WebBrowser1.Navigate(TextBoxWebAddress.Text)
    End Sub

    Private Sub ToolStripMenuItemSizeChart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemSizeChart.Click
        ' Select Help tab and navigate to Size Chart anchor
        TabControl1.SelectTab(TabPageHelp)
        TextBoxWebAddress.Text = UMPATH & "#SIZECHART"
        WebBrowser1.Navigate(TextBoxWebAddress.Text)
    End Sub

    Private Sub ButtonSizingChart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSizingChart.Click
        ' Assigning Rtf replaces everything in RichTextBoxOutput with the embedded sizing chart,
        ' so any output text not yet saved is gone from the box.
        RichTextBoxOutput.Rtf = My.Resources.Sizing_Chart134
        TabControl1.SelectTab(TabPageText)      ' Display sizing chart in Text form
    End Sub

    Private Sub ToolStripMenuItemSizeAdjust_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemSizeAdjust.Click
        '  Go to Design tab            
        TabControl1.SelectTab(TabPageDesign)
    End Sub

    Private Sub ToolStripMenuItemSamples_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemSamples.Click
        'Display Help window with sample output in text and graphic form
        TabControl1.SelectTab(TabPageHelp)
        TextBoxWebAddress.Text = UMPATH & "#SampleOutput"
        WebBrowser1.Navigate(TextBoxWebAddress.Text)
    End Sub

    Private Sub RichTextBoxOutput_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RichTextBoxOutput.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' The click point is relative to the rich text box, so its Left and Top are added to
            ' place the list in the parent's coordinates, and half the list height is taken off to
            ' centre it on the pointer. For example, with the box at Left 10 and Top 50, a click
            ' at (100, 40) and a list 120 high, the list lands at Left 110 and Top 30. Any other
            ' button hides the list.
            ListBoxRTF.Left = e.X + RichTextBoxOutput.Left
            ListBoxRTF.Top = e.Y + RichTextBoxOutput.Top - ListBoxRTF.Height / 2
            ListBoxRTF.Visible = True
        Else
            ListBoxRTF.Visible = False
        End If
    End Sub

    Private Sub ListBoxRTF_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxRTF.SelectedIndexChanged
        ' Indexes 3, 6 and 9 have no case, so choosing one of them only hides the list.
        Select Case ListBoxRTF.SelectedIndex
            Case 0
                RichTextBoxOutput.Cut()
            Case 1
                RichTextBoxOutput.Copy()
            Case 2
                RichTextBoxOutput.Paste()
            Case 4
                RichTextBoxOutput.Undo()
            Case 5
                RichTextBoxOutput.Redo()
            Case 7
                ' This zoom cycle grows by 12% while the factor is below 1.6: 1, 1.12, 1.2544,
                ' 1.405, 1.574, then 1.762. Because 1.762 is not below 1.6, the next step returns
                ' to 1.
                If RichTextBoxOutput.ZoomFactor < 1.6 Then
                    RichTextBoxOutput.ZoomFactor = 1.12 * RichTextBoxOutput.ZoomFactor
                Else
                    RichTextBoxOutput.ZoomFactor = 1
                End If
            Case 8
                RichTextBoxOutput.ZoomFactor = 1
            Case 10
                PrintDesignText()
        End Select
        ListBoxRTF.Visible = False
    End Sub

    Private Sub ButtonTextFontSize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTextFontSize.Click
        ' Uses the same zoom cycle as entry 7 of the right-click list.
        If RichTextBoxOutput.ZoomFactor < 1.6 Then
            RichTextBoxOutput.ZoomFactor = 1.12 * RichTextBoxOutput.ZoomFactor
        Else
            RichTextBoxOutput.ZoomFactor = 1
        End If
    End Sub

    Private Sub ButtonTextToClip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTextToClip.Click, ToolStripMenuItemCopy.Click
        ' Copy Text to Clipboard
        RichTextBoxOutput.SelectAll()
        RichTextBoxOutput.Copy()
        MsgBox("Pattern Displayed in Text Box Has Been Copied to Clipboard!")
    End Sub

    Private Sub ButtonTextCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTextCopy.Click
        ' With nothing selected, the whole text is selected and stays selected after the copy. An
        ' existing selection is copied as it is.
        If RichTextBoxOutput.SelectedText = "" Then RichTextBoxOutput.SelectAll()
        'Copy selected text to clipboard
        RichTextBoxOutput.Copy()
    End Sub

    Private Sub ButtonTextClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTextClear.Click
        'Copy selected text to clipboard and remove from display
        RichTextBoxOutput.Cut()
    End Sub
    Private Sub ButtonTextPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTextPaste.Click
        'Copy the text in the clipboard to cursor location in the Text display box
        RichTextBoxOutput.Paste()
    End Sub

    Private Sub ButtonTextUndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTextUndo.Click
        RichTextBoxOutput.Undo()                        ' Undo previous action 
    End Sub

    Private Sub ButtonTextRedo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTextRedo.Click
        RichTextBoxOutput.Redo()                        ' Redo previous action 
    End Sub

    Private Sub ButtonPatternGraphic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPatternGraphic.Click
        ' Load graphic image from PictureBoxGraphicsLarge to PictureBoxCutNSew
        Dim original As Bitmap                          ' Rescaled bitmap to display
        Dim rect As Rectangle                           ' Area of the image to scale
        Dim gr As Graphics                              ' Graphics item to draw the original
        If PictureBoxGraphicsLarge.Image Is Nothing Then            ' No Graphics Image, abort
            MsgBox("Click the panel picture to add!")
            TabControl1.SelectTab(TabPageGraphics)
            Exit Sub
        End If
        ' SCALE FOR CUT-N-SEW PRINT OUT (Scale long dimension to length shown in Size and Drape)
        X = SCALEWIDE
        ' X and Y are shared fields that other handlers also use for message box results. Here
        ' they hold the width and length scales, and the bitmap width is stretched by X / Y while
        ' the height stays the same.
        Y = SCALELONG
        ' With S = 4, every panel except PANEL 4 swaps the two scales, which inverts the stretch.
        ' For example, a 400 by 600 image with SCALEWIDE 20 and SCALELONG 30 normally becomes 267
        ' by 600 (CInt rounds 266.67). Swapped, it becomes 600 by 600.
        If S = 4 And PANEL <> 4 Then
            Y = SCALEWIDE
            X = SCALELONG
        End If
        'rect stores the size of the graphic bitmap.
        rect = New Rectangle(0, 0, PictureBoxGraphicsLarge.Image.Width, PictureBoxGraphicsLarge.Image.Height)
        ' Original is new instance of Bitmap object to fit the image pixel scalefactor 
        original = New Bitmap(CInt(PictureBoxGraphicsLarge.Image.Width * X / Y), PictureBoxGraphicsLarge.Image.Height)
        ' Create graphic object (gr) from the new bitmap
        gr = Graphics.FromImage(original)
        ' Graphics (gr) is rescaled horizontally by X / Y:
        gr.ScaleTransform(X / Y, 1, Drawing.Drawing2D.MatrixOrder.Prepend)
        ' Draw the panel image into the original bitmap image
        gr.DrawImage(PictureBoxGraphicsLarge.Image, 0, 0, rect, GraphicsUnit.Pixel)
        ' Disposing gr releases the drawing surface before the finished bitmap is handed to
        ' PictureBoxCutNSew.
        gr.Dispose()
        ' Assign the original bitmap to PictureBoxCutNSew
        PictureBoxCutNSew.Image = original
        My.Computer.Clipboard.SetImage(PictureBoxCutNSew.Image)         ' Puts scaled image into clipboard for copying to Rich Text Box
        ' Check if design includes panel rotated to diagonals, if so send original design image to clipboard.
        If ANGLE_F <> 0 Or ANGLE_B <> 0 Or ANGLE_S <> 0 Then            ' UNI-ROTATION
            ' With any angle nonzero, the unscaled image replaces the scaled one on the clipboard.
            ' The text box then receives the original picture, while PictureBoxCutNSew keeps the
            ' stretched copy.
            My.Computer.Clipboard.SetImage(PictureBoxGraphicsLarge.Image)       ' For UNI-ROTATION ONLY
        End If
        ' Paste inserts at the caret in RichTextBoxOutput and replaces any text that is selected
        ' there.
        RichTextBoxOutput.Paste()                       ' Paste the image into the Text box
    End Sub

    Private Sub ToolStripMenuItemCopyFR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemCopyFR.Click
        ' With no panel picture yet, the tabs are switched to Graphics and back to Design. The
        ' Save call below still needs PictureBoxGraphicsLarge.Image to be set once that returns.
        If PictureBoxGraphicsLarge.Image Is Nothing Then
            TabControl1.SelectTab(TabPageGraphics)
            TabControl1.SelectTab(TabPageDesign)
        End If
        ' The overlay answer only produces a message; GRIDTYPE is set to 0 either way.
        X = MsgBox("DO YOU WANT A SIZING GUIDE OVERLAY?", MsgBoxStyle.YesNo)
        If X = vbYes Then
            MsgBox("Sizing Guide Overlay is Disabled in the Demonstration Program!")
        End If
        GRIDTYPE = 0
        MsgBox("Use Thick Black Lines to Draw New Lines and" & vbCr & "Use Thick Erasers to Remove Existing Lines." & vbCr & vbCr & "CLICK 'FILE/SAVE' Before You Exit MS-PAINT!")
        ' PANEL is set before DrawGrid and stays at 1 afterwards. ButtonPatternGraphic reads PANEL
        ' when S is 4, so a later cut-and-sew scaling sees this value.
        PANEL = 1                    ' FRONT PANEL
        DrawGrid()
        FILENAME = PATHNAME & "\" & "PANEL_FR.BMP"
        ' The bitmap is written under PATHNAME, while MSPAINTPATH receives only the bare file
        ' name. The Paste item is enabled only after the file exists, so PasteFR cannot run before
        ' a CopyFR in this session.
        PictureBoxGraphicsLarge.Image.Save(FILENAME, ImageFormat.Bmp)
        ToolStripMenuItemPasteFR.Enabled = True
        MSPAINTPATH.Arguments = "PANEL_FR.BMP"
        MSPAINTPATH.WindowStyle = ProcessWindowStyle.Maximized
        Process.Start(MSPAINTPATH)                  ' Launch MSPAINT in MAXIMIZED window with the panel file
    End Sub

    Private Sub ToolStripMenuItemPasteFR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemPasteFR.Click
        Dim original As Bitmap                          ' Bitmap loaded from file
        ' Reads back the bitmap that CopyFR wrote and the external editor saved. The
        ' copy-then-dispose step releases the file so that the next CopyFR can overwrite it.
        FILENAME = PATHNAME & "\" & "PANEL_FR.BMP"
        original = New Bitmap(FILENAME)                 ' Find file and load it
        Dim bm As Bitmap
        bm = New Bitmap(original)               ' Copy bitmap from file into grid image.
        original.Dispose()                              ' Release disk file.
        PictureBox_DesignFR.Image = bm
        ' Both picture boxes now hold the same Bitmap object, so drawing on it or disposing it
        ' affects both displays.
        PictureBox_CopyDesignFR.Image = PictureBox_DesignFR.Image
    End Sub

    ''' <summary>
    ''' Does for the front lining what CopyFR does for the front panel: the same prompts and steps,
    ''' with PANEL set to 2 and the file PANEL_FL.BMP.
    ''' </summary>
    Private Sub ToolStripMenuItemCopyFL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemCopyFL.Click
        If PictureBoxGraphicsLarge.Image Is Nothing Then

            TabControl1.SelectTab(TabPageGraphics)
            TabControl1.SelectTab(TabPageDesign)

        End If

        X = MsgBox("DO YOU WANT A SIZING GUIDE OVERLAY?", MsgBoxStyle.YesNo)
        If X = vbYes Then
            MsgBox("Sizing Guide Overlay is Disabled in the Demonstration Program!")
        End If
        GRIDTYPE = 0
        MsgBox("Use Thick Black Lines to Draw New Lines and" & vbCr & "Use Thick Erasers to Remove Existing Lines." & vbCr & vbCr & "CLICK 'FILE/SAVE' Before You Exit MS-PAINT!")
        PANEL = 2                     ' FRONT LINING
        DrawGrid()
        FILENAME = PATHNAME & "\" & "PANEL_FL.BMP"
        PictureBoxGraphicsLarge.Image.Save(FILENAME, ImageFormat.Bmp)
        ToolStripMenuItemPasteFL.Enabled = True
        MSPAINTPATH.Arguments = "PANEL_FL.BMP"
        MSPAINTPATH.WindowStyle = ProcessWindowStyle.Maximized
        Process.Start(MSPAINTPATH)                  ' Launch MSPAINT in MAXIMIZED window with the panel file
    End Sub

    ''' <summary>
    ''' Loads PANEL_FL.BMP back with the same release-the-file copy and gives the one resulting
    ''' Bitmap to both lining picture boxes.
    ''' </summary>
    Private Sub ToolStripMenuItemPasteFL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemPasteFL.Click
        Dim original As Bitmap                          ' Bitmap loaded from file
        FILENAME = PATHNAME & "\" & "PANEL_FL.BMP"
        original = New Bitmap(FILENAME)                 ' Find file and load it
        Dim bm As Bitmap
        bm = New Bitmap(original)                       ' Copy bitmap from file into grid image.
        original.Dispose()                              ' Release disk file.
        PictureBox_DesignFL.Image = bm
        PictureBox_CopyDesignFL.Image = PictureBox_DesignFL.Image
    End Sub
End Class
