Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '------------------------------------------------------------------
    'COLLAR PELRINEX - RichTextBoxCollars are form properties 

#Region "======================================================================================================= COLLAR ROUTINES"

    'Catch the user selecting CUT or use the Windows keyboard shortcut.  Copy the selected text to the system
    '  clipboard; it's removed from the RichTextBox - CUT
    Private Sub ButtonCollarCUT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCollarCUT.Click
        RichTextBoxCollars.Cut()

    End Sub

    'Catch the user selecting COPY or use the Windows keyboard shortcut.  Copy the selected text to the system
    '  clipboard; it's retained in the RichTextBox
    Private Sub ButtonCollarCOPY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCollarCOPY.Click
        ' With nothing selected the whole text is copied, and it stays highlighted afterwards.
        If RichTextBoxCollars.SelectedText = "" Then
            RichTextBoxCollars.SelectAll()
        End If
        RichTextBoxCollars.Copy()
    End Sub

    'Catch the user selecting PASTE or use the Windows keyboard shortcut.  If the system clipboard contains text
    '  from another location, insert it at the previous RichTextBox carot location.  If no text selected, insert
    '  at carot; if a string is selected, replace it with the pasted text
    Private Sub ButtonCollarPASTE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCollarPASTE.Click
        RichTextBoxCollars.Paste()


    End Sub

    'Catch the user selecting UNDO or use the Windows keyboard shortcut.  Last CUT, PASTE or change to the 
    '  RichTextBox is undone.  Repeated UNDOs reverses back to the first CUT, PASTE or change.
    Private Sub ButtonCollarUNDO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCollarUNDO.Click
        RichTextBoxCollars.Undo()

    End Sub

    'Save the text in the RichTextBox to the "PELRINEX_XV_Pattern" file.
    '  Store the file in the same directory as the application.  This is because the RichTextBox is set to
    '  Word Wrap.  If the text of printed from the RichTextBox, the text will print outside the borders
    '  of a page, especially if landscape orientation is used.  To workaround the Windows paper size 
    '  problem, the RichTextBox is saved to the "PELRINEX_XV_Pattern" file and then opened with WordPad as an
    '  external process.  WordPad prints the text BUT the borders match the Windows paper size 
    '  and orientation settings.  
    '
    '  In the Windows Control Panel add or change printer server
    '  - Port Tab: Add MYCLIENT\PELRINEX_XV_PATTERN.PRN where MYCLIENT is the Windows user logon name
    '  - paper size and orientation settings are made under this server's PROPERTIES Tab - In the Advanced 
    '     button add a Custom paper size that is close to the desired dimensions
    '  - select Landscape or Portrait under the Layout dropdown
    '  
    '  After the RichTextBox text is saved to the "PELRINEX_XV_Pattern" file, run WordPad to open the file.
    '  It prints to the default printer for the user.  Declare the default printer server port
    '  pathname MYCLIENT\PELRINEX_XV_PATTERN.PRN.
    '  If the dimens and orientation match the printer server and port,
    '  WordPad knows where to print to.
    '
    Private Sub ButtonCollarPrintText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCollarPrintText.Click
        ' SaveFile with only a file name writes rich text, not plain text, and overwrites any
        ' earlier file. The name is resolved against the current working directory, which can
        ' differ from the application directory.
        RichTextBoxCollars.SaveFile("PELRINEX_XV_Pattern")
        ' This argument must match the name passed to SaveFile above, or WordPad opens a different
        ' file.
        WORDPADPATH.Arguments = "PELRINEX_XV_Pattern"
        WORDPADPATH.WindowStyle = ProcessWindowStyle.Maximized
        ' FileName is not set in this handler, so WORDPADPATH must already hold the WordPad path.
        ' Process.Start returns without waiting for WordPad to close.
        Process.Start(WORDPADPATH)
    End Sub

    'Add a graphic to the RichTextBoxCollars by placing the image on the clipboard and pasting it to
    'the RichTextBoxCollars.
    Private Sub ButtonCollarADDGraphic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCollarADDGraphic.Click
        ' Without an image nothing happens, and the clipboard is left as it was.
        If Me.PictureBoxCollars.Image Is Nothing Then
            Exit Sub
        Else
            ' Placing the image on the clipboard replaces whatever the user had copied before, so
            ' a later PASTE inserts this picture again rather than the earlier text. The picture
            ' goes in at the caret, or replaces the current selection.
            My.Computer.Clipboard.SetImage(PictureBoxCollars.Image)
            RichTextBoxCollars.Paste()
        End If
    End Sub

#End Region

End Class
