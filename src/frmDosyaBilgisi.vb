''' <summary>
''' Opened from the tag editor: shows the information of its file, read from the file itself.
''' </summary>
Public Class frmDosyaBilgisi
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Friend WithEvents lstBilgi As System.Windows.Forms.ListView
    Friend WithEvents colBaslik As System.Windows.Forms.ColumnHeader
    Friend WithEvents colDeger As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnKapat As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lstBilgi = New System.Windows.Forms.ListView()
        Me.colBaslik = New System.Windows.Forms.ColumnHeader()
        Me.colDeger = New System.Windows.Forms.ColumnHeader()
        Me.btnKapat = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lstBilgi
        '
        Me.lstBilgi.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lstBilgi.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colBaslik, Me.colDeger})
        Me.lstBilgi.FullRowSelect = True
        Me.lstBilgi.GridLines = True
        Me.lstBilgi.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lstBilgi.Location = New System.Drawing.Point(8, 8)
        Me.lstBilgi.Name = "lstBilgi"
        Me.lstBilgi.Size = New System.Drawing.Size(456, 160)
        Me.lstBilgi.TabIndex = 0
        Me.lstBilgi.View = System.Windows.Forms.View.Details
        '
        'colBaslik
        '
        Me.colBaslik.Width = 110
        '
        'colDeger
        '
        Me.colDeger.Width = 340
        '
        'btnKapat
        '
        Me.btnKapat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnKapat.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnKapat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnKapat.Location = New System.Drawing.Point(368, 176)
        Me.btnKapat.Name = "btnKapat"
        Me.btnKapat.Size = New System.Drawing.Size(96, 28)
        Me.btnKapat.TabIndex = 1
        Me.btnKapat.Text = "KAPAT"
        '
        'frmDosyaBilgisi
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnKapat
        Me.ClientSize = New System.Drawing.Size(472, 212)
        Me.Controls.Add(Me.lstBilgi)
        Me.Controls.Add(Me.btnKapat)
        Me.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmDosyaBilgisi"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Dosya Bilgisi"
        Me.ResumeLayout(False)

    End Sub

#End Region

    Private Dosya As String
    ''' <summary>
    ''' The tag editor that opened this window; only its selected language is read here.
    ''' </summary>
    Private BeniCagiranForm As DosyaID3Ozellikler

    ''' <summary>
    ''' Only stores the path and the caller; the file itself is read in Load, when the form is
    ''' shown.
    ''' </summary>
    Public Sub New(ByVal DosyaAdi As String, ByVal BeniCagiranForm_ As DosyaID3Ozellikler)
        Me.InitializeComponent()
        Me.Dosya = DosyaAdi
        Me.BeniCagiranForm = BeniCagiranForm_
    End Sub

    Private Sub frmDosyaBilgisi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The designer texts are Turkish; English replaces them as in the tag editor.
        Dim Basliklar() As String = {"Dosya Adı", "Klasör", "Boyut", "Oluşturulma", "Son Değişiklik", _
            "MPEG", "Bit Hızı", "Örnekleme Hızı", "Kanal Modu", "Süre"}
        ' Any language other than English keeps the Turkish texts.
        If Me.BeniCagiranForm.Dil.SeciliDil = "English" Then
            Basliklar = New String() {"File Name", "Folder", "Size", "Created", "Last Modified", _
                "MPEG", "Bitrate", "Sample Rate", "Channel Mode", "Duration"}
            Me.Text = "File Info"
            Me.btnKapat.Text = "CLOSE"
        End If
        Dim Bilgi As New IO.FileInfo(Me.Dosya)
        Dim Degerler() As String
        ' The MPEG audio data comes from the file's first frame header, read by TagLibSharp.
        Using Mp3 As TagLib.File = TagLib.File.Create(Me.Dosya)
            ' Enumerable.First throws when the file reports no codecs, and the cast throws when
            ' the first codec is not an MPEG audio header.
            Dim Ses As TagLib.Mpeg.AudioHeader = CType(System.Linq.Enumerable.First(Mp3.Properties.Codecs), TagLib.Mpeg.AudioHeader)
            ' Choose counts from 1, so version value 1 gives Choose(2, ...) = "2". The ten values
            ' must stay in the same order as the ten headings.
            Degerler = New String() {Bilgi.Name, Bilgi.DirectoryName, Bilgi.Length.ToString & " byte", _
                Bilgi.CreationTime.ToString, Bilgi.LastWriteTime.ToString, _
                "MPEG-" & Choose(Ses.Version + 1, "1", "2", "2.5") & " Layer " & Ses.AudioLayer, Ses.AudioBitrate & " kbit/s", _
                Ses.AudioSampleRate & " Hz", Ses.ChannelMode.ToString, Mp3.Properties.Duration.ToString("hh\:mm\:ss")}
        End Using
        ' Degerler is indexed by the heading count, so every heading needs a value at the same
        ' position.
        For i As Integer = 0 To Basliklar.Length - 1
            ' The header row is hidden, so each row shows its heading and then its value.
            Me.lstBilgi.Items.Add(New ListViewItem(New String() {Basliklar(i), Degerler(i)}))
        Next
    End Sub

End Class
