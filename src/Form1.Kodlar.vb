' Drives a Windows Forms tool that loads MP3 files from a folder, splits each file name into
' artist and song title, previews the split, and writes the results into ID3v1 tags and,
' optionally, ID3v2.3 tags. Files arrive through DosyalariListeyeYukle or drag and drop, and only
' their names are listed in lstDosyalar. TAG_OnIzle splits those names into lstOnizleme rows, and
' each row keeps the full path in its Tag. MP3TAGDEGISTIR then writes one file's tags. The cursor
' of picBtnBasla doubles as the start button's enabled state. BaslaEnableDisable sets it from the
' file count, and the button's hover and press handlers ignore input while it shows Cursors.No.
Imports System.IO
Imports HundredMilesSoftware.UltraID3Lib

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " BUTTON CONTROLLER CODES "

    ''' <summary>
    ''' Each picture button has three images per language, for normal (leave), hover (enter) and
    ''' pressed (down). Turkish uses ImageList1 indexes 0–8 and every other language uses 9–17, so
    ''' the two ranges must stay in the same order.
    ''' </summary>
    Private Sub picBtnDizinSec_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picBtnDizinSec.MouseLeave
        If Dil.SeciliDil = "Türkçe" Then
            picBtnDizinSec.Image = ImageList1.Images(0)
        Else
            picBtnDizinSec.Image = ImageList1.Images(12)
        End If
    End Sub

    Private Sub picBtnDizinSec_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picBtnDizinSec.MouseEnter
        If Dil.SeciliDil = "Türkçe" Then
            picBtnDizinSec.Image = ImageList1.Images(1)
        Else
            picBtnDizinSec.Image = ImageList1.Images(13)
        End If
    End Sub

    Private Sub picBtnDizinSec_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picBtnDizinSec.MouseDown
        If Dil.SeciliDil = "Türkçe" Then
            picBtnDizinSec.Image = ImageList1.Images(2)
        Else
            picBtnDizinSec.Image = ImageList1.Images(14)
        End If
    End Sub


    ''' <summary>
    ''' Unlike the enter and down handlers, this one does not check the disabled cursor, so leaving
    ''' always restores the normal image.
    ''' </summary>
    Private Sub picBtnBasla_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picBtnBasla.MouseLeave
        If Dil.SeciliDil = "Türkçe" Then
            picBtnBasla.Image = ImageList1.Images(3)
        Else
            picBtnBasla.Image = ImageList1.Images(9)
        End If
    End Sub

    Private Sub picBtnBasla_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picBtnBasla.MouseEnter
        ' Cursors.No marks the button as disabled, so no hover image is shown.
        If picBtnBasla.Cursor Is Cursors.No Then Exit Sub
        If Dil.SeciliDil = "Türkçe" Then
            picBtnBasla.Image = ImageList1.Images(4)
        Else
            picBtnBasla.Image = ImageList1.Images(10)
        End If
    End Sub

    Private Sub picBtnBasla_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picBtnBasla.MouseDown
        If picBtnBasla.Cursor Is Cursors.No Then Exit Sub
        If Dil.SeciliDil = "Türkçe" Then
            picBtnBasla.Image = ImageList1.Images(5)
        Else
            picBtnBasla.Image = ImageList1.Images(11)
        End If
    End Sub


    Private Sub picBtnIsimlendir_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picBtnIsimlendir.MouseLeave
        If Dil.SeciliDil = "Türkçe" Then
            picBtnIsimlendir.Image = ImageList1.Images(6)
        Else
            picBtnIsimlendir.Image = ImageList1.Images(15)
        End If
    End Sub

    Private Sub picBtnIsimlendir_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picBtnIsimlendir.MouseEnter
        If Dil.SeciliDil = "Türkçe" Then
            picBtnIsimlendir.Image = ImageList1.Images(7)
        Else
            picBtnIsimlendir.Image = ImageList1.Images(16)
        End If
    End Sub

    Private Sub picBtnIsimlendir_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picBtnIsimlendir.MouseDown
        If Dil.SeciliDil = "Türkçe" Then
            picBtnIsimlendir.Image = ImageList1.Images(8)
        Else
            picBtnIsimlendir.Image = ImageList1.Images(17)
        End If
    End Sub


    ''' <summary>
    ''' imgHakkinda1 and imgHakkinda2 are chosen per language in Form1_Load, and these two handlers
    ''' only swap between them.
    ''' </summary>
    Private Sub picHakkinda_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picHakkinda.MouseEnter
        picHakkinda.Image = imgHakkinda2
    End Sub

    Private Sub picHakkinda_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picHakkinda.MouseLeave
        picHakkinda.Image = imgHakkinda1

    End Sub

#End Region

#Region " FORM ACILIRKEN CALISAN KODLAR "

    Private Sub DilDegistir(ByVal DilDosyasi As String)

        ' Asks Dil to load the language saved in RegistryDil. If Dil.SeciliDil does not then equal
        ' it, the load is treated as failed.
        Dil.YukluDilSec = RegistryDil

        ' Turkish is the fallback when the saved language has no file to load or the registry
        ' value is empty.
        If Dil.SeciliDil <> RegistryDil Or RegistryDil Is Nothing Or RegistryDil = "" Then
            cmbDil.SelectedItem = "Türkçe"
            Dil.YukluDilSec = "Türkçe"
        Else
            ' The indexes of Dil are tied to controls in a fixed order from 0 to 33. A language's
            ' strings must keep this order, or captions land on the wrong controls.
            Label12.Text = Dil(0)
            Label1.Text = Dil(1)
            Label24.Text = Dil(2)
            Label25.Text = Dil(3)
            Label29.Text = Dil(4)
            Label28.Text = Dil(5)
            Label4.Text = Dil(6)
            Label7.Text = Dil(7)
            Label5.Text = Dil(8)
            Label6.Text = Dil(9)
            Label13.Text = Dil(10)
            chkDosyaIsimlendirme.Text = "- = {   " + Dil(11) + "   } = -"
            chk3BolumAktif.Text = Dil(12)
            chkArtistSarkiAdiAktif.Text = Dil(13)
            chkID3v2Kopyala.Text = Dil(14)
            Label17.Text = Dil(15)
            Label19.Text = Dil(16)
            Label20.Text = Dil(17)
            Label15.Text = Dil(18)
            Label16.Text = Dil(19)
            RadioButton1.Text = Dil(20)
            rd_BasHarfler.Text = Dil(21)
            rd_BuyukHarf.Text = Dil(22)
            rd_KucukHarf.Text = Dil(23)
            Label21.Text = Dil(24)
            Label22.Text = Dil(25)
            chkTRkarakterKaldir.Text = Dil(26)
            TabPage1.Text = "[   ..::   " + Dil(27) + "   ::..   ]"
            TabPage2.Text = "[   ..::   " + Dil(28) + "   ::..   ]"
            TabPage3.Text = "[   ..::   " + Dil(29) + "   ::..   ]"
            col0.Text = Dil(30)
            colArtist.Text = Dil(31)
            colSarkiAdi.Text = Dil(32)
            colIsimOnizleme.Text = Dil(33)

            ' The labels above are text, but the picture buttons carry their captions in images,
            ' so a non-Turkish language also needs the second image set and the embedded
            ' "about.png".
            If Dil.SeciliDil <> "Türkçe" Then
                picBtnBasla.Image = ImageList1.Images(9)
                picBtnDizinSec.Image = ImageList1.Images(12)
                picBtnIsimlendir.Image = ImageList1.Images(15)
                picHakkinda.Image = New Bitmap(Me.GetType, "about.png")
            End If


        End If


    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Runs before cmbDil is filled, so the language is loaded first, and the combo box
        ' selection is synced to Dil.SeciliDil only at the end of Load.
        If RegistryDil <> "Türkçe" Then DilDegistir(RegistryDil)

        'Dil İşlemleri....:
        cmbDil.Items.Add("Türkçe")
        Dim i As Int16
        Dim GenreNo As Byte
        If Not Dil.Diller Is Nothing Then
            For i = 0 To Dil.YukluDilSayisi - 1
                cmbDil.Items.Add(Dil.Diller(i))
            Next
        End If

        ' A blank first entry lets the user leave the genre unset. It is followed by the 147 genre
        ' names for codes 0 to 146, so a name's list index is its code plus one.
        cmbGenre.Items.Add("")
        For GenreNo = 0 To 146
            cmbGenre.Items.Add(UltraID3.GetGenreName(GenreNo))
        Next

        'Ayrı SarkiAdi/Artist bölümlerini liste oluşturuldukdan sonra düzgün boyutlarda göster.
        colSarkiAdi.Width = lstOnizleme.Size.Width - colArtist.Width
        lstDosyalar.Columns(0).Width = lstDosyalar.Size.Width
        Me.Text = ProgramAdi + "  [FREEWARE]"
        pnlUst.Size = New System.Drawing.Size(720, 152)
        ' For Turkish the designer image is the normal state, and only the hover image is loaded.
        ' Other languages load both images from embedded resources.
        If Dil.SeciliDil = "Türkçe" Then
            imgHakkinda2 = New Bitmap(Me.GetType, "Hakkinda1.png")
            imgHakkinda1 = picHakkinda.Image
        Else
            imgHakkinda2 = New Bitmap(Me.GetType, "about1.png")
            imgHakkinda1 = New Bitmap(Me.GetType, "about.png")
        End If
        SeperatorBackGroundImg1_1 = picSeperatorBackg1.Image
        SeperatorBackGroundImg1_2 = New Bitmap(Me.GetType, "pink1.png")
        SeperatorBackGroundImg2_1 = picSeperatorBackg2.Image
        SeperatorBackGroundImg2_2 = New Bitmap(Me.GetType, "green1.png")
        ' No files are loaded yet, so this sets Cursors.No and leaves the start button disabled.
        BaslaEnableDisable()

        rdSeperator1.Checked = True
        cmbDil.SelectedItem = Dil.SeciliDil
        ' Set last, so this flag turns true only after all of the setup above has finished.
        ProgramAcildiMi = True

    End Sub

#End Region

#Region " KODLAR "

    ''' <summary>
    ''' Lists only the names of files matching "*.mp3" in FBD.SelectedPath. Later steps rebuild full
    ''' paths from that folder.
    ''' </summary>
    Private Sub DosyalariListeyeYukle()
        lstDosyalar.Items.Clear()
        Dim str As String
        Dim objDosya As FileInfo
        For Each str In Directory.GetFiles(FBD.SelectedPath, "*.mp3")
            objDosya = New FileInfo(str)
            Dim itmX As New ListViewItem(New String() {objDosya.Name}, -1)
            lstDosyalar.Items.Add(itmX)
        Next
        BaslaEnableDisable()
        ' Rewrites the header count in place. For example "Files ( 12 )" becomes "Files" after
        ' splitting at "(" and trimming, then "Files ( 15 )", so the counts never pile up.
        If col0.Text.IndexOf("(") > -1 Then
            col0.Text = Trim(col0.Text.Split("(")(0)) + " ( " + lstDosyalar.Items.Count.ToString + " )"
        Else
            col0.Text += " ( " + lstDosyalar.Items.Count.ToString + " )"
        End If
    End Sub

    ''' <summary>
    ''' The button's cursor is the only enabled flag, and the picBtnBasla handlers read it back.
    ''' </summary>
    Private Sub BaslaEnableDisable()

        If lstDosyalar.Items.Count > 0 Then
            picBtnBasla.Cursor = Cursors.Hand
        Else
            picBtnBasla.Cursor = Cursors.No
        End If

    End Sub

    ''' <summary>
    ''' Loads one file into Mp3Dosyasi, changes only the fields that have a value, and saves with
    ''' Write. Empty album, comment or year boxes keep the file's existing values. The genre is
    ''' always set from cmbGenre, and the blank entry clears it.
    ''' </summary>
    Private Sub MP3TAGDEGISTIR(ByVal Dosya As String, ByVal Artist As String, ByVal Sarki As String)

        With Mp3Dosyasi
            .Read(Dosya)
            If Not Sarki Is Nothing Then
                ' Names longer than 30 characters are cut to their first 29, so a 35-character
                ' title is stored as 29. A name of exactly 30 stays as it is.
                If Sarki.Length > 30 Then Sarki = Sarki.Substring(0, 29)
                .ID3v1Tag.Title = Sarki
            End If
            If Not Artist Is Nothing Then
                If Artist.Length > 30 Then Artist = Artist.Substring(0, 29)
                .ID3v1Tag.Artist = Artist
            End If
            If txtAlbum.Text <> "" Then .ID3v1Tag.Album = txtAlbum.Text
            If txtComment.Text <> "" Then .ID3v1Tag.Comments = txtComment.Text
            If txtYear.Text <> "" Then .ID3v1Tag.Year = txtYear.Text
            .ID3v1Tag.SetGenre(cmbGenre.SelectedItem)
            ' Write only saves the tag versions whose WriteFlag is set, so ID3v2.3 is touched only
            ' when its box is checked.
            .ID3v1Tag.WriteFlag = True
            ' Sarki and Artist were already shortened above, so the ID3v2.3 copy gets the same
            ' shortened text.
            If chkID3v2Kopyala.Checked Then
                If Not Sarki Is Nothing Then .ID3v23Tag.Title = Sarki
                If Not Artist Is Nothing Then .ID3v23Tag.Artist = Artist
                If txtAlbum.Text <> "" Then .ID3v23Tag.Album = txtAlbum.Text
                If txtComment.Text <> "" Then .ID3v23Tag.Comments = txtComment.Text
                .ID3v23Tag.Genre = cmbGenre.SelectedItem
                If txtYear.Text <> "" Then .ID3v23Tag.Year = txtYear.Text
                .ID3v23Tag.WriteFlag = True
            End If

            .Write()

        End With


    End Sub

    Private Sub lstDosyalar_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstDosyalar.DoubleClick
        If lstDosyalar.SelectedItems.Count > 0 Then
            ' Opens frmSeperatorSec modally with the first selected file name and this form.
            Dim frm As New frmSeperatorSec(lstDosyalar.SelectedItems.Item(0).Text, Me)
            frm.ShowDialog()
        End If

    End Sub

    ''' <summary>
    ''' Shared by both single-column lists, and each column is stretched to its list's width.
    ''' </summary>
    Private Sub lstDosyalar_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstDosyalar.SizeChanged, lstIsimlendirmeOnizleme.SizeChanged
        lstDosyalar.Columns(0).Width = lstDosyalar.Size.Width
        colIsimOnizleme.Width = lstIsimlendirmeOnizleme.Size.Width
    End Sub

    Private Sub lstOnizleme_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstOnizleme.SizeChanged
        colSarkiAdi.Width = lstOnizleme.Size.Width - colArtist.Width
    End Sub

    ''' <summary>
    ''' Shared by the separator box and the two character-position boxes. Nothing refreshes while
    ''' either position box is empty, whichever separator mode is selected.
    ''' </summary>
    Private Sub txtSeperator_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSeperator.TextChanged, txtKarakter1.TextChanged, txtKarakterSayisi.TextChanged
        If txtKarakter1.Text = "" Or txtKarakterSayisi.Text = "" Then Exit Sub
        StatusBar1.Text = ""
        Try
            If lstDosyalar.Items.Count > 0 Then TAG_OnIzle()
            txtSeperator.Focus()
        Catch ex As Exception
        Finally
            ' TAG_OnIzle and the line above can move focus, so focus goes back to the box being
            ' typed in. Errors are ignored so typing is not interrupted.
            CType(sender, TextBox).Focus()
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds lstOnizleme from the file names. In fixed mode the separator is txtSeperator. In
    ''' the rdSeperator2 mode each file's own separator is cut from its name at start index
    ''' txtKarakter1 with length txtKarakterSayisi.
    ''' </summary>
    Private Sub TAG_OnIzle()
        Dim DosyaSayisi As Integer = lstDosyalar.Items.Count
        Try
            If lstDosyalar.Items.Count > 0 Then

                lstOnizleme.Items.Clear()
                Dim Seperator As String = txtSeperator.Text
                If rdSeperator2.Checked And (txtKarakter1.Text = "" Or txtKarakterSayisi.Text = "") Then
                    Exit Sub
                End If
                Dim i As Integer
                Dim Artist, SarkiAdi As String
                For i = 0 To DosyaSayisi - 1
                    If rdSeperator2.Checked Then
                        ' For "Artist - Song.mp3", a start of 6 with length 3 gives " - ". A range
                        ' past the end of the name throws, and the Catch below handles it.
                        Seperator = lstDosyalar.Items.Item(i).Text.Substring(CInt(txtKarakter1.Text), CInt(txtKarakterSayisi.Text))
                    End If
                    If i = 0 Then
                        If Dil.SeciliDil = "Türkçe" Then
                            StatusBar1.Text = "1.Dosya İçin Seperator='" + Seperator + "'"
                        ElseIf Dil.SeciliDil = "English" Then
                            StatusBar1.Text = "Seperator for 1. file='" + Seperator + "'"
                        End If
                    End If
                    ' A separator at position 0, or one not found (-1), skips the file, so the
                    ' preview can have fewer rows than lstDosyalar.
                    Dim SeperatorLocation As Integer = lstDosyalar.Items.Item(i).Text.IndexOf(Seperator)
                    If SeperatorLocation > 0 Then
                        ' For "Artist - Song.mp3" with " - ", the position is 6. Artist is
                        ' "Artist", the rest from index 9 is "Song.mp3", and dropping the last
                        ' four characters leaves "Song".
                        Artist = lstDosyalar.Items.Item(i).Text.Substring(0, SeperatorLocation)
                        SarkiAdi = lstDosyalar.Items.Item(i).Text.Substring(SeperatorLocation + Seperator.Length)
                        SarkiAdi = SarkiAdi.Remove(SarkiAdi.Length - 4, 4)
                        ' The values are cut before trimming, so a cut name can end up shorter
                        ' than 29 characters.
                        If Artist.Length > 30 Then Artist = Artist.Substring(0, 29)
                        If SarkiAdi.Length > 30 Then SarkiAdi = SarkiAdi.Substring(0, 29)
                        Artist = Trim(Artist)
                        SarkiAdi = Trim(SarkiAdi)
                        Dim itmX As New ListViewItem(New String() {Artist, SarkiAdi}, -1)
                        ' The folder comes from FBD.SelectedPath, so every listed name is assumed
                        ' to be in that one folder.
                        itmX.Tag = FBD.SelectedPath + "\" + lstDosyalar.Items.Item(i).Text
                        lstOnizleme.Items.Add(itmX)
                    End If
                Next
            End If
            TabPage2.Focus()
            BaslaEnableDisable()
            If colArtist.Text.IndexOf("(") > -1 Then
                colArtist.Text = Trim(colArtist.Text.Split("(")(0)) + " ( " + lstOnizleme.Items.Count.ToString + " )"
            Else
                colArtist.Text += " ( " + lstOnizleme.Items.Count.ToString + " )"
            End If

        Catch ex As Exception
            Dim Mesaj As String
            ' Only an error numbered 5 in character-position mode gets the explanatory message.
            ' All other errors show the exception text.
            If Err.Number = 5 And rdSeperator2.Checked Then
                If Dil.SeciliDil = "Türkçe" Then
                    Mesaj = "Geçersiz seperator işlemi." + vbCrLf + "Başlangıç sırası ve karakter sayısı değerleri dosya adı içinde bir yer belirtmeli." + vbCrLf + txtKarakter1.Text + ". sıradan itibaren " + txtKarakterSayisi.Text + " karakter uzunluğunda bir seperator geçersizdir! Değerleri kontrol edin."
                ElseIf Dil.SeciliDil = "English" Then
                    Mesaj = "Invalid seperator process." + vbCrLf + "The " + "'start index' and 'length' values must point" + " somewhere in the filename." + vbCrLf + _
                    "A seperator from the " + txtKarakter1.Text + ". starting point with " + txtKarakterSayisi.Text + " characters length is invalid! Check the values."
                End If

            Else
                Mesaj = ex.Message
            End If
            MessageBox.Show(Mesaj, ProgramAdi + " {Error Nr:" + Err.Number.ToString + "}", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' Swaps Turkish letters for their closest ASCII ones, in both lower and upper case. For
    ''' example "Şarkı Gönül" becomes "Sarki Gonul", and dotless ı and dotted İ map to i and I.
    ''' </summary>
    Private Function TurkceKarakterKaldir(ByVal STR As String) As String
        If STR.IndexOf("ş") >= 0 Then STR = STR.Replace("ş", "s")
        If STR.IndexOf("ğ") >= 0 Then STR = STR.Replace("ğ", "g")
        If STR.IndexOf("ı") >= 0 Then STR = STR.Replace("ı", "i")
        If STR.IndexOf("ü") >= 0 Then STR = STR.Replace("ü", "u")
        If STR.IndexOf("ö") >= 0 Then STR = STR.Replace("ö", "o")
        If STR.IndexOf("ç") >= 0 Then STR = STR.Replace("ç", "c")
        If STR.IndexOf("Ş") >= 0 Then STR = STR.Replace("Ş", "S")
        If STR.IndexOf("Ğ") >= 0 Then STR = STR.Replace("Ğ", "G")
        If STR.IndexOf("Ü") >= 0 Then STR = STR.Replace("Ü", "U")
        If STR.IndexOf("Ö") >= 0 Then STR = STR.Replace("Ö", "O")
        If STR.IndexOf("Ç") >= 0 Then STR = STR.Replace("Ç", "C")
        If STR.IndexOf("İ") >= 0 Then STR = STR.Replace("İ", "I")
        Return STR
    End Function

    ''' <summary>
    ''' Applies the case chosen by the radio buttons. ProperCase turns "ahmet KAYA" into "Ahmet
    ''' Kaya". If no case button is checked, the text is returned unchanged.
    ''' </summary>
    Private Function BuyukKucukHarf(ByVal STR As String) As String
        If rd_BasHarfler.Checked Then
            Return StrConv(STR, VbStrConv.ProperCase)
        ElseIf rd_BuyukHarf.Checked Then
            Return StrConv(STR, VbStrConv.Uppercase)
        ElseIf rd_KucukHarf.Checked Then
            Return StrConv(STR, VbStrConv.Lowercase)
        Else
            Return STR
        End If
    End Function

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Tab 1 needs a separator before it can preview. Without one, the English and Turkish
        ' languages warn and send the user back to tab 0, and every language skips the preview.
        If TabControl1.SelectedIndex = 1 Then

            If txtSeperator.Text = "" Then
                ' eğer txtSeperator kutusu doldurulmadı ise...
                If Dil.SeciliDil = "English" Then
                    MessageBox.Show("You have not specified the seperator.", ProgramAdi, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    txtSeperator.Focus()
                    TabControl1.SelectedIndex = 0
                ElseIf Dil.SeciliDil = "Türkçe" Then
                    MessageBox.Show("Henüz seperator seçmediniz.", ProgramAdi, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    txtSeperator.Focus()
                    TabControl1.SelectedIndex = 0
                End If
                Exit Sub
            ElseIf lstDosyalar.Items.Count = 0 Then
                ' eğer lstDosyalar kutusu doldurulmadı ise...
                Exit Sub
            End If
            ' eğer txtSeperator kutusu doldurulmuş ise ...
            ' eğer lstDosyalar kutusu doldurulmuş ise ...
            TAG_OnIzle()


        ElseIf TabControl1.SelectedIndex = 2 Then
            ' Refreshes tab 2 by calling the prefix box's change handler, so the preview is
            ' current when the tab opens.
            txtPrefix_TextChanged(sender, e)
        End If

    End Sub

    ''' <summary>
    ''' Returns True only if every dropped path is an existing folder. A single file among them
    ''' makes it False.
    ''' </summary>
    Private Function KlasorMu(ByVal e As System.Windows.Forms.DragEventArgs)
        Dim FullPathNames() As String = e.Data.GetData(DataFormats.FileDrop)
        Dim Dongu As Integer
        For Dongu = 0 To FullPathNames.Length - 1
            If Not (Directory.Exists(FullPathNames(Dongu))) Then Return False
        Next
        Return True
    End Function

    Private Sub Form1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles MyBase.DragEnter, lstDosyalar.DragEnter, lstOnizleme.DragEnter, lstIsimlendirmeOnizleme.DragEnter
        ' Drops are refused while DosyaOzellikleriAcikMi is set.
        If DosyaOzellikleriAcikMi Then Exit Sub
        ' Drag and drop verisini test et.
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            ' Test başarılı ise drop verisini kabul et.
            e.Effect = DragDropEffects.Copy
        Else
            ' Test başarısız ise verinin kabulünü reddet.
            e.Effect = DragDropEffects.None
        End If

    End Sub

    Private Sub Form1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lstDosyalar.DragDrop, MyBase.DragDrop, lstOnizleme.DragDrop, lstIsimlendirmeOnizleme.DragDrop
        If DosyaOzellikleriAcikMi Then Exit Sub
        ' Drop edilen dosya verilerini dizideki elemanların her birine bağla.
        Dim FullPathNames() As String = e.Data.GetData(DataFormats.FileDrop)
        If FullPathNames.Length > 0 Then
            Dim str As String
            Dim objDosya As FileInfo
            ' When only folders are dropped, just the first folder is used and its "*.mp3" files
            ' are loaded. When any file is dropped, all dropped items are listed by name with no
            ' extension filter, and the folder is taken from the first item.
            If KlasorMu(e) Then
                FBD.SelectedPath = FullPathNames(0)
                FullPathNames = Directory.GetFiles(FBD.SelectedPath, "*.mp3")
            Else
                objDosya = New FileInfo(FullPathNames(0))
                FBD.SelectedPath = objDosya.DirectoryName
            End If
            lstDosyalar.Items.Clear()
            For Each str In FullPathNames
                objDosya = New FileInfo(str)
                Dim itmX As New ListViewItem(New String() {objDosya.Name}, -1)
                lstDosyalar.Items.Add(itmX)
            Next
            If Dil.SeciliDil = "Türkçe" Then
                StatusBar1.Text = lstDosyalar.Items.Count.ToString + " adet MP3 dosyası yüklendi"
            ElseIf Dil.SeciliDil = "English" Then
                StatusBar1.Text = lstDosyalar.Items.Count.ToString + " MP3 file(s) loaded."
            End If
            ' Goes back to the first tab so the new list is shown, and any earlier preview is
            ' rebuilt from these files.
            TabControl1.SelectedIndex = 0
        End If
        ' The count refreshes even when nothing was dropped, using the same header rewrite as
        ' DosyalariListeyeYukle.
        If col0.Text.IndexOf("(") > -1 Then
            col0.Text = Trim(col0.Text.Split("(")(0)) + " ( " + lstDosyalar.Items.Count.ToString + " )"
        Else
            col0.Text += " ( " + lstDosyalar.Items.Count.ToString + " )"
        End If
        BaslaEnableDisable()

    End Sub


#End Region

End Class
