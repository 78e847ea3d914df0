Imports Mass_MP3_Tagger

''' <summary>
''' The Language box: English.lng beside the program, the saved choice read at start, and the
''' English texts on Form1, the tag editor and the file-information window.
''' </summary>
Public Class DilTests

    <Fact>
    Public Sub Ingilizce_SecilmisseFormVeEditorIngilizceAcilir()
        Dim DilDosyasi As String = Path.Combine(Application.StartupPath, "English.lng")
        SaveSetting(ProgramAdi, "DilAyarlari", "SecilenDil", "English")
        Dim Form As Form1 = Nothing
        Try
            ' With no English.lng beside the program, the saved choice falls back to Turkish.
            Form = Form1Ac()
            Assert.Equal({"Türkçe"}, Form.cmbDil.Items.Cast(Of String))
            Assert.Equal("Separator Karakterleri", Form.Label1.Text)
            Form1Kapat(Form)

            File.Copy(Path.Combine(ProgramKlasoru(), "English.lng"), DilDosyasi, True)
            SaveSetting(ProgramAdi, "DilAyarlari", "SecilenDil", "English")
            Dim Klasor As String = GeciciKlasor()
            Mp3Yaz(Klasor, "a.mp3")
            Form = KlasorYukle(Form1Ac(), Klasor)
            Assert.Equal({"Türkçe", "English"}, Form.cmbDil.Items.Cast(Of String))
            Assert.Equal("English", Form.cmbDil.SelectedItem)
            Assert.Equal("Separator Characters", Form.Label1.Text)
            Assert.Equal("- = {   FILE RENAMING   } = -", Form.chkDosyaIsimlendirme.Text)
            Assert.Equal("[   ..::   TAG PREVIEW   ::..   ]", Form.TabPage2.Text)
            Assert.Equal("T i t l e", Form.colSarkiAdi.Text)
            Assert.Equal("Update for THIS file only", Form.Dil.GetDil(45))
            Assert.Equal({ProgramAdi & " | You have not modified any of the renaming sections."},
                         Diyaloglar(Sub() Tikla(Form, "picBtnIsimlendir_Click")))

            Dim Editor As DosyaID3Ozellikler = EditorAc(Form, "a.mp3")
            Assert.Equal({"Title", "UPDATE", "Copy to ID3v2"}, {Editor.lblTag1Title.Text, Editor.btnGuncelle.Text, Editor.btnCopyTag2.Text})
            Dim Baslik As String = ""
            Diyaloglar(Sub() Tikla(Editor, "btnDosyaBilgisi_Click"),
                       Sub(Pencere)
                           Baslik = CType(Pencere, frmDosyaBilgisi).lstBilgi.Items(0).Text
                           Pencere.Close()
                       End Sub)
            Assert.Equal("File Name", Baslik)
            Editor.Close()

            ' Choosing Türkçe saves it for the next start (the restart itself is not reached here).
            Form.GetType.GetField("ProgramAcildiMi", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(Form, False)
            Form.cmbDil.SelectedItem = "Türkçe"
            Assert.Equal("Türkçe", GetSetting(ProgramAdi, "DilAyarlari", "SecilenDil", ""))
        Finally
            If Form IsNot Nothing Then Form1Kapat(Form)
            File.Delete(DilDosyasi)
            SaveSetting(ProgramAdi, "DilAyarlari", "SecilenDil", "Türkçe")
        End Try
    End Sub

End Class
