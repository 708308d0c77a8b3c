Public Class frmMain
    Private drawing As PaintbearDrawing
    Private lastPoint As Point

    Private Sub MenuItem2_Click(sender As Object, e As EventArgs) Handles MenuItem2.Click
        Using dialog As New OpenFileDialog()
            dialog.Filter = "Images|*.bmp;*.png;*.jpg;*.jpeg;*.gif"
            If dialog.ShowDialog() = DialogResult.OK Then
                OpenImage(dialog.FileName)
            End If
        End Using
    End Sub

    ' Adds an item for the file where MenuItem15 stands and clicks it, so that PaintbearMenuItem
    ' opens the image.
    Friend Sub OpenImage(path As String)
        Dim item As New PaintbearMenuItem()
        item.Text = path
        MenuItem1.MenuItems.Add(item)
        item.PerformClick()
    End Sub

    Private Sub MenuItem3_Click(sender As Object, e As EventArgs) Handles MenuItem3.Click
        paintbear_status.Show()
    End Sub

    ' A Graphics can't draw onto an indexed bitmap (palette or grayscale PNG, GIF): such an image
    ' is swapped for a 32-bit copy, which raises this event again.
    Private Sub drawBox_BackgroundImageChanged(sender As Object, e As EventArgs) Handles drawBox.BackgroundImageChanged
        If (drawBox.BackgroundImage.PixelFormat And Imaging.PixelFormat.Indexed) <> 0 Then
            drawBox.BackgroundImage = New Bitmap(drawBox.BackgroundImage)
        Else
            If drawing IsNot Nothing Then drawing.Graphics.Dispose()
            drawing = New PaintbearDrawing(drawBox.BackgroundImage)
        End If
    End Sub

    Private Sub drawBox_MouseDown(sender As Object, e As MouseEventArgs) Handles drawBox.MouseDown
        lastPoint = e.Location
    End Sub

    Private Sub drawBox_MouseMove(sender As Object, e As MouseEventArgs) Handles drawBox.MouseMove
        If e.Button = MouseButtons.Left AndAlso drawing IsNot Nothing Then
            drawing.Graphics.DrawLine(Pens.Black, lastPoint, e.Location)
            lastPoint = e.Location
            drawBox.Refresh()
        End If
    End Sub
End Class
