' These handlers move knitting-pattern panel images between the form and outside programs, and end
' the session. Each Copy handler draws a grid with DrawGrid and saves
' PictureBoxGraphicsLarge.Image as a BMP under PATHNAME, then starts MS Paint; the matching Paste
' handler later reloads that file into the design picture boxes. The thumbnail clicks choose which
' panel fills the large box, and the zoom buttons resize it. The large image can also go to the
' clipboard, the rich-text output, or a scaled cut-and-sew bitmap. All handlers share the
' form-level FILENAME, PATHNAME, PANEL, GRIDTYPE, X and MSPAINTPATH.
Imports System.Drawing.Imaging

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub ToolStripMenuItemCopyBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemCopyBack.Click
        'USE MS-PAINT TO DRAW EACH PANEL

        If PictureBoxGraphicsLarge.Image Is Nothing Then
            ' Both tab switches run before the save further down, which calls Save on
            ' PictureBoxGraphicsLarge.Image and throws if that image is still Nothing.
            TabControl1.SelectTab(TabPageGraphics)
            TabControl1.SelectTab(TabPageDesign)
        End If

        ' X holds the MsgBox result. A Yes answer only shows a notice, so no overlay is drawn
        ' either way.
        X = MsgBox("DO YOU WANT A SIZING GUIDE OVERLAY?", MsgBoxStyle.YesNo)
        If X = MsgBoxResult.Yes Then
            MsgBox("Sizing Guide Overlay is Disabled in the Demonstration Program!")
        End If


        ' GRIDTYPE and PANEL are set before DrawGrid runs. The back panel uses 0 and 3 with
        ' PANEL_B.BMP, while the sleeve handler uses 0 and 4 with PANEL_S.BMP.
        GRIDTYPE = 0
        MsgBox("Use Thick Black Lines to Draw New Lines and" & vbCr & "Use Thick Erasers to Remove Existing Lines." & vbCr & vbCr & "CLICK 'FILE/SAVE' Before You Exit MS-PAINT!")
        PANEL = 3
        DrawGrid()
        FILENAME = PATHNAME & "\PANEL_B.BMP"
        PictureBoxGraphicsLarge.Image.Save(FILENAME, Imaging.ImageFormat.Bmp)          'SAVE AS .BMP
        ToolStripMenuItemPasteBack.Enabled = True
        ' Paint gets only the bare file name and resolves it against its own working directory. It
        ' opens the file saved above only when that directory is PATHNAME.
        MSPAINTPATH.Arguments = "PANEL_B.BMP"
        MSPAINTPATH.WindowStyle = ProcessWindowStyle.Maximized
        ' Process.Start returns at once and does not wait for Paint. The user must save in Paint
        ' and then click Paste Back to pull the edited file in.
        Process.Start(MSPAINTPATH)

    End Sub

    Private Sub ToolStripMenuItemPasteBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemPasteBack.Click
        FILENAME = PATHNAME & "\PANEL_B.BMP"
        ' New Bitmap throws if PANEL_B.BMP is missing. This handler has no existence check, unlike
        ' the freestyle paste.
        Dim TempBitmap As New Bitmap(FILENAME)
        ' A Bitmap loaded from a file keeps that file locked until it is disposed. Copying into a
        ' new Bitmap and disposing the loaded one frees PANEL_B.BMP, so the next Copy Back can
        ' overwrite it.
        Dim NewBitmap As New System.Drawing.Bitmap(TempBitmap)
        TempBitmap.Dispose()
        PictureBox_DesignB.Image = NewBitmap
        ' Both picture boxes end up referencing the same Bitmap instance, so disposing one image
        ' affects both.
        PictureBox_CopyDesignB.Image = PictureBox_DesignB.Image
    End Sub

    Private Sub ToolStripMenuItemCopySleeve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemCopySleeve.Click
        'USE MS-PAINT TO DRAW EACH PANEL

        If PictureBoxGraphicsLarge.Image Is Nothing Then
            TabControl1.SelectTab(TabPageGraphics)
            TabControl1.SelectTab(TabPageDesign)
        End If

        X = MsgBox("DO YOU WANT A SIZING GUIDE OVERLAY?", MsgBoxStyle.YesNo)
        If X = MsgBoxResult.Yes Then
            MsgBox("Sizing Guide Overlay is Disabled in the Demonstration Program!")
        End If

        GRIDTYPE = 0
        MsgBox("Use Thick Black Lines to Draw New Lines and" & vbCr & "Use Thick Erasers to Remove Existing Lines." & vbCr & vbCr & "CLICK 'FILE/SAVE' Before You Exit MS-PAINT!")
        ' This is the same flow as Copy Back, with panel 4 and PANEL_S.BMP, and it enables the
        ' sleeve paste item.
        PANEL = 4
        DrawGrid()
        FILENAME = PATHNAME & "\PANEL_S.BMP"
        PictureBoxGraphicsLarge.Image.Save(FILENAME, Imaging.ImageFormat.Bmp)          'SAVE AS .BMP
        ToolStripMenuItemPasteSleeve.Enabled = True
        MSPAINTPATH.Arguments = "PANEL_S.BMP"
        MSPAINTPATH.WindowStyle = ProcessWindowStyle.Maximized
        Process.Start(MSPAINTPATH)
    End Sub
    Private Sub ToolStripMenuItemPasteSleeve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemPasteSleeve.Click
        FILENAME = PATHNAME & "\PANEL_S.BMP"
        Dim TempBitmap As New Bitmap(FILENAME)
        Dim NewBitmap As New System.Drawing.Bitmap(TempBitmap)
        TempBitmap.Dispose()
        PictureBox_DesignS.Image = NewBitmap
        PictureBox_CopyDesignS.Image = PictureBox_DesignS.Image
    End Sub

    Private Sub ToolStripMenuItemCopyFreeStyle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemCopyFreeStyle.Click
        If PictureBoxGraphicsLarge.Image Is Nothing Then
            TabControl1.SelectTab(TabPageGraphics)
            TabControl1.SelectTab(TabPageDesign)
        End If


        MsgBox("DRAW Closed Shapes on Sizing Grid with Thick BLACK Lines." & vbCr & vbCr & "     CLICK 'FILE/SAVE' Before You Exit MS-PAINT!")
        ' The scale factor is reset to 1 and all three angles to 0 before the GRIDTYPE 6 grid is
        ' drawn. This handler does not enable any paste menu item.
        NumericUpDownScalefactor.Value = 1
        NumericUpDownAngleFrontL.Value = 0
        NumericUpDownAngleBack.Value = 0
        NumericUpDownAngleSleeve.Value = 0
        GRIDTYPE = 6
        DrawGrid()

        FILENAME = PATHNAME & "\FREESTYLE.BMP"
        PictureBoxGraphicsLarge.Image.Save(FILENAME, Imaging.ImageFormat.Bmp)          'SAVE AS .BMP
        MSPAINTPATH.Arguments = "FREESTYLE.BMP"
        MSPAINTPATH.WindowStyle = ProcessWindowStyle.Maximized
        Process.Start(MSPAINTPATH)
    End Sub
    Private Sub ToolStripMenuItemPasteFreeStyle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemPasteFreeStyle.Click
        FILENAME = PATHNAME & "\FREESTYLE.BMP"
        ' The file is checked first, so a freestyle paste before any freestyle save shows a
        ' message instead of throwing.
        If My.Computer.FileSystem.FileExists(FILENAME) = False Then
            MsgBox(FILENAME & " COULD NOT BE LOCATED!")
            Exit Sub
        End If

        NumericUpDownScalefactor.Value = 1
        NumericUpDownAngleFrontL.Value = 0
        NumericUpDownAngleBack.Value = 0
        NumericUpDownAngleSleeve.Value = 0
        ' The same copy-then-dispose step as the other pastes releases the lock on FREESTYLE.BMP.
        Dim TempBitmap As New Bitmap(FILENAME)
        Dim NewBitmap As New System.Drawing.Bitmap(TempBitmap)
        TempBitmap.Dispose()
        ' The freestyle drawing is stored in the sleeve design boxes and also shown in the large
        ' box, all as one Bitmap instance.
        PictureBox_DesignS.Image = NewBitmap
        PictureBox_CopyDesignS.Image = PictureBox_DesignS.Image
        PictureBoxGraphicsLarge.Image = PictureBox_DesignS.Image
        RadioButtonCardigan.Checked = True
        ' After these four calls, item 3 is checked and items 0, 1 and 2 are unchecked.
        CheckedListBoxPanelText.SetItemChecked(3, True)
        CheckedListBoxPanelText.SetItemChecked(0, False)
        CheckedListBoxPanelText.SetItemChecked(1, False)
        CheckedListBoxPanelText.SetItemChecked(2, False)
        MsgBox("RIGHT-click FREESTYLE Picture to Calculate Rows/Stitches.")

    End Sub


    Private Sub ToolStripDropDownButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
         ToolStripDropDownButton3.Click
        ' This handler does something only when no panel is selected, by showing a message. With
        ' an image present it does nothing.
        If PictureBoxGraphicsLarge.Image Is Nothing Then
            MsgBox("Click the panel picture to use!")
            Exit Sub
        End If

    End Sub

    Private Sub PictureBoxGraphicsFrontR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        PictureBoxGraphicsFrontR.Click
        ' Panel numbers follow the thumbnails: 1 for FrontR, 2 for FrontL, 3 for Back and 4 for
        ' Sleeve.
        If PictureBoxGraphicsFrontR.Image Is Nothing Then Exit Sub
        PANEL = 1
        PictureBoxGraphicsLarge.Image = PictureBoxGraphicsFrontR.Image
        ' Width is 0.62 of the tab control width divided by GRIDADJUST. For example, 1000 * 0.62 /
        ' 1 gives 620. The Double result is converted to an Integer on assignment.
        PictureBoxGraphicsLarge.Width = 0.62 * TabControl1.Width / GRIDADJUST
        PictureBoxGraphicsLarge.Height = 0.91 * TabControl1.Height
    End Sub

    Private Sub PictureBoxGraphicsFrontL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
         PictureBoxGraphicsFrontL.Click
        If PictureBoxGraphicsFrontL.Image Is Nothing Then Exit Sub
        PANEL = 2
        PictureBoxGraphicsLarge.Image = PictureBoxGraphicsFrontL.Image
        PictureBoxGraphicsLarge.Width = 0.62 * TabControl1.Width / GRIDADJUST
        PictureBoxGraphicsLarge.Height = 0.91 * TabControl1.Height
    End Sub

    Private Sub PictureBoxGraphicsBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
         PictureBoxGraphicsBack.Click
        If PictureBoxGraphicsBack.Image Is Nothing Then Exit Sub
        PANEL = 3
        PictureBoxGraphicsLarge.Image = PictureBoxGraphicsBack.Image
        PictureBoxGraphicsLarge.Width = 0.62 * TabControl1.Width / GRIDADJUST
        PictureBoxGraphicsLarge.Height = 0.91 * TabControl1.Height
    End Sub

    Private Sub PictureBoxGraphicsSleeve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
         PictureBoxGraphicsSleeve.Click
        If PictureBoxGraphicsSleeve.Image Is Nothing Then Exit Sub
        PANEL = 4
        PictureBoxGraphicsLarge.Image = PictureBoxGraphicsSleeve.Image
        PictureBoxGraphicsLarge.Width = 0.62 * TabControl1.Width / GRIDADJUST
        PictureBoxGraphicsLarge.Height = 0.91 * TabControl1.Height
    End Sub

    Private Sub ButtonGridZoomIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        ButtonGridZoomIn.Click
        ' Zoom in is blocked while GRIDTYPE is -1. Otherwise each click grows the box by 10% with
        ' no upper limit, for example from 620 to 682.
        If GRIDTYPE = -1 Then Exit Sub
        PictureBoxGraphicsLarge.Width = PictureBoxGraphicsLarge.Width * 1.1
        PictureBoxGraphicsLarge.Height = PictureBoxGraphicsLarge.Height * 1.1
    End Sub
    Private Sub ButtonGridZoomOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        ButtonGridZoomOut.Click
        ' Zoom out shrinks by 10% while the width is still above the base size set by the panel
        ' clicks. With a base of 620, a width of 682 becomes 614. The next click, at 614, takes
        ' the Else branch instead.
        If PictureBoxGraphicsLarge.Width > 0.62 * TabControl1.Width / GRIDADJUST Then
            PictureBoxGraphicsLarge.Width = PictureBoxGraphicsLarge.Width * 0.9
            PictureBoxGraphicsLarge.Height = PictureBoxGraphicsLarge.Height * 0.9
        Else
            ' At or below the base width, the box becomes a square 0.91 times the tab height. When
            ' INCREMENT is 1, it is instead 0.8 of the adjusted tab width, with the height set by
            ' SCALELONG / SCALEWIDE.
            PictureBoxGraphicsLarge.Height = 0.91 * TabControl1.Height
            PictureBoxGraphicsLarge.Width = PictureBoxGraphicsLarge.Height
            If INCREMENT = 1 Then
                PictureBoxGraphicsLarge.Width = 0.8 * TabControl1.Width / GRIDADJUST
                PictureBoxGraphicsLarge.Height = PictureBoxGraphicsLarge.Width * SCALELONG / SCALEWIDE
            End If
        End If

    End Sub
    Private Sub ToolStripMenuGraphicToClip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        ToolStripMenuGraphicToClip.Click
        If PictureBoxGraphicsLarge.Image Is Nothing Then
            MsgBox("Click the panel picture to copy!")
            Exit Sub
        End If
        ' This replaces whatever the clipboard held before.
        My.Computer.Clipboard.SetImage(PictureBoxGraphicsLarge.Image)
        MsgBox("The Large Graphic Box has been copied to the clipboard for pasting!")
    End Sub
    Private Sub ToolStripMenuGraphicToPAINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuGraphicToPAINT.Click
        If PictureBoxGraphicsLarge.Image Is Nothing Then
            MsgBox("Click the panel picture to paint!")
            Exit Sub
        End If
        ' The JPEG is written only for Paint to open. Nothing in these handlers reads
        ' LARGEPANEL.JPG back.
        FILENAME = PATHNAME & "\LARGEPANEL.JPG"
        PictureBoxGraphicsLarge.Image.Save(FILENAME, Imaging.ImageFormat.Jpeg)          'SAVE AS JPEG
        MSPAINTPATH.Arguments = "LARGEPANEL.JPG"
        MSPAINTPATH.WindowStyle = ProcessWindowStyle.Maximized
        Process.Start(MSPAINTPATH)
    End Sub

    Private Sub ToPATTERNOUTPUTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToPatternOutputToolStripMenuItem.Click
        If PictureBoxGraphicsLarge.Image Is Nothing Then
            MsgBox("Click the panel picture to add!")
            Exit Sub
        End If
        ' The image reaches the output box through the clipboard. Paste inserts it at the
        ' RichTextBox caret and leaves it on the clipboard.
        My.Computer.Clipboard.SetImage(PictureBoxGraphicsLarge.Image)
        RichTextBoxOutput.Paste()
        TabControl1.SelectTab(TabPageText)

    End Sub
    Private Sub ToolStripMenuGraphicToWordpad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuGraphicToWordpad.Click
        'CUT 'N SEW PATTERN

        If PictureBoxGraphicsLarge.Image Is Nothing Then
            MsgBox("Click the panel picture to print!")
            Exit Sub
        End If

        ' Yes selects 25%, No selects 50%, and Cancel leaves without changing anything.
        Dim Answer As MsgBoxResult = MsgBox("Print Full Panel @ 25% Scale? (Click 'NO' for 50% scale)", MsgBoxStyle.YesNoCancel)
        If Answer = MsgBoxResult.Cancel Then Exit Sub

        'CONSTRAINING GRAPHICS TO A WORDPAD PAGE IS PROBLEMATIC. SET SCALE TO PRINT
        If Answer = MsgBoxResult.Yes Then
            CUTSEWSCALE = 0.25 / CM        '25%
        Else
            CUTSEWSCALE = 0.5 / CM         '50%
        End If

        ' HorizontalResolution and VerticalResolution are in dots per inch, so XWIDE and YLONG are
        ' the image size in inches. For example, 960 px at 96 dpi gives 10.
        XWIDE = PictureBoxGraphicsLarge.Image.Width / PictureBoxGraphicsLarge.Image.HorizontalResolution
        YLONG = PictureBoxGraphicsLarge.Image.Height / PictureBoxGraphicsLarge.Image.VerticalResolution

        Dim destRegFR As New Rectangle(0, 0, PictureBoxGraphicsLarge.Image.Width, PictureBoxGraphicsLarge.Image.Height)
        ' Since XWIDE is width / dpi, the new width works out to CUTSEWSCALE * SCALEWIDE *
        ' HorizontalResolution, independent of the pixel count. For example, 0.25 * 20 * 96 gives
        ' 480 px, and the height follows the same rule with SCALELONG.
        Dim IMAGECUTNSEW As New Bitmap(CInt(PictureBoxGraphicsLarge.Image.Width * CUTSEWSCALE * SCALEWIDE / XWIDE), CInt(PictureBoxGraphicsLarge.Image.Height * CUTSEWSCALE * SCALELONG / YLONG))
        Dim DestGFullPanel As Graphics = Graphics.FromImage(IMAGECUTNSEW)

        'FIRST FILL ENTIRE BACKGROUND TO WHITE
        DestGFullPanel.FillRectangle(Brushes.White, 0, 0, CInt(PictureBoxGraphicsLarge.Image.Width * CUTSEWSCALE * SCALEWIDE / XWIDE), CInt(PictureBoxGraphicsLarge.Image.Height * CUTSEWSCALE * SCALELONG / YLONG))
        ' The white fill comes before the transform, so any transparent source area prints white.
        ' The transform uses the same factors as the bitmap size, so drawing at source pixel
        ' coordinates exactly fills IMAGECUTNSEW.
        DestGFullPanel.ScaleTransform(CUTSEWSCALE * SCALEWIDE / XWIDE, CUTSEWSCALE * SCALELONG / YLONG, Drawing2D.MatrixOrder.Prepend)
        DestGFullPanel.DrawImage(PictureBoxGraphicsLarge.Image, 0, 0, destRegFR, GraphicsUnit.Pixel)
        DestGFullPanel.Dispose()
        PictureBoxCutNSew.Image = IMAGECUTNSEW                                               'CONSTRAINED IMAGE
        ' The scaled image goes only to the clipboard and the picture box. Placing it in WordPad
        ' is left to the user.
        My.Computer.Clipboard.SetImage(PictureBoxCutNSew.Image)


        XWIDE = 0
    End Sub
    Private Sub ButtonTextToWordpad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTextToWordpad.Click
        ' SaveFile writes RTF to a relative path, which is the current directory. WordPad is
        ' started with the same relative name, so both resolve it the same way only if their
        ' working directories match.
        RichTextBoxOutput.SaveFile("PELRINEX_XV_Pattern")
        WORDPADPATH.Arguments = "PELRINEX_XV_Pattern"
        WORDPADPATH.WindowStyle = ProcessWindowStyle.Maximized
        Process.Start(WORDPADPATH)

    End Sub

    Private Sub ToolStripMenuItemFileExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemFileExit.Click
        ' Yes hands saving to SavePatternInfo. An empty SaveFileDialog1.FileName afterwards is
        ' treated as a cancel, and the exit stops there without deleting anything.
        X = MsgBox("DO YOU WANT TO SAVE CURRENT PATTERN INFORMATION?", MsgBoxStyle.YesNo)
        If X = MsgBoxResult.Yes Then
            SavePatternInfo()
            If SaveFileDialog1.FileName = "" Then Exit Sub
        Else
            FILENAME = PATHNAME & "\LASTINFO.DMO"
            ' File number 1 is opened for Output, which replaces any earlier LASTINFO.DMO.
            FileOpen(1, FILENAME, OpenMode.Output, OpenAccess.Default, OpenShare.Default, -1)

            ' PrintLine writes all these values on one line, separated by print zones. The text
            ' fields that follow each get their own line with a blank line after it, so reordering
            ' any item changes the file layout.
            PrintLine(1, NF, NB, LENGTH, WAISTLONG, RIBLONG, CHEST, WAIST, BOTTOMS, ARMHOLE, SHOULDER, NECKWIDE, NECKLONGF, NECKLONGB, KEYWIDE, NOTCHWIDE, KEYLONG, NOTCHLONG, SLEEVE, MIDARMLONG, CUFFLONG, UPARM, MIDARM, LOWARM, CUFFWIDE, TAPER, CAP, CAPWIDE, RAGWIDE, RAGTYPE, INSET, TABWIDE, TABLONG, SLEEVESTYLE, RIBWIDE, INSETF, INSETB, UWIDTHF, UWIDTHB, OVERLAP_L, OVERLAP_R, VESTINSET, NECKLONGF_L, NECKLONGF_R, PELRINEX, CM, SADDLEWIDE, BUSTLONG, DARTW, DARTL, MIDRIFF, MIDRIFFLONG, CHESTBAND, YOKELONG, YOKEWIDE, YOKESECTIONS, SKIRTLONG, BANDLONG, BANDWIDE, HEM, HEMLONG, HIPSHAPE, PANTLONG, INSEAM, HIPLONG, KNEELONG, LEGCUFFLONG, WAISTLINE, HIP, THIGH, KNEE, LEGBOTTOM, LEGCUFF, FCROTCH, BCROTCH, CROTCHWIDE, CROTCHLONG, DARTWIDE, DARTLONG, PANELS, SHORTSLONG, SG, RG, S, SETS, PANT_S, SKIRT_S, BRIEF_S, TENSIONM, TENSIONR, MAXNEEDLE)
            PrintLine(1)
            PrintLine(1, FRONTNECKLINE)
            PrintLine(1)
            PrintLine(1, BACKNECKLINE)
            PrintLine(1)
            PrintLine(1, ARMSTYLE)
            PrintLine(1)
            PrintLine(1, STYLE)
            PrintLine(1)
            PrintLine(1, PANTSTYLE)
            PrintLine(1)
            PrintLine(1, SKIRTSTYLE)
            PrintLine(1)
            PrintLine(1, NAM)
            PrintLine(1)
            PrintLine(1, PATTERN)
            PrintLine(1)
            PrintLine(1, YARN)
            PrintLine(1)
            PrintLine(1, DAT)
            PrintLine(1)
            PrintLine(1, COMMENTS)
            FileClose(1)

        End If

        'REMOVE UNDO FILES
        For X = 0 To KILLFILES
            FILENAME = PATHNAME & "\UNDO" & X
            If My.Computer.FileSystem.FileExists(FILENAME) = True Then
                My.Computer.FileSystem.DeleteFile(FILENAME)
            End If
        Next

        ' These deletions use relative names, so they remove the BMPs saved under PATHNAME only
        ' when the current directory is PATHNAME. The End that follows stops the process at once
        ' without raising Closing, so the save prompt is not asked twice.
        If My.Computer.FileSystem.FileExists("PANEL_FR.BMP") Then My.Computer.FileSystem.DeleteFile("PANEL_FR.BMP")
        If My.Computer.FileSystem.FileExists("PANEL_FL.BMP") Then My.Computer.FileSystem.DeleteFile("PANEL_FL.BMP")
        If My.Computer.FileSystem.FileExists("PANEL_B.BMP") Then My.Computer.FileSystem.DeleteFile("PANEL_B.BMP")
        If My.Computer.FileSystem.FileExists("PANEL_S.BMP") Then My.Computer.FileSystem.DeleteFile("PANEL_S.BMP")
        If My.Computer.FileSystem.FileExists("FREESTYLE.BMP") Then My.Computer.FileSystem.DeleteFile("FREESTYLE.BMP")
        End
    End Sub
    Private Sub Form1_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Closing never sets e.Cancel, so the form closes even if SavePatternInfo is cancelled.
        ' This path also leaves the undo and panel files in place.
        X = MsgBox("DO YOU WANT TO SAVE CURRENT PATTERN INFORMATION?", MsgBoxStyle.YesNo)
        If X = MsgBoxResult.Yes Then
            SavePatternInfo()
        End If
    End Sub
    Public Sub OpenFile()
        Dim fileText As String = ""
        Dim FileLine As String = ""

        ' A caller that presets FileName to "PANEL.TXT" skips the dialog. The branch below then
        ' follows whatever FilterIndex the dialog last had.
        If OpenFileDialog1.FileName <> "PANEL.TXT" Then
            OpenFileDialog1.Filter = "Rich Text files (*.RTF)|*.RTF|Text files (*.TXT)|*.TXT" _
                & "|All files (*.*)|*.*"
            OpenFileDialog1.ShowDialog()
        End If
        ' Filter index 1 loads the file as RTF through LoadFile, which throws on a non-RTF file.
        ' That error ends in the message below.
        If OpenFileDialog1.FilterIndex = 1 Then

            '' set initial filter for dialogs
            OpenFileDialog1.Filter = "Rich Text files (*.RTF)|*.RTF|Text files (*.TXT)|*.TXT" _
                & "|All files (*.*)|*.*"

            '' user selects file
            '' not blank
            If OpenFileDialog1.FileName <> "" Then

                '' opens the file
                '' will be blank if no file selected

                Try
                    '' try to output
                    RichTextBoxOutput.LoadFile(OpenFileDialog1.FileName)

                Catch
                    '' if error, just say it cannot load the file
                    MsgBox("Error opening file [check file format is RTF]")
                Finally
                    '' closes the file no matter what
                    '' keeps it from being "locked" to other programs
                    FileClose(1)
                End Try
            Else
                ' A cancelled dialog leaves FileName unchanged. Because FileName is cleared at the
                ' end of each successful open, a cancel usually arrives here empty.
                Exit Sub
            End If

        Else

            ' Any other filter index reads the file as plain text.
            If OpenFileDialog1.FileName <> "" Then

                OpenFileDialog1.Filter = "Text files (*.TXT)|*.TXT|Rich Text files (*.RTF)|*.RTF" _
                & "|All files (*.*)|*.*"

                Try

                    ' Each line is read with LineInput and rejoined with vbCrLf, so the text
                    ' always ends with a line break.
                    FileOpen(1, OpenFileDialog1.FileName, OpenMode.Input, OpenAccess.Default, OpenShare.Default, -1)

                    While Not EOF(1)
                        FileLine = LineInput(1)
                        fileText = fileText & FileLine & vbCrLf
                    End While

                    ' The file name is overwritten at once by the file contents on the next line.
                    RichTextBoxOutput.Text = OpenFileDialog1.FileName
                    RichTextBoxOutput.Text = fileText
                    RichTextBoxOutput.Enabled = True

                Catch
                    '' if error, just say it cannot load the file
                    MsgBox("Error opening file.")
                Finally
                    FileClose(1)
                End Try

            Else
                Exit Sub
            End If

        End If
        ' Clearing FileName makes the next call show the dialog again, unless a caller presets it
        ' to PANEL.TXT.
        OpenFileDialog1.FileName = ""
        TabControl1.SelectTab(TabPageText)
    End Sub
End Class
