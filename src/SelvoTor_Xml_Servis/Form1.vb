' Keeps a product dataset (Urunler) in an XML file beside the executable, downloads that file from
' the address in My.Settings, reads it into the grid, filters it by product code or name and
' writes edits back to the same path. The selvotorxml path is the one state that download, read
' and save all share. Timer2, started on load, re-enables the download button after each attempt.
' Closing the form asks for confirmation first.
Imports System.IO
Imports System.ComponentModel

Namespace SelvoTor_Xml_Servis
Public Class Form1

    ''' <summary>
    ''' The single file path used by Button1 (download target), Button3 (read) and the save button
    ''' (write).
    ''' </summary>
    Dim selvotorxml As String = My.Application.Info.DirectoryPath & "\0d6f78g6ds87.xml"
    Dim kategoriOkuyucu As StreamReader
    Dim kategoriSatiri As String
    Dim kategoriDosyasi As String = "kategoriler.txt"

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Yes does not save; it closes Form2 and lets the close go on. No cancels the close so
        ' that unsaved edits stay on screen.
        If MessageBox.Show("Çıkış yapıyorsunuz değişiklikleri kaydettiniz mi?", "Form Kapatma", MessageBoxButtons.YesNo) = System.Windows.Forms.DialogResult.Yes Then
            Form2.Close()
            e.Cancel = False ' formu kapat
        Else
            e.Cancel = True ' formu kapatma
        End If
    End Sub

    Private Sub UrunBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UrunBindingNavigatorSaveItem.Click

        ' Validate and EndEdit commit the value in the active control and the row being edited
        ' into Urunler, so WriteXml also includes that pending edit.
        Me.Validate()
        Me.UrunBindingSource.EndEdit()
        Me.Urunler.WriteXml(selvotorxml)


    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        Try

        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' RunWorkerAsync throws while the worker is still busy; the catch absorbs that and the tick is
    ''' skipped.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            BackgroundWorker1.RunWorkerAsync()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub RichTextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox2.TextChanged

        Try
            ' Doubling single quotes keeps a typed apostrophe inside the LIKE literal; any
            ' expression the filter still rejects falls to the catch.
            ' Mono keeps the old position past the end of the filtered list; start from the first book.
            UrunBindingSource.MoveFirst()
            ' For example, typing O'Ring gives the filter [urun_kodu] like '%O''Ring%'.
            UrunBindingSource.Filter = "[urun_kodu] like '%" & RichTextBox2.Text.Replace("'", "''") & "%'"

        Catch
            MsgBox("Beklenmeyen Bir Hata Oluştu...")
        End Try
    End Sub


    Private Sub RichTextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox3.TextChanged
        Try
            UrunBindingSource.MoveFirst()
            ' Each search box sets the whole Filter, so typing here replaces any product-code
            ' filter instead of combining with it.
            UrunBindingSource.Filter = "[urun_adi] like '%" & RichTextBox3.Text.Replace("'", "''") & "%'"
        Catch
            MsgBox("Beklenmeyen Bir Hata Oluştu...")
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        If My.Computer.FileSystem.FileExists(selvotorxml) Then
            ' The button is disabled even when the file is missing, so only one read is possible
            ' per run.
            Urunler.ReadXml(selvotorxml)
        End If

        Button3.Enabled = False
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        bWorker1.RunWorkerAsync()

    End Sub


    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Try

            ' This overload of DownloadFile does not overwrite, so an existing file makes it throw
            ' and the catch asks for the old file to be deleted.
            My.Computer.Network.DownloadFile(My.Settings.UrunXmlAdresi, selvotorxml)

            MsgBox("indirme tamamlandı")
        Catch ex As Exception
            MsgBox("Eski Dosyayı Siliniz.")
        End Try

        ' The button stays disabled whether or not the download succeeded, until Timer2 ticks.
        Button1.Enabled = False
    End Sub


    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Button1.Enabled = True

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer2.Enabled = True
        MsgBox("Oku butonuna tıklayınız.")

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim link As Uri = Nothing
        ' Only absolute http or https addresses are passed to Process.Start, which opens them with
        ' the system's default handler; other text is ignored.
        If Uri.TryCreate(AdresTextBox.Text, UriKind.Absolute, link) AndAlso (link.Scheme = Uri.UriSchemeHttp OrElse link.Scheme = Uri.UriSchemeHttps) Then
            System.Diagnostics.Process.Start(AdresTextBox.Text)
        End If

    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        Form3.Show()

    End Sub

End Class
End Namespace
