Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Creates Form1 as the program does and reaches its private fields and routines, which the
''' tests read and call by name.
''' </summary>
Public Class FormHost
    Implements IDisposable

    Public ReadOnly Form As New LorroRel.Form1
    Private Const ALL As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic

    Public Sub New()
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

    ''' <summary>Clicks a button or menu item, or any control, by its field name.</summary>
    Public Sub Click(ByVal NAME As String)
        Dim C As Object = Me(NAME)
        If TypeOf C Is ToolStripItem Then
            CType(C, ToolStripItem).PerformClick()
        ElseIf TypeOf C Is Button Then
            CType(C, Button).PerformClick()
        Else
            GetType(Control).GetMethod("OnClick", ALL).Invoke(C, New Object() {EventArgs.Empty})
        End If
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub
End Class
