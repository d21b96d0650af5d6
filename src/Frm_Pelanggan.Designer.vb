<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Pelanggan
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtNomor = New System.Windows.Forms.TextBox()
        Me.TxtNama = New System.Windows.Forms.TextBox()
        Me.TxtAlamat = New System.Windows.Forms.TextBox()
        Me.CmbTarif = New System.Windows.Forms.ComboBox()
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
        Me.DataGridView1.Size = New System.Drawing.Size(700, 220)
        Me.DataGridView1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(730, 15)
        Me.Label1.Size = New System.Drawing.Size(100, 20)
        Me.Label1.Text = "Nomor kWh"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(730, 45)
        Me.Label2.Size = New System.Drawing.Size(100, 20)
        Me.Label2.Text = "Nama"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(730, 75)
        Me.Label3.Size = New System.Drawing.Size(100, 20)
        Me.Label3.Text = "Alamat"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(730, 105)
        Me.Label4.Size = New System.Drawing.Size(100, 20)
        Me.Label4.Text = "Tarif (VA)"
        '
        'TxtNomor
        '
        Me.TxtNomor.Location = New System.Drawing.Point(840, 12)
        Me.TxtNomor.Size = New System.Drawing.Size(220, 20)
        Me.TxtNomor.TabIndex = 1
        '
        'TxtNama
        '
        Me.TxtNama.Location = New System.Drawing.Point(840, 42)
        Me.TxtNama.Size = New System.Drawing.Size(220, 20)
        Me.TxtNama.TabIndex = 2
        '
        'TxtAlamat
        '
        Me.TxtAlamat.Location = New System.Drawing.Point(840, 72)
        Me.TxtAlamat.Size = New System.Drawing.Size(220, 20)
        Me.TxtAlamat.TabIndex = 3
        '
        'CmbTarif
        '
        Me.CmbTarif.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbTarif.Location = New System.Drawing.Point(840, 102)
        Me.CmbTarif.Size = New System.Drawing.Size(220, 21)
        Me.CmbTarif.TabIndex = 4
        '
        'BtnSimpan
        '
        Me.BtnSimpan.Location = New System.Drawing.Point(840, 140)
        Me.BtnSimpan.Size = New System.Drawing.Size(70, 25)
        Me.BtnSimpan.TabIndex = 5
        Me.BtnSimpan.Text = "Simpan"
        '
        'BtnUbah
        '
        Me.BtnUbah.Location = New System.Drawing.Point(915, 140)
        Me.BtnUbah.Size = New System.Drawing.Size(70, 25)
        Me.BtnUbah.TabIndex = 6
        Me.BtnUbah.Text = "Ubah"
        '
        'BtnHapus
        '
        Me.BtnHapus.Location = New System.Drawing.Point(990, 140)
        Me.BtnHapus.Size = New System.Drawing.Size(70, 25)
        Me.BtnHapus.TabIndex = 7
        Me.BtnHapus.Text = "Hapus"
        '
        'Frm_Pelanggan
        '
        Me.ClientSize = New System.Drawing.Size(1080, 250)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.DataGridView1, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.TxtNomor, Me.TxtNama, Me.TxtAlamat, Me.CmbTarif, Me.BtnSimpan, Me.BtnUbah, Me.BtnHapus})
        Me.Name = "Frm_Pelanggan"
        Me.Text = "Data Pelanggan"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents TxtNomor As TextBox
    Friend WithEvents TxtNama As TextBox
    Friend WithEvents TxtAlamat As TextBox
    Friend WithEvents CmbTarif As ComboBox
    Friend WithEvents BtnSimpan As Button
    Friend WithEvents BtnUbah As Button
    Friend WithEvents BtnHapus As Button
End Class
