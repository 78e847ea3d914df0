''' <summary>
''' Opened by double-clicking a file in Form1's list. The user marks the separator in the file name
''' with the mouse; TAMAM puts its start (0-based) and length into Form1's position fields and
''' selects position mode.
''' </summary>
Public Class frmSeperatorSec
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Friend WithEvents lblAciklama As System.Windows.Forms.Label
    Friend WithEvents txtDosyaAdi As System.Windows.Forms.TextBox
    Friend WithEvents btnTamam As System.Windows.Forms.Button
    Friend WithEvents btnVazgec As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblAciklama = New System.Windows.Forms.Label()
        Me.txtDosyaAdi = New System.Windows.Forms.TextBox()
        Me.btnTamam = New System.Windows.Forms.Button()
        Me.btnVazgec = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblAciklama
        '
        Me.lblAciklama.Location = New System.Drawing.Point(8, 8)
        Me.lblAciklama.Name = "lblAciklama"
        Me.lblAciklama.Size = New System.Drawing.Size(456, 30)
        Me.lblAciklama.TabIndex = 0
        Me.lblAciklama.Text = "Dosya adında seperatoru fare ile seçin." & vbCrLf & "Mark the seperator in the filename with the mouse."
        '
        'txtDosyaAdi
        '
        Me.txtDosyaAdi.BackColor = System.Drawing.Color.Beige
        Me.txtDosyaAdi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDosyaAdi.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.txtDosyaAdi.HideSelection = False
        Me.txtDosyaAdi.Location = New System.Drawing.Point(8, 42)
        Me.txtDosyaAdi.Name = "txtDosyaAdi"
        Me.txtDosyaAdi.ReadOnly = True
        Me.txtDosyaAdi.Size = New System.Drawing.Size(456, 22)
        Me.txtDosyaAdi.TabIndex = 1
        '
        'btnTamam
        '
        Me.btnTamam.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTamam.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTamam.Location = New System.Drawing.Point(232, 72)
        Me.btnTamam.Name = "btnTamam"
        Me.btnTamam.Size = New System.Drawing.Size(112, 28)
        Me.btnTamam.TabIndex = 2
        Me.btnTamam.Text = "TAMAM / OK"
        '
        'btnVazgec
        '
        Me.btnVazgec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnVazgec.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnVazgec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVazgec.Location = New System.Drawing.Point(352, 72)
        Me.btnVazgec.Name = "btnVazgec"
        Me.btnVazgec.Size = New System.Drawing.Size(112, 28)
        Me.btnVazgec.TabIndex = 3
        Me.btnVazgec.Text = "VAZGEÇ / CANCEL"
        '
        'frmSeperatorSec
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnVazgec
        Me.ClientSize = New System.Drawing.Size(472, 108)
        Me.Controls.Add(Me.lblAciklama)
        Me.Controls.Add(Me.txtDosyaAdi)
        Me.Controls.Add(Me.btnTamam)
        Me.Controls.Add(Me.btnVazgec)
        Me.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmSeperatorSec"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Seperator"
        Me.ResumeLayout(False)

    End Sub

#End Region

    Private BeniCagiranForm As Form1

    Public Sub New(ByVal DosyaAdi As String, ByVal BeniCagiranForm_ As Form1)
        Me.InitializeComponent()
        Me.BeniCagiranForm = BeniCagiranForm_
        Me.txtDosyaAdi.Text = DosyaAdi
    End Sub

    Private Sub btnTamam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTamam.Click
        ' With nothing selected, a warning is shown in the current language and Form1 is left
        ' unchanged. A language other than these two shows no message.
        If Me.txtDosyaAdi.SelectionLength = 0 Then
            If Me.BeniCagiranForm.Dil.SeciliDil = "Türkçe" Then
                MessageBox.Show("Önce dosya adında seperatoru fare ile seçin.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf Me.BeniCagiranForm.Dil.SeciliDil = "English" Then
                MessageBox.Show("First mark the seperator in the filename with the mouse.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            Exit Sub
        End If
        With Me.BeniCagiranForm
            ' The length box is emptied first, so the preview runs only once both new values are in.
            .txtKarakterSayisi.Text = ""
            .rdSeperator2.Checked = True
            ' SelectionStart counts from 0: in "01 - Song", selecting " - " gives start 2 and
            ' length 3.
            .txtKarakter1.Text = Me.txtDosyaAdi.SelectionStart.ToString
            .txtKarakterSayisi.Text = Me.txtDosyaAdi.SelectionLength.ToString
        End With
        ' Form1's boxes are set directly, so no result is passed back through the dialog.
        Me.Close()
    End Sub

End Class
