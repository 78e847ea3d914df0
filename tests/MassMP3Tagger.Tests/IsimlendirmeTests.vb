Imports Mass_MP3_Tagger

''' <summary>The rename preview (third tab) and the "İsimlendir" button.</summary>
Public Class IsimlendirmeTests

    ''' <summary>
    ''' Backslashes become slashes before Path.GetFileName, so the name is cut off the folder
    ''' whichever of the two separators the row holds. Only row 0 is read, so the callers load one
    ''' file.
    ''' </summary>
    Private Shared Function Onizleme(ByVal Form As Form1) As String
        Return Path.GetFileName(Form.lstIsimlendirmeOnizleme.Items(0).Text.Replace("\", "/"))
    End Function

    ''' <summary>
    ''' One file, "gül ŞEKER.mp3", goes through prefix and suffix, the case modes, Turkish-letter
    ''' removal and character replacement. The preview is read straight after each property change,
    ''' with no button click, so the preview list must refresh as the boxes and options change.
    ''' </summary>
    <Fact>
    Public Sub Onizleme_EklerDegistirmeHarfDurumuVeTurkceHarfKaldirma()
        Dim Klasor As String = GeciciKlasor()
        Mp3Yaz(Klasor, "gül ŞEKER.mp3")
        Dim Form As Form1 = KlasorYukle(Form1Ac(), Klasor)
        Try
            ' Index 2 is the third tab, the rename preview. It is chosen before any option changes
            ' so that each later change refreshes lstIsimlendirmeOnizleme.
            Form.TabControl1.SelectedIndex = 2
            Form.txtPrefix.Text = "01 "
            Form.txtSuffix.Text = "_x"
            Assert.Equal("01 gül ŞEKER_x.mp3", Onizleme(Form))
            ' The preview row holds the full path, which begins with the loaded folder.
            Assert.StartsWith(Klasor, Form.lstIsimlendirmeOnizleme.Items(0).Text)
            ' Prefix and suffix are cleared so that each later assertion checks one option on its
            ' own.
            Form.txtPrefix.Text = ""
            Form.txtSuffix.Text = ""

            Form.rd_BasHarfler.Checked = True
            Assert.Equal("Gül Şeker.mp3", Onizleme(Form))
            Form.rd_BuyukHarf.Checked = True
            Assert.Equal("GÜL ŞEKER.mp3", Onizleme(Form))
            Form.rd_KucukHarf.Checked = True
            Assert.Equal("gül şeker.mp3", Onizleme(Form))
            ' RadioButton1 brings back the mode that leaves case alone. Without it the lowercase
            ' mode would still apply, and the next result would be "gul seker" rather than "gul
            ' SEKER".
            Form.RadioButton1.Checked = True

            Form.chkTRkarakterKaldir.Checked = True
            ' Traced: ü becomes u and Ş becomes S, while the case of each letter stays as it was.
            Assert.Equal("gul SEKER.mp3", Onizleme(Form))
            Form.chkTRkarakterKaldir.Checked = False

            Form.txtEskiKarakter.Text = " "
            Form.txtYeniKarakter.Text = "_"
            Assert.Equal("gül_ŞEKER.mp3", Onizleme(Form))
            ' The replacement leaves the extension alone.
            Form.txtYeniKarakter.Text = ""
            ' With "." replaced by "", only the name part is changed. The result is therefore the
            ' unchanged "gül ŞEKER.mp3" and not "gül ŞEKERmp3".
            Form.txtEskiKarakter.Text = "."
            Assert.Equal("gül ŞEKER.mp3", Onizleme(Form))
        Finally
            Form1Kapat(Form)
        End Try
    End Sub

    ''' <summary>
    ''' The button renames the files on disk and in the list and resets the options. If a target
    ''' name already exists, that file is reported and the loop goes on to the next file.
    ''' </summary>
    <Fact>
    Public Sub Isimlendir_DosyalariDiskteYenidenAdlandirir()
        Dim Klasor As String = GeciciKlasor()
        Mp3Yaz(Klasor, "a.mp3")
        Mp3Yaz(Klasor, "b.mp3")
        Dim Form As Form1 = KlasorYukle(Form1Ac(), Klasor)
        Try
            Form.txtPrefix.Text = "01 "
            ' Diyaloglar records each message box the handler opens and closes it, so the click
            ' returns instead of waiting on a modal box.
            Dim Mesajlar As List(Of String) = Diyaloglar(Sub() Tikla(Form, "picBtnIsimlendir_Click"))
            Assert.Equal({ProgramAdi & " | İsimlendirme işlemi tamamlandı..."}, Mesajlar)
            ' The names are sorted first because Directory.GetFiles returns them in no fixed
            ' order.
            Assert.Equal({"01 a.mp3", "01 b.mp3"}, Directory.GetFiles(Klasor).Select(Function(D) Path.GetFileName(D)).OrderBy(Function(D) D))
            Assert.Equal({"01 a.mp3", "01 b.mp3"}, Form.lstDosyalar.Items.Cast(Of ListViewItem).Select(Function(I) I.Text).OrderBy(Function(D) D))
            ' The rename settings go back to their defaults.
            Assert.Equal("", Form.txtPrefix.Text)

            ' The dots of the names go and the extensions stay. The first file's new name is
            ' taken, so it is reported and each file after it is still renamed.
            Klasor = GeciciKlasor()
            For Each Ad As String In {"a.1.mp3", "b.2.mp3", "c.3.mp3"}
                Mp3Yaz(Klasor, Ad)
            Next
            ' The same form is reused. KlasorYukle points FBD at the new folder and loads the list
            ' again from it.
            KlasorYukle(Form, Klasor)
            ' The first row's target name is created beforehand so that its rename collides. The
            ' name is read from the list rather than assumed. For example, if the first row is
            ' "a.1.mp3", the file in the way is "a1.mp3".
            Dim Ilk As String = Form.lstDosyalar.Items(0).Text
            ' Traced: GetFileNameWithoutExtension("a.1.mp3") gives "a.1", removing the dots gives
            ' "a1", and adding ".mp3" gives "a1.mp3".
            File.WriteAllText(Path.Combine(Klasor, Path.GetFileNameWithoutExtension(Ilk).Replace(".", "") & ".mp3"), "")
            Form.txtEskiKarakter.Text = "."
            Mesajlar = Diyaloglar(Sub() Tikla(Form, "picBtnIsimlendir_Click"))
            ' Two boxes appear: the collision report and then the completion message, which comes
            ' last.
            Assert.Equal(2, Mesajlar.Count)
            Assert.Equal(ProgramAdi & " | İsimlendirme işlemi tamamlandı...", Mesajlar(1))
            ' On disk there are three dot-free names (the blocker and the two renamed files) plus
            ' the first file, still under its old name.
            Assert.Equal({"a1.mp3", "b2.mp3", "c3.mp3", Ilk}.OrderBy(Function(D) D), Directory.GetFiles(Klasor).Select(Function(D) Path.GetFileName(D)).OrderBy(Function(D) D))
        Finally
            Form1Kapat(Form)
        End Try
    End Sub

    <Fact>
    Public Sub Isimlendir_DosyaYok_DegisiklikYok_GecersizKarakter_Mesajlari()
        Dim Form As Form1 = Form1Ac()
        Try
            ' With no folder loaded, the button gives the choose-a-folder message and nothing
            ' else.
            Assert.Equal({ProgramAdi & " | Önce dizin seç butonuna basarak bir dizin seçiniz!"},
                         Diyaloglar(Sub() Tikla(Form, "picBtnIsimlendir_Click")))

            Dim Klasor As String = GeciciKlasor()
            Mp3Yaz(Klasor, "a.mp3")
            KlasorYukle(Form, Klasor)
            ' A loaded file with every rename option at its default is reported as "no change
            ' made".
            Assert.Equal({ProgramAdi & " | İsimlendirme işlemine dair hiç bir değişiklik yapmadınız."},
                         Diyaloglar(Sub() Tikla(Form, "picBtnIsimlendir_Click")))

            Form.txtEskiKarakter.Text = "a"
            ' ":" cannot appear in a file name, so the replacement is refused with one error box.
            Form.txtYeniKarakter.Text = "b:"
            Dim Mesajlar As List(Of String) = Diyaloglar(Sub() Tikla(Form, "picBtnIsimlendir_Click"))
            Assert.Single(Mesajlar)
            Assert.StartsWith(ProgramAdi & " | KARAKTER DEĞİŞTİRME HATASI", Mesajlar(0))
            ' After the error, the file keeps its old name on disk.
            Assert.True(File.Exists(Path.Combine(Klasor, "a.mp3")))

            ' The preview gives the same message as soon as the invalid text is typed.
            Form.txtYeniKarakter.Text = ""
            ' On the preview tab the check runs as the text is typed. Setting the text inside
            ' Diyaloglar is therefore enough to raise the error box.
            Form.TabControl1.SelectedIndex = 2
            Mesajlar = Diyaloglar(Sub() Form.txtYeniKarakter.Text = "?")
            Assert.Single(Mesajlar)
            Assert.StartsWith(ProgramAdi & " | KARAKTER DEĞİŞTİRME HATASI", Mesajlar(0))
        Finally
            Form1Kapat(Form)
        End Try
    End Sub

End Class
