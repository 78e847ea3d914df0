''' <summary>
''' The About box, opened modally over Form1 from its About picture.
''' </summary>
Public Class frmHakkinda
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Friend WithEvents lblProgramAdi As System.Windows.Forms.Label
    Friend WithEvents lblFreeware As System.Windows.Forms.Label
    ''' <summary>
    ''' The form's CancelButton, so Escape closes the box too.
    ''' </summary>
    Friend WithEvents btnKapat As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblProgramAdi = New System.Windows.Forms.Label()
        Me.lblFreeware = New System.Windows.Forms.Label()
        Me.btnKapat = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblProgramAdi
        '
        Me.lblProgramAdi.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblProgramAdi.ForeColor = System.Drawing.Color.Navy
        Me.lblProgramAdi.Location = New System.Drawing.Point(8, 16)
        Me.lblProgramAdi.Name = "lblProgramAdi"
        Me.lblProgramAdi.Size = New System.Drawing.Size(264, 24)
        Me.lblProgramAdi.TabIndex = 0
        Me.lblProgramAdi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFreeware
        '
        Me.lblFreeware.Location = New System.Drawing.Point(8, 48)
        Me.lblFreeware.Name = "lblFreeware"
        Me.lblFreeware.Size = New System.Drawing.Size(264, 32)
        Me.lblFreeware.TabIndex = 1
        Me.lblFreeware.Text = "[FREEWARE]" & vbCrLf & "Ücretsiz program / Free program"
        Me.lblFreeware.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnKapat
        '
        Me.btnKapat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnKapat.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnKapat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnKapat.Location = New System.Drawing.Point(92, 88)
        Me.btnKapat.Name = "btnKapat"
        Me.btnKapat.Size = New System.Drawing.Size(96, 28)
        Me.btnKapat.TabIndex = 2
        Me.btnKapat.Text = "KAPAT / CLOSE"
        '
        'frmHakkinda
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnKapat
        Me.ClientSize = New System.Drawing.Size(280, 124)
        Me.Controls.Add(Me.lblProgramAdi)
        Me.Controls.Add(Me.lblFreeware)
        Me.Controls.Add(Me.btnKapat)
        Me.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmHakkinda"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ResumeLayout(False)

    End Sub

#End Region

    ''' <summary>
    ''' Owner is Form1, so the box stays above it; the program name is both the caption and the
    ''' large label.
    ''' </summary>
    Public Sub New(ByVal BeniCagiranForm As Form1, ByVal ProgramAdi As String)
        Me.InitializeComponent()
        Me.Owner = BeniCagiranForm
        Me.Text = ProgramAdi
        Me.lblProgramAdi.Text = ProgramAdi
    End Sub

End Class
