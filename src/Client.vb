''' <summary>
''' Shows on load whether the version text at the configured update URL is newer than the running
''' assembly's version; its button opens Main and closes this form.
''' </summary>
Public Class Client
    Private Sub Client_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim current As Version = My.Application.Info.Version
        Dim latest As Version
        Using web As New Net.WebClient()
            ' Trim removes surrounding whitespace, such as a trailing newline, before the text is
            ' parsed as a version.
            latest = New Version(web.DownloadString(My.Settings.UpdateUrl).Trim())
        End Using
        If latest > current Then
            Label1.Text = "有新版本 " & latest.ToString() & " 可供更新（目前版本 " & current.ToString() & "）"
        Else
            Label1.Text = "目前版本 " & current.ToString() & " 已是最新版本"
        End If
    End Sub

    Private Sub btn1_Click(sender As Object, e As EventArgs) Handles btn1.Click
        Main.Show()
        Me.Close()
    End Sub
End Class
