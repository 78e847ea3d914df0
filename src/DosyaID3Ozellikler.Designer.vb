Partial Class DosyaID3Ozellikler
    Inherits System.Windows.Forms.Form


    '//// Overrided Methods ////


    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents gbxTag1 As System.Windows.Forms.GroupBox
    Friend WithEvents gbxTag2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtFileName As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnGuncelle As System.Windows.Forms.Button
    Friend WithEvents btnKapat As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents chkTumListe As System.Windows.Forms.RadioButton
    Friend WithEvents chkSecili As System.Windows.Forms.RadioButton
    Friend WithEvents chkSadeceBuDosya As System.Windows.Forms.RadioButton
    Friend WithEvents chkID3v1Tag As ucOzelCheckBox
    Friend WithEvents chkID3v2Tag As ucOzelCheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents picGenre1 As System.Windows.Forms.PictureBox
    Friend WithEvents picComment1 As System.Windows.Forms.PictureBox
    Friend WithEvents picYear1 As System.Windows.Forms.PictureBox
    Friend WithEvents picAlbum1 As System.Windows.Forms.PictureBox
    Friend WithEvents picArtist1 As System.Windows.Forms.PictureBox
    Friend WithEvents picTitle1 As System.Windows.Forms.PictureBox
    Friend WithEvents txtTag1Comment As System.Windows.Forms.TextBox
    Friend WithEvents txtTag1Album As System.Windows.Forms.TextBox
    Friend WithEvents cmbTag1Genre As System.Windows.Forms.ComboBox
    Friend WithEvents lblTag1Comment As System.Windows.Forms.Label
    Friend WithEvents lblTag1Genre As System.Windows.Forms.Label
    Friend WithEvents lblTag1Year As System.Windows.Forms.Label
    Friend WithEvents txtTag1Year As System.Windows.Forms.TextBox
    Friend WithEvents lblTag1Album As System.Windows.Forms.Label
    Friend WithEvents lblTag1Artist As System.Windows.Forms.Label
    Friend WithEvents txtTag1Artist As System.Windows.Forms.TextBox
    Friend WithEvents txtTag1Title As System.Windows.Forms.TextBox
    Friend WithEvents txtTag1Track As System.Windows.Forms.TextBox
    Friend WithEvents lblTag1Track As System.Windows.Forms.Label
    Friend WithEvents picTrack1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblTag1Title As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents picComment2 As System.Windows.Forms.PictureBox
    Friend WithEvents picGenre2 As System.Windows.Forms.PictureBox
    Friend WithEvents picYear2 As System.Windows.Forms.PictureBox
    Friend WithEvents picAlbum2 As System.Windows.Forms.PictureBox
    Friend WithEvents picTitle2 As System.Windows.Forms.PictureBox
    Friend WithEvents picTrack2 As System.Windows.Forms.PictureBox
    Friend WithEvents picArtist2 As System.Windows.Forms.PictureBox
    Friend WithEvents txtTag2Year As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtTag2Album As System.Windows.Forms.TextBox
    Friend WithEvents txtTag2Track As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblTag2Title As System.Windows.Forms.Label
    Friend WithEvents cmbTag2Genre As System.Windows.Forms.ComboBox
    Friend WithEvents lblTag2Comment As System.Windows.Forms.Label
    Friend WithEvents txtTag2Comment As System.Windows.Forms.TextBox
    Friend WithEvents lblTag2Genre As System.Windows.Forms.Label
    Friend WithEvents lblTag2Album As System.Windows.Forms.Label
    Friend WithEvents lblTag2Artist As System.Windows.Forms.Label
    Friend WithEvents txtTag2Artist As System.Windows.Forms.TextBox
    Friend WithEvents txtTag2Title As System.Windows.Forms.TextBox
    Friend WithEvents btnCopyTag1 As System.Windows.Forms.Button
    Friend WithEvents chkHepsiniEtkisizlestir2 As ucOzelCheckBox
    Friend WithEvents btnCopyTag2 As System.Windows.Forms.Button
    Friend WithEvents chkHepsiniEtkisizlestir1 As ucOzelCheckBox
    Friend WithEvents btnDosyaBilgisi As System.Windows.Forms.Button

