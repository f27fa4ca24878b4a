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


End Class
