''' <summary>
''' Starts the program under Application.Run, which blocks, so a Later step checks that the login
''' form shows first and then closes it, which lets Run return.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub StartOpensTheLoginForm()
        Dim shown As Boolean
        Ui.Run(Sub(s)
                   s.Later(Sub()
                                Dim login = My.MyProject.Forms.Form2
                                shown = login.Visible AndAlso login.Button1.Text = "Giriş Yap"
                                login.Close()
                            End Sub)
                   My.MyProject.Application.Run(New String() {})
               End Sub)
        Assert.True(shown)
    End Sub
End Class
