' Main window of the program, holding the designer-created controls, per-form state and the
' constructor. Construction first builds the controls, then reads the interface language saved in
' the registry under the program name. Finally it gives the language-support object a default
' language and that stored choice.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The component container is released only when disposing is True (an explicit Dispose call),
    ''' not during finalization. The base Form then releases its own resources and child controls.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' The container can be Nothing, so it is checked before being disposed.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

#End Region

    Friend WithEvents pnlUst As System.Windows.Forms.Panel
    Friend WithEvents txtSeperator As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents FBD As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents lstDosyalar As System.Windows.Forms.ListView
    Friend WithEvents col0 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lstOnizleme As System.Windows.Forms.ListView
    Friend WithEvents colArtist As System.Windows.Forms.ColumnHeader
    Friend WithEvents colSarkiAdi As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtPrefix As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtSuffix As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtEskiKarakter As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtYeniKarakter As System.Windows.Forms.TextBox
    Friend WithEvents chkTRkarakterKaldir As System.Windows.Forms.CheckBox
    Friend DosyaOzellikleriAcikMi As Boolean = False

#Region "Değişkenler"
    ''' <summary>
    ''' As a field initializer, this object is created before the constructor body runs, from the
    ''' folder the executable started in.
    ''' </summary>
    Public Dil As DilDestek = New DilDestek(Application.StartupPath)
    Public RegistryDil As String
    ''' <summary>
    ''' GetSetting also uses this text as the registry application key, so changing it changes where
    ''' the saved language is looked up.
    ''' </summary>
    Dim ProgramAdi As String = "Mass Mp3 Tagger v1.0"
    Dim imgHakkinda2, imgHakkinda1 As Image
    Dim SeperatorBackGroundImg1_1 As Image
    Dim SeperatorBackGroundImg1_2 As Image
    Dim SeperatorBackGroundImg2_1 As Image
    Dim SeperatorBackGroundImg2_2 As Image
    Dim Mp3Dosyasi As New HundredMilesSoftware.UltraID3Lib.UltraID3
    Dim ProgramAcildiMi As Boolean = False
    Dim Saniye As Short = 0, AcikMi As Boolean = False, i As Short
#End Region

#Region "Constructor"
    Public Sub New()
        InitializeComponent()
        ' Reads SecilenDil from the DilAyarlari section under ProgramAdi. When no value is stored,
        ' GetSetting returns the supplied default "", so RegistryDil can be empty.
        RegistryDil = GetSetting(ProgramAdi, "DilAyarlari", "SecilenDil", "")
        '===========================DİL DESTEK========================================
        Dil.VarsayilanDil = "Türkçe"
        ' The stored choice, which may be empty, is applied only after the default language has
        ' been assigned.
        Dil.YukluDilSec = RegistryDil
    End Sub
#End Region

End Class
