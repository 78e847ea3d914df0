Imports Mass_MP3_Tagger

Public Class BaslangicTests

    <Fact>
    Public Sub Program_Form1IleBaslarVeTurkceAcilir()
        Assert.Equal(GetType(Form1), GetType(Form1).Assembly.EntryPoint.DeclaringType)
        Dim Form As Form1 = Form1Ac()
        Try
            Assert.Equal("Türkçe", Form.Dil.SeciliDil)
            Assert.Equal("Türkçe", Form.cmbDil.SelectedItem)
            Assert.Equal(ProgramAdi & "  [FREEWARE]", Form.Text)
            ' A blank entry, then the ID3v1 genres 0 to 146.
            Assert.Equal(148, Form.cmbGenre.Items.Count)
            Assert.Contains("Rock", Form.cmbGenre.Items.Cast(Of String))
            ' The hover handlers use image-list indexes 0 to 17.
            Assert.Equal(18, Form.ImageList1.Images.Count)
            For Each Resim As PictureBox In {Form.picBtnDizinSec, Form.picBtnBasla, Form.picBtnIsimlendir, Form.picHakkinda, Form.picHelp, Form.picSeperatorBackg1}
                Assert.NotNull(Resim.Image)
            Next
            ' No files yet: the Başla button is disabled.
            Assert.Same(Cursors.No, Form.picBtnBasla.Cursor)
        Finally
            Form1Kapat(Form)
        End Try
    End Sub

End Class
