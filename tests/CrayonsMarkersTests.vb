''' <summary>
''' Checks the paint window through its controls, with each test on a freshly shown window that is
''' disposed afterwards. Loading must offer 15 brush sizes and 10 colours, with size 1 and Black
''' selected. A left-button move at (100, 50) with colour index 1 and size index 5 must paint red at
''' (105, 55) and leave (112, 55) transparent. A move with no button paints nothing, and New clears
''' the easel, read back as a Bitmap.
''' </summary>
Public Class CrayonsMarkersTests
    Implements IDisposable

    Private ReadOnly Paint As New CrayonsMarkers

    Public Sub New()
        Paint.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Paint.Dispose()
    End Sub

    Private Function Pixel(ByVal x As Integer, ByVal y As Integer) As Color
        Return DirectCast(Paint.CrayonsMarkersEasel.Image, Bitmap).GetPixel(x, y)
    End Function

    <Fact>
    Public Sub LoadFillsTheSizesAndColoursAndSelectsTheFirst()
        Assert.Equal(15, Paint.CrayonsMarkersBrushSize.Items.Count)
        Assert.Equal(10, Paint.CrayonsMarkersColor.Items.Count)
        Assert.Equal(1, CInt(Paint.CrayonsMarkersBrushSize.SelectedItem))
        Assert.Equal("Black", Paint.CrayonsMarkersColor.SelectedItem)
    End Sub

    <Fact>
    Public Sub DraggingPaintsTheChosenColourAndSizeUntilNew()
        Paint.CrayonsMarkersColor.SelectedIndex = 1
        Paint.CrayonsMarkersBrushSize.SelectedIndex = 5
        Raise(Paint.CrayonsMarkersEasel, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 100, 50, 0))
        Assert.Equal(Color.Red.ToArgb(), Pixel(105, 55).ToArgb())
        Assert.Equal(0, Pixel(112, 55).A)

        Raise(Paint.CrayonsMarkersEasel, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 200, 50, 0))
        Assert.Equal(0, Pixel(205, 55).A)

        Paint.CrayonsMarkersNew.PerformClick()
        Assert.Equal(0, Pixel(105, 55).A)
    End Sub
End Class
