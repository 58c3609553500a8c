Imports System.IO
Imports System.Reflection

' The product file lies where the main window reads it (its selvotorxml); the feed is the
' stand-in in stubs/, served on this machine while the tests run.
Public Class ProductListTests
    ''' <summary>
    ''' Each book has a code, a name and a link. The first two codes share the prefix 97897507 and
    ''' the third does not, which the code search relies on. Books(1) is compared field by field
    ''' with the detail boxes.
    ''' </summary>
    Private Shared ReadOnly Books As String()() = {
        New String() {"9789750719387", "Kürk Mantolu Madonna", "http://www.bookshop.example/kitap/1"},
        New String() {"9789750738609", "Tutunamayanlar", "http://www.bookshop.example/kitap/2"},
        New String() {"9786053609421", "Dede Korkut'un Hikâyeleri", "http://www.bookshop.example/kitap/3"}}

    Private Shared Function ProductFile(main As Form1) As String
        ' Reads the form's private file path by reflection, so the tests write and read exactly
        ' the file the main window uses. GetField returns Nothing if the field is gone, and the
        ' call then throws.
        Return CStr(GetType(Form1).GetField("selvotorxml", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(main))
    End Function

    ' Opens the main window on a product file: none, the given books, or the file as it stands.
    Private Shared Function Open(Optional withBooks As Boolean = True, Optional keepFile As Boolean = False) As Form1
        Dim main = My.MyProject.Forms.Form1
        main.Show()
        ' File.Delete does nothing when the file is missing, so each test starts from its own rows
        ' whatever earlier tests left behind.
        If Not keepFile Then File.Delete(ProductFile(main))
        If withBooks Then
            Dim list As New urunler()
            For Each book In Books
                ' The code comes first, the name second and the link sixteenth; the other columns
                ' get fixed values.
                list.urun.AddurunRow(book(0), book(1), "10.00", "12.00", "", "5", "", "", "", "", "", "", "", "", "", book(2), "Roman", "8", "1", "2")
            Next
            list.WriteXml(ProductFile(main))
        End If
        Return main
    End Function

    <Fact>
    Public Sub DownloadWritesTheFeedOnceThenAsksToDeleteTheOldFile()
        Dim enabledByTimer, enabledAfter As Boolean
        Dim downloaded As String = Nothing
        Dim folder = Environment.CurrentDirectory
        Dim session = Ui.Run(Sub()
                                 Dim main = Open(withBooks:=False)
                                 ' Started from another folder, the download still goes to the program's own.
                                 Environment.CurrentDirectory = Path.GetTempPath()
                                 ' Runs Timer2's Tick handler at once instead of waiting for its
                                 ' interval; that handler is what enables the download button.
                                 Ui.Tick(main.Timer2)
                                 enabledByTimer = main.Button1.Enabled
                                 main.Button1.PerformClick()
                                 enabledAfter = main.Button1.Enabled
                                 downloaded = File.ReadAllText(ProductFile(main))
                                 ' A second tick enables the button again. With the product file
                                 ' now present, the click brings up the delete prompt instead of a
                                 ' second download.
                                 Ui.Tick(main.Timer2)
                                 main.Button1.PerformClick()
                             End Sub)
        ' The current directory is process-wide, so it is put back for the tests that follow.
        Environment.CurrentDirectory = folder
        Assert.True(enabledByTimer)
        Assert.False(enabledAfter)
        Assert.Contains("<urun_adi>Tutunamayanlar</urun_adi>", downloaded)
        Assert.Equal({"Oku butonuna tıklayınız.", "indirme tamamlandı", "Eski Dosyayı Siliniz."}, session.Messages)
    End Sub

    ' The file's books, or none where there is no file; either way the list loads once.
    <Theory>
    <InlineData(True, 3)>
    <InlineData(False, 0)>
    Public Sub LoadFillsTheGridWithTheFileOnce(withBooks As Boolean, expectedRows As Integer)
        Dim rows As Integer
        Dim loadEnabled As Boolean
        Ui.Run(Sub()
                   Dim main = Open(withBooks)
                   ' Button3 loads the file into the grid and then disables itself; with no file
                   ' the grid stays empty instead of failing.
                   main.Button3.PerformClick()
                   rows = main.UrunDataGridView.Rows.Count
                   loadEnabled = main.Button3.Enabled
               End Sub)
        Assert.Equal(expectedRows, rows)
        Assert.False(loadEnabled)
    End Sub

    ' By code in RichTextBox2, by name in RichTextBox3, where an apostrophe is searched as typed.
    <Theory>
    <InlineData(2, "97897507", "Kürk Mantolu Madonna|Tutunamayanlar")>
    <InlineData(3, "Korkut'un", "Dede Korkut'un Hikâyeleri")>
    Public Sub SearchNarrowsTheGrid(box As Integer, typed As String, found As String)
        Dim names As New List(Of String)
        Ui.Run(Sub()
                   Dim main = Open()
                   main.Button3.PerformClick()
                   ' Makes the third book current before searching; in the code case that book is
                   ' filtered out of the grid.
                   main.BindingNavigatorMoveLastItem.PerformClick()
                   ' Setting Text raises the box's change event, so the grid is narrowed with no
                   ' further step.
                   If box = 2 Then main.RichTextBox2.Text = typed Else main.RichTextBox3.Text = typed
                   For Each row As DataGridViewRow In main.UrunDataGridView.Rows
                       names.Add(CStr(row.Cells(main.DataGridViewTextBoxColumn3.Index).Value))
                   Next
               End Sub)
        ' For box 2, 97897507 matches the first two codes while 9786053609421 drops out. For box
        ' 3, the apostrophe in Korkut'un must not break the filter.
        Assert.Equal(found.Split("|"c), names)
    End Sub

    <Fact>
    Public Sub SearchThatTheFilterRejectsSaysSo()
        Dim session = Ui.Run(Sub()
                                 Dim main = Open()
                                 main.Button3.PerformClick()
                                 ' A * inside a LIKE pattern is an error in a DataView row filter,
                                 ' so the form shows its error message instead of throwing.
                                 main.RichTextBox3.Text = "Kürk*Madonna"
                             End Sub)
        Assert.Equal({"Oku butonuna tıklayınız.", "Beklenmeyen Bir Hata Oluştu..."}, session.Messages)
    End Sub

    <Fact>
    Public Sub SelectionFollowsTheNavigator()
        Dim second As String = Nothing, last As String = Nothing
        Ui.Run(Sub()
                   Dim main = Open()
                   main.Button3.PerformClick()
                   main.BindingNavigatorMoveNextItem.PerformClick()
                   second = String.Join("|", main.Urun_koduTextBox.Text, main.Urun_adiTextBox.Text, main.AdresTextBox.Text)
                   main.BindingNavigatorMoveLastItem.PerformClick()
                   ' Reads the navigator's position and count text together with the code box
                   ' after moving to the third of three rows.
                   last = main.BindingNavigatorPositionItem.Text & " " & main.BindingNavigatorCountItem.Text & " " & main.Urun_koduTextBox.Text
               End Sub)
        Assert.Equal(String.Join("|", Books(1)), second)
        Assert.Equal("3 of 3 9786053609421", last)
    End Sub

    ' Links that aren't absolute http or https addresses never reach Process.Start, which would throw.
    <Fact>
    Public Sub GitIgnoresALinkThatIsNotAWebAddress()
        Ui.Run(Sub()
                   ' Passes simply by not throwing, because any exception is recorded by Ui and
                   ' rethrown from Run.
                   Dim main = Open(withBooks:=False)
                   main.AdresTextBox.Text = "kitap-linki-yok"
                   main.Button2.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub SavedEditComesBackOnTheNextLoad()
        Dim saved As String = Nothing, reloaded As String = Nothing
        Ui.Run(Sub()
                   Dim main = Open()
                   main.Button3.PerformClick()
                   main.Urun_adiTextBox.Focus()
                   main.Urun_adiTextBox.Text = "Kürk Mantolu Madonna (2. baskı)"
                   ' Mono leaves ContainerControl.Validate out, so the edit is taken when the box is left.
                   main.Urun_koduTextBox.Focus()
                   ' Saving writes the grid's rows to the product file, which is read back right
                   ' away to check the new name.
                   main.UrunBindingNavigatorSaveItem.PerformClick()
                   saved = File.ReadAllText(ProductFile(main))
               End Sub)
        Ui.Run(Sub()
                   ' Keeps the saved file and adds nothing, so the load shows only what the save
                   ' wrote.
                   Dim main = Open(keepFile:=True, withBooks:=False)
                   main.Button3.PerformClick()
                   reloaded = main.Urun_adiTextBox.Text
               End Sub)
        Assert.Contains("<urun_adi>Kürk Mantolu Madonna (2. baskı)</urun_adi>", saved)
        Assert.Equal("Kürk Mantolu Madonna (2. baskı)", reloaded)
    End Sub
End Class
