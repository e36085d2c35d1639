''' <summary>
''' Shows the time as HH:mm:ss at load and on each timer tick; a menu item opens about.
''' </summary>
Public Class Main
    Private Sub ShowTime(sender As Object, e As EventArgs) Handles MyBase.Load, Timer1.Tick
        Label1.Text = Now.ToString("HH:mm:ss")
    End Sub

    Private Sub AboutItem_Click(sender As Object, e As EventArgs) Handles AboutItem.Click
        about.Show()
    End Sub
End Class
