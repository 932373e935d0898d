''' <summary>
''' This window's layout, a single text box, is defined in its designer file.
''' </summary>
Public Class Notes

End Class
