''' <summary>
''' Offers two exits that each show another form and close this one: btn1 opens Client and btn2
''' opens Main. Dragging moveBox moves the window, with MouseDown storing the grab point, MouseMove
''' following while winMove is set, and MouseUp ending the drag. Timer1 counts secondsLeft down on
''' btn2's caption and clicks btn2 at zero, so an unanswered alert falls back to Main.
''' </summary>
Public Class Alert
    Dim winMove As Boolean = False
    Dim posX As Integer
    Dim posY As Integer
    Private Sub btn1_Click(sender As Object, e As EventArgs) Handles btn1.Click
        Client.Show()
        Me.Close()
    End Sub

    Private Sub btn2_Click(sender As Object, e As EventArgs) Handles btn2.Click
        Main.Show()
        Me.Close()
    End Sub

    Private Sub moveBox_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles moveBox.MouseDown
        winMove = True
        posX = e.X
        posY = e.Y
    End Sub

    Private Sub moveBox_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles moveBox.MouseMove
        If winMove Then
            ' Keeps the grab point under the cursor: if it was grabbed at X 10, a move event at X
            ' 15 shifts the form right by 5.
            Me.Location = New Point(Location.X - posX + e.X, Location.Y - posY + e.Y)
        End If
    End Sub

    Private Sub moveBox_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles moveBox.MouseUp
        winMove = False
    End Sub

    Dim secondsLeft As Integer = 5
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        secondsLeft = secondsLeft - 1
        btn2.Text = "取消 ( " & secondsLeft & " )"
        ' The fifth tick brings the count from 5 to 0.
        If secondsLeft = 0 Then
            btn2.PerformClick()
        End If
    End Sub
End Class
