''' <summary>
''' A CheckBox whose text can be made bold or italic from the designer.
''' </summary>
Public Class ucOzelCheckBox
    Inherits System.Windows.Forms.CheckBox

    Public Enum enBoldOlsunMu
        Evet
        Hayir
    End Enum

    Public Enum enChkBoxItalicOlsunMu
        Evet
        Hayir
    End Enum

    Private BoldOlsunMu_ As enBoldOlsunMu = enBoldOlsunMu.Hayir
    Private ItalikOlsunMu_ As enChkBoxItalicOlsunMu = enChkBoxItalicOlsunMu.Hayir

    <System.ComponentModel.Description("Yazı kalın olsun mu")> _
    Public Property BoldOlsunMu() As enBoldOlsunMu
        Get
            Return BoldOlsunMu_
        End Get
        Set(ByVal Value As enBoldOlsunMu)
            BoldOlsunMu_ = Value
            YaziTipiniAyarla()
        End Set
    End Property

    <System.ComponentModel.Description("Yazı italik olsun mu")> _
    Public Property ItalikOlsunMu() As enChkBoxItalicOlsunMu
        Get
            Return ItalikOlsunMu_
        End Get
        Set(ByVal Value As enChkBoxItalicOlsunMu)
            ItalikOlsunMu_ = Value
            YaziTipiniAyarla()
        End Set
    End Property

    ''' <summary>
    ''' The designer may set Font after these properties, so the style is applied again then.
    ''' </summary>
    Protected Overrides Sub OnFontChanged(ByVal e As System.EventArgs)
        MyBase.OnFontChanged(e)
        YaziTipiniAyarla()
    End Sub

    Private Sub YaziTipiniAyarla()
        Dim Stil As FontStyle = FontStyle.Regular
        If BoldOlsunMu_ = enBoldOlsunMu.Evet Then Stil = Stil Or FontStyle.Bold
        If ItalikOlsunMu_ = enChkBoxItalicOlsunMu.Evet Then Stil = Stil Or FontStyle.Italic
        If Font.Style <> Stil Then Font = New Font(Font, Stil)
    End Sub
End Class
