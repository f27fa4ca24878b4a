' STAND-IN for Visual Basic's My.Computer.Clipboard, compiled into the program. Under Mono the
' system clipboard takes an image but gives Nothing back, and FrontRPanel copies the left front
' through it. This keeps the last image in the process and also hands it to the system clipboard.
' It keeps PNG data and reads a new Bitmap from it, as libgdiplus's RotateFlip leaves a New Bitmap(image) copy unflipped.
Namespace My

    Partial Friend Class MyComputer
        Private Shared IMAGECLIPBOARD As New ComputerClipboard

        Public Shadows ReadOnly Property Clipboard() As ComputerClipboard
            Get
                Return IMAGECLIPBOARD
            End Get
        End Property
    End Class

    Friend Class ComputerClipboard
        Private LASTIMAGE As Byte()

        Public Sub SetImage(ByVal IMAGE As Image)
            System.Windows.Forms.Clipboard.SetImage(IMAGE)
            Dim DATA As New IO.MemoryStream
            IMAGE.Save(DATA, Imaging.ImageFormat.Png)
            LASTIMAGE = DATA.ToArray
        End Sub

        ' A new copy each time, as the system clipboard gives.
        Public Function GetImage() As Image
            If LASTIMAGE Is Nothing Then Return Nothing
            Return New Bitmap(New IO.MemoryStream(LASTIMAGE))
        End Function
    End Class

End Namespace
