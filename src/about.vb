''' <summary>
''' Pins the form at 425 by 341 pixels by undoing every resize.
''' </summary>
Public Class about
    Private Sub about_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Me.Size = New Size(425, 341)
    End Sub
End Class
