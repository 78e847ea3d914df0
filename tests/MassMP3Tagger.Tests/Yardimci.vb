Imports System.Reflection
Imports Mass_MP3_Tagger

' Forms share one UI thread's message queue under Mono, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: MP3 files made on the spot, Form1 loaded as the program loads it,
''' private handlers called by name, and the modal windows a handler opens.
''' </summary>
Friend Module Yardimci

    Friend Const ProgramAdi As String = "Mass Mp3 Tagger v1.0"

    ''' <summary>The folder the program was built into (not the test runner's shadow copy).</summary>
    Friend Function ProgramKlasoru() As String
        Return Path.GetDirectoryName(New Uri(GetType(Form1).Assembly.CodeBase).LocalPath)
    End Function

    ''' <summary>The tests' folders, emptied once per run.</summary>
    Private ReadOnly TestKlasoru As String = Path.Combine(Path.GetTempPath(), "mp3tagger-tests")

    Sub New()
        If Directory.Exists(TestKlasoru) Then Directory.Delete(TestKlasoru, True)
    End Sub

    ''' <summary>A new empty folder for one test.</summary>
    Friend Function GeciciKlasor() As String
        Dim Klasor As String = Path.Combine(TestKlasoru, Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(Klasor)
        Return Klasor
    End Function

    ''' <summary>
    ''' Writes a small MP3: four MPEG-1 Layer III frames (128 kbit/s, 44.1 kHz, 417 bytes each)
    ''' with no tag.
    ''' </summary>
    Friend Function Mp3Yaz(ByVal Klasor As String, ByVal Ad As String) As String
        Dim Yol As String = Path.Combine(Klasor, Ad)
        Dim Veri(4 * 417 - 1) As Byte
        For Cerceve As Integer = 0 To 3
            Veri(Cerceve * 417) = &HFF
            Veri(Cerceve * 417 + 1) = &HFB
            Veri(Cerceve * 417 + 2) = &H90
        Next
        File.WriteAllBytes(Yol, Veri)
        Return Yol
    End Function

    ''' <summary>Gives a file an ID3v1 and an ID3v2 tag with this title and artist.</summary>
    Friend Sub TagYaz(ByVal Dosya As String, ByVal Baslik As String, ByVal Artist As String)
        Dim Mp3 As HundredMilesSoftware.UltraID3Lib.UltraID3 = TagOku(Dosya)
        For Each Tag As HundredMilesSoftware.UltraID3Lib.ID3Tag In {Mp3.ID3v1Tag, Mp3.ID3v23Tag}
            Tag.Title = Baslik
            Tag.Artist = Artist
            Tag.WriteFlag = True
        Next
        Mp3.Write()
    End Sub

    Friend Function TagOku(ByVal Dosya As String) As HundredMilesSoftware.UltraID3Lib.UltraID3
        Dim Mp3 As New HundredMilesSoftware.UltraID3Lib.UltraID3
        Mp3.Read(Dosya)
        Return Mp3
    End Function

    ''' <summary>Form1 created and shown as the program starts it.</summary>
    Friend Function Form1Ac() As Form1
        Dim Form As New Form1
        Form.Show()
        Application.DoEvents()
        Return Form
    End Function

    Friend Sub Form1Kapat(ByVal Form As Form1)
        Form.Timer1.Stop()
        Form.Dispose()
    End Sub

    ''' <summary>Form1 with the files of a folder loaded, as after "Dizin Seç".</summary>
    Friend Function KlasorYukle(ByVal Form As Form1, ByVal Klasor As String) As Form1
        Form.FBD.SelectedPath = Klasor
        Cagir(Form, "DosyalariListeyeYukle")
        Return Form
    End Function

    ''' <summary>The editor on a listed file, opened as lstDosyalar_MouseUp opens it, but not modal.</summary>
    Friend Function EditorAc(ByVal Form As Form1, ByVal Ad As String) As DosyaID3Ozellikler
        Dim Editor As New DosyaID3Ozellikler(Form.FBD.SelectedPath & "\" & Ad, Form)
        Editor.Show()
        Application.DoEvents()
        Return Editor
    End Function

    ''' <summary>Calls a private method of the program by name.</summary>
    Friend Function Cagir(ByVal Nesne As Object, ByVal Ad As String, ParamArray Parametreler() As Object) As Object
        Return Nesne.GetType.GetMethod(Ad, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Nesne, Parametreler)
    End Function

    ''' <summary>Calls a click-style handler with an empty EventArgs.</summary>
    Friend Sub Tikla(ByVal Nesne As Object, ByVal Ad As String)
        Cagir(Nesne, Ad, Nesne, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Runs Islem; each window it opens is written down as "caption | message" (the message of a
    ''' message box). A message box is closed; any other window is handed to Isle, or closed when
    ''' Isle is Nothing.
    ''' </summary>
    Friend Function Diyaloglar(ByVal Islem As Action, Optional ByVal Isle As Action(Of Form) = Nothing) As List(Of String)
        Dim Gorulen As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form))
        Dim Kayit As New List(Of String)
        Dim Zamanlayici As New Timer With {.Interval = 50}
        AddHandler Zamanlayici.Tick,
            Sub()
                For Each Pencere As Form In Application.OpenForms.Cast(Of Form).ToList
                    If Gorulen.Contains(Pencere) OrElse Not Pencere.Visible Then Continue For
                    Gorulen.Add(Pencere)
                    Dim Mesaj As FieldInfo = Pencere.GetType.GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                    Kayit.Add(Pencere.Text & " | " & If(Mesaj Is Nothing, "", CStr(Mesaj.GetValue(Pencere))))
                    If Mesaj IsNot Nothing OrElse Isle Is Nothing Then
                        Pencere.Close()
                    Else
                        Pencere.BeginInvoke(Sub() Isle(Pencere))
                    End If
                Next
            End Sub
        Zamanlayici.Start()
        Try
            Islem()
        Finally
            Zamanlayici.Dispose()
        End Try
        Return Kayit
    End Function

End Module
