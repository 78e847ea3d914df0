Imports Mass_MP3_Tagger

''' <summary>
''' Start-up and window-behaviour tests on Form1. Each test that opens the form closes it in
''' Finally, so a failed assertion does not leave it open.
''' </summary>
Public Class BaslangicTests

    <Fact>
    Public Sub Program_Form1IleBaslarVeTurkceAcilir()
        ' The assembly's entry point must be declared in Form1 itself, so the program starts with
        ' it.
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
            ' Every listed picture box must already carry an image when the form opens.
            For Each Resim As PictureBox In {Form.picBtnDizinSec, Form.picBtnBasla, Form.picBtnIsimlendir, Form.picHakkinda, Form.picHelp, Form.picSeperatorBackg1}
                Assert.NotNull(Resim.Image)
            Next
            ' No files yet: the Başla button is disabled.
            Assert.Same(Cursors.No, Form.picBtnBasla.Cursor)
        Finally
            Form1Kapat(Form)
        End Try
    End Sub

    <Fact>
    Public Sub PencereDavranisi_IsimlendirmePaneli_3Bolum_DurumYazisi()
        Dim Form As Form1 = Form1Ac()
        Try
            Form.chkDosyaIsimlendirme.Checked = True
            ' Checking the renaming box grows the top panel from 152 to 235 pixels, 83 more, and
            ' unchecking shrinks it back.
            Assert.Equal(235, Form.pnlUst.Height)
            Form.chkDosyaIsimlendirme.Checked = False
            Assert.Equal(152, Form.pnlUst.Height)

            ' It is unchecked first, so both directions of the toggle are tested whatever the
            ' start state.
            Form.chk3BolumAktif.Checked = False
            Assert.False(Form.pnl3Bolum.Enabled)
            Form.chk3BolumAktif.Checked = True
            Assert.True(Form.pnl3Bolum.Enabled)

            ' The status text is cleared on the fourth tick after it was set.
            Form.StatusBar1.Text = "Yazi"
            ' Calling the handler directly makes the ticks deterministic, with no waiting on the
            ' timer.
            For Tik As Integer = 1 To 3
                Cagir(Form, "Timer1_Elapsed", Form.Timer1, Nothing)
            Next
            Assert.Equal("Yazi", Form.StatusBar1.Text)
            Cagir(Form, "Timer1_Elapsed", Form.Timer1, Nothing)
            Assert.Equal("", Form.StatusBar1.Text)
        Finally
            Form1Kapat(Form)
        End Try
    End Sub

    <Fact>
    Public Sub YilKutusu_YalnizcaRakamAlir()
        Dim Form As Form1 = Form1Ac()
        Try
            ' Tus sends one key through the box's OnKeyPress and returns whether it was swallowed;
            ' True means the key was rejected.
            Dim Tus As Func(Of Char, Boolean) =
                Function(Karakter)
                    Dim Olay As New KeyPressEventArgs(Karakter)
                    Cagir(Form.txtYear, "OnKeyPress", Olay)
                    Return Olay.Handled
                End Function
            Assert.True(Tus("a"c))
            Assert.False(Tus("7"c))
            ' Backspace is a control character, so it must pass even in a digits-only box.
            Assert.False(Tus(ChrW(Keys.Back)))
            ' The position boxes take digits only too; the separator text box takes anything.
            Assert.Equal(Mass_MP3_Tagger.ucOzelTextBox.enTextBoxCesidi.SadeceSayi, Form.txtKarakter1.TextBoxCesidi)
        Finally
            Form1Kapat(Form)
        End Try
    End Sub

    <Fact>
    Public Sub Hakkinda_ProgramAdiniGosterirVeKapanir()
        Dim Form As Form1 = Form1Ac()
        Try
            Dim Ad As String = ""
            Dim Pencereler As List(Of String) = Diyaloglar(
                Sub() Tikla(Form, "picHakkinda_Click"),
                Sub(Pencere)
                    Ad = CType(Pencere, frmHakkinda).lblProgramAdi.Text
                    ' The Cancel-result button closes the modal About box.
                    CType(Pencere, frmHakkinda).btnKapat.PerformClick()
                End Sub)
            ' The one window recorded is expected as the program name followed by " | " and an
            ' empty remainder.
            Assert.Equal({ProgramAdi & " | "}, Pencereler)
            Assert.Equal(ProgramAdi, Ad)
        Finally
            Form1Kapat(Form)
        End Try
    End Sub

    <Fact>
    Public Sub Yardim_HelpChmPrograminYanindadir()
        ' picHelp_Click opens Help.chm from the program's folder.
        Dim Yardim As String = Path.Combine(ProgramKlasoru(), "Help.chm")
        ' The bytes are read as ASCII only to search them as text: a compiled help file starts
        ' with the ITSF signature, and this one must name the /Help.html page inside it.
        Dim Icerik As String = Text.Encoding.ASCII.GetString(File.ReadAllBytes(Yardim))
        Assert.StartsWith("ITSF", Icerik)
        Assert.Contains("/Help.html", Icerik)
    End Sub

End Class
