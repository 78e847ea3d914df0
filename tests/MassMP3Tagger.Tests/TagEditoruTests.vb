Imports Mass_MP3_Tagger

''' <summary>The tag editor (DosyaID3Ozellikler) and its file-information window.</summary>
Public Class TagEditoruTests

    ''' <summary>
    ''' A right-click on the selected row opens the editor modally, with both tags filled in.
    ''' DosyaOzellikleriAcikMi is true while the editor is open and false after it closes.
    ''' </summary>
    <Fact>
    Public Sub SagTiklama_EditoruAcar_IkiTagDolar()
        Dim Klasor As String = GeciciKlasor()
        TagYaz(Mp3Yaz(Klasor, "a.mp3"), "Baslik", "Artist")
        ' A first start: no language saved yet.
        Dim KayitliDil As String = GetSetting(ProgramAdi, "DilAyarlari", "SecilenDil", "")
        SaveSetting(ProgramAdi, "DilAyarlari", "SecilenDil", "")
        Dim Form As Form1 = KlasorYukle(Form1Ac(), Klasor)
        Try
            Form.lstDosyalar.Items(0).Selected = True
            Dim Degerler As String = ""
            Dim Mesajlar As List(Of String) = Diyaloglar(
                Sub() Cagir(Form, "lstDosyalar_MouseUp", Form.lstDosyalar, New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0)),
                Sub(Pencere)
                    ' The values are read inside the callback, while the editor is still open,
                    ' because the form's open flag is reset once it closes.
                    Dim Editor As DosyaID3Ozellikler = CType(Pencere, DosyaID3Ozellikler)
                    ' The string holds the open flag, both tags' title and artist, both tag boxes,
                    ' the bold ID3v1 box, the disabled selected-files option, and the label and
                    ' button texts.
                    Degerler = String.Join("|", Form.DosyaOzellikleriAcikMi, Editor.txtTag1Title.Text, Editor.txtTag1Artist.Text,
                        Editor.txtTag2Title.Text, Editor.txtTag2Artist.Text, Editor.chkID3v1Tag.Checked, Editor.chkID3v2Tag.Checked,
                        Editor.chkID3v1Tag.Font.Bold, Editor.chkSecili.Enabled, Editor.lblTag1Title.Text, Editor.btnGuncelle.Text)
                    ' Closing the editor ends the modal call, so Diyaloglar can return.
                    Editor.btnKapat.PerformClick()
                End Sub)
            ' The editor is the only window recorded. It has no message field, so nothing follows
            ' its caption.
            Assert.Equal({"ID3 Tag Editor | "}, Mesajlar)
            ' One selected file: the selected-files option is off.
            Assert.Equal("True|Baslik|Artist|Baslik|Artist|True|True|True|False|Şarkı Adı|GÜNCELLE", Degerler)
            Assert.False(Form.DosyaOzellikleriAcikMi)
        Finally
            Form1Kapat(Form)
            SaveSetting(ProgramAdi, "DilAyarlari", "SecilenDil", KayitliDil)
        End Try
    End Sub

    ''' <summary>
    ''' A field switched off keeps the value already in the file. Unchecking ID3v2 leaves the file
    ''' with no ID3v2 tag to write.
    ''' </summary>
    <Fact>
    Public Sub Guncelle_KapatilanAlanDosyadakiDegeriKorur_ID3v2KapaliysaID3v2Silinir()
        Dim Klasor As String = GeciciKlasor()
        Dim Dosya As String = Mp3Yaz(Klasor, "a.mp3")
        TagYaz(Dosya, "Baslik", "Artist")
        Dim Form As Form1 = KlasorYukle(Form1Ac(), Klasor)
        Try
            Form.lstDosyalar.Items(0).Selected = True
            ' EditorAc opens the editor without a modal loop, so the test can set fields and call
            ' its handlers directly.
            Dim Editor As DosyaID3Ozellikler = EditorAc(Form, "a.mp3")
            ' A click on the picture beside a field switches that field off.
            Cagir(Editor, "PictureEnableDisable", Editor.picTitle1, Nothing)
            Assert.False(Editor.txtTag1Title.Enabled)
            ' This text is typed into the disabled box and must not reach the file.
            Editor.txtTag1Title.Text = "Yazilmamali"
            Editor.txtTag1Artist.Text = "Yeni Artist"
            Editor.chkID3v2Tag.Checked = False
            Tikla(Editor, "btnGuncelle_Click")

            With TagOku(Dosya)
                Assert.Equal("Baslik", .ID3v1Tag.Title)
                Assert.Equal("Yeni Artist", .ID3v1Tag.Artist)
                ' The update writes this comment even though the test never set it.
                Assert.Equal("CreatedBy:Mass Mp3 Tagger", .ID3v1Tag.Comments)
                Assert.False(.ID3v23Tag.WriteFlag)
            End With
            Assert.Equal("1  Adet  Mp3  Tag  Güncellendi", Form.StatusBar1.Text)

            ' A genre typed into the ID3v2 box is written as typed.
            Editor = EditorAc(Form, "a.mp3")
            Editor.chkID3v2Tag.Checked = True
            Editor.cmbTag2Genre.Text = "Anadolu Rock"
            Tikla(Editor, "btnGuncelle_Click")
            ' A genre typed by hand, not picked from the list, is stored unchanged.
            Assert.Equal("Anadolu Rock", TagOku(Dosya).ID3v23Tag.Genre)
        Finally
            Form1Kapat(Form)
        End Try
    End Sub

    <Fact>
    Public Sub TagKopyalama_V1denV2ye_V2denV1e()
        Dim Klasor As String = GeciciKlasor()
        Mp3Yaz(Klasor, "a.mp3")
        Dim Form As Form1 = KlasorYukle(Form1Ac(), Klasor)
        Try
            Dim Editor As DosyaID3Ozellikler = EditorAc(Form, "a.mp3")
            Editor.txtTag1Title.Text = "Bir"
            Editor.txtTag1Artist.Text = "Iki"
            ' The genre is picked from the list, and the copy puts it into the ID3v2 box as text.
            Editor.cmbTag1Genre.SelectedItem = "Rock"
            Tikla(Editor, "btnCopyTag2_Click")
            Assert.Equal({"Bir", "Iki", "Rock"}, {Editor.txtTag2Title.Text, Editor.txtTag2Artist.Text, Editor.cmbTag2Genre.Text})

            Editor.txtTag2Year.Text = "1999"
            Editor.cmbTag2Genre.SelectedItem = "Jazz"
            ' This copy goes from ID3v2 to ID3v1. The year and genre come across, with the genre
            ' matched to a list item.
            Tikla(Editor, "btnCopyTag1_Click")
            Assert.Equal({"1999", "Jazz"}, {Editor.txtTag1Year.Text, CStr(Editor.cmbTag1Genre.SelectedItem)})
            ' The editor is not modal, so it is closed here before the form is disposed.
            Editor.Close()
        Finally
            Form1Kapat(Form)
        End Try
    End Sub

    ''' <summary>
    ''' The three scope options write to this file only, to the selected rows, or to the whole list.
    ''' </summary>
    <Fact>
    Public Sub Guncelle_BuDosya_SeciliDosyalar_TumListe()
        Dim Klasor As String = GeciciKlasor()
        For Each Ad As String In {"a.mp3", "b.mp3", "c.mp3"}
            Mp3Yaz(Klasor, Ad)
        Next
        Dim Form As Form1 = KlasorYukle(Form1Ac(), Klasor)
        ' The files in the list's order.
        Dim Dosyalar() As String = Form.lstDosyalar.Items.Cast(Of ListViewItem).Select(Function(I) Path.Combine(Klasor, I.Text)).ToArray
        ' Each file's ID3v1 artist is read back and joined with commas; an untagged file adds an
        ' empty entry. For example: "Bir,,".
        Dim Artistler As Func(Of String) = Function() String.Join(",", Dosyalar.Select(Function(D) TagOku(D).ID3v1Tag.Artist))
        Try
            ' Rows 0 and 1 are selected and row 2 is not. This selection decides which files the
            ' selected-files option writes.
            Form.lstDosyalar.Items(0).Selected = True
            Form.lstDosyalar.Items(1).Selected = True
            ' Opens the editor on the first row, picks the given scope option, switches ID3v1 on,
            ' sets the artist and clicks update.
            Dim Guncelle As Action(Of String, Func(Of DosyaID3Ozellikler, RadioButton)) =
                Sub(Artist, Secenek)
                    Dim Editor As DosyaID3Ozellikler = EditorAc(Form, Form.lstDosyalar.Items(0).Text)
                    Secenek(Editor).Checked = True
                    ' The files have no tag yet, so the ID3v1 box starts unchecked.
                    Editor.chkID3v1Tag.Checked = True
                    Editor.txtTag1Artist.Text = Artist
                    Tikla(Editor, "btnGuncelle_Click")
                End Sub

            Guncelle("Bir", Function(E) E.chkSadeceBuDosya)
            Assert.Equal("Bir,,", Artistler())
            ' Two selected files preselect the selected-files option.
            Guncelle("Iki", Function(E) E.chkSecili)
            ' Only the two selected rows get "Iki", and the third file stays empty.
            Assert.Equal("Iki,Iki,", Artistler())
            Guncelle("Uc", Function(E) E.chkTumListe)
            Assert.Equal("Uc,Uc,Uc", Artistler())
            ' The status bar counts the files written by the last update: three under the
            ' whole-list option.
            Assert.Equal("3  Adet  Mp3  Tag  Güncellendi", Form.StatusBar1.Text)
        Finally
            Form1Kapat(Form)
        End Try
    End Sub

    ''' <summary>
    ''' The file-information window lists the file's name, its size and the MPEG details of its
    ''' frames.
    ''' </summary>
    <Fact>
    Public Sub DosyaBilgisi_DosyaninAdiniBoyutunuVeMpegBilgisiniGosterir()
        Dim Klasor As String = GeciciKlasor()
        Dim Dosya As String = Mp3Yaz(Klasor, "a.mp3")
        Dim Form As Form1 = KlasorYukle(Form1Ac(), Klasor)
        Try
            Dim Editor As DosyaID3Ozellikler = EditorAc(Form, "a.mp3")
            Dim Satirlar As New List(Of String)
            Dim Mesajlar As List(Of String) = Diyaloglar(
                Sub() Tikla(Editor, "btnDosyaBilgisi_Click"),
                Sub(Pencere)
                    ' The rows are read as "label=value" while the window is still open, then the
                    ' window is closed so the modal call returns.
                    For Each Satir As ListViewItem In CType(Pencere, frmDosyaBilgisi).lstBilgi.Items
                        Satirlar.Add(Satir.Text & "=" & Satir.SubItems(1).Text)
                    Next
                    CType(Pencere, frmDosyaBilgisi).btnKapat.PerformClick()
                End Sub)
            Assert.Equal({"Dosya Bilgisi | "}, Mesajlar)
            Assert.Equal("Dosya Adı=a.mp3", Satirlar(0))
            ' The third row holds the size in bytes, compared with the file's real length.
            Assert.Equal("Boyut=" & New FileInfo(Dosya).Length & " byte", Satirlar(2))
            ' The test file's frames: MPEG-1 Layer III, 128 kbit/s, 44.1 kHz, stereo.
            Assert.Equal({"MPEG=MPEG-1 Layer 3", "Bit Hızı=128 kbit/s", "Örnekleme Hızı=44100 Hz", "Kanal Modu=Stereo"}, Satirlar.Skip(5).Take(4))
            Editor.Close()
        Finally
            Form1Kapat(Form)
        End Try
    End Sub

End Class
