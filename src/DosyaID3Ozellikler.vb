' Edits the ID3v1 and ID3v2.3 tags of an MP3 file in a dialog opened by Form1, and writes the
' edited values to that file, to the files selected in the caller's list, or to every file in that
' list. On load, the genre lists are filled, each picture inside a group box panel gets handlers
' and a tooltip, and the boxes are filled from the file through the shared UltraID3 object. A
' picture and its field are paired by vertical position: clicking the picture flips its border,
' and that disables or enables the text box or combo box one pixel above it. The update reads each
' target file again and writes only the fields that are still enabled, so disabled fields keep
' each file's own value. Closing clears the caller's flag for this dialog.
Imports System.ComponentModel

Public Class DosyaID3Ozellikler


    '//// Variables ////


    Private Dosya As String
    ''' <summary>
    ''' The calling form supplies the language object, the file list, the chosen folder, the status
    ''' bar and the open-dialog flag.
    ''' </summary>
    Private BeniCagiranForm As Form1
    ''' <summary>
    ''' Friend, so code in the same assembly, such as the info form that is handed Me, can reach it.
    ''' </summary>
    Friend Dil As DilDestek
    ''' <summary>
    ''' One UltraID3 object serves both the display and every file in the update; each Read replaces
    ''' what it held before.
    ''' </summary>
    Private Mp3Dosyasi As New HundredMilesSoftware.UltraID3Lib.UltraID3


    '//// Constructor ////


    Public Sub New(ByVal DosyaAdi As String, ByVal BeniCagiranForm_ As Form1)
        ' Runs first so that the controls exist before any field or handler touches them.
        Me.InitializeComponent()
        Me.Dosya = DosyaAdi
        Me.BeniCagiranForm = BeniCagiranForm_
        Me.Dil = BeniCagiranForm.Dil
    End Sub


    '//// Methods ////


    Private Sub DosyaID3Ozellikler_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Turkish needs no relabelling; for any other language, the labels are replaced from the
        ' language table.
        If Me.Dil.SeciliDil = "Türkçe" Then
        Else
            Me.Dil = Me.BeniCagiranForm.Dil
            Me.DilDegistir(Me.BeniCagiranForm.RegistryDil)
        End If
        ' Centres the dialog over the caller: caller at (100,50) sized 800x600 with a 500x400
        ' dialog gives X = 100 + 150 = 250 and Y = 50 + 100 = 150.
        Me.Location = New Point( _
            Me.BeniCagiranForm.Location.X + ((Me.BeniCagiranForm.Size.Width - Me.Size.Width) / 2), _
            Me.BeniCagiranForm.Location.Y + ((Me.BeniCagiranForm.Size.Height - Me.Size.Height) / 2))
        Me.txtFileName.Text = Me.Dosya
        If Me.txtFileName.Text.ToLower.EndsWith(".mp3") = False Then Me.Close()
        ' The genre lists must be filled before KutulariDoldur, because assigning SelectedItem
        ' only selects an entry that already exists in the list.
        Me.CmbGenreDoldur()
        Me.EnableDisableButonYap()
        Me.ToolTipAta()
        Me.KutulariDoldur(Me.txtFileName.Text)
        ' One selected file disables the "selected" option; several check it by default; with
        ' none, it is left as designed.
        Dim SecilenItemSayisi As Integer = Me.BeniCagiranForm.lstDosyalar.SelectedItems.Count
        If SecilenItemSayisi = 1 Then
            Me.chkSecili.Enabled = False
        ElseIf SecilenItemSayisi > 1 Then
            Me.chkSecili.Checked = True
        End If
        If Me.Dil.SeciliDil = "Türkçe" Then
            Me.chkSecili.Text = "Listedeki SEÇİLİ (" & SecilenItemSayisi.ToString() & ") dosya için Güncelle"
        ElseIf Me.Dil.SeciliDil = "English" Then
            Me.chkSecili.Text = "Update for the SELECTED (" & SecilenItemSayisi.ToString() & ") files in the list"
        End If
        Me.btnKapat.Focus()
    End Sub


    ''' <summary>
    ''' Paired labels in the two tag panels share one language index, so both columns show the same
    ''' caption.
    ''' </summary>
    Private Sub DilDegistir(ByVal DilDosyasi As String)
        With Me.Dil
            Me.lblTag1Title.Text = .GetDil(34)
            Me.lblTag2Title.Text = .GetDil(34)
            Me.lblTag1Year.Text = .GetDil(8)
            Me.Label3.Text = .GetDil(8)
            Me.lblTag2Genre.Text = .GetDil(7)
            Me.lblTag1Genre.Text = .GetDil(7)
            Me.lblTag1Comment.Text = .GetDil(9)
            Me.lblTag2Comment.Text = .GetDil(9)
            Me.chkHepsiniEtkisizlestir1.Text = .GetDil(35)
            Me.chkHepsiniEtkisizlestir2.Text = .GetDil(35)
            Me.btnCopyTag1.Text = .GetDil(39)
            Me.btnCopyTag2.Text = .GetDil(40)
            Me.chkTumListe.Text = .GetDil(41)
            Me.chkSecili.Text = .GetDil(42)
            Me.chkSadeceBuDosya.Text = .GetDil(45)
            Me.btnGuncelle.Text = .GetDil(43)
            Me.btnKapat.Text = .GetDil(44)
        End With
    End Sub


    ''' <summary>
    ''' Fills each tag's boxes only when the file has that tag.
    ''' </summary>
    Private Sub KutulariDoldur(ByVal Dosya As String)
        Try
            With Me.Mp3Dosyasi
                .Read(Dosya)
                If .ID3v1Tag.WriteFlag = True Then
                    Me.txtTag1Track.Text = .ID3v1Tag.TrackNum
                    Me.txtTag1Title.Text = .ID3v1Tag.Title
                    Me.txtTag1Artist.Text = .ID3v1Tag.Artist
                    Me.txtTag1Album.Text = .ID3v1Tag.Album
                    Me.txtTag1Year.Text = .ID3v1Tag.Year
                    ' ID3v1 picks the matching genre entry from the list, while ID3v2 below sets
                    ' the combo's free text, so a v2 genre outside the list still shows.
                    Me.cmbTag1Genre.SelectedItem = .ID3v1Tag.GenreName
                    Me.txtTag1Comment.Text = .ID3v1Tag.Comments
                End If
                If .ID3v23Tag.WriteFlag = True Then
                    Me.txtTag2Track.Text = .ID3v23Tag.TrackNum
                    Me.txtTag2Title.Text = .ID3v23Tag.Title
                    Me.txtTag2Artist.Text = .ID3v23Tag.Artist
                    Me.txtTag2Album.Text = .ID3v23Tag.Album
                    Me.txtTag2Year.Text = .ID3v23Tag.Year
                    Me.cmbTag2Genre.Text = .ID3v23Tag.Genre
                    Me.txtTag2Comment.Text = .ID3v23Tag.Comments
                End If
                ' CheckedChanged fires only when the value changes, so the panel and picture
                ' states are set here as well, in case the box already held this value.
                Me.chkID3v1Tag.Checked = .ID3v1Tag.WriteFlag
                Me.chkID3v2Tag.Checked = .ID3v23Tag.WriteFlag
                Me.Panel1.Enabled = .ID3v1Tag.WriteFlag
                Me.Panel2.Enabled = .ID3v23Tag.WriteFlag
                Me.PicButonlariGizleGoster(Me.Panel1, Not Me.chkID3v1Tag.Checked)
                Me.PicButonlariGizleGoster(Me.Panel2, Not Me.chkID3v2Tag.Checked)
            End With
        Catch ex As Exception
            ' Error number 9 shows its own message, any other error its text. Every failure closes
            ' the dialog.
            If Err.Number = 9 Then MsgBox("Bu dosyada ID3 Tag hatası var. Üzerinde işlem yapılamıyor. Nedeni, ID3v2 tagının aktif ve tüm alanların tamamen boş olması." & vbNewLine & vbNewLine & "This file has ID3 error. Couldn't process on it. Caused by ID3v2 Tag which is active and all ID3v2 fields are null.", MsgBoxStyle.Exclamation) Else MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            ' Closing here, together with the Closing handler, resets the caller's flag even when
            ' reading fails.
            Me.Close()
        End Try
    End Sub


    ''' <summary>
    ''' An empty entry at index 0 shifts every genre by one, so list index = genre number + 1; for
    ''' example, genre 0 sits at index 1. Both combos get the identical list, which is what lets the
    ''' copy buttons move a SelectedIndex between them.
    ''' </summary>
    Private Sub CmbGenreDoldur()
        Me.cmbTag1Genre.Items.Add("")
        Me.cmbTag2Genre.Items.Add("")
        For i As Byte = 0 To 146
            Me.cmbTag1Genre.Items.Add(HundredMilesSoftware.UltraID3Lib.UltraID3.GetGenreName(i))
            Me.cmbTag2Genre.Items.Add(HundredMilesSoftware.UltraID3Lib.UltraID3.GetGenreName(i))
        Next
    End Sub


    '----------------
    Private Sub EnableDisableButonYap()

        ' Only pictures nested exactly as form, then group box, then panel are wired. This must
        ' run once: a second run would attach each handler again, so one click would toggle twice
        ' and end unchanged.
        For Each Ctrl In Me.Controls
            If TypeOf Ctrl Is GroupBox Then
                Dim Gbx As GroupBox = CType(Ctrl, GroupBox)
                For Each Pnl In Gbx.Controls
                    If TypeOf Pnl Is Panel Then
                        For Each C In Pnl.Controls
                            If TypeOf C Is PictureBox Then
                                '//// Örneğin ilgili PIC e tıklanınca ilgili Textbox ın disable ve enable edilmesi.
                                AddHandler CType(C, PictureBox).MouseUp, AddressOf Me.PictureEnableDisable
                                AddHandler CType(C, PictureBox).Click, AddressOf Me.picClick
                            End If
                        Next
                    End If
                Next
            End If
        Next

    End Sub

    '----------------
    Private Sub ToolTipAta(Optional ByVal PicBox As PictureBox = Nothing)
        ' With one picture, the text describes the action after the pending toggle, because
        ' picClick runs before the MouseUp that flips the border. Without an argument, the text
        ' follows the current border: Fixed3D, meaning disabled, offers "enable". Index 37 takes
        ' the place of "Etkisizleştir" and 38 that of "Etkinleştir". A language other than these
        ' two sets no tooltip.
        If PicBox IsNot Nothing Then
            Dim Yazi As String = Me.YataydaLabelBul(PicBox)
            If PicBox.BorderStyle = BorderStyle.Fixed3D Then
                If Me.Dil.SeciliDil = "Türkçe" Then
                    Me.ToolTip1.SetToolTip(PicBox, Yazi & " Etkisizleştir")
                ElseIf Me.Dil.SeciliDil = "English" Then
                    Me.ToolTip1.SetToolTip(PicBox, Yazi & " " & Me.Dil.GetDil(37))
                End If
            Else
                If Me.Dil.SeciliDil = "Türkçe" Then
                    Me.ToolTip1.SetToolTip(PicBox, Yazi & " Etkinleştir")
                ElseIf Me.Dil.SeciliDil = "English" Then
                    Me.ToolTip1.SetToolTip(PicBox, Yazi & " " & Me.Dil.GetDil(38))
                End If
            End If
        Else
            For Each Ctrl In Me.Controls
                If TypeOf Ctrl Is GroupBox Then
                    Dim Gbx As GroupBox = CType(Ctrl, GroupBox)
                    For Each Pnl In Gbx.Controls
                        If TypeOf Pnl Is Panel Then
                            For Each C In Pnl.Controls
                                If TypeOf C Is PictureBox Then
                                    PicBox = CType(C, PictureBox)
                                    Dim Yazi As String = Me.YataydaLabelBul(PicBox)
                                    If PicBox.BorderStyle = BorderStyle.Fixed3D Then
                                        If Me.Dil.SeciliDil = "Türkçe" Then
                                            Me.ToolTip1.SetToolTip(PicBox, Yazi & " Etkinleştir")
                                        ElseIf Me.Dil.SeciliDil = "English" Then
                                            Me.ToolTip1.SetToolTip(PicBox, Yazi & " " & Me.Dil.GetDil(38))
                                        End If
                                    Else
                                        If Me.Dil.SeciliDil = "Türkçe" Then
                                            Me.ToolTip1.SetToolTip(PicBox, Yazi & " Etkisizleştir")
                                        ElseIf Me.Dil.SeciliDil = "English" Then
                                            Me.ToolTip1.SetToolTip(PicBox, Yazi & " " & Me.Dil.GetDil(37))
                                        End If
                                    End If
                                End If
                            Next
                        End If
                    Next
                End If
            Next
        End If
    End Sub

    '----------------
    Private Function YataydaLabelBul(ByVal PicBox As PictureBox) As String

        ' Searches every panel of every group box and returns the first label whose Y equals the
        ' picture's Y. Locations are relative to each panel, so a row in another panel at the same
        ' height can match first. Returns an empty string when nothing matches.
        For Each Gbx In Me.Controls
            If TypeOf Gbx Is GroupBox Then
                For Each pnl In Gbx.Controls
                    If TypeOf pnl Is Panel Then
                        For Each lbl In pnl.Controls
                            If TypeOf lbl Is Label Then
                                Dim lb As Label = CType(lbl, Label)
                                If lb.Location.Y = PicBox.Location.Y Then
                                    Return lb.Text
                                End If
                            End If
                        Next
                    End If
                Next
            End If
        Next

        Return ""
    End Function

    '----------------
    Private Sub PictureEnableDisable(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim PicBox As PictureBox = CType(sender, PictureBox)
        ' The border is the only stored on/off state of a field: Fixed3D means disabled, None
        ' means enabled. The update reads the resulting Enabled flags of the boxes.
        If PicBox.BorderStyle = BorderStyle.None Then
            PicBox.BorderStyle = BorderStyle.Fixed3D
        Else
            PicBox.BorderStyle = BorderStyle.None
        End If

        For Each gbx In Me.Controls
            If TypeOf gbx Is GroupBox Then
                Dim GroupBox As GroupBox = CType(gbx, GroupBox)
                For Each pnl In GroupBox.Controls
                    If TypeOf pnl Is Panel Then
                        For Each c1 In pnl.Controls
                            If TypeOf c1 Is TextBox Or TypeOf c1 Is ComboBox Then
                                Dim txt As TextBox
                                Dim cmb As ComboBox
                                If TypeOf c1 Is TextBox Then txt = CType(c1, TextBox) Else cmb = CType(c1, ComboBox)
                                ' The field sits one pixel above its picture; for example, a
                                ' picture at Y=41 pairs with a box at Y=40. Exit For leaves only
                                ' the current panel's loop, so the other panels are still
                                ' searched.
                                If PicBox.Location.Y - 1 = c1.Location.Y Then
                                    If TypeOf c1 Is TextBox Then
                                        If PicBox.BorderStyle = BorderStyle.Fixed3D Then
                                            txt.Enabled = False
                                            txt.BackColor = SystemColors.Control
                                        Else
                                            txt.Enabled = True
                                            ' Beige marks an editable field, and
                                            ' SystemColors.Control marks a disabled one.
                                            txt.BackColor = Color.Beige
                                        End If
                                    Else
                                        If PicBox.BorderStyle = BorderStyle.Fixed3D Then
                                            cmb.Enabled = False
                                            cmb.BackColor = SystemColors.Control
                                        Else
                                            cmb.Enabled = True
                                            cmb.BackColor = Color.Beige
                                        End If
                                    End If
                                    Exit For
                                End If
                            End If
                        Next
                    End If
                Next
            End If
        Next
    End Sub

    '----------------
    Private Sub picClick(ByVal sender As Object, ByVal e As EventArgs)
        Me.ToolTipAta(CType(sender, PictureBox))
    End Sub

    '----------------
    Private Sub chkHepsiniEtkisizlestir1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkHepsiniEtkisizlestir1.CheckedChanged
        ' Index 36 stands for "Hepsini Etkinleştir" and 35 for "Hepsini Etkisizleştir", as the
        ' Turkish branches show.
        If Me.chkHepsiniEtkisizlestir1.Checked Then
            If Me.Dil.SeciliDil = "Türkçe" Then
                Me.chkHepsiniEtkisizlestir1.Text = "Hepsini Etkinleştir"
            ElseIf Me.Dil.SeciliDil = "English" Then
                Me.chkHepsiniEtkisizlestir1.Text = Me.Dil.GetDil(36)
            End If
        Else
            If Me.Dil.SeciliDil = "Türkçe" Then
                Me.chkHepsiniEtkisizlestir1.Text = "Hepsini Etkisizleştir"
            ElseIf Me.Dil.SeciliDil = "English" Then
                Me.chkHepsiniEtkisizlestir1.Text = Me.Dil.GetDil(35)
            End If
        End If
        For Each c As Object In Me.Panel1.Controls
            ' Only the pictures whose field is not yet in the chosen state are switched, so a field
            ' that was switched off by hand stays off. As in a real click, the tooltip is set
            ' before the switch. The event argument is not used by PictureEnableDisable, so
            ' Nothing is accepted.
            If TypeOf c Is PictureBox AndAlso (CType(c, PictureBox).BorderStyle = BorderStyle.None) = Me.chkHepsiniEtkisizlestir1.Checked Then
                Me.picClick(c, e)
                Me.PictureEnableDisable(c, Nothing)
            End If
        Next
    End Sub

    '----------------
    Private Sub chkHepsiniEtkisizlestir2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkHepsiniEtkisizlestir2.CheckedChanged
        ' Same as the handler for Panel1, applied to the ID3v2 panel.
        If Me.chkHepsiniEtkisizlestir2.Checked Then
            If Me.Dil.SeciliDil = "Türkçe" Then
                Me.chkHepsiniEtkisizlestir2.Text = "Hepsini Etkinleştir"
            ElseIf Me.Dil.SeciliDil = "English" Then
                Me.chkHepsiniEtkisizlestir2.Text = Me.Dil.GetDil(36)
            End If
        Else
            If Me.Dil.SeciliDil = "Türkçe" Then
                Me.chkHepsiniEtkisizlestir2.Text = "Hepsini Etkisizleştir"
            ElseIf Me.Dil.SeciliDil = "English" Then
                Me.chkHepsiniEtkisizlestir2.Text = Me.Dil.GetDil(35)
            End If
        End If
        For Each c As Object In Me.Panel2.Controls
            If TypeOf c Is PictureBox AndAlso (CType(c, PictureBox).BorderStyle = BorderStyle.None) = Me.chkHepsiniEtkisizlestir2.Checked Then
                Me.picClick(c, e)
                Me.PictureEnableDisable(c, Nothing)
            End If
        Next
    End Sub

    '----------------
    Private Function EtkisizOlmayanVarMi(ByVal PNL As Panel) As Boolean
        ' True when at least one picture in the panel still has no border, meaning at least one
        ' field is enabled. An empty panel gives False.
        Dim Varmi As Boolean = False
        For Each c As Object In PNL.Controls
            If TypeOf c Is PictureBox Then
                If CType(c, PictureBox).BorderStyle = BorderStyle.None Then
                    Varmi = True
                End If
            End If
        Next
        Return Varmi
    End Function

    '----------------
    Private Sub btnCopyTag2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyTag2.Click
        ' Copies the ID3v1 values into the ID3v2 boxes; comments are not copied. Disabled target
        ' boxes take the text too, but the update skips them.
        Me.txtTag2Title.Text = Me.txtTag1Title.Text
        Me.txtTag2Artist.Text = Me.txtTag1Artist.Text
        Me.txtTag2Album.Text = Me.txtTag1Album.Text
        ' If the v2 genre was typed text not in the list, SelectedIndex is -1, and copying -1
        ' clears the selection on the other side.
        Me.cmbTag2Genre.SelectedIndex = Me.cmbTag1Genre.SelectedIndex
        Me.txtTag2Track.Text = Me.txtTag1Track.Text
        Me.txtTag2Year.Text = Me.txtTag1Year.Text
    End Sub

    '----------------
    Private Sub btnCopyTag1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyTag1.Click
        ' Mirror of btnCopyTag2_Click, copying the ID3v2 values into the ID3v1 boxes.
        Me.txtTag1Title.Text = Me.txtTag2Title.Text
        Me.txtTag1Artist.Text = Me.txtTag2Artist.Text
        Me.txtTag1Album.Text = Me.txtTag2Album.Text
        Me.cmbTag1Genre.SelectedIndex = Me.cmbTag2Genre.SelectedIndex
        Me.txtTag1Track.Text = Me.txtTag2Track.Text
        Me.txtTag1Year.Text = Me.txtTag2Year.Text
    End Sub

    '----------------
    Private Sub btnGuncelle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuncelle.Click
        With Me.BeniCagiranForm
            Dim ListDosyalar As ListView = .lstDosyalar
            Dim Dizin As String = .FBD.SelectedPath & "\"

            Me.ProgressBar1.Step = 1
            Me.ProgressBar1.Value = 0
            Me.ProgressBar1.Minimum = 0
            Me.lblStatus.Visible = False
            Dim DosyaSayisi As Integer
            Dim i As Integer

            ' The whole-list option first selects every item, so the loop below can walk
            ' SelectedItems for both list modes. For example, with 5 items, the whole list gives 5
            ' files, and 2 selected items with the selected option gives 2.
            If Me.chkTumListe.Checked = True Then
                For i = 0 To ListDosyalar.Items.Count - 1
                    ListDosyalar.Items(i).Selected = True
                Next
                DosyaSayisi = ListDosyalar.Items.Count
            ElseIf Me.chkSecili.Checked = True Then
                DosyaSayisi = ListDosyalar.SelectedItems.Count
            Else
                ' In single-file mode the target is Me.Dosya, the file this dialog shows.
                DosyaSayisi = 1
            End If

            Me.ProgressBar1.Maximum = DosyaSayisi

            For i = 0 To DosyaSayisi - 1
                Dim DosyaAdi As String = If(Me.chkSadeceBuDosya.Checked, Me.Dosya, Dizin & ListDosyalar.SelectedItems(i).Text)
                With Me.Mp3Dosyasi
                    ' Reading each file again loads its own values, so any field left disabled is
                    ' written back unchanged for that file.
                    .Read(DosyaAdi)
                    If Me.chkID3v2Tag.Checked = True Then
                        If Me.txtTag2Track.Enabled Then .ID3v23Tag.TrackNum = Me.txtTag2Track.Text
                        If Me.txtTag2Title.Enabled Then .ID3v23Tag.Title = Me.txtTag2Title.Text
                        If Me.txtTag2Artist.Enabled Then .ID3v23Tag.Artist = Me.txtTag2Artist.Text
                        If Me.txtTag2Album.Enabled Then .ID3v23Tag.Album = Me.txtTag2Album.Text
                        If Me.txtTag2Year.Enabled Then .ID3v23Tag.Year = Me.txtTag2Year.Text
                        If Me.cmbTag2Genre.Enabled Then .ID3v23Tag.Genre = Me.cmbTag2Genre.Text
                        ' The fixed comment replaces the file's comment whenever any field of the
                        ' panel is still enabled.
                        If Me.EtkisizOlmayanVarMi(Panel2) Then .ID3v23Tag.Comments = "CreatedBy:Mass Mp3 Tagger v1.0 [Freeware]"
                        .ID3v23Tag.WriteFlag = True
                    Else
                        .ID3v23Tag.WriteFlag = False
                        'writeflag de yazıyordur mu derdimiz buysa yazmasını zorlayalım. 
                        'Kısmi yazmalarda writeflag zaten olduğu için sorun kalmıyor.
                        .Write()
                        .Read(DosyaAdi)
                    End If
                    If Me.chkID3v1Tag.Checked = True Then
                        If Me.txtTag1Track.Enabled Then .ID3v1Tag.TrackNum = Me.txtTag1Track.Text
                        If Me.txtTag1Title.Enabled Then .ID3v1Tag.Title = Me.txtTag1Title.Text
                        If Me.txtTag1Artist.Enabled Then .ID3v1Tag.Artist = Me.txtTag1Artist.Text
                        If Me.txtTag1Album.Enabled Then .ID3v1Tag.Album = Me.txtTag1Album.Text
                        If Me.txtTag1Year.Enabled Then .ID3v1Tag.Year = Me.txtTag1Year.Text
                        ' SetGenre receives the selected entry's text; with no selection, the cast
                        ' yields Nothing.
                        If Me.cmbTag1Genre.Enabled Then .ID3v1Tag.SetGenre(CType(Me.cmbTag1Genre.SelectedItem, String))
                        If Me.EtkisizOlmayanVarMi(Panel1) Then .ID3v1Tag.Comments = "CreatedBy:Mass Mp3 Tagger"
                        .ID3v1Tag.WriteFlag = True
                    Else
                        .ID3v1Tag.WriteFlag = False
                    End If
                    'id3v2 de Write false olmuşsa update için 125 deki write sadece ID3v1 için olabilir. burayı her halukarda çağırıyoruz
                    'writeflag lere göre write zaten editliyecek alanlar.
                    .Write()
                End With
                ' Advances one step per written file.
                Me.ProgressBar1.Value = i + 1
                Me.ProgressBar1.Refresh()
            Next
            Me.ProgressBar1.Value = Me.ProgressBar1.Maximum
            Me.ProgressBar1.Refresh()
            If Me.Dil.SeciliDil = "Türkçe" Then
                ' After a completed For loop, i is one past its last value, so it equals the file
                ' count; for example, 3 files give "3". With zero files, the loop never runs and i
                ' stays 0.
                Me.lblStatus.Text = i & "  Adet  Mp3  Tag  Güncellendi"
            ElseIf Me.Dil.SeciliDil = "English" Then
                Me.lblStatus.Text = i & "  Mp3  Tag  Updated"
            End If
            .StatusBar1.Text = Me.lblStatus.Text
            Me.lblStatus.Visible = True
        End With
        Me.Close()
    End Sub

    '----------------
    Private Sub btnKapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKapat.Click
        Me.Close()
    End Sub

    '----------------
    Private Sub chkID3v1Tag_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkID3v1Tag.CheckedChanged
        ' Turning a tag off disables its whole panel and hides its pictures; the borders, and so
        ' the per-field states, are kept for when it is turned on again.
        If Me.chkID3v1Tag.Checked = True Then
            Me.Panel1.Enabled = True
        Else
            Me.Panel1.Enabled = False
        End If
        Me.PicButonlariGizleGoster(Me.Panel1, Not Me.chkID3v1Tag.Checked)
    End Sub

    '----------------
    Private Sub chkID3v2Tag_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkID3v2Tag.CheckedChanged
        If Me.chkID3v2Tag.Checked = True Then
            Me.Panel2.Enabled = True
        Else
            Me.Panel2.Enabled = False
        End If
        Me.PicButonlariGizleGoster(Me.Panel2, Not Me.chkID3v2Tag.Checked)
    End Sub

    '----------------
    Private Sub PicButonlariGizleGoster(ByVal Pnl As Panel, ByVal GizleyeyimMi As Boolean)
        ' True hides, False shows; only PictureBox children are touched.
        For Each c In Pnl.Controls
            If TypeOf c Is PictureBox Then
                If GizleyeyimMi Then CType(c, PictureBox).Hide() Else CType(c, PictureBox).Show()
            End If
        Next
    End Sub

    '----------------
    Private Sub btnDosyaBilgisi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDosyaBilgisi.Click
        ' ShowDialog blocks, so the wait cursor stays on this form until the info form is closed
        ' and disposed.
        Me.Cursor = Cursors.WaitCursor
        Dim FormDosyaBilgisi As New frmDosyaBilgisi(Me.Dosya, Me)
        FormDosyaBilgisi.ShowDialog()
        FormDosyaBilgisi.Dispose()
        Me.Cursor = Cursors.Default
    End Sub

    '----------------
    Private Sub DosyaID3Ozellikler_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Runs on every close path: Load, a failed read, the update, the close button and the
        ' window's own close.
        Me.BeniCagiranForm.DosyaOzellikleriAcikMi = False
    End Sub
End Class
