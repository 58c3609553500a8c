''' <summary>
''' Checks the main window's state on opening, its instructions button and its exit confirmation.
''' Values are copied into locals inside each Ui.Run body, because the forms are disposed when the
''' body ends. They are asserted only afterwards, on the test thread.
''' </summary>
Public Class MainWindowTests
    <Fact>
    Public Sub MainWindowOpensWithItsNavigatorAndAsksToReadTheInstructions()
        Dim timerOn, imagesLoaded As Boolean
        Dim session = Ui.Run(Sub()
                            Dim main = My.MyProject.Forms.Form1
                            main.Show()
                            ' Timer2 is already running when the window opens; the product tests
                            ' tick it by hand to enable the download button.
                            timerOn = main.Timer2.Enabled
                            imagesLoaded = main.BindingNavigatorMoveFirstItem.Image IsNot Nothing AndAlso main.UrunBindingNavigatorSaveItem.Image IsNot Nothing
                        End Sub)
        Assert.True(timerOn)
        Assert.True(imagesLoaded)
        Assert.Equal({"Oku butonuna tıklayınız."}, session.Messages)
    End Sub

    <Fact>
    Public Sub OkuShowsTheInstructions()
        Dim shown As Boolean
        Dim text As String = Nothing
        Ui.Run(Sub()
                   Dim main = My.MyProject.Forms.Form1
                   main.Show()
                   main.Button4.PerformClick()
                   shown = My.MyProject.Forms.Form3.Visible
                   text = My.MyProject.Forms.Form3.RichTextBox1.Text
               End Sub)
        Assert.True(shown)
        Assert.Contains("Dosyayı İndir", text)
        Assert.Contains("Listeyi Yükle", text)
    End Sub

    ' No keeps the main window; Yes closes it and the login form, the main form, which ends the program.
    <Fact>
    Public Sub ExitAsksAndObeys()
        Dim keptOnNo, closedOnYes As Boolean
        ' Answers are used in the order the message boxes appear: OK for the greeting when the
        ' main window opens, No for the first exit question, Yes for the second.
        Dim session = Ui.Run(Sub(s)
                            ' Queued with Later because Application.Run below blocks, so the step
                            ' runs from inside the program's own message loop.
                            s.Later(Sub()
                                        Dim login = My.MyProject.Forms.Form2
                                        login.TextBox1.Text = "demo"
                                        login.TextBox2.Text = "kitap123"
                                        login.Button1.PerformClick()
                                        Dim main = My.MyProject.Forms.Form1
                                        main.Close()
                                        keptOnNo = main.Visible
                                        main.Close()
                                        ' Checks IsDisposed rather than Visible, because a shown
                                        ' form that closes is disposed, while the No answer only
                                        ' cancels the close.
                                        closedOnYes = main.IsDisposed
                                    End Sub)
                            My.MyProject.Application.Run(New String() {})
                        End Sub, DialogResult.OK, DialogResult.No, DialogResult.Yes)
        Assert.True(keptOnNo)
        Assert.True(closedOnYes)
        Assert.Equal({"Oku butonuna tıklayınız.", "Çıkış yapıyorsunuz değişiklikleri kaydettiniz mi?", "Çıkış yapıyorsunuz değişiklikleri kaydettiniz mi?"}, session.Messages)
    End Sub
End Class
