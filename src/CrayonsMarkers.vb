' A drawing form that keeps one off-screen bitmap as the canvas shown in the easel picture box.
' Dragging with the left mouse button stamps filled dots of the chosen size and colour onto it.
' New swaps in a blank bitmap, and Save writes the shown image to a file.
Option Strict Off
Imports System.Drawing.Drawing2D

Public Class CrayonsMarkers
    ''' <summary>
    ''' The bitmap and the Graphics drawn on it are always replaced as a pair, so strokes always
    ''' land on the image being shown.
    ''' </summary>
    Dim DrawBitmap As Bitmap
    Dim DrawGraphics As Graphics
    Dim DrawBrush As Brush

    Private Sub CrayonsMarkers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The canvas size is fixed at the easel's size when the bitmap is created.
        DrawBitmap = New Bitmap(CrayonsMarkersEasel.Width, CrayonsMarkersEasel.Height)
        DrawGraphics = Graphics.FromImage(DrawBitmap)
        CrayonsMarkersEasel.Image = DrawBitmap

        With CrayonsMarkersBrushSize
            .Items.Add(1)
            .Items.Add(2)
            .Items.Add(3)
            .Items.Add(4)
            .Items.Add(5)
            .Items.Add(10)
            .Items.Add(15)
            .Items.Add(20)
            .Items.Add(25)
            .Items.Add(30)
            .Items.Add(35)
            .Items.Add(40)
            .Items.Add(45)
            .Items.Add(50)
            .Items.Add(100)
        End With

        ' Choosing the first entry means strokes start at width 1 before the user picks a size.
        CrayonsMarkersBrushSize.SelectedIndex = 0

        With CrayonsMarkersColor
            .Items.Add("Black")
            .Items.Add("Red")
            .Items.Add("Orange")
            .Items.Add("Yellow")
            .Items.Add("Green")
            .Items.Add("Blue")
            .Items.Add("Purple")
            .Items.Add("Gray")
            .Items.Add("Brown")
            .Items.Add("White/Eraser")
        End With

        CrayonsMarkersColor.SelectedIndex = 0
    End Sub
    Private Sub CrayonsMarkersEasel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CrayonsMarkersEasel.MouseMove
        If e.Button = MouseButtons.Left Then
            ' List positions map to brushes in the order the colours were added, so renaming or
            ' reordering entries must be done in both places.
            Select Case CrayonsMarkersColor.SelectedIndex
                Case 0
                    DrawBrush = Brushes.Black
                Case 1
                    DrawBrush = Brushes.Red
                Case 2
                    DrawBrush = Brushes.Orange
                Case 3
                    DrawBrush = Brushes.Yellow
                Case 4
                    DrawBrush = Brushes.Green
                Case 5
                    DrawBrush = Brushes.Blue
                Case 6
                    DrawBrush = Brushes.Purple
                Case 7
                    DrawBrush = Brushes.Gray
                Case 8
                    DrawBrush = Brushes.Brown
                Case 9
                    DrawBrush = Brushes.White
                ' This covers SelectedIndex -1, when no colour is selected.
                Case Else
                    DrawBrush = Brushes.Black
            End Select
            DrawGraphics.SmoothingMode = SmoothingMode.HighQuality
            ' The cursor is the top-left corner of the dot, not its centre. At (50,50) with size
            ' 10, the filled box spans 50 to 60 on each axis. Fast moves leave gaps because each
            ' event draws one dot.
            DrawGraphics.FillEllipse(DrawBrush, e.X, e.Y, CInt(CrayonsMarkersBrushSize.SelectedItem), CInt(CrayonsMarkersBrushSize.SelectedItem))
            ' Reassigning the image makes the picture box repaint with the new dot.
            CrayonsMarkersEasel.Image = DrawBitmap
        End If
    End Sub
    Private Sub CrayonsMarkersNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CrayonsMarkersNew.Click
        ' Bitmap and graphics are replaced together so new strokes land on the image being shown; the
        ' old ones are released first.
        DrawGraphics.Dispose()
        DrawBitmap.Dispose()
        DrawBitmap = New Bitmap(CrayonsMarkersEasel.Width, CrayonsMarkersEasel.Height)
        DrawGraphics = Graphics.FromImage(DrawBitmap)
        CrayonsMarkersEasel.Image = DrawBitmap
    End Sub
    Private Sub SaveToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripButton.Click
        Dim SaveFileDialog1 As New SaveFileDialog
        SaveFileDialog1.Filter = "Image files (*.jpg)|*.jpg"
        If SaveFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            CrayonsMarkersEasel.Image.Save(SaveFileDialog1.FileName)
        End If
        ' The dialog is created per click, so it is disposed here.
        SaveFileDialog1.Dispose()
    End Sub

End Class
