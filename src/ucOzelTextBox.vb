''' <summary>
''' A TextBox that can be limited to digits from the designer.
''' </summary>
Public Class ucOzelTextBox
    Inherits System.Windows.Forms.TextBox

    Public Enum enTextBoxCesidi
        Normal
        SadeceSayi
    End Enum

    Private TextBoxCesidi_ As enTextBoxCesidi = enTextBoxCesidi.Normal

    <System.ComponentModel.Description("SadeceSayi ile kutuya yalnızca rakam yazılabilir")> _
    Public Property TextBoxCesidi() As enTextBoxCesidi
        Get
            Return TextBoxCesidi_
        End Get
        Set(ByVal Value As enTextBoxCesidi)
            TextBoxCesidi_ = Value
        End Set
    End Property

    ''' <summary>
    ''' Control characters such as Backspace still pass, so the box can be edited.
    ''' </summary>
    Protected Overrides Sub OnKeyPress(ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If TextBoxCesidi_ = enTextBoxCesidi.SadeceSayi And Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then e.Handled = True
        MyBase.OnKeyPress(e)
    End Sub
End Class
