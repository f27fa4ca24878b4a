' Holds the form's shared drawing and layout state and the right-click menu for the collar text
' box. The fields are defaults for paths, scaling, paper size, row arrays and pens. A right mouse
' click moves a list box next to the pointer and shows it. Choosing an entry in that list runs the
' matching edit or zoom command on the text box, then hides the list again.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Net.Mail
Imports System.IO.IsolatedStorage


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Dim PATHNAME As String = Application.StartupPath
    Dim UMPATH As String = (Application.StartupPath & "\RESOURCES\MANUALXV.HTM")
    Dim MSPAINTPATH As System.Diagnostics.ProcessStartInfo = New System.Diagnostics.ProcessStartInfo("MSPAINT.EXE")
    Dim WORDPADPATH As System.Diagnostics.ProcessStartInfo = New System.Diagnostics.ProcessStartInfo("WORDPAD.EXE")
    Dim MAXNEEDLE As Single = 200
    Dim YOKESECTION(10) As Single
    Dim CM As Single = 1
    Dim HOLDCM As Single = 1
    Dim PELRINEX As Single = 1
    Dim ARRAYPTS As Single = 10
    Dim workingRectangle As Rectangle = Screen.PrimaryScreen.WorkingArea
    Dim GRIDADJUST As Single = 1
    Dim CHANGEFONT As Single = 1
    Dim Xcenter As Single = 0
    Dim SCALEFACTOR As Single = 0.99
    Dim PAPERWIDE As Single = 7.5
    Dim PAPERLONG As Single = 10
    Dim B As Single = 0
    Dim COUNTER As Single = 1
    Dim KILLFILES As Single = 0
    Dim UNDO As Single = 0
    ''' <summary>
    ''' Each array is declared with upper bound 1000, so it holds 1001 Single values with indices 0
    ''' to 1000.
    ''' </summary>
    Dim FROW(1000), FR_STARTROW(1000), FR_ENDROW(1000), FL_STARTROW(1000), FL_ENDROW(1000) As Single
    Dim BROW(1000), BSTARTROW(1000), BENDROW(1000), BSTARTROW_LC(1000), BSTARTROW_RC(1000) As Single
    Dim SROW(1000), SSTARTROW(1000), SENDROW(1000) As Single
    Dim ROW(1000), STARTROW_L(1000), STARTROW_R(1000), ENDROW_L(1000), ENDROW_R(1000), STARTROW(1000), ENDROW(1000), SUM(1000), FIRST(1000), LAST(1000) As Single
    Dim SUM_R(1000), FIRST_R(1000), LAST_R(1000) As Single
    Dim SUM_L(1000), FIRST_L(1000), LAST_L(1000) As Single
    Dim FONTCOLOR As Brush = Brushes.Green
    Dim PenWhite As New Pen(Color.AntiqueWhite, 0.8) 'first number is color 2nd is pen width
    Dim PenBlue As New Pen(Color.Blue, 0.8)
    Dim PenBlack As New Pen(Color.Black, 0.8)
    Dim PenBlack2 As New Pen(Color.Black, 2)

    ''' <summary>
    ''' The click point is relative to the text box, so the text box's Left and Top are added.
    ''' Subtracting the list's height puts its bottom edge at the pointer: a click at X=30 on a box
    ''' with Left=100 gives a list Left of 130. Any other button hides the list.
    ''' </summary>
    Private Sub RichTextBoxCollars_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RichTextBoxCollars.MouseDown
        If e.Button = MouseButtons.Right Then
            ListBoxRTFCollar.Left = e.X + RichTextBoxCollars.Left
            ListBoxRTFCollar.Top = e.Y + RichTextBoxCollars.Top - ListBoxRTFCollar.Height
            ListBoxRTFCollar.Visible = True
        Else
            ListBoxRTFCollar.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Indices not listed here, such as 3, 6 and 9, only hide the list.
    ''' </summary>
    Private Sub ListBoxRTFCollar_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxRTFCollar.SelectedIndexChanged
        Select Case ListBoxRTFCollar.SelectedIndex
            Case 0 : Me.RichTextBoxCollars.Cut()
            Case 1 : Me.RichTextBoxCollars.Copy()
            Case 2 : Me.RichTextBoxCollars.Paste()
            Case 4 : Me.RichTextBoxCollars.Undo()
            Case 5 : Me.RichTextBoxCollars.Redo()
            Case 7
                ' Each zoom step multiplies by 1.12: 1.0, 1.12, 1.2544, 1.4049, 1.5735, then
                ' 1.7623. The next click is at or above 1.6, so the zoom returns to 1.0.
                If Me.RichTextBoxCollars.ZoomFactor < 1.6 Then
                    Me.RichTextBoxCollars.ZoomFactor *= 1.12
                Else
                    Me.RichTextBoxCollars.ZoomFactor = 1.0
                End If
            Case 8 : Me.RichTextBoxCollars.ZoomFactor = 1.0
            Case 10 : CollarTextView()
        End Select
        ListBoxRTFCollar.Visible = False
    End Sub

    ''' <summary>
    ''' Builds the designer controls so the handlers above have controls to work on.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
