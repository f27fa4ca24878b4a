' On load, the form stays hidden while it adjusts to the screen and, if STARTUP.DMO exists under
' PATHNAME, calls GetMeasurements before showing itself.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.IO 'for FILEsystem actions]
Imports System.Math
Imports System.Windows.Forms
Imports System.Text 'Encoding format

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region
    Public Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Visible = False
        AdjustScreen()
        OpenFileDialog1.FileName = PATHNAME & "\STARTUP.DMO"
        ' If the file is absent, loading is skipped and the form still becomes visible.
        If My.Computer.FileSystem.FileExists(OpenFileDialog1.FileName) Then
            GetMeasurements()
        End If
        Me.Visible = True
    End Sub

End Class
