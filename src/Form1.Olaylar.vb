' Handles the main form's events for a folder of MP3 files: choosing the folder, previewing and
' performing bulk renames, writing tag data, and the interface effects around them. The preview
' handler and the rename button run the same input checks and the same name transformation: strip
' the extension, replace text, change case, optionally drop Turkish letters, and add the prefix
' and suffix. The preview only lists the new paths, while the rename calls File.Move. Both loops
' take their start index from ProgressBar1.Value, so the bar also marks where to resume after a
' failed file. FBD.SelectedPath and the names in lstDosyalar are the shared input for the preview,
' the rename and the properties dialog.
Option Explicit On 

Imports System.IO
Imports System.Windows.Forms
Partial Public Class Form1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Raised by every renaming option, so the preview is rebuilt on each keystroke or option
    ''' change. It does nothing unless tab index 2 is showing, the list has files, and at least one
    ''' option differs from its empty state. RadioButton1 being checked counts as no case change.
    ''' </summary>
    Private Sub txtPrefix_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPrefix.TextChanged, txtSuffix.TextChanged, txtEskiKarakter.TextChanged, txtYeniKarakter.TextChanged, chkTRkarakterKaldir.CheckedChanged, RadioButton1.CheckedChanged, rd_BasHarfler.CheckedChanged, rd_BuyukHarf.CheckedChanged, rd_KucukHarf.CheckedChanged
        Dim FI As FileInfo
        Dim KarakterGecersizMi As Boolean
        If TabControl1.SelectedIndex <> 2 Then Exit Sub
        If lstDosyalar.Items.Count = 0 Then Exit Sub
        If txtPrefix.Text = "" And txtSuffix.Text = "" And RadioButton1.Checked = True And txtEskiKarakter.Text = "" And txtYeniKarakter.Text = "" And chkTRkarakterKaldir.Checked = False Then Exit Sub
        Dim KarakterKontrol As String
        Dim Kontrol As Integer
        ' The search and replacement texts are checked as one string, so a forbidden character in
        ' either blocks the whole preview.
        KarakterKontrol = txtEskiKarakter.Text + txtYeniKarakter.Text
        KarakterGecersizMi = False
        Dim CiftTirnak As Char = ControlChars.Quote
        If KarakterKontrol.IndexOf("/") >= 0 Then KarakterGecersizMi = True
        If KarakterKontrol.IndexOf("\") >= 0 Then KarakterGecersizMi = True
        If KarakterKontrol.IndexOf(":") >= 0 Then KarakterGecersizMi = True
        If KarakterKontrol.IndexOf("*") >= 0 Then KarakterGecersizMi = True
        If KarakterKontrol.IndexOf("?") >= 0 Then KarakterGecersizMi = True
        If KarakterKontrol.IndexOf(CiftTirnak) >= 0 Then KarakterGecersizMi = True
        If KarakterKontrol.IndexOf("<") >= 0 Then KarakterGecersizMi = True
        If KarakterKontrol.IndexOf(">") >= 0 Then KarakterGecersizMi = True
        If KarakterKontrol.IndexOf("|") >= 0 Then KarakterGecersizMi = True
        If KarakterGecersizMi = True Then
            If Dil.SeciliDil = "Türkçe" Then
                MessageBox.Show("KARAKTER DEĞİŞTİRME HATASI" & vbCrLf & "Geçersiz karakter girişi. Dosya isminde /\:*?<>|" & CiftTirnak & " karakterleri kullanılamaz!", ProgramAdi, MessageBoxButtons.OK, MessageBoxIcon.Error)
            ElseIf Dil.SeciliDil = "English" Then
                MessageBox.Show("CHARACTER REPLACEMENT ERROR" & vbCrLf & "A filename cannot contain any of the following characters /\:*?<>|" & CiftTirnak, ProgramAdi, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            Exit Sub
        End If
        ' Starting the bar at 0 also makes the loop below begin with the first file. With 5 files
        ' the maximum is 4, the same as the last index.
        Cursor = Cursors.WaitCursor
        ProgressBar1.Value = 0
        ProgressBar1.Maximum = lstDosyalar.Items.Count - 1
        lstIsimlendirmeOnizleme.Items.Clear()
' Retry point. After an error the loop restarts from ProgressBar1.Value, which the Catch block sets
' to the file after the one that failed. For example, if file 3 fails, it resumes at 4.
Tekrar:
        Try
            For Kontrol = ProgressBar1.Value To lstDosyalar.Items.Count - 1
                FI = New FileInfo(FBD.SelectedPath & "\" & lstDosyalar.Items(Kontrol).Text)
                Dim DosyaIsmi As String
                DosyaIsmi = FI.Name
                ' This assumes a four-character extension such as ".mp3", so "song.mp3" becomes
                ' "song". FI.Extension is added back below, so the replacement, the letter case
                ' and the Turkish-letter removal touch the name alone.
                DosyaIsmi = DosyaIsmi.Remove(DosyaIsmi.Length - 4, 4)
                ' Every occurrence of the search text is replaced. An empty search text skips
                ' replacement even when a replacement is typed.
                If txtEskiKarakter.Text <> "" And DosyaIsmi.IndexOf(txtEskiKarakter.Text) >= 0 Then DosyaIsmi = DosyaIsmi.Replace(txtEskiKarakter.Text, txtYeniKarakter.Text)
                ' The case change and Turkish-letter removal run before the prefix and suffix are
                ' added, so those added texts keep their case and letters as typed.
                DosyaIsmi = BuyukKucukHarf(DosyaIsmi)
                If chkTRkarakterKaldir.Checked = True Then DosyaIsmi = TurkceKarakterKaldir(DosyaIsmi)
                ' The preview row holds the full target path, directory included, built exactly as
                ' the rename builds it.
                DosyaIsmi = FI.DirectoryName & "\" & txtPrefix.Text & DosyaIsmi & txtSuffix.Text & FI.Extension
                Dim itm1 As ListViewItem
                itm1 = New ListViewItem(New String() {DosyaIsmi}, -1)
                lstIsimlendirmeOnizleme.Items.Add(itm1)
                ' The bar shows the last file that has been handled.
                ProgressBar1.Value = Kontrol
            Next
            ' Filling the bar and forcing a repaint shows completion. Resetting it to 0 makes the
            ' next run start at the first file.
            ProgressBar1.Value = ProgressBar1.Maximum
            ProgressBar1.Refresh()
            ProgressBar1.Value = 0
        Catch Ex As Exception
            MessageBox.Show("Error Nr: " & Err.Number & vbCrLf & Ex.Message, ProgramAdi, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ' When the failing file is the last one, Kontrol equals Maximum and there is nothing
            ' left to resume, so the run ends and the bar is reset. Rows already added stay in the
            ' preview, and the failed file simply has no row.
            If ProgressBar1.Maximum > Kontrol Then
                ProgressBar1.Value = Kontrol + 1
                GoTo Tekrar
            End If
            ProgressBar1.Value = 0
        Finally
            ' Runs on every way out of the Try, including the jump back to Tekrar, so the wait
            ' cursor is cleared.
            Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub chkDosyaIsimlendirme_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDosyaIsimlendirme.CheckedChanged
        ' The two about controls are pinned to the top-left while the panel resizes and are set
        ' back to top-right afterwards. Adding these flags equals combining them with Or, because
        ' each is a separate bit.
        picHakkinda.Anchor = AnchorStyles.Top + AnchorStyles.Left
        lblHakkinda.Anchor = AnchorStyles.Top + AnchorStyles.Left
        Cursor = Cursors.WaitCursor
        If chkDosyaIsimlendirme.Checked = True Then
            ' Grows the panel one pixel per step to a final height of 235, and DoEvents repaints
            ' between steps so the change is animated. Starting from 152, that takes 84 steps. A
            ' panel already taller than 235 is left as it is.
            i = pnlUst.Size.Height
            Do While i <= 235
                pnlUst.Size = New System.Drawing.Size(Me.Size.Width, i)
                Application.DoEvents()
                i += 1
            Loop
        Else
            ' Shrinks the panel the same way down to 152, and the width follows the form on each
            ' step. DoEvents also lets other events run before the loop ends.
            i = pnlUst.Size.Height
            Do While i >= 152
                pnlUst.Size = New System.Drawing.Size(Me.Size.Width, i)
                Application.DoEvents()
                i -= 1
            Loop
        End If
        Cursor = Cursors.Default
        picHakkinda.Anchor = AnchorStyles.Right + AnchorStyles.Top
        lblHakkinda.Anchor = AnchorStyles.Right + AnchorStyles.Top
    End Sub
    Private Sub picHakkinda_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picHakkinda.Click
        ' Opens the about dialog modally, passing this form and ProgramAdi.
        Dim frm As New frmHakkinda(Me, ProgramAdi)
        frm.ShowDialog()
    End Sub
    Private Function EmbeddedImage(ByVal ResimAdi As String) As System.Drawing.Bitmap
        Dim KaynakAdi As String
        ' The manifest resource name is the form's namespace, a dot and the given name, so
        ' namespace Ns with logo.png gives Ns.logo.png. A name with no matching resource makes
        ' GetManifestResourceStream return Nothing.
        KaynakAdi = Me.GetType.Namespace & "." & ResimAdi
        Dim okunanAssembly As System.Reflection.Assembly
        okunanAssembly = System.Reflection.Assembly.LoadFrom(Application.ExecutablePath)
        Dim imageStream As System.IO.Stream = okunanAssembly.GetManifestResourceStream(KaynakAdi)
        Return CType(Image.FromStream(imageStream), Bitmap)
    End Function
    Private Sub picBtnDizinSec_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picBtnDizinSec.Click
        ' Only a confirmed folder choice reloads the list. Cancelling leaves the list untouched.
        If FBD.ShowDialog = DialogResult.OK Then
            Cursor = Cursors.WaitCursor
            DosyalariListeyeYukle()
            ' Setting the status text also starts Timer1 through StatusBar1_TextChanged, which
            ' clears the message later.
            StatusBar1.Text = lstDosyalar.Items.Count & " adet MP3 dosyası yüklendi"
            TabControl1.SelectedIndex = 0
            Cursor = Cursors.Default
        End If
    End Sub
    ''' <summary>
    ''' Performs the renames that the preview shows, after the same character check. Unlike the
    ''' preview, it warns when the list is empty or no option is set, and it does not depend on the
    ''' selected tab.
    ''' </summary>
    Private Sub picBtnIsimlendir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picBtnIsimlendir.Click
        Dim FI As FileInfo
        Dim KarakterGecersizMi As Boolean
        Dim Kontrol As Integer
        Dim DosyaIsmi As String
        If lstDosyalar.Items.Count = 0 Then
            If Dil.SeciliDil = "Türkçe" Then
                MessageBox.Show("Önce dizin seç butonuna basarak bir dizin seçiniz!", ProgramAdi, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf Dil.SeciliDil = "English" Then
                MessageBox.Show("First, you have to select your folder!", ProgramAdi, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            Exit Sub
        End If
        If txtPrefix.Text = "" And txtSuffix.Text = "" And RadioButton1.Checked = True And txtEskiKarakter.Text = "" And txtYeniKarakter.Text = "" And chkTRkarakterKaldir.Checked = False Then
            If Dil.SeciliDil = "Türkçe" Then
                MessageBox.Show("İsimlendirme işlemine dair hiç bir değişiklik yapmadınız.", ProgramAdi, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            ElseIf Dil.SeciliDil = "English" Then
                MessageBox.Show("You have not modified any of the renaming sections.", ProgramAdi, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
        End If
        Dim KarakterKontrol As String
        KarakterKontrol = txtEskiKarakter.Text + txtYeniKarakter.Text
        KarakterGecersizMi = False
        Dim CiftTirnak As Char = ControlChars.Quote
        If KarakterKontrol.IndexOf("/") >= 0 Then KarakterGecersizMi = True
        If KarakterKontrol.IndexOf("\") >= 0 Then KarakterGecersizMi = True
        If KarakterKontrol.IndexOf(":") >= 0 Then KarakterGecersizMi = True
        If KarakterKontrol.IndexOf("*") >= 0 Then KarakterGecersizMi = True
        If KarakterKontrol.IndexOf("?") >= 0 Then KarakterGecersizMi = True
        If KarakterKontrol.IndexOf(CiftTirnak) >= 0 Then KarakterGecersizMi = True
        If KarakterKontrol.IndexOf("<") >= 0 Then KarakterGecersizMi = True
        If KarakterKontrol.IndexOf(">") >= 0 Then KarakterGecersizMi = True
        If KarakterKontrol.IndexOf("|") >= 0 Then KarakterGecersizMi = True
        If KarakterGecersizMi = True Then
            If Dil.SeciliDil = "Türkçe" Then
                MessageBox.Show("KARAKTER DEĞİŞTİRME HATASI" & vbCrLf & "Geçersiz karakter girişi. Dosya isminde /\:*?<>|" & CiftTirnak & " karakterleri kullanılamaz!", ProgramAdi, MessageBoxButtons.OK, MessageBoxIcon.Error)
            ElseIf Dil.SeciliDil = "English" Then
                MessageBox.Show("CHARACTER REPLACEMENT ERROR" & vbCrLf & "A filename cannot contain any of the following characters /\:*?<>|" & CiftTirnak, ProgramAdi, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            Exit Sub
        End If
        Cursor = Cursors.WaitCursor
        ProgressBar1.Value = 0
        ProgressBar1.Maximum = lstDosyalar.Items.Count - 1
        
Tekrar:
        Try
            ' Files are read by index from lstDosyalar, which is not reloaded until after the
            ' loop. The indexes therefore stay matched to the original names even after earlier
            ' files have been moved.
            For Kontrol = ProgressBar1.Value To lstDosyalar.Items.Count - 1
                FI = New FileInfo(FBD.SelectedPath & "\" & lstDosyalar.Items(Kontrol).Text)
                Console.WriteLine(Kontrol)
                DosyaIsmi = FI.Name
                DosyaIsmi = DosyaIsmi.Remove(DosyaIsmi.Length - 4, 4)
                If txtEskiKarakter.Text <> "" And DosyaIsmi.IndexOf(txtEskiKarakter.Text) >= 0 Then DosyaIsmi = DosyaIsmi.Replace(txtEskiKarakter.Text, txtYeniKarakter.Text)
                DosyaIsmi = BuyukKucukHarf(DosyaIsmi)
                If chkTRkarakterKaldir.Checked = True Then DosyaIsmi = TurkceKarakterKaldir(DosyaIsmi)
                DosyaIsmi = FI.DirectoryName & "\" & txtPrefix.Text & DosyaIsmi & txtSuffix.Text & FI.Extension
                ' Moves the old file to the new path in the same directory. If the target already
                ' exists or the file cannot be moved, File.Move throws and the Catch below reports
                ' that file.
                File.Move(FI.FullName, DosyaIsmi)
                ProgressBar1.Value = Kontrol
            Next
            ' Reloading the list shows the new names, and TAG_OnIzle then rebuilds the tag preview
            ' from them.
            DosyalariListeyeYukle()
            TAG_OnIzle()
            If Dil.SeciliDil = "Türkçe" Then
                MessageBox.Show("İsimlendirme işlemi tamamlandı...", ProgramAdi, MessageBoxButtons.OK, MessageBoxIcon.Information)
            ElseIf Dil.SeciliDil = "English" Then
                MessageBox.Show("Renaming process completed...", ProgramAdi, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ProgressBar1.Value = 0
        Catch Ex As Exception
            ' Error number 57 gets a message naming the file as in use, while any other failure
            ' shows the exception text. In both cases the title carries the error number.
            If Err.Number = 57 Then
                If Dil.SeciliDil = "Türkçe" Then
                    MessageBox.Show("'" & FBD.SelectedPath & "\" & lstDosyalar.Items(Kontrol).Text & "' dosyası şu an kullanımda olduğu için bu dosyada değişiklik yapılamıyor.", ProgramAdi & " - Hata Nr:" & Err.Number, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ElseIf Dil.SeciliDil = "English" Then
                    MessageBox.Show("'" & FBD.SelectedPath & "\" & lstDosyalar.Items(Kontrol).Text & "' is being used by another process. Couldn't modify...", ProgramAdi & " - Hata Nr:" & Err.Number, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            Else
                MessageBox.Show(Ex.Message, ProgramAdi & " - Hata Nr:" & Err.Number, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            ' Uses the same resume rule as the preview: continue with the next file unless the
            ' failed one was the last.
            If ProgressBar1.Maximum > Kontrol Then
                ProgressBar1.Value = Kontrol + 1
                GoTo Tekrar
            End If
            ProgressBar1.Value = 0
        End Try
        ' Clearing the options returns the form to the state both handlers treat as nothing
        ' chosen. Each assignment also raises the preview handler, which rebuilds the preview
        ' while tab 2 is showing and any option is still set.
        Cursor = Cursors.Default
        txtPrefix.Text = ""
        txtSuffix.Text = ""
        RadioButton1.Checked = True
        txtEskiKarakter.Text = ""
        txtYeniKarakter.Text = ""
        chkTRkarakterKaldir.Checked = False
    End Sub
    ''' <summary>
    ''' Writes each row of the tag preview into its file. Artist and title go in only while
    ''' chkArtistSarkiAdiAktif is checked; a file that cannot be written is reported and the rest
    ''' go on.
    ''' </summary>
    Private Sub picBtnBasla_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picBtnBasla.Click
        Dim Kontrol As Integer
        Dim Guncellenen As Integer = 0
        Dim Hatalar As String = ""
        ' A No cursor on the button is the signal that starting is not allowed.
        If picBtnBasla.Cursor Is Cursors.No Then Exit Sub
        ' The preview is built again, so it follows the files and the separator now chosen.
        TAG_OnIzle()
        Cursor = Cursors.WaitCursor
        ProgressBar1.Value = 0
        ' Maximum equals the item count because the bar is set to Kontrol + 1 after each row. With
        ' 3 rows it goes 1, 2, 3.
        ProgressBar1.Maximum = lstOnizleme.Items.Count
        For Kontrol = 0 To lstOnizleme.Items.Count - 1
            With lstOnizleme.Items(Kontrol)
                Try
                    If chkArtistSarkiAdiAktif.Checked Then
                        ' The row's Tag is passed as the first argument and also names the file in
                        ' the error list. Subitems 0 and 1 follow it, and Nothing replaces both
                        ' when the box is cleared.
                        MP3TAGDEGISTIR(.Tag, .SubItems(0).Text, .SubItems(1).Text)
                    Else
                        MP3TAGDEGISTIR(.Tag, Nothing, Nothing)
                    End If
                    ' Counted only when the call returns. A failure adds one line to Hatalar, and
                    ' the loop moves on to the next row.
                    Guncellenen += 1
                Catch Ex As Exception
                    Hatalar += vbCrLf & "'" & .Tag & "' : " & Ex.Message
                End Try
            End With
            ProgressBar1.Value = Kontrol + 1
            ProgressBar1.Refresh()
        Next
        ProgressBar1.Value = 0
        Cursor = Cursors.Default
        ' The error list is shown before the completion message, so both appear when some files
        ' failed.
        If Dil.SeciliDil = "Türkçe" Then
            StatusBar1.Text = Guncellenen & " adet MP3 dosyasının tagı güncellendi"
            If Hatalar <> "" Then MessageBox.Show("Şu dosyalar güncellenemedi:" & Hatalar, ProgramAdi, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            MessageBox.Show("Tag değiştirme işlemi tamamlandı...", ProgramAdi, MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf Dil.SeciliDil = "English" Then
            StatusBar1.Text = Guncellenen & " MP3 tag(s) updated"
            If Hatalar <> "" Then MessageBox.Show("These files could not be updated:" & Hatalar, ProgramAdi, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            MessageBox.Show("Tagging process completed...", ProgramAdi, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    Private Sub Timer1_Elapsed(ByVal sender As System.Object, ByVal e As System.Timers.ElapsedEventArgs) Handles Timer1.Elapsed
        ' Counts Elapsed events, and on the fourth the status text is cleared. Clearing the text
        ' raises StatusBar1_TextChanged, which restarts the timer, so the reset and Stop must come
        ' after it to leave the timer stopped.
        Saniye += 1
        If Saniye >= 4 Then
            StatusBar1.Text = ""
            Saniye = 0
            Timer1.Stop()
        End If
    End Sub
    Private Sub StatusBar1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatusBar1.TextChanged
        ' Any new status text restarts the count from zero, so a message stays until four Elapsed
        ' events pass without another change.
        Saniye = 0
        Timer1.Start()
    End Sub
    Private Sub chk3BolumAktif_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk3BolumAktif.CheckedChanged
        ' pnl3Bolum is enabled only while chk3BolumAktif is checked.
        If chk3BolumAktif.Checked = True Then
            pnl3Bolum.Enabled = True
        Else
            pnl3Bolum.Enabled = False
        End If
    End Sub
    Private Sub rdSeperator1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdSeperator1.CheckedChanged
        ' With rdSeperator1 checked, the separator box is active and the two character boxes are
        ' off. The Else branch runs when it is cleared and reverses that, and the images and label
        ' colours swap to mark the active side.
        If rdSeperator1.Checked = True Then
            picSeperatorBackg1.Image = SeperatorBackGroundImg1_2
            picSeperatorBackg2.Image = SeperatorBackGroundImg2_1
            Label24.BackColor = Color.FromArgb(203, 225, 197)
            Label1.BackColor = Color.FromArgb(247, 175, 175)
            txtSeperator.Enabled = True
            txtKarakter1.Enabled = False
            txtKarakterSayisi.Enabled = False
        Else
            picSeperatorBackg1.Image = SeperatorBackGroundImg1_1
            picSeperatorBackg2.Image = SeperatorBackGroundImg2_2
            Label24.BackColor = Color.FromArgb(191, 246, 176)
            Label1.BackColor = Color.FromArgb(225, 197, 197)
            txtSeperator.Enabled = False
            txtKarakter1.Enabled = True
            txtKarakterSayisi.Enabled = True
        End If
        ' The tag preview is rebuilt at once only while tab index 1 is showing.
        If TabControl1.SelectedIndex = 1 Then TAG_OnIzle()
        ' Label25 always takes Label24's colour, matching the fact that clicking either label
        ' selects rdSeperator2.
        Label25.BackColor = Label24.BackColor

    End Sub
    Private Sub picSeperatorBackg1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picSeperatorBackg1.Click, Label1.Click
        ' Checking the radio button raises rdSeperator1_CheckedChanged, which updates the look and
        ' the enabled boxes.
        rdSeperator1.Checked = True
    End Sub
    Private Sub picSeperatorBackg2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picSeperatorBackg2.Click, Label24.Click, Label25.Click
        ' Lets clicks on the second picture or either of its labels choose the second mode.
        rdSeperator2.Checked = True
    End Sub
    Private Sub lstDosyalar_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstDosyalar.MouseUp
        ' A right click opens the properties dialog for the first selected file, built from the
        ' folder path and the item text. DosyaOzellikleriAcikMi is true only while that modal
        ' dialog is open.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If lstDosyalar.SelectedItems.Count = 0 Then Exit Sub
            Cursor = Cursors.WaitCursor
            Dim frm As DosyaID3Ozellikler
            frm = New DosyaID3Ozellikler(FBD.SelectedPath & "\" & lstDosyalar.SelectedItems(0).Text, Me)
            DosyaOzellikleriAcikMi = True
            frm.ShowDialog()
            Cursor = Cursors.Default
            DosyaOzellikleriAcikMi = False

        End If
    End Sub
    Private Sub cmbDil_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbDil.SelectedIndexChanged
        ' The choice is saved with SaveSetting under ProgramAdi first. Once ProgramAcildiMi is
        ' true, the form hides, a new copy of the executable starts and End stops this process at
        ' once. While it is false, the choice is only saved.
        SaveSetting(ProgramAdi, "DilAyarlari", "SecilenDil", cmbDil.SelectedItem)
        If ProgramAcildiMi = True Then
            Hide()
            Process.Start(Application.ExecutablePath)
            End
        End If
    End Sub
    Private Sub picHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picHelp.Click
        ' Opens Help.chm from the start-up folder with the program the system associates with that
        ' file type.
        Process.Start(Application.StartupPath & "\Help.chm")
    End Sub
End Class
