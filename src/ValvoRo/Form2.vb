Namespace ValvoRo
Public Class Form2
    Dim webIstemcisi As New System.Net.WebClient
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' A name containing a slash or backslash, made only of dots, or empty throws here, so
            ' the Catch reports it as a failed login.
            If TextBox1.Text.IndexOfAny({"/"c, "\"c}) >= 0 OrElse TextBox1.Text.Trim("."c) = "" Then Throw New ArgumentException()
            ' For the name "ali" this fetches HesapSunucusu & "ali/ali_pw.txt", and any download
            ' error also goes to the Catch.
            Label3.Text = webIstemcisi.DownloadString(My.Settings.HesapSunucusu & Uri.EscapeDataString(TextBox1.Text) & "/" & Uri.EscapeDataString(TextBox1.Text) & "_pw.txt")
            If TextBox2.Text = Label3.Text Then
                Me.Hide()
                Form1.Show()
            Else
                MsgBox("kullanıcı adı ya da şifre yanlış")
            End If
        Catch ex As Exception
            MsgBox("kullanıcı adı ya da şifre yanlış")
        End Try
    End Sub
End Class
End Namespace
