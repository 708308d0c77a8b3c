''' <summary>
''' Treats the menu item's caption as an image file path: a click loads it as frmMain's drawing-box
''' background, sizes the box and panel to the image, and updates the title and status label.
''' </summary>
Public Class PaintbearMenuItem
    Inherits MenuItem
    Private Sub PaintbearMenuItem_Click(sender As Object, e As EventArgs) Handles Me.Click
        Try
            ' A missing or unreadable file throws here, before anything on the form has changed.
            Dim bmp As Bitmap = New Bitmap(Me.Text)
            Dim previous As Image = frmMain.drawBox.BackgroundImage
            frmMain.drawBox.BackgroundImage = bmp
            frmMain.drawBox.Height = bmp.Height
            frmMain.drawBox.Width = bmp.Width
            ' The image it replaces, and an indexed bitmap that frmMain swapped for a copy, let go
            ' of their memory and file.
            If previous IsNot Nothing Then previous.Dispose()
            If bmp IsNot frmMain.drawBox.BackgroundImage Then bmp.Dispose()

            frmMain.mainPanel.Width = frmMain.drawBox.Width
            frmMain.mainPanel.Height = frmMain.drawBox.Height
            frmMain.Text = "[" & Me.Text & "] - Paintbear 0.9(bt09t)"
            frmMain.MenuItem15.Visible = False
            frmMain.statusLbl.Text = Me.Text
            frmMain.drawBox.BackgroundImageLayout = ImageLayout.None
        Catch
            ' Any exception in the block, not only a missing file, ends here with this message.
            MsgBox("Directory or file not found !", MsgBoxStyle.Critical)
        End Try
    End Sub


End Class
