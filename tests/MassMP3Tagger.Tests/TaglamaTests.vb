Imports Mass_MP3_Tagger

''' <summary>The "Başla" button: the previewed artist and title and section 3 go into the files.</summary>
Public Class TaglamaTests

    ''' <summary>
    ''' Başla takes the artist and title from each file's "Artist - Title" name and adds the album,
    ''' year and genre. It writes them to ID3v1 and, by default, to ID3v2 as well.
    ''' </summary>
    <Fact>
    Public Sub Basla_OnizlemedekiArtistVeSarkiAdiniVe3BolumuYazar()
        Dim Klasor As String = GeciciKlasor()
        Dim Dosya1 As String = Mp3Yaz(Klasor, "Sezen Aksu - Gülümse.mp3")
        Dim Dosya2 As String = Mp3Yaz(Klasor, "Tarkan - Kuzu Kuzu.mp3")
        Dim Form As Form1 = KlasorYukle(Form1Ac(), Klasor)
        Try
            ' These section 3 values are shared by every file that Başla writes.
            Form.txtAlbum.Text = "Albüm"
            Form.txtYear.Text = "1991"
            Form.cmbGenre.SelectedItem = "Pop"
            ' Başla raises one completion box, which Diyaloglar records and closes.
            Dim Mesajlar As List(Of String) = Diyaloglar(Sub() Tikla(Form, "picBtnBasla_Click"))

            Assert.Equal({ProgramAdi & " | Tag değiştirme işlemi tamamlandı..."}, Mesajlar)
            Assert.Equal("2 adet MP3 dosyasının tagı güncellendi", Form.StatusBar1.Text)
            With TagOku(Dosya1)
                Assert.True(.ID3v1Tag.WriteFlag)
                Assert.Equal("Sezen Aksu", .ID3v1Tag.Artist)
                Assert.Equal("Gülümse", .ID3v1Tag.Title)
                Assert.Equal("Albüm", .ID3v1Tag.Album)
                Assert.Equal("1991", .ID3v1Tag.Year)
                Assert.Equal("Pop", .ID3v1Tag.GenreName)
                ' The program fills this comment; the test never sets it.
                Assert.Equal("CreatedBy:Mass Mp3 Tagger", .ID3v1Tag.Comments)
                ' "ID3v2'ye de kopyala" is checked by default.
                Assert.True(.ID3v23Tag.WriteFlag)
                Assert.Equal("Sezen Aksu", .ID3v23Tag.Artist)
                Assert.Equal("Gülümse", .ID3v23Tag.Title)
                Assert.Equal("Pop", .ID3v23Tag.Genre)
            End With
            ' The second file gets its own title from its own name.
            Assert.Equal("Kuzu Kuzu", TagOku(Dosya2).ID3v1Tag.Title)
        Finally
            Form1Kapat(Form)
        End Try
    End Sub

    ''' <summary>
    ''' With the artist/title option off, the old artist and title stay in both tags. With ID3v2
    ''' copying off, only ID3v1 receives the new values.
    ''' </summary>
    <Fact>
    Public Sub Basla_ArtistSarkiAdiKapaliyken_EskileriKalir_ID3v2KapaliykenID3v2Yazilmaz()
        Dim Klasor As String = GeciciKlasor()
        Dim Dosya As String = Mp3Yaz(Klasor, "Yeni Artist - Yeni Sarki.mp3")
        ' Old tags are written first so the test can tell kept values apart from new ones.
        TagYaz(Dosya, "Eski Sarki", "Eski Artist")
        Dim Form As Form1 = KlasorYukle(Form1Ac(), Klasor)
        Try
            Form.chkArtistSarkiAdiAktif.Checked = False
            Form.txtAlbum.Text = "Albüm"
            ' The message boxes are closed here but not checked.
            Diyaloglar(Sub() Tikla(Form, "picBtnBasla_Click"))
            With TagOku(Dosya)
                Assert.Equal("Eski Sarki", .ID3v1Tag.Title)
                Assert.Equal("Eski Artist", .ID3v1Tag.Artist)
                Assert.Equal("Albüm", .ID3v1Tag.Album)
                Assert.Equal("Eski Sarki", .ID3v23Tag.Title)
            End With

            Form.chkArtistSarkiAdiAktif.Checked = True
            ' ID3v1 gets the title from the file name, while ID3v2 keeps the old one.
            Form.chkID3v2Kopyala.Checked = False
            Diyaloglar(Sub() Tikla(Form, "picBtnBasla_Click"))
            With TagOku(Dosya)
                Assert.Equal("Yeni Sarki", .ID3v1Tag.Title)
                Assert.Equal("Eski Sarki", .ID3v23Tag.Title)
            End With
        Finally
            Form1Kapat(Form)
        End Try
    End Sub

    <Fact>
    Public Sub Basla_DosyaYokkenHicbirSeyYapmaz_YazilamayanDosyaBildirilirDigerleriDevamEder()
        Dim Form As Form1 = Form1Ac()
        Try
            ' With no files loaded, Başla opens no box and leaves the status bar empty.
            Assert.Empty(Diyaloglar(Sub() Tikla(Form, "picBtnBasla_Click")))
            Assert.Equal("", Form.StatusBar1.Text)

            Dim Klasor As String = GeciciKlasor()
            Dim Bozuk As String = Path.Combine(Klasor, "Bozuk - Dosya.mp3")
            ' The text inside is not MP3 data, but the .mp3 name still gets the file listed.
            File.WriteAllText(Bozuk, "bu bir mp3 değil")
            Dim Saglam As String = Mp3Yaz(Klasor, "Saglam - Dosya.mp3")
            KlasorYukle(Form, Klasor)
            Dim Mesajlar As List(Of String) = Diyaloglar(Sub() Tikla(Form, "picBtnBasla_Click"))

            ' The first box names the file that could not be written; the completion box follows
            ' it. The count covers only the file that was written.
            Assert.Equal(2, Mesajlar.Count)
            Assert.StartsWith(ProgramAdi & " | Şu dosyalar güncellenemedi:", Mesajlar(0))
            Assert.Contains("Bozuk - Dosya.mp3", Mesajlar(0))
            Assert.DoesNotContain("Saglam", Mesajlar(0))
            Assert.Equal("1 adet MP3 dosyasının tagı güncellendi", Form.StatusBar1.Text)
            ' The good file still gets "Saglam", taken from the part of its name before " - ".
            Assert.Equal("Saglam", TagOku(Saglam).ID3v1Tag.Artist)
        Finally
            Form1Kapat(Form)
        End Try
    End Sub

End Class
