Imports System.IO
Imports HundredMilesSoftware.UltraID3Lib
Partial Public Class Form1
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.pnlUst = New System.Windows.Forms.Panel()
        Me.picHelp = New System.Windows.Forms.PictureBox()
        Me.chkID3v2Kopyala = New Mass_MP3_Tagger.ucOzelCheckBox()
        Me.rdSeperator1 = New System.Windows.Forms.RadioButton()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtKarakterSayisi = New Mass_MP3_Tagger.ucOzelTextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtKarakter1 = New Mass_MP3_Tagger.ucOzelTextBox()
        Me.txtSeperator = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.picSeperatorBackg1 = New System.Windows.Forms.PictureBox()
        Me.rdSeperator2 = New System.Windows.Forms.RadioButton()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.chkDosyaIsimlendirme = New System.Windows.Forms.CheckBox()
        Me.chk3BolumAktif = New Mass_MP3_Tagger.ucOzelCheckBox()
        Me.picBtnIsimlendir = New System.Windows.Forms.PictureBox()
        Me.picBtnBasla = New System.Windows.Forms.PictureBox()
        Me.picBtnDizinSec = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cmbDil = New System.Windows.Forms.ComboBox()
        Me.picHakkinda = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.txtYeniKarakter = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtEskiKarakter = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtSuffix = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtPrefix = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblHakkinda = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.chkArtistSarkiAdiAktif = New Mass_MP3_Tagger.ucOzelCheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.picSeperatorBackg2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.pnl3Bolum = New System.Windows.Forms.Panel()
        Me.txtYear = New Mass_MP3_Tagger.ucOzelTextBox()
        Me.txtComment = New System.Windows.Forms.TextBox()
        Me.cmbGenre = New System.Windows.Forms.ComboBox()
        Me.txtAlbum = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.rd_BasHarfler = New System.Windows.Forms.RadioButton()
        Me.rd_BuyukHarf = New System.Windows.Forms.RadioButton()
        Me.rd_KucukHarf = New System.Windows.Forms.RadioButton()
        Me.chkTRkarakterKaldir = New System.Windows.Forms.CheckBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.StatusBar1 = New System.Windows.Forms.StatusBar()
        Me.FBD = New System.Windows.Forms.FolderBrowserDialog()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.lstDosyalar = New System.Windows.Forms.ListView()
        Me.col0 = New System.Windows.Forms.ColumnHeader()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.lstOnizleme = New System.Windows.Forms.ListView()
        Me.colArtist = New System.Windows.Forms.ColumnHeader()
        Me.colSarkiAdi = New System.Windows.Forms.ColumnHeader()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.lstIsimlendirmeOnizleme = New System.Windows.Forms.ListView()
        Me.colIsimOnizleme = New System.Windows.Forms.ColumnHeader()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer1 = New System.Timers.Timer()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.pnlUst.SuspendLayout()
        Me.pnl3Bolum.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.Timer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlUst
        '
        Me.pnlUst.Controls.Add(Me.picHelp)
        Me.pnlUst.Controls.Add(Me.chkID3v2Kopyala)
        Me.pnlUst.Controls.Add(Me.rdSeperator1)
        Me.pnlUst.Controls.Add(Me.Label28)
        Me.pnlUst.Controls.Add(Me.txtKarakterSayisi)
        Me.pnlUst.Controls.Add(Me.Label25)
        Me.pnlUst.Controls.Add(Me.txtKarakter1)
        Me.pnlUst.Controls.Add(Me.txtSeperator)
        Me.pnlUst.Controls.Add(Me.Label1)
        Me.pnlUst.Controls.Add(Me.picSeperatorBackg1)
        Me.pnlUst.Controls.Add(Me.rdSeperator2)
        Me.pnlUst.Controls.Add(Me.PictureBox4)
        Me.pnlUst.Controls.Add(Me.Label12)
        Me.pnlUst.Controls.Add(Me.chkDosyaIsimlendirme)
        Me.pnlUst.Controls.Add(Me.chk3BolumAktif)
        Me.pnlUst.Controls.Add(Me.picBtnIsimlendir)
        Me.pnlUst.Controls.Add(Me.picBtnBasla)
        Me.pnlUst.Controls.Add(Me.picBtnDizinSec)
        Me.pnlUst.Controls.Add(Me.Label10)
        Me.pnlUst.Controls.Add(Me.cmbDil)
        Me.pnlUst.Controls.Add(Me.picHakkinda)
        Me.pnlUst.Controls.Add(Me.PictureBox2)
        Me.pnlUst.Controls.Add(Me.PictureBox1)
        Me.pnlUst.Controls.Add(Me.txtYeniKarakter)
        Me.pnlUst.Controls.Add(Me.Label22)
        Me.pnlUst.Controls.Add(Me.txtEskiKarakter)
        Me.pnlUst.Controls.Add(Me.Label21)
        Me.pnlUst.Controls.Add(Me.Label20)
        Me.pnlUst.Controls.Add(Me.Label19)
        Me.pnlUst.Controls.Add(Me.Label18)
        Me.pnlUst.Controls.Add(Me.Label17)
        Me.pnlUst.Controls.Add(Me.txtSuffix)
        Me.pnlUst.Controls.Add(Me.Label16)
        Me.pnlUst.Controls.Add(Me.txtPrefix)
        Me.pnlUst.Controls.Add(Me.Label15)
        Me.pnlUst.Controls.Add(Me.Label14)
        Me.pnlUst.Controls.Add(Me.Label3)
        Me.pnlUst.Controls.Add(Me.lblHakkinda)
        Me.pnlUst.Controls.Add(Me.Label11)
        Me.pnlUst.Controls.Add(Me.Label9)
        Me.pnlUst.Controls.Add(Me.Label13)
        Me.pnlUst.Controls.Add(Me.chkArtistSarkiAdiAktif)
        Me.pnlUst.Controls.Add(Me.Label2)
        Me.pnlUst.Controls.Add(Me.Label24)
        Me.pnlUst.Controls.Add(Me.picSeperatorBackg2)
        Me.pnlUst.Controls.Add(Me.PictureBox3)
        Me.pnlUst.Controls.Add(Me.pnl3Bolum)
        Me.pnlUst.Controls.Add(Me.Label8)
        Me.pnlUst.Controls.Add(Me.Label23)
        Me.pnlUst.Controls.Add(Me.Label26)
        Me.pnlUst.Controls.Add(Me.Label27)
        Me.pnlUst.Controls.Add(Me.Label29)
        Me.pnlUst.Controls.Add(Me.Panel1)
        Me.pnlUst.Controls.Add(Me.chkTRkarakterKaldir)
        Me.pnlUst.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlUst.Location = New System.Drawing.Point(0, 0)
        Me.pnlUst.Name = "pnlUst"
        Me.pnlUst.Size = New System.Drawing.Size(770, 240)
        Me.pnlUst.TabIndex = 2
        '
        'picHelp
        '
        Me.picHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picHelp.Image = CType(resources.GetObject("picHelp.Image"), System.Drawing.Image)
        Me.picHelp.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.picHelp.Location = New System.Drawing.Point(683, 86)
        Me.picHelp.Name = "picHelp"
        Me.picHelp.Size = New System.Drawing.Size(32, 32)
        Me.picHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picHelp.TabIndex = 94
        Me.picHelp.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picHelp, "Yardım / HELP")
        '
        'chkID3v2Kopyala
        '
        Me.chkID3v2Kopyala.BoldOlsunMu = Mass_MP3_Tagger.ucOzelCheckBox.enBoldOlsunMu.Hayir
        Me.chkID3v2Kopyala.Checked = True
        Me.chkID3v2Kopyala.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkID3v2Kopyala.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkID3v2Kopyala.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkID3v2Kopyala.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.chkID3v2Kopyala.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkID3v2Kopyala.ItalikOlsunMu = Mass_MP3_Tagger.ucOzelCheckBox.enChkBoxItalicOlsunMu.Hayir
        Me.chkID3v2Kopyala.Location = New System.Drawing.Point(535, 111)
        Me.chkID3v2Kopyala.Name = "chkID3v2Kopyala"
        Me.chkID3v2Kopyala.Size = New System.Drawing.Size(128, 17)
        Me.chkID3v2Kopyala.TabIndex = 92
        Me.chkID3v2Kopyala.Text = "ID3v2`ye de kopyala"
        Me.ToolTip1.SetToolTip(Me.chkID3v2Kopyala, "Bu kutu işaretlendiğinde Mp3`lerin Artist ve Şarkı adı Tag'leri güncellenecektir." & _
            " Aksi halde es geçilecektir.  / Copy ID3v1 info to ID3v2")
        '
        'rdSeperator1
        '
        Me.rdSeperator1.BackColor = System.Drawing.Color.Transparent
        Me.rdSeperator1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdSeperator1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rdSeperator1.Location = New System.Drawing.Point(138, 31)
        Me.rdSeperator1.Name = "rdSeperator1"
        Me.rdSeperator1.Size = New System.Drawing.Size(15, 20)
        Me.rdSeperator1.TabIndex = 81
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label28.ForeColor = System.Drawing.Color.DimGray
        Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label28.Location = New System.Drawing.Point(368, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(108, 14)
        Me.Label28.TabIndex = 90
        Me.Label28.Text = "DİĞER TAG BİLGİLERİ"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKarakterSayisi
        '
        Me.txtKarakterSayisi.BackColor = System.Drawing.Color.Beige
        Me.txtKarakterSayisi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKarakterSayisi.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtKarakterSayisi.Location = New System.Drawing.Point(237, 92)
        Me.txtKarakterSayisi.MaxLength = 2
        Me.txtKarakterSayisi.Name = "txtKarakterSayisi"
        Me.txtKarakterSayisi.Size = New System.Drawing.Size(29, 20)
        Me.txtKarakterSayisi.TabIndex = 86
        Me.txtKarakterSayisi.Text = ""
        Me.txtKarakterSayisi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtKarakterSayisi.TextBoxCesidi = Mass_MP3_Tagger.ucOzelTextBox.enTextBoxCesidi.SadeceSayi
        Me.ToolTip1.SetToolTip(Me.txtKarakterSayisi, "Seperator için başlangıç sırasından sonra kaç karakter kullanılacağı / The length" & _
            " of the seperator text")
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label25.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label25.Location = New System.Drawing.Point(170, 96)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(70, 12)
        Me.Label25.TabIndex = 79
        Me.Label25.Text = "Karakter Sayısı"
        '
        'txtKarakter1
        '
        Me.txtKarakter1.BackColor = System.Drawing.Color.Beige
        Me.txtKarakter1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKarakter1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtKarakter1.Location = New System.Drawing.Point(237, 70)
        Me.txtKarakter1.MaxLength = 2
        Me.txtKarakter1.Name = "txtKarakter1"
        Me.txtKarakter1.Size = New System.Drawing.Size(29, 20)
        Me.txtKarakter1.TabIndex = 85
        Me.txtKarakter1.Text = ""
        Me.txtKarakter1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtKarakter1.TextBoxCesidi = Mass_MP3_Tagger.ucOzelTextBox.enTextBoxCesidi.SadeceSayi
        Me.ToolTip1.SetToolTip(Me.txtKarakter1, "Seperator için kullanılacak karakterin dosya isminde kaçıncı sırada olduğu / Star" & _
            "t index of the seperator text in the filename")
        '
        'txtSeperator
        '
        Me.txtSeperator.BackColor = System.Drawing.Color.Beige
        Me.txtSeperator.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSeperator.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtSeperator.Location = New System.Drawing.Point(187, 36)
        Me.txtSeperator.MaxLength = 30
        Me.txtSeperator.Name = "txtSeperator"
        Me.txtSeperator.Size = New System.Drawing.Size(60, 20)
        Me.txtSeperator.TabIndex = 1
        Me.txtSeperator.Text = "-"
        Me.txtSeperator.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtSeperator, "Seperator, Mp3 dosya isimlerini verilen karakter(ler)e bölüp, tag'lara artist ve " & _
            "şarkı adı olarak onları atar. / The text to seperate the artist name from the tit" & _
            "le of song")
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(168, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Separator Karakterleri"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picSeperatorBackg1
        '
        Me.picSeperatorBackg1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picSeperatorBackg1.Image = CType(resources.GetObject("picSeperatorBackg1.Image"), System.Drawing.Image)
        Me.picSeperatorBackg1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.picSeperatorBackg1.Location = New System.Drawing.Point(151, 14)
        Me.picSeperatorBackg1.Name = "picSeperatorBackg1"
        Me.picSeperatorBackg1.Size = New System.Drawing.Size(120, 53)
        Me.picSeperatorBackg1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSeperatorBackg1.TabIndex = 83
        Me.picSeperatorBackg1.TabStop = False
        '
        'rdSeperator2
        '
        Me.rdSeperator2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdSeperator2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rdSeperator2.Location = New System.Drawing.Point(138, 86)
        Me.rdSeperator2.Name = "rdSeperator2"
        Me.rdSeperator2.Size = New System.Drawing.Size(16, 17)
        Me.rdSeperator2.TabIndex = 82
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox4.Location = New System.Drawing.Point(512, -3)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(39, 40)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 63
        Me.PictureBox4.TabStop = False
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(2, 95)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(121, 24)
        Me.Label12.TabIndex = 75
        Me.Label12.Text = "Klasör  sürükle-bırak ile dosya yükleyebilirsiniz."
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkDosyaIsimlendirme
        '
        Me.chkDosyaIsimlendirme.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.chkDosyaIsimlendirme.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkDosyaIsimlendirme.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkDosyaIsimlendirme.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkDosyaIsimlendirme.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkDosyaIsimlendirme.ForeColor = System.Drawing.Color.Navy
        Me.chkDosyaIsimlendirme.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkDosyaIsimlendirme.Location = New System.Drawing.Point(0, 129)
        Me.chkDosyaIsimlendirme.Name = "chkDosyaIsimlendirme"
        Me.chkDosyaIsimlendirme.Size = New System.Drawing.Size(770, 24)
        Me.chkDosyaIsimlendirme.TabIndex = 58
        Me.chkDosyaIsimlendirme.Text = "- = {    DOSYA İSİMLENDİRME   } = -"
        Me.chkDosyaIsimlendirme.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.chkDosyaIsimlendirme, "Dosya isimlendirme bölümünü açıp,kapatma / File Rename Section activate,deactivate")
        '
        'chk3BolumAktif
        '
        Me.chk3BolumAktif.BoldOlsunMu = Mass_MP3_Tagger.ucOzelCheckBox.enBoldOlsunMu.Hayir
        Me.chk3BolumAktif.Checked = True
        Me.chk3BolumAktif.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk3BolumAktif.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk3BolumAktif.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chk3BolumAktif.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.chk3BolumAktif.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chk3BolumAktif.ItalikOlsunMu = Mass_MP3_Tagger.ucOzelCheckBox.enChkBoxItalicOlsunMu.Hayir
        Me.chk3BolumAktif.Location = New System.Drawing.Point(535, 78)
        Me.chk3BolumAktif.Name = "chk3BolumAktif"
        Me.chk3BolumAktif.Size = New System.Drawing.Size(111, 14)
        Me.chk3BolumAktif.TabIndex = 72
        Me.chk3BolumAktif.Text = "3.Bölüm Aktif"
        Me.ToolTip1.SetToolTip(Me.chk3BolumAktif, "Bu kutu işaretli olduğunda, 3.bölüme yazdığınız yazılar TAG'de güncellenecektir. A" & _
            "ksi halde bu kısım es geçilecektir. / Write the info in section 3 to the file")
        '
        'picBtnIsimlendir
        '
        Me.picBtnIsimlendir.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picBtnIsimlendir.Image = CType(resources.GetObject("picBtnIsimlendir.Image"), System.Drawing.Image)
        Me.picBtnIsimlendir.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.picBtnIsimlendir.Location = New System.Drawing.Point(645, 161)
        Me.picBtnIsimlendir.Name = "picBtnIsimlendir"
        Me.picBtnIsimlendir.Size = New System.Drawing.Size(100, 40)
        Me.picBtnIsimlendir.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picBtnIsimlendir.TabIndex = 71
        Me.picBtnIsimlendir.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picBtnIsimlendir, "Mp3 dosyalarını belirtilen kriterlere göre isimlendir / Rename files")
        '
        'picBtnBasla
        '
        Me.picBtnBasla.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picBtnBasla.Image = CType(resources.GetObject("picBtnBasla.Image"), System.Drawing.Image)
        Me.picBtnBasla.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.picBtnBasla.Location = New System.Drawing.Point(553, 33)
        Me.picBtnBasla.Name = "picBtnBasla"
        Me.picBtnBasla.Size = New System.Drawing.Size(100, 40)
        Me.picBtnBasla.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picBtnBasla.TabIndex = 70
        Me.picBtnBasla.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picBtnBasla, "Mp3 Tag değiştirme işlemine başla / Start tagging process")
        '
        'picBtnDizinSec
        '
        Me.picBtnDizinSec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picBtnDizinSec.Image = CType(resources.GetObject("picBtnDizinSec.Image"), System.Drawing.Image)
        Me.picBtnDizinSec.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.picBtnDizinSec.Location = New System.Drawing.Point(16, 46)
        Me.picBtnDizinSec.Name = "picBtnDizinSec"
        Me.picBtnDizinSec.Size = New System.Drawing.Size(100, 40)
        Me.picBtnDizinSec.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picBtnDizinSec.TabIndex = 69
        Me.picBtnDizinSec.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picBtnDizinSec, "Dosyaları yüklemek için MP3`lerinizin olduğu dizini seç / Select folder to load f" & _
            "iles")
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(-3, 148)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(780, 4)
        Me.Label10.TabIndex = 47
        '
        'cmbDil
        '
        Me.cmbDil.BackColor = System.Drawing.Color.Beige
        Me.cmbDil.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmbDil.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDil.ItemHeight = 14
        Me.cmbDil.Location = New System.Drawing.Point(669, 44)
        Me.cmbDil.Name = "cmbDil"
        Me.cmbDil.Size = New System.Drawing.Size(63, 22)
        Me.cmbDil.TabIndex = 66
        Me.ToolTip1.SetToolTip(Me.cmbDil, "Switch to another language")
        '
        'picHakkinda
        '
        Me.picHakkinda.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picHakkinda.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picHakkinda.Image = CType(resources.GetObject("picHakkinda.Image"), System.Drawing.Image)
        Me.picHakkinda.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.picHakkinda.Location = New System.Drawing.Point(742, 0)
        Me.picHakkinda.Name = "picHakkinda"
        Me.picHakkinda.Size = New System.Drawing.Size(21, 128)
        Me.picHakkinda.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picHakkinda.TabIndex = 64
        Me.picHakkinda.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picHakkinda, "Program hakkında / About Box")
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox2.Location = New System.Drawing.Point(111, -3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(39, 40)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 61
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(0, -3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(39, 40)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 60
        Me.PictureBox1.TabStop = False
        '
        'txtYeniKarakter
        '
        Me.txtYeniKarakter.BackColor = System.Drawing.Color.Beige
        Me.txtYeniKarakter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtYeniKarakter.Location = New System.Drawing.Point(500, 205)
        Me.txtYeniKarakter.Name = "txtYeniKarakter"
        Me.txtYeniKarakter.Size = New System.Drawing.Size(75, 20)
        Me.txtYeniKarakter.TabIndex = 56
        Me.txtYeniKarakter.Text = ""
        '
        'Label22
        '
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(408, 209)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(96, 16)
        Me.Label22.TabIndex = 55
        Me.Label22.Text = "Yeni Karakter(ler)"
        '
        'txtEskiKarakter
        '
        Me.txtEskiKarakter.BackColor = System.Drawing.Color.Beige
        Me.txtEskiKarakter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEskiKarakter.Location = New System.Drawing.Point(306, 205)
        Me.txtEskiKarakter.Name = "txtEskiKarakter"
        Me.txtEskiKarakter.Size = New System.Drawing.Size(80, 20)
        Me.txtEskiKarakter.TabIndex = 53
        Me.txtEskiKarakter.Text = ""
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(179, 206)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(128, 16)
        Me.Label21.TabIndex = 54
        Me.Label21.Text = "Değişecek Karakter(ler)"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label20.ForeColor = System.Drawing.Color.Maroon
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(8, 209)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(184, 16)
        Me.Label20.TabIndex = 52
        Me.Label20.Text = "KARAKTER DEĞİŞTİRME"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label19.ForeColor = System.Drawing.Color.Maroon
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(8, 183)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(136, 16)
        Me.Label19.TabIndex = 50
        Me.Label19.Text = "BÜYÜK-KÜÇÜK HARF"
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(0, 229)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(770, 4)
        Me.Label18.TabIndex = 46
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label17.ForeColor = System.Drawing.Color.Maroon
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(8, 158)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(126, 19)
        Me.Label17.TabIndex = 45
        Me.Label17.Text = "EKLEME"
        '
        'txtSuffix
        '
        Me.txtSuffix.BackColor = System.Drawing.Color.Beige
        Me.txtSuffix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSuffix.Location = New System.Drawing.Point(422, 157)
        Me.txtSuffix.Name = "txtSuffix"
        Me.txtSuffix.Size = New System.Drawing.Size(135, 20)
        Me.txtSuffix.TabIndex = 8
        Me.txtSuffix.Text = ""
        '
        'Label16
        '
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(374, 161)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(46, 16)
        Me.Label16.TabIndex = 43
        Me.Label16.Text = "Son Ek"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPrefix
        '
        Me.txtPrefix.BackColor = System.Drawing.Color.Beige
        Me.txtPrefix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPrefix.Location = New System.Drawing.Point(222, 157)
        Me.txtPrefix.Name = "txtPrefix"
        Me.txtPrefix.Size = New System.Drawing.Size(128, 20)
        Me.txtPrefix.TabIndex = 7
        Me.txtPrefix.Text = ""
        '
        'Label15
        '
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(182, 161)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(40, 16)
        Me.Label15.TabIndex = 41
        Me.Label15.Text = "Ön Ek"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(0, 150)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(770, 4)
        Me.Label14.TabIndex = 39
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(528, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(4, 108)
        Me.Label3.TabIndex = 5
        '
        'lblHakkinda
        '
        Me.lblHakkinda.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblHakkinda.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblHakkinda.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblHakkinda.Location = New System.Drawing.Point(733, 0)
        Me.lblHakkinda.Name = "lblHakkinda"
        Me.lblHakkinda.Size = New System.Drawing.Size(4, 136)
        Me.lblHakkinda.TabIndex = 59
        '
        'Label11
        '
        Me.Label11.ForeColor = System.Drawing.Color.Gray
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(672, 28)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 13)
        Me.Label11.TabIndex = 68
        Me.Label11.Text = "Language"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label11, "Switch to ENGLISH")
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(664, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(4, 136)
        Me.Label9.TabIndex = 65
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label13.ForeColor = System.Drawing.Color.DimGray
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(551, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(108, 24)
        Me.Label13.TabIndex = 38
        Me.Label13.Text = "Başlamadan önce Tag Önizleme'ye göz atın"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkArtistSarkiAdiAktif
        '
        Me.chkArtistSarkiAdiAktif.BoldOlsunMu = Mass_MP3_Tagger.ucOzelCheckBox.enBoldOlsunMu.Hayir
        Me.chkArtistSarkiAdiAktif.Checked = True
        Me.chkArtistSarkiAdiAktif.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkArtistSarkiAdiAktif.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkArtistSarkiAdiAktif.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkArtistSarkiAdiAktif.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.chkArtistSarkiAdiAktif.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkArtistSarkiAdiAktif.ItalikOlsunMu = Mass_MP3_Tagger.ucOzelCheckBox.enChkBoxItalicOlsunMu.Hayir
        Me.chkArtistSarkiAdiAktif.Location = New System.Drawing.Point(535, 96)
        Me.chkArtistSarkiAdiAktif.Name = "chkArtistSarkiAdiAktif"
        Me.chkArtistSarkiAdiAktif.Size = New System.Drawing.Size(142, 14)
        Me.chkArtistSarkiAdiAktif.TabIndex = 73
        Me.chkArtistSarkiAdiAktif.Text = "Artist && Şarkı Adı Aktif"
        Me.ToolTip1.SetToolTip(Me.chkArtistSarkiAdiAktif, "Bu kutu işaretlendiğinde Mp3`lerin Artist ve Şarkı adı Tag'leri güncellenecektir. " & _
            "Aksi halde es geçilecektir. / Write Artist and Title to the files")
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(124, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(4, 107)
        Me.Label2.TabIndex = 4
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label24.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(170, 76)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(73, 12)
        Me.Label24.TabIndex = 78
        Me.Label24.Text = "Başlangıç Sıra"
        '
        'picSeperatorBackg2
        '
        Me.picSeperatorBackg2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picSeperatorBackg2.Image = CType(resources.GetObject("picSeperatorBackg2.Image"), System.Drawing.Image)
        Me.picSeperatorBackg2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.picSeperatorBackg2.Location = New System.Drawing.Point(151, 67)
        Me.picSeperatorBackg2.Name = "picSeperatorBackg2"
        Me.picSeperatorBackg2.Size = New System.Drawing.Size(120, 53)
        Me.picSeperatorBackg2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSeperatorBackg2.TabIndex = 84
        Me.picSeperatorBackg2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox3.Location = New System.Drawing.Point(268, -2)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(39, 40)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 62
        Me.PictureBox3.TabStop = False
        '
        'pnl3Bolum
        '
        Me.pnl3Bolum.Controls.Add(Me.txtYear)
        Me.pnl3Bolum.Controls.Add(Me.txtComment)
        Me.pnl3Bolum.Controls.Add(Me.cmbGenre)
        Me.pnl3Bolum.Controls.Add(Me.txtAlbum)
        Me.pnl3Bolum.Controls.Add(Me.Label4)
        Me.pnl3Bolum.Controls.Add(Me.Label5)
        Me.pnl3Bolum.Controls.Add(Me.Label6)
        Me.pnl3Bolum.Controls.Add(Me.Label7)
        Me.pnl3Bolum.Location = New System.Drawing.Point(300, 13)
        Me.pnl3Bolum.Name = "pnl3Bolum"
        Me.pnl3Bolum.Size = New System.Drawing.Size(224, 112)
        Me.pnl3Bolum.TabIndex = 74
        '
        'txtYear
        '
        Me.txtYear.BackColor = System.Drawing.Color.Beige
        Me.txtYear.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtYear.Location = New System.Drawing.Point(53, 63)
        Me.txtYear.MaxLength = 4
        Me.txtYear.Name = "txtYear"
        Me.txtYear.Size = New System.Drawing.Size(56, 20)
        Me.txtYear.TabIndex = 33
        Me.txtYear.Text = ""
        Me.txtYear.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtYear.TextBoxCesidi = Mass_MP3_Tagger.ucOzelTextBox.enTextBoxCesidi.SadeceSayi
        '
        'txtComment
        '
        Me.txtComment.BackColor = System.Drawing.Color.Beige
        Me.txtComment.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtComment.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtComment.ForeColor = System.Drawing.Color.Gray
        Me.txtComment.Location = New System.Drawing.Point(53, 91)
        Me.txtComment.MaxLength = 30
        Me.txtComment.Name = "txtComment"
        Me.txtComment.ReadOnly = True
        Me.txtComment.Size = New System.Drawing.Size(168, 20)
        Me.txtComment.TabIndex = 34
        Me.txtComment.Text = "CreatedBy:Mass Mp3 Tagger"
        Me.txtComment.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbGenre
        '
        Me.cmbGenre.BackColor = System.Drawing.Color.Beige
        Me.cmbGenre.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGenre.ItemHeight = 14
        Me.cmbGenre.Location = New System.Drawing.Point(53, 33)
        Me.cmbGenre.Name = "cmbGenre"
        Me.cmbGenre.Size = New System.Drawing.Size(152, 22)
        Me.cmbGenre.Sorted = True
        Me.cmbGenre.TabIndex = 32
        '
        'txtAlbum
        '
        Me.txtAlbum.BackColor = System.Drawing.Color.Beige
        Me.txtAlbum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAlbum.Location = New System.Drawing.Point(53, 3)
        Me.txtAlbum.MaxLength = 30
        Me.txtAlbum.Name = "txtAlbum"
        Me.txtAlbum.Size = New System.Drawing.Size(155, 20)
        Me.txtAlbum.TabIndex = 31
        Me.txtAlbum.Text = ""
        '
        'Label4
        '
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(5, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 16)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "Albüm"
        '
        'Label5
        '
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(5, 66)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(36, 16)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "Yıl"
        '
        'Label6
        '
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(4, 94)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 16)
        Me.Label6.TabIndex = 37
        Me.Label6.Text = "Yorum"
        '
        'Label7
        '
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(5, 38)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 16)
        Me.Label7.TabIndex = 38
        Me.Label7.Text = "Tarz"
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(284, 30)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(4, 102)
        Me.Label8.TabIndex = 33
        '
        'Label23
        '
        Me.Label23.Anchor = (System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right)
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(766, 153)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(4, 80)
        Me.Label23.TabIndex = 87
        '
        'Label26
        '
        Me.Label26.Anchor = (System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left)
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label26.Location = New System.Drawing.Point(0, 153)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(4, 80)
        Me.Label26.TabIndex = 88
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Label27.ForeColor = System.Drawing.Color.DimGray
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(182, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(71, 13)
        Me.Label27.TabIndex = 89
        Me.Label27.Text = "SEPARATOR"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.Label29.ForeColor = System.Drawing.Color.DimGray
        Me.Label29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label29.Location = New System.Drawing.Point(125, 116)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(163, 15)
        Me.Label29.TabIndex = 91
        Me.Label29.Text = "(Dosya üzerine çift tıklayabilirsiniz)"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RadioButton1)
        Me.Panel1.Controls.Add(Me.rd_BasHarfler)
        Me.Panel1.Controls.Add(Me.rd_BuyukHarf)
        Me.Panel1.Controls.Add(Me.rd_KucukHarf)
        Me.Panel1.Location = New System.Drawing.Point(168, 179)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(472, 24)
        Me.Panel1.TabIndex = 93
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RadioButton1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton1.Location = New System.Drawing.Point(2, 4)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(79, 16)
        Me.RadioButton1.TabIndex = 55
        Me.RadioButton1.Text = "Dokunma"
        '
        'rd_BasHarfler
        '
        Me.rd_BasHarfler.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rd_BasHarfler.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rd_BasHarfler.Location = New System.Drawing.Point(84, 4)
        Me.rd_BasHarfler.Name = "rd_BasHarfler"
        Me.rd_BasHarfler.Size = New System.Drawing.Size(120, 16)
        Me.rd_BasHarfler.TabIndex = 52
        Me.rd_BasHarfler.Text = "Baş Harfler Büyük"
        Me.rd_BasHarfler.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rd_BuyukHarf
        '
        Me.rd_BuyukHarf.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rd_BuyukHarf.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rd_BuyukHarf.Location = New System.Drawing.Point(207, 4)
        Me.rd_BuyukHarf.Name = "rd_BuyukHarf"
        Me.rd_BuyukHarf.Size = New System.Drawing.Size(128, 16)
        Me.rd_BuyukHarf.TabIndex = 54
        Me.rd_BuyukHarf.Text = "Bütün Harfler Büyük"
        Me.rd_BuyukHarf.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rd_KucukHarf
        '
        Me.rd_KucukHarf.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rd_KucukHarf.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rd_KucukHarf.Location = New System.Drawing.Point(338, 4)
        Me.rd_KucukHarf.Name = "rd_KucukHarf"
        Me.rd_KucukHarf.Size = New System.Drawing.Size(128, 16)
        Me.rd_KucukHarf.TabIndex = 53
        Me.rd_KucukHarf.Text = "Bütün Harfler Küçük"
        Me.rd_KucukHarf.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkTRkarakterKaldir
        '
        Me.chkTRkarakterKaldir.BackColor = System.Drawing.SystemColors.Control
        Me.chkTRkarakterKaldir.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkTRkarakterKaldir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkTRkarakterKaldir.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkTRkarakterKaldir.Location = New System.Drawing.Point(600, 210)
        Me.chkTRkarakterKaldir.Name = "chkTRkarakterKaldir"
        Me.chkTRkarakterKaldir.Size = New System.Drawing.Size(168, 16)
        Me.chkTRkarakterKaldir.TabIndex = 57
        Me.chkTRkarakterKaldir.Text = "Türkçe Karakter Kaldır"
        Me.chkTRkarakterKaldir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ProgressBar1.Location = New System.Drawing.Point(561, 480)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(200, 16)
        Me.ProgressBar1.TabIndex = 7
        '
        'StatusBar1
        '
        Me.StatusBar1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.StatusBar1.Location = New System.Drawing.Point(0, 479)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Size = New System.Drawing.Size(770, 22)
        Me.StatusBar1.TabIndex = 4
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.TabControl1.ItemSize = New System.Drawing.Size(179, 21)
        Me.TabControl1.Location = New System.Drawing.Point(0, 240)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(770, 239)
        Me.TabControl1.TabIndex = 10
        '
        'TabPage1
        '
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage1.Controls.Add(Me.lstDosyalar)
        Me.TabPage1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabPage1.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(762, 210)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "[   ..::   DOSYALAR   ::..   ]"
        '
        'lstDosyalar
        '
        Me.lstDosyalar.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.lstDosyalar.AllowDrop = True
        Me.lstDosyalar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lstDosyalar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstDosyalar.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.col0})
        Me.lstDosyalar.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstDosyalar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstDosyalar.FullRowSelect = True
        Me.lstDosyalar.GridLines = True
        Me.lstDosyalar.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lstDosyalar.Location = New System.Drawing.Point(0, 0)
        Me.lstDosyalar.Name = "lstDosyalar"
        Me.lstDosyalar.Size = New System.Drawing.Size(758, 206)
        Me.lstDosyalar.TabIndex = 6
        Me.lstDosyalar.View = System.Windows.Forms.View.Details
        '
        'col0
        '
        Me.col0.Text = "M P 3   D o s y a l a r"
        Me.col0.Width = 647
        '
        'TabPage2
        '
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage2.Controls.Add(Me.lstOnizleme)
        Me.TabPage2.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.TabPage2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(762, 210)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "[   ..::   TAG ÖNİZLEME    ::..  ]"
        '
        'lstOnizleme
        '
        Me.lstOnizleme.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.lstOnizleme.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lstOnizleme.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstOnizleme.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colArtist, Me.colSarkiAdi})
        Me.lstOnizleme.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lstOnizleme.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstOnizleme.FullRowSelect = True
        Me.lstOnizleme.GridLines = True
        Me.lstOnizleme.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lstOnizleme.Location = New System.Drawing.Point(0, 0)
        Me.lstOnizleme.Name = "lstOnizleme"
        Me.lstOnizleme.Size = New System.Drawing.Size(758, 206)
        Me.lstOnizleme.TabIndex = 8
        Me.lstOnizleme.View = System.Windows.Forms.View.Details
        '
        'colArtist
        '
        Me.colArtist.Text = "A r t i s t "
        Me.colArtist.Width = 156
        '
        'colSarkiAdi
        '
        Me.colSarkiAdi.Text = "Ş a r k ı   A d ı"
        Me.colSarkiAdi.Width = 599
        '
        'TabPage3
        '
        Me.TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage3.Controls.Add(Me.lstIsimlendirmeOnizleme)
        Me.TabPage3.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(762, 210)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "[   ..::   İSİMLENDİRME ÖNİZLEME    ::..  ]"
        '
        'lstIsimlendirmeOnizleme
        '
        Me.lstIsimlendirmeOnizleme.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.lstIsimlendirmeOnizleme.AllowDrop = True
        Me.lstIsimlendirmeOnizleme.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lstIsimlendirmeOnizleme.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstIsimlendirmeOnizleme.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colIsimOnizleme})
        Me.lstIsimlendirmeOnizleme.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstIsimlendirmeOnizleme.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstIsimlendirmeOnizleme.FullRowSelect = True
        Me.lstIsimlendirmeOnizleme.GridLines = True
        Me.lstIsimlendirmeOnizleme.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lstIsimlendirmeOnizleme.Location = New System.Drawing.Point(0, 0)
        Me.lstIsimlendirmeOnizleme.Name = "lstIsimlendirmeOnizleme"
        Me.lstIsimlendirmeOnizleme.Size = New System.Drawing.Size(758, 206)
        Me.lstIsimlendirmeOnizleme.TabIndex = 7
        Me.lstIsimlendirmeOnizleme.View = System.Windows.Forms.View.Details
        '
        'colIsimOnizleme
        '
        Me.colIsimOnizleme.Text = "M P 3   D o s y a l a r ı     (  Ö n i z l e m e  )"
        Me.colIsimOnizleme.Width = 753
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        Me.Timer1.SynchronizingObject = Me
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(100, 40)
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'Form1
        '
        Me.AllowDrop = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(770, 501)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.pnlUst)
        Me.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(778, 528)
        Me.Name = "Form1"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MASS MP3 TAGGER v1.0"
        Me.pnlUst.ResumeLayout(False)
        Me.pnl3Bolum.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        CType(Me.Timer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
