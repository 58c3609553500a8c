''' <summary>
''' Drives the login form through its default instance and checks which window ends up visible and
''' which message boxes appeared. SignIn stores both visibilities in the two shared fields, and each
''' test reads them after SignIn returns.
''' </summary>
Public Class LoginTests
    Private loginVisible, mainVisible As Boolean

    Private Function SignIn(name As String, password As String) As Ui
        Return Ui.Run(Sub()
                          Dim login = My.MyProject.Forms.Form2
                          login.Show()
                          login.TextBox1.Text = name
                          login.TextBox2.Text = password
                          login.Button1.PerformClick()
                          ' Read inside the body, because Ui.Run disposes every open form and
                          ' clears the default instances as soon as the body ends.
                          loginVisible = login.Visible
                          mainVisible = My.MyProject.Forms.Form1.Visible
                      End Sub)
    End Function

    <Fact>
    Public Sub RightPasswordOpensTheMainWindow()
        Dim session = SignIn("demo", "kitap123")
        Assert.False(loginVisible)
        Assert.True(mainVisible)
        Assert.Equal({"Oku butonuna tıklayınız."}, session.Messages)
    End Sub

    ' A wrong password for a known user, a user the server doesn't know, and a name whose
    ' path characters would lead to another user's password file.
    <Theory>
    <InlineData("demo", "kitap12")>
    <InlineData("yok", "kitap123")>
    <InlineData("x/../demo", "kitap123")>
    Public Sub WrongLoginKeepsTheLoginForm(name As String, password As String)
        Dim session = SignIn(name, password)
        Assert.True(loginVisible)
        Assert.False(mainVisible)
        ' Only the error message appears, so the greeting that the main window shows on opening
        ' never came up.
        Assert.Equal({"kullanıcı adı ya da şifre yanlış"}, session.Messages)
    End Sub
End Class
