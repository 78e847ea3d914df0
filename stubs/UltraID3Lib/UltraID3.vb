' Stand-in for the UltraID3Lib library (HundredMilesSoftware.UltraID3Lib), which no package
' registry serves. It holds only the members Mass MP3 Tagger calls, and hands the reading and
' writing of the ID3v1 and ID3v2.3 tags on to TagLibSharp.
Imports TagLib

Namespace HundredMilesSoftware.UltraID3Lib

    Public Class UltraID3
        Private Dosya As String
        Private ReadOnly ID3v1Tag_ As New ID3v1Tag
        Private ReadOnly ID3v23Tag_ As New ID3v23Tag

        Public ReadOnly Property ID3v1Tag() As ID3v1Tag
            Get
                Return ID3v1Tag_
            End Get
        End Property

        Public ReadOnly Property ID3v23Tag() As ID3v23Tag
            Get
                Return ID3v23Tag_
            End Get
        End Property

        ''' <summary>The standard ID3v1 genre name of a genre number.</summary>
        Public Shared Function GetGenreName(ByVal GenreNo As Byte) As String
            Return Genres.IndexToAudio(GenreNo)
        End Function

        ''' <summary>
        ''' Loads both tags of the file. A tag's WriteFlag is True when the file holds that tag.
        ''' </summary>
        Public Sub Read(ByVal Dosya As String)
            Me.Dosya = Dosya
            Using Mp3 As File = File.Create(Dosya)
                ID3v1Tag_.Oku(Mp3.GetTag(TagTypes.Id3v1), (Mp3.TagTypesOnDisk And TagTypes.Id3v1) <> 0)
                ID3v23Tag_.Oku(Mp3.GetTag(TagTypes.Id3v2), (Mp3.TagTypesOnDisk And TagTypes.Id3v2) <> 0)
            End Using
        End Sub

        ''' <summary>
        ''' Saves each tag whose WriteFlag is True into the last file read, and removes each tag
        ''' whose WriteFlag is False.
        ''' </summary>
        Public Sub Write()
            Using Mp3 As File = File.Create(Dosya)
                If ID3v1Tag_.WriteFlag Then
                    ID3v1Tag_.Yaz(Mp3.GetTag(TagTypes.Id3v1, True))
                Else
                    Mp3.RemoveTags(TagTypes.Id3v1)
                End If
                If ID3v23Tag_.WriteFlag Then
                    Dim Tag As Id3v2.Tag = CType(Mp3.GetTag(TagTypes.Id3v2, True), Id3v2.Tag)
                    Tag.Version = 3
                    ID3v23Tag_.Yaz(Tag)
                Else
                    Mp3.RemoveTags(TagTypes.Id3v2)
                End If
                Mp3.Save()
            End Using
        End Sub
    End Class

    ''' <summary>The fields both tag versions share, kept as text as the caller's boxes hold them.</summary>
    Public MustInherit Class ID3Tag
        Public Title As String = ""
        Public Artist As String = ""
        Public Album As String = ""
        Public Comments As String = ""
        Public Year As String = ""
        Public TrackNum As String = ""
        Public WriteFlag As Boolean
        Protected GenreName_ As String = ""

        Friend Sub Oku(ByVal Tag As Tag, ByVal DosyadaVar As Boolean)
            WriteFlag = DosyadaVar
            If Not DosyadaVar Then Tag = New Id3v1.Tag
            Title = If(Tag.Title, "")
            Artist = If(Tag.FirstPerformer, "")
            Album = If(Tag.Album, "")
            Comments = If(Tag.Comment, "")
            Year = If(Tag.Year = 0, "", Tag.Year.ToString)
            TrackNum = If(Tag.Track = 0, "", Tag.Track.ToString)
            GenreName_ = If(Tag.FirstGenre, "")
        End Sub

        Friend Sub Yaz(ByVal Tag As Tag)
            Tag.Title = Title
            Tag.Performers = If(String.IsNullOrEmpty(Artist), New String() {}, New String() {Artist})
            Tag.Album = Album
            Tag.Comment = Comments
            Tag.Year = Sayi(Year)
            Tag.Track = Sayi(TrackNum)
            Tag.Genres = If(String.IsNullOrEmpty(GenreName_), New String() {}, New String() {GenreName_})
        End Sub

        Private Shared Function Sayi(ByVal Metin As String) As UInteger
            Dim Deger As UInteger
            UInteger.TryParse(Metin, Deger)
            Return Deger
        End Function
    End Class

    Public Class ID3v1Tag
        Inherits ID3Tag

        Public ReadOnly Property GenreName() As String
            Get
                Return GenreName_
            End Get
        End Property

        ''' <summary>Sets the genre by its standard name; an empty name clears it.</summary>
        Public Sub SetGenre(ByVal Name As String)
            GenreName_ = If(Name, "")
        End Sub
    End Class

    Public Class ID3v23Tag
        Inherits ID3Tag

        Public Property Genre() As String
            Get
                Return GenreName_
            End Get
            Set(ByVal Value As String)
                GenreName_ = If(Value, "")
            End Set
        End Property
    End Class

End Namespace
