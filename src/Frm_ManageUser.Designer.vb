<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_ManageUser
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtUsername = New System.Windows.Forms.TextBox()
        Me.TxtPassword = New System.Windows.Forms.TextBox()
        Me.TxtNama = New System.Windows.Forms.TextBox()
        Me.CmbLevel = New System.Windows.Forms.ComboBox()
        Me.BtnSimpan = New System.Windows.Forms.Button()
        Me.BtnUbah = New System.Windows.Forms.Button()
        Me.BtnHapus = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.Location = New System.Drawing.Point(12, 12)
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(560, 200)
        Me.DataGridView1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 228)
        Me.Label1.Size = New System.Drawing.Size(100, 20)
        Me.Label1.Text = "Username"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 258)
        Me.Label2.Size = New System.Drawing.Size(100, 20)
        Me.Label2.Text = "Password"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 288)
        Me.Label3.Size = New System.Drawing.Size(100, 20)
        Me.Label3.Text = "Nama"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 318)
        Me.Label4.Size = New System.Drawing.Size(100, 20)
        Me.Label4.Text = "Level"
        '
        'TxtUsername
        '
        Me.TxtUsername.Location = New System.Drawing.Point(120, 225)
        Me.TxtUsername.Size = New System.Drawing.Size(200, 20)
        Me.TxtUsername.TabIndex = 1
        '
        'TxtPassword
        '
        Me.TxtPassword.Location = New System.Drawing.Point(120, 255)
        Me.TxtPassword.Size = New System.Drawing.Size(200, 20)
        Me.TxtPassword.TabIndex = 2
        '
        'TxtNama
        '
        Me.TxtNama.Location = New System.Drawing.Point(120, 285)
        Me.TxtNama.Size = New System.Drawing.Size(200, 20)
        Me.TxtNama.TabIndex = 3
        '
        'CmbLevel
        '
        Me.CmbLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbLevel.Items.AddRange(New Object() {"Admin", "Petugas"})
        Me.CmbLevel.Location = New System.Drawing.Point(120, 315)
        Me.CmbLevel.Size = New System.Drawing.Size(200, 21)
        Me.CmbLevel.TabIndex = 4
        '
        'BtnSimpan
        '
        Me.BtnSimpan.Location = New System.Drawing.Point(12, 355)
        Me.BtnSimpan.Size = New System.Drawing.Size(75, 25)
        Me.BtnSimpan.TabIndex = 5
        Me.BtnSimpan.Text = "Simpan"
        '
        'BtnUbah
        '
        Me.BtnUbah.Location = New System.Drawing.Point(95, 355)
        Me.BtnUbah.Size = New System.Drawing.Size(75, 25)
        Me.BtnUbah.TabIndex = 6
        Me.BtnUbah.Text = "Ubah"
        '
        'BtnHapus
        '
        Me.BtnHapus.Location = New System.Drawing.Point(178, 355)
        Me.BtnHapus.Size = New System.Drawing.Size(75, 25)
        Me.BtnHapus.TabIndex = 7
        Me.BtnHapus.Text = "Hapus"
        '
        'Frm_ManageUser
        '
        Me.ClientSize = New System.Drawing.Size(584, 395)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.DataGridView1, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.TxtUsername, Me.TxtPassword, Me.TxtNama, Me.CmbLevel, Me.BtnSimpan, Me.BtnUbah, Me.BtnHapus})
        Me.Name = "Frm_ManageUser"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Manajemen User"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents TxtUsername As TextBox
    Friend WithEvents TxtPassword As TextBox
    Friend WithEvents TxtNama As TextBox
    Friend WithEvents CmbLevel As ComboBox
    Friend WithEvents BtnSimpan As Button
    Friend WithEvents BtnUbah As Button
    Friend WithEvents BtnHapus As Button
End Class
