<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_gantiPass
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtLama = New System.Windows.Forms.TextBox()
        Me.TxtBaru = New System.Windows.Forms.TextBox()
        Me.TxtUlang = New System.Windows.Forms.TextBox()
        Me.BtnSimpan = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Size = New System.Drawing.Size(140, 20)
        Me.Label1.Text = "Kata sandi lama"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 45)
        Me.Label2.Size = New System.Drawing.Size(140, 20)
        Me.Label2.Text = "Kata sandi baru"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 75)
        Me.Label3.Size = New System.Drawing.Size(140, 20)
        Me.Label3.Text = "Ulangi kata sandi baru"
        '
        'TxtLama
        '
        Me.TxtLama.Location = New System.Drawing.Point(160, 12)
        Me.TxtLama.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxtLama.Size = New System.Drawing.Size(180, 20)
        Me.TxtLama.TabIndex = 1
        '
        'TxtBaru
        '
        Me.TxtBaru.Location = New System.Drawing.Point(160, 42)
        Me.TxtBaru.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxtBaru.Size = New System.Drawing.Size(180, 20)
        Me.TxtBaru.TabIndex = 2
        '
        'TxtUlang
        '
        Me.TxtUlang.Location = New System.Drawing.Point(160, 72)
        Me.TxtUlang.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxtUlang.Size = New System.Drawing.Size(180, 20)
        Me.TxtUlang.TabIndex = 3
        '
        'BtnSimpan
        '
        Me.BtnSimpan.Location = New System.Drawing.Point(265, 105)
        Me.BtnSimpan.Size = New System.Drawing.Size(75, 25)
        Me.BtnSimpan.TabIndex = 4
        Me.BtnSimpan.Text = "Simpan"
        '
        'Frm_gantiPass
        '
        Me.AcceptButton = Me.BtnSimpan
        Me.ClientSize = New System.Drawing.Size(354, 145)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.Label2, Me.Label3, Me.TxtLama, Me.TxtBaru, Me.TxtUlang, Me.BtnSimpan})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "Frm_gantiPass"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ganti Kata Sandi"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents TxtLama As TextBox
    Friend WithEvents TxtBaru As TextBox
    Friend WithEvents TxtUlang As TextBox
    Friend WithEvents BtnSimpan As Button
End Class
