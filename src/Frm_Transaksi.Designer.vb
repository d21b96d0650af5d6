<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Transaksi
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.LblTagihan = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtBayar = New System.Windows.Forms.TextBox()
        Me.BtnBayar = New System.Windows.Forms.Button()
        Me.LblKembalian = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'LblTagihan
        '
        Me.LblTagihan.Location = New System.Drawing.Point(12, 12)
        Me.LblTagihan.Size = New System.Drawing.Size(320, 75)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 100)
        Me.Label1.Size = New System.Drawing.Size(100, 20)
        Me.Label1.Text = "Uang Bayar"
        '
        'TxtBayar
        '
        Me.TxtBayar.Location = New System.Drawing.Point(120, 97)
        Me.TxtBayar.Size = New System.Drawing.Size(130, 20)
        Me.TxtBayar.TabIndex = 1
        '
        'BtnBayar
        '
        Me.BtnBayar.Location = New System.Drawing.Point(257, 95)
        Me.BtnBayar.Size = New System.Drawing.Size(75, 25)
        Me.BtnBayar.TabIndex = 2
        Me.BtnBayar.Text = "Bayar"
        '
        'LblKembalian
        '
        Me.LblKembalian.Location = New System.Drawing.Point(12, 130)
        Me.LblKembalian.Size = New System.Drawing.Size(320, 20)
        '
        'Frm_Transaksi
        '
        Me.AcceptButton = Me.BtnBayar
        Me.ClientSize = New System.Drawing.Size(344, 160)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LblTagihan, Me.Label1, Me.TxtBayar, Me.BtnBayar, Me.LblKembalian})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "Frm_Transaksi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Transaksi Pembayaran"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblTagihan As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents TxtBayar As TextBox
    Friend WithEvents BtnBayar As Button
    Friend WithEvents LblKembalian As Label
End Class
