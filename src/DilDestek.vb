''' <summary>
''' Reads translation files with the .lng extension from a folder and returns their text lines by
''' numeric key. The constructor lists the folder and builds the language names. YukluDilSec picks a
''' language by name and loads its lines into memory. The default indexer then looks a key up in
''' those loaded lines, so it only finds text after a language has been chosen.
''' </summary>
Public Class DilDestek
    Private YukluDiller_() As String = {}
    Private DilKlasoru_ As String
    ''' <summary>
    ''' Position in YukluDiller_ of the chosen file. It starts at 0.
    ''' </summary>
    Private SecilenIndex_ As Byte
    Private TumCeviri As String
    Private CeviriSatir() As String

    Public Diller(0) As String
    Public YukluDilSayisi As Short

    Private SeciliDil_ As String
    Public VarsayilanDil As String = "Türkçe"

    Friend Sub New(ByVal DilKlasoru As String)
        ' Adds a trailing backslash if needed, so the folder shown in messages and returned by
        ' DilKlasoru always ends in one.
        If DilKlasoru.EndsWith("\") Then
            DilKlasoru_ = DilKlasoru
        Else
            DilKlasoru_ = DilKlasoru & "\"
        End If

        If IO.Directory.Exists(DilKlasoru_) Then

            YukluDiller_ = IO.Directory.GetFiles(DilKlasoru_, "*.lng")
            'Diller dizinini oluştur
            YukluDilSayisi = CShort(YukluDiller_.Length)
            ' With no .lng files the count is 0 and ReDim to -1 gives an empty array. If the
            ' folder is missing, Diller keeps its single empty slot and the count stays 0.
            ReDim Diller(YukluDilSayisi - 1)
            Dim bi As IO.FileInfo
            Dim x As Short

            For x = 0 To YukluDilSayisi - 1
                bi = New IO.FileInfo(YukluDiller_(x))
                ' Drops the four-character ".lng" ending, so "English.lng" becomes "English".
                ' These are the names YukluDilSec accepts.
                Diller(x) = bi.Name.Remove(bi.Name.Length - 4, 4)
            Next
        Else
            MessageBox.Show("Dil dizini geçersiz" & vbCrLf & DilKlasoru_, "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

    End Sub

    <System.ComponentModel.Description("Yüklü dillerden *.lng dosya adına göre seçim yap")> _
    Public WriteOnly Property YukluDilSec() As String
        Set(ByVal Value As String)

            Dim bi As IO.FileInfo
            Dim x As Short

            For x = 0 To YukluDiller_.Length - 1
                bi = New IO.FileInfo(YukluDiller_(x))
                ' The match is exact and case-sensitive. The loop does not stop at a match, so the
                ' last matching file wins.
                If bi.Name = Value & ".lng" Then
                    SecilenIndex_ = CByte(x)
                    DilDosyasiniOku(YukluDiller_(x))
                    SeciliDil_ = Value
                End If
            Next

            ' If no file matched, an earlier selection is kept. Only when nothing was ever chosen
            ' does the name fall back to VarsayilanDil, and then no lines are loaded.
            If SeciliDil_ Is Nothing Then
                SeciliDil_ = VarsayilanDil
            End If
        End Set
    End Property


    <System.ComponentModel.Description("Çeviri kelimesi seç")> _
    Default Public ReadOnly Property GetDil(ByVal Index As Short) As String
        Get
            Dim DilDosyasi As String

            If IO.Directory.Exists(DilKlasoru_) Then

                ' The file list is read again on every lookup, but SecilenIndex_ still points into
                ' the order seen when the language was chosen.
                YukluDiller_ = IO.Directory.GetFiles(DilKlasoru_, "*.lng")

                ' The lookup uses the lines already loaded by YukluDilSec, not this path, so a
                ' folder that no longer holds the file still gives the loaded text.
                If SecilenIndex_ < YukluDiller_.Length Then DilDosyasi = YukluDiller_(SecilenIndex_)
                Return CeviriGetir(DilDosyasi, Index)
            Else
                ' When the folder is gone, the message is shown and the property returns Nothing.
                MessageBox.Show("Dil dizini geçersiz" & vbCrLf & DilKlasoru_, "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If

        End Get
    End Property


    <System.ComponentModel.Description("Dil klasörü")> _
    Public ReadOnly Property DilKlasoru() As String
        Get
            Return DilKlasoru_
        End Get

    End Property

    Public ReadOnly Property SeciliDil() As String
        Get
            Return SeciliDil_
        End Get
    End Property

    Private Sub DilDosyasiniOku(ByVal DilDosyasi As String)
        Dim dosya As IO.StreamReader
        Dim hata As Exception
        Try
            dosya = New IO.StreamReader(DilDosyasi, System.Text.Encoding.Default)
            TumCeviri = dosya.ReadToEnd
            dosya.Close()
            ' Splitting on carriage return alone leaves a line feed at the start of each later
            ' line. Double.TryParse accepts that leading white space, so a line feed followed by
            ' "5=Save" still matches key 5.
            CeviriSatir = TumCeviri.Split(ControlChars.Cr)
        Catch hata
            MsgBox("Hata: Dil Dosyası Oku" & vbCrLf & hata.Message, MsgBoxStyle.Exclamation)
        Finally
            If Not dosya Is Nothing Then dosya.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Returns Nothing when no line has the key. It also returns Nothing when no file has been
    ''' loaded yet, because the resulting error is caught and ignored.
    ''' </summary>
    Private Function CeviriGetir(ByVal DilDosyasi As String, ByVal Index As Short) As String
        Dim yinel As Short
        Dim Anahtar As Double
        Dim hata As Exception
        Try

            For yinel = 0 To CeviriSatir.Length - 1
                ' Each line is read as "number=text". The key is compared as a number, and only
                ' the text between the first and second "=" is returned, so "12=Open" gives
                ' "Open". A line with a non-numeric key, such as a header or a blank line, is
                ' skipped.
                If Double.TryParse(CeviriSatir(yinel).Split("="c)(0), Anahtar) AndAlso Anahtar = Index Then
                    Return CeviriSatir(yinel).Split("="c)(1)
                End If
            Next
        Catch hata
        End Try
    End Function
End Class
