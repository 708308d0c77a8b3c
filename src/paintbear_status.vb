' Status window whose title stamps the date and time of its last refresh; a refresh command
' restamps it and zeroes the tracker's three values, while other items close the window or open
' the about form.
Imports MetroSuite

Public Class paintbear_status
    Private Sub paintbear_status_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Paintbear-Status(Last Updated at: " & Date.Today & " - " & My.Computer.Clock.LocalTime.ToLongTimeString & ")"
    End Sub
    Private Sub MenuItem4_Click(sender As Object, e As EventArgs) Handles MenuItem4.Click
        Me.Close()
    End Sub

    Private Sub MenuItem6_Click(sender As Object, e As EventArgs) Handles MenuItem6.Click
        frmAbout.Show()
    End Sub

    Private Sub MenuItem2_Click(sender As Object, e As EventArgs) Handles MenuItem2.Click
        ' Same title format as on load, so the stamp reflects this refresh.
        Me.Text = "Paintbear-Status(Last Updated at: " & Date.Today & " - " & My.Computer.Clock.LocalTime.ToLongTimeString & ")"
        Me.MetroTracker1.Value = 0
        Me.MetroTracker1.ValueTwo = 0
        Me.MetroTracker1.ValueThree = 0
    End Sub


End Class
