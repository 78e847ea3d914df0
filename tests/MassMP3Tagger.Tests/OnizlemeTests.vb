Imports Mass_MP3_Tagger

''' <summary>Loading files, and the tag preview that splits their names into artist and title.</summary>
Public Class OnizlemeTests

    ''' <summary>
    ''' Builds the arguments of a drop that carries these paths as DataFormats.FileDrop, with zero
    ''' key state and coordinates and Copy as the allowed effect.
    ''' </summary>
    Private Shared Function Surukle(ByVal ParamArray Yollar() As String) As DragEventArgs
        Return New DragEventArgs(New DataObject(DataFormats.FileDrop, Yollar), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.None)
    End Function

    Private Shared Function Onizleme(ByVal Form As Form1) As String
        ' Each preview row becomes "artist/title", and the rows are sorted and joined with commas
        ' so that the result does not depend on the folder's file order. For example: "Duman/Bu
        ' Akşam,Mor ve Ötesi/Bir Derdim Var".
        Return String.Join(",", Form.lstOnizleme.Items.Cast(Of ListViewItem).Select(Function(I) I.Text & "/" & I.SubItems(1).Text).OrderBy(Function(S) S))
    End Function

    ''' <summary>
    ''' Loading a folder lists its .mp3 files and shows their count in the column header. Başla gets
    ''' a hand cursor when there are files and a No cursor when the list is empty.
    ''' </summary>
    <Fact>
    Public Sub DizinSec_KlasordekiMp3leriListeler()
        Dim Klasor As String = GeciciKlasor()
        Mp3Yaz(Klasor, "a.mp3")
        Mp3Yaz(Klasor, "b.mp3")
        ' The text file must stay out of the list, so the count is 2.
        File.WriteAllText(Path.Combine(Klasor, "not.txt"), "")
        Dim Form As Form1 = KlasorYukle(Form1Ac(), Klasor)
        Try
            Assert.Equal(2, Form.lstDosyalar.Items.Count)
            ' The header text has a space between its letters, with the count in parentheses.
            Assert.Equal("M P 3   D o s y a l a r ( 2 )", Form.col0.Text)
            Assert.Same(Cursors.Hand, Form.picBtnBasla.Cursor)
            ' Loading again replaces the count; an empty folder disables Başla.
            KlasorYukle(Form, GeciciKlasor())
            Assert.Equal("M P 3   D o s y a l a r ( 0 )", Form.col0.Text)
            Assert.Same(Cursors.No, Form.picBtnBasla.Cursor)
        Finally
            Form1Kapat(Form)
        End Try
    End Sub

    ''' <summary>
    ''' Dropping a folder loads its MP3 files. Dropping separate files fills the list and sets the
    ''' folder from their paths.
    ''' </summary>
    <Fact>
    Public Sub SurukleBirak_KlasorMp3leri_DosyalarinHepsiniYukler()
        Dim Klasor As String = GeciciKlasor()
        Dim Mp3 As String = Mp3Yaz(Klasor, "a.mp3")
        Dim Metin As String = Path.Combine(Klasor, "not.txt")
        File.WriteAllText(Metin, "")
        Dim Form As Form1 = Form1Ac()
        Try
            ' Form1_DragDrop is private, so Cagir invokes it by reflection with the form as
            ' sender.
            Cagir(Form, "Form1_DragDrop", Form, Surukle(Klasor))
            Assert.Equal({"a.mp3"}, Form.lstDosyalar.Items.Cast(Of ListViewItem).Select(Function(I) I.Text))
            Assert.Equal("1 adet MP3 dosyası yüklendi", Form.StatusBar1.Text)
            Assert.Same(Cursors.Hand, Form.picBtnBasla.Cursor)

            ' The path is cleared so that the next assertion shows the drop itself sets it.
            Form.FBD.SelectedPath = ""
            ' One MP3 and one text file are dropped together. The list ends with two rows and the
            ' header counts two.
            Cagir(Form, "Form1_DragDrop", Form, Surukle(Mp3, Metin))
            Assert.Equal(2, Form.lstDosyalar.Items.Count)
            ' The folder of the dropped paths becomes FBD.SelectedPath.
            Assert.Equal(Klasor, Form.FBD.SelectedPath)
            Assert.Equal("M P 3   D o s y a l a r ( 2 )", Form.col0.Text)
        Finally
            Form1Kapat(Form)
        End Try
    End Sub

    ''' <summary>
    ''' The preview splits names on the separator text, or cuts them at a fixed position and length.
    ''' </summary>
    <Fact>
    Public Sub Onizleme_SeperatorYazisiIleVeSiraIleBoler()
        Dim Klasor As String = GeciciKlasor()
        For Each Ad As String In {"Duman - Bu Akşam.mp3", "Mor ve Ötesi - Bir Derdim Var.mp3", "Ayrac Yok.mp3"}
            Mp3Yaz(Klasor, Ad)
        Next
        Dim Form As Form1 = KlasorYukle(Form1Ac(), Klasor)
        Try
            ' Index 1 is the tag-preview tab, and selecting it fills lstOnizleme.
            Form.TabControl1.SelectedIndex = 1
            ' A name without the separator is left out.
            Assert.Equal("Duman/Bu Akşam,Mor ve Ötesi/Bir Derdim Var", Onizleme(Form))
            ' The artist column header counts the preview rows: two, because "Ayrac Yok" was left
            ' out.
            Assert.Equal("A r t i s t  ( 2 )", Form.colArtist.Text)

            ' Position mode: each name's own separator is cut from it at start 5, length 3.
            Form.rdSeperator2.Checked = True
            ' Traced with a 0-based start of 5 and a length of 3. "Duman - Bu Akşam" loses " - ",
            ' giving "Duman" and "Bu Akşam". "Mor ve Ötesi - …" loses "e Ö", giving "Mor v" and
            ' "tesi - Bir Derdim Var". "Ayrac Yok" loses " Yo", giving "Ayrac" and "k".
            Form.txtKarakter1.Text = "5"
            Form.txtKarakterSayisi.Text = "3"
            Assert.Equal("Ayrac/k,Duman/Bu Akşam,Mor v/tesi - Bir Derdim Var", Onizleme(Form))
            ' The status bar reports the separator cut from the first file.
            Assert.StartsWith("1.Dosya İçin Seperator=", Form.StatusBar1.Text)
        Finally
            Form1Kapat(Form)
        End Try
    End Sub

    ''' <summary>
    ''' An empty separator blocks the move to the preview tab. A position past the end of a name
    ''' raises a numbered error box.
    ''' </summary>
    <Fact>
    Public Sub Onizleme_BosSeperatorVeGecersizSiraMesajVerir()
        Dim Klasor As String = GeciciKlasor()
        Mp3Yaz(Klasor, "A - B.mp3")
        Dim Form As Form1 = KlasorYukle(Form1Ac(), Klasor)
        Try
            Form.txtSeperator.Text = ""
            ' Selecting the preview tab with no separator gives one message, and the selection
            ' goes back to tab 0.
            Dim Mesajlar As List(Of String) = Diyaloglar(Sub() Form.TabControl1.SelectedIndex = 1)
            Assert.Equal({ProgramAdi & " | Henüz seperator seçmediniz."}, Mesajlar)
            Assert.Equal(0, Form.TabControl1.SelectedIndex)

            Form.txtSeperator.Text = "-"
            Form.rdSeperator2.Checked = True
            ' "A - B" has five characters, so a start of 7 with a length of 5 runs past the end.
            ' The error box comes as soon as the second box is set.
            Form.txtKarakter1.Text = "7"
            Mesajlar = Diyaloglar(Sub() Form.txtKarakterSayisi.Text = "5")
            Assert.Single(Mesajlar)
            Assert.StartsWith(ProgramAdi & " {Error Nr:5} | Geçersiz seperator işlemi.", Mesajlar(0))
            ' The message names both the start and the length that were entered.
            Assert.Contains("7. sıradan itibaren 5 karakter", Mesajlar(0))
        Finally
            Form1Kapat(Form)
        End Try
    End Sub

    ''' <summary>
    ''' A double-click opens frmSeperatorSec on the selected file. Marking text there and confirming
    ''' sets the start and length and switches to position mode.
    ''' </summary>
    <Fact>
    Public Sub CiftTiklama_SeperatorSecilir_SiraModunaGecilir()
        Dim Klasor As String = GeciciKlasor()
        Mp3Yaz(Klasor, "Artist - Title.mp3")
        Dim Form As Form1 = KlasorYukle(Form1Ac(), Klasor)
        Try
            Form.lstDosyalar.Items(0).Selected = True
            ' Wraps the double-click. Diyaloglar hands the opened window, cast to frmSeperatorSec,
            ' to the given action and returns the recorded window captions and messages.
            Dim CiftTikla As Func(Of Action(Of frmSeperatorSec), List(Of String)) =
                Function(Isle) Diyaloglar(Sub() Tikla(Form, "lstDosyalar_DoubleClick"), Sub(Pencere) Isle(CType(Pencere, frmSeperatorSec)))

            ' Confirming with nothing marked, then closing, changes nothing.
            Dim Mesajlar As List(Of String) = CiftTikla(
                Sub(Pencere)
                    ' An empty selection makes Tamam raise a warning box. Vazgeç then closes the
                    ' window, leaving the boxes empty and separator mode on.
                    Pencere.txtDosyaAdi.Select(0, 0)
                    Pencere.btnTamam.PerformClick()
                    Pencere.btnVazgec.PerformClick()
                End Sub)
            Assert.Equal({"Seperator | ", "Seperator | Önce dosya adında seperatoru fare ile seçin."}, Mesajlar)
            Assert.Equal({"", ""}, {Form.txtKarakter1.Text, Form.txtKarakterSayisi.Text})
            Assert.True(Form.rdSeperator1.Checked)

            Dim DosyaAdi As String = ""
            CiftTikla(Sub(Pencere)
                          DosyaAdi = Pencere.txtDosyaAdi.Text
                          ' In "Artist - Title", index 6 with length 3 is " - ". Tamam copies 6
                          ' and 3 into txtKarakter1 and txtKarakterSayisi and checks rdSeperator2.
                          Pencere.txtDosyaAdi.Select(6, 3)
                          Pencere.btnTamam.PerformClick()
                      End Sub)
            Assert.Equal("Artist - Title.mp3", DosyaAdi)
            Assert.Equal({"6", "3"}, {Form.txtKarakter1.Text, Form.txtKarakterSayisi.Text})
            Assert.True(Form.rdSeperator2.Checked)
            Form.TabControl1.SelectedIndex = 1
            ' With start 6 and length 3, the name splits into "Artist" and "Title".
            Assert.Equal("Artist/Title", Onizleme(Form))
        Finally
            Form1Kapat(Form)
        End Try
    End Sub

End Class
