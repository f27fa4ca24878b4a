Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Creates Form1 as the program does, with its program folder (PATHNAME) set to the folder the
''' program was built into, and reaches its private fields and routines by name.
''' </summary>
Public Class FormHost
    Implements IDisposable

    Public Shared ReadOnly FOLDER As String = Path.GetDirectoryName(New Uri(GetType(LorroRel.Form1).Assembly.CodeBase).LocalPath)
    Public ReadOnly Form As New LorroRel.Form1
    Private Const ALL As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic

    Public Sub New()
        Me("PATHNAME") = FOLDER
        Me("UMPATH") = FOLDER & "\RESOURCES\MANUALXV.HTM"
        Answer(DialogResult.OK)
        Form.Show()
        Application.DoEvents()
    End Sub

    Default Public Property Item(ByVal NAME As String) As Object
        Get
            Dim F As FieldInfo = GetType(LorroRel.Form1).GetField(NAME, ALL)
            If F IsNot Nothing Then Return F.GetValue(Form)
            Return GetType(LorroRel.Form1).GetProperty(NAME, ALL).GetValue(Form, Nothing)
        End Get
        Set(ByVal VALUE As Object)
            Dim F As FieldInfo = GetType(LorroRel.Form1).GetField(NAME, ALL)
            F.SetValue(Form, Convert.ChangeType(VALUE, F.FieldType))
        End Set
    End Property

    Public Function Run(ByVal NAME As String, ByVal ParamArray ARGS() As Object) As Object
        Return GetType(LorroRel.Form1).GetMethod(NAME, ALL).Invoke(Form, ARGS)
    End Function

    Public Function Num(ByVal NAME As String) As NumericUpDown
        Return CType(Me(NAME), NumericUpDown)
    End Function

    Public Function Combo(ByVal NAME As String) As ComboBox
        Return CType(Me(NAME), ComboBox)
    End Function

    Public Function Picture(ByVal NAME As String) As Bitmap
        Return CType(CType(Me(NAME), PictureBox).Image, Bitmap)
    End Function

    ''' <summary>Clicks a button, menu item or other control by its field name.</summary>
    Public Sub Click(ByVal NAME As String)
        Dim C As Object = Me(NAME)
        If TypeOf C Is ToolStripItem Then
            CType(C, ToolStripItem).PerformClick()
        Else
            GetType(Control).GetMethod("OnClick", ALL).Invoke(C, New Object() {EventArgs.Empty})
        End If
        Application.DoEvents()
    End Sub

    ''' <summary>START, a men's starter size 40 (SG 8, RG 12), then the design screen.</summary>
    Public Sub Design()
        Click("ButtonStart")
        Combo("ComboBoxSizingMen").SelectedIndex = 3
        Click("ButtonLoadDesignScreen")
    End Sub

    Public Shared Function IsBlack(ByVal B As Bitmap, ByVal X As Integer, ByVal Y As Integer) As Boolean
        Return B.GetPixel(X, Y).ToArgb = Color.Black.ToArgb
    End Function

    ''' <summary>The lowest pixel row that holds black, and its leftmost and rightmost black pixels.</summary>
    Public Shared Function Bottom(ByVal B As Bitmap) As Integer()
        For Y = B.Height - 1 To 0 Step -1
            Dim L As Integer = -1, R As Integer = -1
            For X = 0 To B.Width - 1
                If IsBlack(B, X, Y) Then
                    If L < 0 Then L = X
                    R = X
                End If
            Next
            If L >= 0 Then Return New Integer() {Y, L, R}
        Next
        Return Nothing
    End Function

    ''' <summary>A text of every pixel, to tell two pictures apart.</summary>
    Public Shared Function Print(ByVal B As Bitmap) As String
        Dim S As New Text.StringBuilder
        For Y = 0 To B.Height - 1
            For X = 0 To B.Width - 1
                S.Append(If(IsBlack(B, X, Y), "1"c, "0"c))
            Next
        Next
        Return S.ToString
    End Function

    Private WithEvents ANSWERER As New Timer With {.Interval = 100}
    Private REPLY As DialogResult
    ''' <summary>The message of each message box answered, or the title of each other dialog.</summary>
    Public ReadOnly ASKED As New List(Of String)

    ''' <summary>Answers every dialog and message box that opens from now on with R (at first OK).</summary>
    Public Sub Answer(ByVal R As DialogResult)
        REPLY = R
        ANSWERER.Start()
    End Sub

    Private Sub ANSWERER_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles ANSWERER.Tick
        For Each F As Form In Application.OpenForms.Cast(Of Form).ToList()
            If F IsNot Form Then
                Dim TEXT As FieldInfo = F.GetType.GetField("msgbox_text", ALL)
                ASKED.Add(If(TEXT Is Nothing, F.Text, TEXT.GetValue(F)))
                ' A common dialog takes an answer of OK only from its own accept button.
                If REPLY = DialogResult.OK AndAlso F.AcceptButton IsNot Nothing AndAlso F.GetType.FullName.Contains("CommonDialog") Then
                    F.AcceptButton.PerformClick()
                Else
                    F.DialogResult = REPLY
                End If
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ANSWERER.Stop()
        Form.Dispose()
    End Sub
End Class