#Region " WINDOWS FORM DESIGNER TARAFINDAN EKLENEN KODLAR REGION İÇİNDEDİR"
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DosyaID3Ozellikler))
        Me.gbxTag1 = New System.Windows.Forms.GroupBox
        Me.chkID3v1Tag = New Mass_MP3_Tagger.ucOzelCheckBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnCopyTag2 = New System.Windows.Forms.Button
        Me.chkHepsiniEtkisizlestir1 = New Mass_MP3_Tagger.ucOzelCheckBox
        Me.picGenre1 = New System.Windows.Forms.PictureBox
        Me.picComment1 = New System.Windows.Forms.PictureBox
        Me.picYear1 = New System.Windows.Forms.PictureBox
        Me.picAlbum1 = New System.Windows.Forms.PictureBox
        Me.picArtist1 = New System.Windows.Forms.PictureBox
        Me.picTitle1 = New System.Windows.Forms.PictureBox
        Me.txtTag1Comment = New System.Windows.Forms.TextBox
        Me.txtTag1Album = New System.Windows.Forms.TextBox
        Me.cmbTag1Genre = New System.Windows.Forms.ComboBox
        Me.lblTag1Comment = New System.Windows.Forms.Label
        Me.lblTag1Genre = New System.Windows.Forms.Label
        Me.lblTag1Year = New System.Windows.Forms.Label
        Me.txtTag1Year = New System.Windows.Forms.TextBox
        Me.lblTag1Album = New System.Windows.Forms.Label
        Me.lblTag1Artist = New System.Windows.Forms.Label
        Me.txtTag1Artist = New System.Windows.Forms.TextBox
        Me.txtTag1Title = New System.Windows.Forms.TextBox
        Me.txtTag1Track = New System.Windows.Forms.TextBox
        Me.lblTag1Track = New System.Windows.Forms.Label
        Me.picTrack1 = New System.Windows.Forms.PictureBox
        Me.lblTag1Title = New System.Windows.Forms.Label
        Me.btnGuncelle = New System.Windows.Forms.Button
        Me.gbxTag2 = New System.Windows.Forms.GroupBox
        Me.chkID3v2Tag = New Mass_MP3_Tagger.ucOzelCheckBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.picComment2 = New System.Windows.Forms.PictureBox
        Me.picGenre2 = New System.Windows.Forms.PictureBox
        Me.picYear2 = New System.Windows.Forms.PictureBox
        Me.picAlbum2 = New System.Windows.Forms.PictureBox
        Me.picTitle2 = New System.Windows.Forms.PictureBox
        Me.picTrack2 = New System.Windows.Forms.PictureBox
        Me.picArtist2 = New System.Windows.Forms.PictureBox
        Me.txtTag2Year = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtTag2Album = New System.Windows.Forms.TextBox
        Me.txtTag2Track = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblTag2Title = New System.Windows.Forms.Label
        Me.cmbTag2Genre = New System.Windows.Forms.ComboBox
        Me.lblTag2Comment = New System.Windows.Forms.Label
        Me.txtTag2Comment = New System.Windows.Forms.TextBox
        Me.lblTag2Genre = New System.Windows.Forms.Label
        Me.lblTag2Album = New System.Windows.Forms.Label
        Me.lblTag2Artist = New System.Windows.Forms.Label
        Me.txtTag2Artist = New System.Windows.Forms.TextBox
        Me.txtTag2Title = New System.Windows.Forms.TextBox
        Me.btnCopyTag1 = New System.Windows.Forms.Button
        Me.chkHepsiniEtkisizlestir2 = New Mass_MP3_Tagger.ucOzelCheckBox
        Me.txtFileName = New System.Windows.Forms.TextBox
        Me.btnKapat = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnDosyaBilgisi = New System.Windows.Forms.Button
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.lblStatus = New System.Windows.Forms.Label
        Me.chkTumListe = New System.Windows.Forms.RadioButton
        Me.chkSecili = New System.Windows.Forms.RadioButton
        Me.chkSadeceBuDosya = New System.Windows.Forms.RadioButton
        Me.gbxTag1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.gbxTag2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbxTag1
        '
        Me.gbxTag1.Controls.Add(Me.chkID3v1Tag)
        Me.gbxTag1.Controls.Add(Me.Panel1)
        Me.gbxTag1.Location = New System.Drawing.Point(0, 24)
        Me.gbxTag1.Name = "gbxTag1"
        Me.gbxTag1.Size = New System.Drawing.Size(261, 248)
        Me.gbxTag1.TabIndex = 2
        Me.gbxTag1.TabStop = False
        Me.gbxTag1.Text = "ID3v1 Tag"
        '
        'chkID3v1Tag
        '
        Me.chkID3v1Tag.BoldOlsunMu = Mass_MP3_Tagger.ucOzelCheckBox.enBoldOlsunMu.Evet
        Me.chkID3v1Tag.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkID3v1Tag.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkID3v1Tag.ItalikOlsunMu = Mass_MP3_Tagger.ucOzelCheckBox.enChkBoxItalicOlsunMu.Hayir
        Me.chkID3v1Tag.Location = New System.Drawing.Point(64, 24)
        Me.chkID3v1Tag.Name = "chkID3v1Tag"
        Me.chkID3v1Tag.Size = New System.Drawing.Size(80, 16)
        Me.chkID3v1Tag.TabIndex = 76
        Me.chkID3v1Tag.Text = "ID3v1 Tag"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnCopyTag2)
        Me.Panel1.Controls.Add(Me.chkHepsiniEtkisizlestir1)
        Me.Panel1.Controls.Add(Me.picGenre1)
        Me.Panel1.Controls.Add(Me.picComment1)
        Me.Panel1.Controls.Add(Me.picYear1)
        Me.Panel1.Controls.Add(Me.picAlbum1)
        Me.Panel1.Controls.Add(Me.picArtist1)
        Me.Panel1.Controls.Add(Me.picTitle1)
        Me.Panel1.Controls.Add(Me.txtTag1Comment)
        Me.Panel1.Controls.Add(Me.txtTag1Album)
        Me.Panel1.Controls.Add(Me.cmbTag1Genre)
        Me.Panel1.Controls.Add(Me.lblTag1Comment)
        Me.Panel1.Controls.Add(Me.lblTag1Genre)
        Me.Panel1.Controls.Add(Me.lblTag1Year)
        Me.Panel1.Controls.Add(Me.txtTag1Year)
        Me.Panel1.Controls.Add(Me.lblTag1Album)
        Me.Panel1.Controls.Add(Me.lblTag1Artist)
        Me.Panel1.Controls.Add(Me.txtTag1Artist)
        Me.Panel1.Controls.Add(Me.txtTag1Title)
        Me.Panel1.Controls.Add(Me.txtTag1Track)
        Me.Panel1.Controls.Add(Me.lblTag1Track)
        Me.Panel1.Controls.Add(Me.picTrack1)
        Me.Panel1.Controls.Add(Me.lblTag1Title)
        Me.Panel1.Location = New System.Drawing.Point(3, 16)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(255, 225)
        Me.Panel1.TabIndex = 79
        '
        'btnCopyTag2
        '
        Me.btnCopyTag2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCopyTag2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCopyTag2.Image = CType(resources.GetObject("btnCopyTag2.Image"), System.Drawing.Image)
        Me.btnCopyTag2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCopyTag2.Location = New System.Drawing.Point(136, 198)
        Me.btnCopyTag2.Name = "btnCopyTag2"
        Me.btnCopyTag2.Size = New System.Drawing.Size(112, 24)
        Me.btnCopyTag2.TabIndex = 91
        Me.btnCopyTag2.Text = "ID3v2`ye Kopyala"
        Me.btnCopyTag2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkHepsiniEtkisizlestir1
        '
        Me.chkHepsiniEtkisizlestir1.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkHepsiniEtkisizlestir1.BoldOlsunMu = Mass_MP3_Tagger.ucOzelCheckBox.enBoldOlsunMu.Hayir
        Me.chkHepsiniEtkisizlestir1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkHepsiniEtkisizlestir1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkHepsiniEtkisizlestir1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkHepsiniEtkisizlestir1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chkHepsiniEtkisizlestir1.Image = CType(resources.GetObject("chkHepsiniEtkisizlestir1.Image"), System.Drawing.Image)
        Me.chkHepsiniEtkisizlestir1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkHepsiniEtkisizlestir1.ItalikOlsunMu = Mass_MP3_Tagger.ucOzelCheckBox.enChkBoxItalicOlsunMu.Hayir
        Me.chkHepsiniEtkisizlestir1.Location = New System.Drawing.Point(8, 198)
        Me.chkHepsiniEtkisizlestir1.Name = "chkHepsiniEtkisizlestir1"
        Me.chkHepsiniEtkisizlestir1.Size = New System.Drawing.Size(120, 24)
        Me.chkHepsiniEtkisizlestir1.TabIndex = 92
        Me.chkHepsiniEtkisizlestir1.Text = "Hepsini Etkisizleştir"
        '
        'picGenre1
        '
        Me.picGenre1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picGenre1.Image = CType(resources.GetObject("picGenre1.Image"), System.Drawing.Image)
        Me.picGenre1.Location = New System.Drawing.Point(233, 129)
        Me.picGenre1.Name = "picGenre1"
        Me.picGenre1.Size = New System.Drawing.Size(19, 19)
        Me.picGenre1.TabIndex = 90
        Me.picGenre1.TabStop = False
        '
        'picComment1
        '
        Me.picComment1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picComment1.Image = CType(resources.GetObject("picComment1.Image"), System.Drawing.Image)
        Me.picComment1.Location = New System.Drawing.Point(233, 157)
        Me.picComment1.Name = "picComment1"
        Me.picComment1.Size = New System.Drawing.Size(19, 19)
        Me.picComment1.TabIndex = 89
        Me.picComment1.TabStop = False
        '
        'picYear1
        '
        Me.picYear1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picYear1.Image = CType(resources.GetObject("picYear1.Image"), System.Drawing.Image)
        Me.picYear1.Location = New System.Drawing.Point(107, 104)
        Me.picYear1.Name = "picYear1"
        Me.picYear1.Size = New System.Drawing.Size(19, 19)
        Me.picYear1.TabIndex = 88
        Me.picYear1.TabStop = False
        '
        'picAlbum1
        '
        Me.picAlbum1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picAlbum1.Image = CType(resources.GetObject("picAlbum1.Image"), System.Drawing.Image)
        Me.picAlbum1.Location = New System.Drawing.Point(233, 79)
        Me.picAlbum1.Name = "picAlbum1"
        Me.picAlbum1.Size = New System.Drawing.Size(19, 19)
        Me.picAlbum1.TabIndex = 87
        Me.picAlbum1.TabStop = False
        '
        'picArtist1
        '
        Me.picArtist1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picArtist1.Image = CType(resources.GetObject("picArtist1.Image"), System.Drawing.Image)
        Me.picArtist1.Location = New System.Drawing.Point(233, 55)
        Me.picArtist1.Name = "picArtist1"
        Me.picArtist1.Size = New System.Drawing.Size(19, 19)
        Me.picArtist1.TabIndex = 86
        Me.picArtist1.TabStop = False
        '
        'picTitle1
        '
        Me.picTitle1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picTitle1.Image = CType(resources.GetObject("picTitle1.Image"), System.Drawing.Image)
        Me.picTitle1.Location = New System.Drawing.Point(233, 31)
        Me.picTitle1.Name = "picTitle1"
        Me.picTitle1.Size = New System.Drawing.Size(19, 19)
        Me.picTitle1.TabIndex = 85
        Me.picTitle1.TabStop = False
        '
        'txtTag1Comment
        '
        Me.txtTag1Comment.BackColor = System.Drawing.Color.Beige
        Me.txtTag1Comment.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTag1Comment.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTag1Comment.ForeColor = System.Drawing.Color.Gray
        Me.txtTag1Comment.Location = New System.Drawing.Point(60, 156)
        Me.txtTag1Comment.MaxLength = 30
        Me.txtTag1Comment.Name = "txtTag1Comment"
        Me.txtTag1Comment.ReadOnly = True
        Me.txtTag1Comment.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTag1Comment.Size = New System.Drawing.Size(168, 20)
        Me.txtTag1Comment.TabIndex = 79
        Me.txtTag1Comment.Text = "CreatedBy:Mass Mp3 Tagger v1.0"
        '
        'txtTag1Album
        '
        Me.txtTag1Album.BackColor = System.Drawing.Color.Beige
        Me.txtTag1Album.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTag1Album.Location = New System.Drawing.Point(60, 78)
        Me.txtTag1Album.Name = "txtTag1Album"
        Me.txtTag1Album.Size = New System.Drawing.Size(168, 20)
        Me.txtTag1Album.TabIndex = 76
        Me.txtTag1Album.Text = ""
        '
        'cmbTag1Genre
        '
        Me.cmbTag1Genre.BackColor = System.Drawing.Color.Beige
        Me.cmbTag1Genre.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTag1Genre.Location = New System.Drawing.Point(60, 128)
        Me.cmbTag1Genre.Name = "cmbTag1Genre"
        Me.cmbTag1Genre.Size = New System.Drawing.Size(168, 21)
        Me.cmbTag1Genre.Sorted = True
        Me.cmbTag1Genre.TabIndex = 77
        '
        'lblTag1Comment
        '
        Me.lblTag1Comment.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblTag1Comment.Location = New System.Drawing.Point(5, 157)
        Me.lblTag1Comment.Name = "lblTag1Comment"
        Me.lblTag1Comment.Size = New System.Drawing.Size(56, 16)
        Me.lblTag1Comment.TabIndex = 83
        Me.lblTag1Comment.Text = "Yorum"
        Me.lblTag1Comment.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTag1Genre
        '
        Me.lblTag1Genre.Location = New System.Drawing.Point(5, 129)
        Me.lblTag1Genre.Name = "lblTag1Genre"
        Me.lblTag1Genre.Size = New System.Drawing.Size(40, 16)
        Me.lblTag1Genre.TabIndex = 82
        Me.lblTag1Genre.Text = "Tarz"
        Me.lblTag1Genre.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTag1Year
        '
        Me.lblTag1Year.Location = New System.Drawing.Point(5, 104)
        Me.lblTag1Year.Name = "lblTag1Year"
        Me.lblTag1Year.Size = New System.Drawing.Size(40, 16)
        Me.lblTag1Year.TabIndex = 80
        Me.lblTag1Year.Text = "Yıl"
        Me.lblTag1Year.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTag1Year
        '
        Me.txtTag1Year.BackColor = System.Drawing.Color.Beige
        Me.txtTag1Year.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTag1Year.Location = New System.Drawing.Point(60, 103)
        Me.txtTag1Year.Name = "txtTag1Year"
        Me.txtTag1Year.Size = New System.Drawing.Size(40, 20)
        Me.txtTag1Year.TabIndex = 71
        Me.txtTag1Year.Text = ""
        Me.txtTag1Year.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblTag1Album
        '
        Me.lblTag1Album.Location = New System.Drawing.Point(5, 79)
        Me.lblTag1Album.Name = "lblTag1Album"
        Me.lblTag1Album.Size = New System.Drawing.Size(40, 16)
        Me.lblTag1Album.TabIndex = 78
        Me.lblTag1Album.Text = "Album"
        Me.lblTag1Album.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTag1Artist
        '
        Me.lblTag1Artist.Location = New System.Drawing.Point(6, 55)
        Me.lblTag1Artist.Name = "lblTag1Artist"
        Me.lblTag1Artist.Size = New System.Drawing.Size(32, 16)
        Me.lblTag1Artist.TabIndex = 75
        Me.lblTag1Artist.Text = "Artist"
        Me.lblTag1Artist.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTag1Artist
        '
        Me.txtTag1Artist.BackColor = System.Drawing.Color.Beige
        Me.txtTag1Artist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTag1Artist.Location = New System.Drawing.Point(60, 54)
        Me.txtTag1Artist.Name = "txtTag1Artist"
        Me.txtTag1Artist.Size = New System.Drawing.Size(168, 20)
        Me.txtTag1Artist.TabIndex = 73
        Me.txtTag1Artist.Text = ""
        '
        'txtTag1Title
        '
        Me.txtTag1Title.BackColor = System.Drawing.Color.Beige
        Me.txtTag1Title.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTag1Title.Location = New System.Drawing.Point(60, 30)
        Me.txtTag1Title.Name = "txtTag1Title"
        Me.txtTag1Title.Size = New System.Drawing.Size(168, 20)
        Me.txtTag1Title.TabIndex = 70
        Me.txtTag1Title.Text = ""
        '
        'txtTag1Track
        '
        Me.txtTag1Track.BackColor = System.Drawing.Color.Beige
        Me.txtTag1Track.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTag1Track.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtTag1Track.Location = New System.Drawing.Point(205, 6)
        Me.txtTag1Track.Name = "txtTag1Track"
        Me.txtTag1Track.Size = New System.Drawing.Size(24, 20)
        Me.txtTag1Track.TabIndex = 74
        Me.txtTag1Track.Text = ""
        Me.txtTag1Track.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblTag1Track
        '
        Me.lblTag1Track.Location = New System.Drawing.Point(160, 7)
        Me.lblTag1Track.Name = "lblTag1Track"
        Me.lblTag1Track.Size = New System.Drawing.Size(45, 16)
        Me.lblTag1Track.TabIndex = 81
        Me.lblTag1Track.Text = "Track #"
        Me.lblTag1Track.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picTrack1
        '
        Me.picTrack1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picTrack1.Image = CType(resources.GetObject("picTrack1.Image"), System.Drawing.Image)
        Me.picTrack1.Location = New System.Drawing.Point(233, 7)
        Me.picTrack1.Name = "picTrack1"
        Me.picTrack1.Size = New System.Drawing.Size(19, 19)
        Me.picTrack1.TabIndex = 84
        Me.picTrack1.TabStop = False
        '
        'lblTag1Title
        '
        Me.lblTag1Title.Location = New System.Drawing.Point(5, 31)
        Me.lblTag1Title.Name = "lblTag1Title"
        Me.lblTag1Title.Size = New System.Drawing.Size(56, 16)
        Me.lblTag1Title.TabIndex = 72
        Me.lblTag1Title.Text = "Şarkı Adı"
        Me.lblTag1Title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnGuncelle
        '
        Me.btnGuncelle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGuncelle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGuncelle.Image = CType(resources.GetObject("btnGuncelle.Image"), System.Drawing.Image)
        Me.btnGuncelle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGuncelle.Location = New System.Drawing.Point(243, 278)
        Me.btnGuncelle.Name = "btnGuncelle"
        Me.btnGuncelle.Size = New System.Drawing.Size(96, 32)
        Me.btnGuncelle.TabIndex = 30
        Me.btnGuncelle.Text = "GÜNCELLE"
        Me.btnGuncelle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnGuncelle, "Update")
        '
        'gbxTag2
        '
        Me.gbxTag2.Controls.Add(Me.chkID3v2Tag)
        Me.gbxTag2.Controls.Add(Me.Panel2)
        Me.gbxTag2.Location = New System.Drawing.Point(264, 24)
        Me.gbxTag2.Name = "gbxTag2"
        Me.gbxTag2.Size = New System.Drawing.Size(280, 248)
        Me.gbxTag2.TabIndex = 3
        Me.gbxTag2.TabStop = False
        Me.gbxTag2.Text = "ID3v2 Tag"
        '
        'chkID3v2Tag
        '
        Me.chkID3v2Tag.BoldOlsunMu = Mass_MP3_Tagger.ucOzelCheckBox.enBoldOlsunMu.Evet
        Me.chkID3v2Tag.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkID3v2Tag.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkID3v2Tag.ItalikOlsunMu = Mass_MP3_Tagger.ucOzelCheckBox.enChkBoxItalicOlsunMu.Hayir
        Me.chkID3v2Tag.Location = New System.Drawing.Point(63, 21)
        Me.chkID3v2Tag.Name = "chkID3v2Tag"
        Me.chkID3v2Tag.Size = New System.Drawing.Size(80, 16)
        Me.chkID3v2Tag.TabIndex = 77
        Me.chkID3v2Tag.Text = "ID3v2 Tag"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.picComment2)
        Me.Panel2.Controls.Add(Me.picGenre2)
        Me.Panel2.Controls.Add(Me.picYear2)
        Me.Panel2.Controls.Add(Me.picAlbum2)
        Me.Panel2.Controls.Add(Me.picTitle2)
        Me.Panel2.Controls.Add(Me.picTrack2)
        Me.Panel2.Controls.Add(Me.picArtist2)
        Me.Panel2.Controls.Add(Me.txtTag2Year)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.txtTag2Album)
        Me.Panel2.Controls.Add(Me.txtTag2Track)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.lblTag2Title)
        Me.Panel2.Controls.Add(Me.cmbTag2Genre)
        Me.Panel2.Controls.Add(Me.lblTag2Comment)
        Me.Panel2.Controls.Add(Me.txtTag2Comment)
        Me.Panel2.Controls.Add(Me.lblTag2Genre)
        Me.Panel2.Controls.Add(Me.lblTag2Album)
        Me.Panel2.Controls.Add(Me.lblTag2Artist)
        Me.Panel2.Controls.Add(Me.txtTag2Artist)
        Me.Panel2.Controls.Add(Me.txtTag2Title)
        Me.Panel2.Controls.Add(Me.btnCopyTag1)
        Me.Panel2.Controls.Add(Me.chkHepsiniEtkisizlestir2)
        Me.Panel2.Location = New System.Drawing.Point(3, 16)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(268, 228)
        Me.Panel2.TabIndex = 79
        '
        'picComment2
        '
        Me.picComment2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picComment2.Image = CType(resources.GetObject("picComment2.Image"), System.Drawing.Image)
        Me.picComment2.Location = New System.Drawing.Point(248, 150)
        Me.picComment2.Name = "picComment2"
        Me.picComment2.Size = New System.Drawing.Size(19, 19)
        Me.picComment2.TabIndex = 96
        Me.picComment2.TabStop = False
        '
        'picGenre2
        '
        Me.picGenre2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picGenre2.Image = CType(resources.GetObject("picGenre2.Image"), System.Drawing.Image)
        Me.picGenre2.Location = New System.Drawing.Point(248, 121)
        Me.picGenre2.Name = "picGenre2"
        Me.picGenre2.Size = New System.Drawing.Size(19, 19)
        Me.picGenre2.TabIndex = 95
        Me.picGenre2.TabStop = False
        '
        'picYear2
        '
        Me.picYear2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picYear2.Image = CType(resources.GetObject("picYear2.Image"), System.Drawing.Image)
        Me.picYear2.Location = New System.Drawing.Point(104, 97)
        Me.picYear2.Name = "picYear2"
        Me.picYear2.Size = New System.Drawing.Size(19, 19)
        Me.picYear2.TabIndex = 94
        Me.picYear2.TabStop = False
        '
        'picAlbum2
        '
        Me.picAlbum2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picAlbum2.Image = CType(resources.GetObject("picAlbum2.Image"), System.Drawing.Image)
        Me.picAlbum2.Location = New System.Drawing.Point(248, 74)
        Me.picAlbum2.Name = "picAlbum2"
        Me.picAlbum2.Size = New System.Drawing.Size(19, 19)
        Me.picAlbum2.TabIndex = 93
        Me.picAlbum2.TabStop = False
        '
        'picTitle2
        '
        Me.picTitle2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picTitle2.Image = CType(resources.GetObject("picTitle2.Image"), System.Drawing.Image)
        Me.picTitle2.Location = New System.Drawing.Point(248, 26)
        Me.picTitle2.Name = "picTitle2"
        Me.picTitle2.Size = New System.Drawing.Size(19, 19)
        Me.picTitle2.TabIndex = 92
        Me.picTitle2.TabStop = False
        '
        'picTrack2
        '
        Me.picTrack2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picTrack2.Image = CType(resources.GetObject("picTrack2.Image"), System.Drawing.Image)
        Me.picTrack2.Location = New System.Drawing.Point(248, 2)
        Me.picTrack2.Name = "picTrack2"
        Me.picTrack2.Size = New System.Drawing.Size(19, 19)
        Me.picTrack2.TabIndex = 91
        Me.picTrack2.TabStop = False
        '
        'picArtist2
        '
        Me.picArtist2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picArtist2.Image = CType(resources.GetObject("picArtist2.Image"), System.Drawing.Image)
        Me.picArtist2.Location = New System.Drawing.Point(248, 50)
        Me.picArtist2.Name = "picArtist2"
        Me.picArtist2.Size = New System.Drawing.Size(19, 19)
        Me.picArtist2.TabIndex = 90
        Me.picArtist2.TabStop = False
        '
        'txtTag2Year
        '
        Me.txtTag2Year.BackColor = System.Drawing.Color.Beige
        Me.txtTag2Year.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTag2Year.Location = New System.Drawing.Point(59, 96)
        Me.txtTag2Year.Name = "txtTag2Year"
        Me.txtTag2Year.Size = New System.Drawing.Size(40, 20)
        Me.txtTag2Year.TabIndex = 77
        Me.txtTag2Year.Text = ""
        Me.txtTag2Year.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(3, 97)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 16)
        Me.Label3.TabIndex = 89
        Me.Label3.Text = "Yıl"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTag2Album
        '
        Me.txtTag2Album.BackColor = System.Drawing.Color.Beige
        Me.txtTag2Album.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTag2Album.Location = New System.Drawing.Point(59, 73)
        Me.txtTag2Album.Name = "txtTag2Album"
        Me.txtTag2Album.Size = New System.Drawing.Size(184, 20)
        Me.txtTag2Album.TabIndex = 79
        Me.txtTag2Album.Text = ""
        '
        'txtTag2Track
        '
        Me.txtTag2Track.BackColor = System.Drawing.Color.Beige
        Me.txtTag2Track.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTag2Track.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtTag2Track.Location = New System.Drawing.Point(219, 1)
        Me.txtTag2Track.Name = "txtTag2Track"
        Me.txtTag2Track.Size = New System.Drawing.Size(24, 20)
        Me.txtTag2Track.TabIndex = 75
        Me.txtTag2Track.Text = ""
        Me.txtTag2Track.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(177, 2)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 16)
        Me.Label2.TabIndex = 88
        Me.Label2.Text = "Track #"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTag2Title
        '
        Me.lblTag2Title.Location = New System.Drawing.Point(3, 26)
        Me.lblTag2Title.Name = "lblTag2Title"
        Me.lblTag2Title.Size = New System.Drawing.Size(56, 16)
        Me.lblTag2Title.TabIndex = 87
        Me.lblTag2Title.Text = "Şarkı Adı"
        Me.lblTag2Title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbTag2Genre
        '
        Me.cmbTag2Genre.BackColor = System.Drawing.Color.Beige
        Me.cmbTag2Genre.Location = New System.Drawing.Point(59, 120)
        Me.cmbTag2Genre.Name = "cmbTag2Genre"
        Me.cmbTag2Genre.Size = New System.Drawing.Size(184, 21)
        Me.cmbTag2Genre.Sorted = True
        Me.cmbTag2Genre.TabIndex = 80
        '
        'lblTag2Comment
        '
        Me.lblTag2Comment.Location = New System.Drawing.Point(3, 150)
        Me.lblTag2Comment.Name = "lblTag2Comment"
        Me.lblTag2Comment.Size = New System.Drawing.Size(56, 16)
        Me.lblTag2Comment.TabIndex = 85
        Me.lblTag2Comment.Text = "Yorum"
        Me.lblTag2Comment.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTag2Comment
        '
        Me.txtTag2Comment.BackColor = System.Drawing.Color.Beige
        Me.txtTag2Comment.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTag2Comment.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTag2Comment.ForeColor = System.Drawing.Color.Gray
        Me.txtTag2Comment.Location = New System.Drawing.Point(59, 149)
        Me.txtTag2Comment.Multiline = True
        Me.txtTag2Comment.Name = "txtTag2Comment"
        Me.txtTag2Comment.ReadOnly = True
        Me.txtTag2Comment.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTag2Comment.Size = New System.Drawing.Size(184, 40)
        Me.txtTag2Comment.TabIndex = 81
        Me.txtTag2Comment.Text = "CreatedBy:Mass Mp3 Tagger v1.0 [Freeware]"
        '
        'lblTag2Genre
        '
        Me.lblTag2Genre.Location = New System.Drawing.Point(3, 121)
        Me.lblTag2Genre.Name = "lblTag2Genre"
        Me.lblTag2Genre.Size = New System.Drawing.Size(40, 16)
        Me.lblTag2Genre.TabIndex = 84
        Me.lblTag2Genre.Text = "Tarz"
        Me.lblTag2Genre.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTag2Album
        '
        Me.lblTag2Album.Location = New System.Drawing.Point(3, 74)
        Me.lblTag2Album.Name = "lblTag2Album"
        Me.lblTag2Album.Size = New System.Drawing.Size(40, 16)
        Me.lblTag2Album.TabIndex = 83
        Me.lblTag2Album.Text = "Album"
        Me.lblTag2Album.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTag2Artist
        '
        Me.lblTag2Artist.Location = New System.Drawing.Point(3, 50)
        Me.lblTag2Artist.Name = "lblTag2Artist"
        Me.lblTag2Artist.Size = New System.Drawing.Size(32, 16)
        Me.lblTag2Artist.TabIndex = 82
        Me.lblTag2Artist.Text = "Artist"
        Me.lblTag2Artist.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTag2Artist
        '
        Me.txtTag2Artist.BackColor = System.Drawing.Color.Beige
        Me.txtTag2Artist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTag2Artist.Location = New System.Drawing.Point(59, 49)
        Me.txtTag2Artist.Name = "txtTag2Artist"
        Me.txtTag2Artist.Size = New System.Drawing.Size(184, 20)
        Me.txtTag2Artist.TabIndex = 78
        Me.txtTag2Artist.Text = ""
        '
        'txtTag2Title
        '
        Me.txtTag2Title.BackColor = System.Drawing.Color.Beige
        Me.txtTag2Title.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTag2Title.Location = New System.Drawing.Point(59, 25)
        Me.txtTag2Title.Name = "txtTag2Title"
        Me.txtTag2Title.Size = New System.Drawing.Size(184, 20)
        Me.txtTag2Title.TabIndex = 76
        Me.txtTag2Title.Text = ""
        '
        'btnCopyTag1
        '
        Me.btnCopyTag1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCopyTag1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCopyTag1.Image = CType(resources.GetObject("btnCopyTag1.Image"), System.Drawing.Image)
        Me.btnCopyTag1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCopyTag1.Location = New System.Drawing.Point(11, 198)
        Me.btnCopyTag1.Name = "btnCopyTag1"
        Me.btnCopyTag1.Size = New System.Drawing.Size(112, 24)
        Me.btnCopyTag1.TabIndex = 86
        Me.btnCopyTag1.Text = "ID3v1`e Kopyala"
        Me.btnCopyTag1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkHepsiniEtkisizlestir2
        '
        Me.chkHepsiniEtkisizlestir2.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkHepsiniEtkisizlestir2.BoldOlsunMu = Mass_MP3_Tagger.ucOzelCheckBox.enBoldOlsunMu.Hayir
        Me.chkHepsiniEtkisizlestir2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkHepsiniEtkisizlestir2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkHepsiniEtkisizlestir2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkHepsiniEtkisizlestir2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chkHepsiniEtkisizlestir2.Image = CType(resources.GetObject("chkHepsiniEtkisizlestir2.Image"), System.Drawing.Image)
        Me.chkHepsiniEtkisizlestir2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkHepsiniEtkisizlestir2.ItalikOlsunMu = Mass_MP3_Tagger.ucOzelCheckBox.enChkBoxItalicOlsunMu.Hayir
        Me.chkHepsiniEtkisizlestir2.Location = New System.Drawing.Point(147, 198)
        Me.chkHepsiniEtkisizlestir2.Name = "chkHepsiniEtkisizlestir2"
        Me.chkHepsiniEtkisizlestir2.Size = New System.Drawing.Size(120, 24)
        Me.chkHepsiniEtkisizlestir2.TabIndex = 97
        Me.chkHepsiniEtkisizlestir2.Text = "Hepsini Etkisizleştir"
        '
        'txtFileName
        '
        Me.txtFileName.BackColor = System.Drawing.SystemColors.Control
        Me.txtFileName.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtFileName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtFileName.Location = New System.Drawing.Point(0, 0)
        Me.txtFileName.Name = "txtFileName"
        Me.txtFileName.ReadOnly = True
        Me.txtFileName.Size = New System.Drawing.Size(546, 20)
        Me.txtFileName.TabIndex = 4
        Me.txtFileName.Text = ""
        '
        'btnKapat
        '
        Me.btnKapat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnKapat.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnKapat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnKapat.Image = CType(resources.GetObject("btnKapat.Image"), System.Drawing.Image)
        Me.btnKapat.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKapat.Location = New System.Drawing.Point(447, 278)
        Me.btnKapat.Name = "btnKapat"
        Me.btnKapat.Size = New System.Drawing.Size(96, 32)
        Me.btnKapat.TabIndex = 31
        Me.btnKapat.Text = "KAPAT"
        Me.ToolTip1.SetToolTip(Me.btnKapat, "Close")
        '
        'btnDosyaBilgisi
        '
        Me.btnDosyaBilgisi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDosyaBilgisi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDosyaBilgisi.Image = CType(resources.GetObject("btnDosyaBilgisi.Image"), System.Drawing.Image)
        Me.btnDosyaBilgisi.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDosyaBilgisi.Location = New System.Drawing.Point(345, 278)
        Me.btnDosyaBilgisi.Name = "btnDosyaBilgisi"
        Me.btnDosyaBilgisi.Size = New System.Drawing.Size(96, 32)
        Me.btnDosyaBilgisi.TabIndex = 79
        Me.btnDosyaBilgisi.Text = "MPEG INFO"
        Me.btnDosyaBilgisi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnDosyaBilgisi, "Mpeg Info")
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBar1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ProgressBar1.Location = New System.Drawing.Point(0, 327)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(546, 16)
        Me.ProgressBar1.TabIndex = 73
        '
        'lblStatus
        '
        Me.lblStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblStatus.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblStatus.ForeColor = System.Drawing.Color.Navy
        Me.lblStatus.Location = New System.Drawing.Point(1, 328)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(544, 14)
        Me.lblStatus.TabIndex = 74
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblStatus.Visible = False
        '
        'chkTumListe
        '
        Me.chkTumListe.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkTumListe.Location = New System.Drawing.Point(8, 292)
        Me.chkTumListe.Name = "chkTumListe"
        Me.chkTumListe.Size = New System.Drawing.Size(280, 16)
        Me.chkTumListe.TabIndex = 76
        Me.chkTumListe.Text = "Listedeki TÜM dosyalar için Güncelle"
        '
        'chkSecili
        '
        Me.chkSecili.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkSecili.Location = New System.Drawing.Point(8, 308)
        Me.chkSecili.Name = "chkSecili"
        Me.chkSecili.Size = New System.Drawing.Size(328, 16)
        Me.chkSecili.TabIndex = 77
        Me.chkSecili.Text = "Listedeki SEÇİLİ dosyalar için Güncelle"
        '
        'chkSadeceBuDosya
        '
        Me.chkSadeceBuDosya.Checked = True
        Me.chkSadeceBuDosya.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkSadeceBuDosya.Location = New System.Drawing.Point(8, 276)
        Me.chkSadeceBuDosya.Name = "chkSadeceBuDosya"
        Me.chkSadeceBuDosya.Size = New System.Drawing.Size(280, 16)
        Me.chkSadeceBuDosya.TabIndex = 78
        Me.chkSadeceBuDosya.TabStop = True
        Me.chkSadeceBuDosya.Text = "Sadece BU dosya için Güncelle"
        '
        'DosyaID3Ozellikler
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(546, 343)
        Me.Controls.Add(Me.btnGuncelle)
        Me.Controls.Add(Me.btnDosyaBilgisi)
        Me.Controls.Add(Me.chkSadeceBuDosya)
        Me.Controls.Add(Me.chkSecili)
        Me.Controls.Add(Me.chkTumListe)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.btnKapat)
        Me.Controls.Add(Me.txtFileName)
        Me.Controls.Add(Me.gbxTag1)
        Me.Controls.Add(Me.gbxTag2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DosyaID3Ozellikler"
        Me.ShowInTaskbar = False
        Me.Text = "ID3 Tag Editor"
        Me.gbxTag1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.gbxTag2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
