<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Penggunaan
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CmbPelanggan = New System.Windows.Forms.ComboBox()
        Me.TxtBulan = New System.Windows.Forms.TextBox()
        Me.TxtTahun = New System.Windows.Forms.TextBox()
        Me.TxtAwal = New System.Windows.Forms.TextBox()
        Me.TxtAkhir = New System.Windows.Forms.TextBox()
        Me.BtnSimpan = New System.Windows.Forms.Button()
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
        Me.Label1.Text = "Pelanggan"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(730, 45)
        Me.Label2.Size = New System.Drawing.Size(100, 20)
        Me.Label2.Text = "Bulan / Tahun"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(730, 75)
        Me.Label3.Size = New System.Drawing.Size(100, 20)
        Me.Label3.Text = "Meter Awal"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(730, 105)
        Me.Label4.Size = New System.Drawing.Size(100, 20)
        Me.Label4.Text = "Meter Akhir"
        '
        'CmbPelanggan
        '
        Me.CmbPelanggan.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbPelanggan.Location = New System.Drawing.Point(840, 12)
        Me.CmbPelanggan.Size = New System.Drawing.Size(220, 21)
        Me.CmbPelanggan.TabIndex = 1
        '
        'TxtBulan
        '
        Me.TxtBulan.Location = New System.Drawing.Point(840, 42)
        Me.TxtBulan.Size = New System.Drawing.Size(140, 20)
        Me.TxtBulan.TabIndex = 2
        '
        'TxtTahun
        '
        Me.TxtTahun.Location = New System.Drawing.Point(990, 42)
        Me.TxtTahun.Size = New System.Drawing.Size(70, 20)
        Me.TxtTahun.TabIndex = 3
        '
        'TxtAwal
        '
        Me.TxtAwal.Location = New System.Drawing.Point(840, 72)
        Me.TxtAwal.Size = New System.Drawing.Size(220, 20)
        Me.TxtAwal.TabIndex = 4
        '
        'TxtAkhir
        '
        Me.TxtAkhir.Location = New System.Drawing.Point(840, 102)
        Me.TxtAkhir.Size = New System.Drawing.Size(220, 20)
        Me.TxtAkhir.TabIndex = 5
        '
        'BtnSimpan
        '
        Me.BtnSimpan.Location = New System.Drawing.Point(840, 140)
        Me.BtnSimpan.Size = New System.Drawing.Size(70, 25)
        Me.BtnSimpan.TabIndex = 6
        Me.BtnSimpan.Text = "Simpan"
        '
        'BtnHapus
        '
        Me.BtnHapus.Location = New System.Drawing.Point(915, 140)
        Me.BtnHapus.Size = New System.Drawing.Size(70, 25)
        Me.BtnHapus.TabIndex = 7
        Me.BtnHapus.Text = "Hapus"
        '
        'Frm_Penggunaan
        '
        Me.ClientSize = New System.Drawing.Size(1080, 250)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.DataGridView1, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.CmbPelanggan, Me.TxtBulan, Me.TxtTahun, Me.TxtAwal, Me.TxtAkhir, Me.BtnSimpan, Me.BtnHapus})
        Me.Name = "Frm_Penggunaan"
        Me.Text = "Data Penggunaan"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents CmbPelanggan As ComboBox
    Friend WithEvents TxtBulan As TextBox
    Friend WithEvents TxtTahun As TextBox
    Friend WithEvents TxtAwal As TextBox
    Friend WithEvents TxtAkhir As TextBox
    Friend WithEvents BtnSimpan As Button
    Friend WithEvents BtnHapus As Button
End Class
