<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Tarif
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtDaya = New System.Windows.Forms.TextBox()
        Me.TxtTarif = New System.Windows.Forms.TextBox()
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
        Me.DataGridView1.Size = New System.Drawing.Size(400, 200)
        Me.DataGridView1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 228)
        Me.Label1.Size = New System.Drawing.Size(100, 20)
        Me.Label1.Text = "Daya (VA)"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 258)
        Me.Label2.Size = New System.Drawing.Size(100, 20)
        Me.Label2.Text = "Tarif per kWh"
        '
        'TxtDaya
        '
        Me.TxtDaya.Location = New System.Drawing.Point(120, 225)
        Me.TxtDaya.Size = New System.Drawing.Size(150, 20)
        Me.TxtDaya.TabIndex = 1
        '
        'TxtTarif
        '
        Me.TxtTarif.Location = New System.Drawing.Point(120, 255)
        Me.TxtTarif.Size = New System.Drawing.Size(150, 20)
        Me.TxtTarif.TabIndex = 2
        '
        'BtnSimpan
        '
        Me.BtnSimpan.Location = New System.Drawing.Point(12, 295)
        Me.BtnSimpan.Size = New System.Drawing.Size(75, 25)
        Me.BtnSimpan.TabIndex = 3
        Me.BtnSimpan.Text = "Simpan"
        '
        'BtnUbah
        '
        Me.BtnUbah.Location = New System.Drawing.Point(95, 295)
        Me.BtnUbah.Size = New System.Drawing.Size(75, 25)
        Me.BtnUbah.TabIndex = 4
        Me.BtnUbah.Text = "Ubah"
        '
        'BtnHapus
        '
        Me.BtnHapus.Location = New System.Drawing.Point(178, 295)
        Me.BtnHapus.Size = New System.Drawing.Size(75, 25)
        Me.BtnHapus.TabIndex = 5
        Me.BtnHapus.Text = "Hapus"
        '
        'Frm_Tarif
        '
        Me.ClientSize = New System.Drawing.Size(424, 335)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.DataGridView1, Me.Label1, Me.Label2, Me.TxtDaya, Me.TxtTarif, Me.BtnSimpan, Me.BtnUbah, Me.BtnHapus})
        Me.Name = "Frm_Tarif"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tarif Listrik"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents TxtDaya As TextBox
    Friend WithEvents TxtTarif As TextBox
    Friend WithEvents BtnSimpan As Button
    Friend WithEvents BtnUbah As Button
    Friend WithEvents BtnHapus As Button
End Class
