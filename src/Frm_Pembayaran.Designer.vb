<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Pembayaran
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.BtnBayar = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.Location = New System.Drawing.Point(12, 12)
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(950, 220)
        Me.DataGridView1.TabIndex = 0
        '
        'BtnBayar
        '
        Me.BtnBayar.Location = New System.Drawing.Point(980, 12)
        Me.BtnBayar.Size = New System.Drawing.Size(80, 25)
        Me.BtnBayar.TabIndex = 1
        Me.BtnBayar.Text = "Bayar"
        '
        'Frm_Pembayaran
        '
        Me.ClientSize = New System.Drawing.Size(1080, 250)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.BtnBayar)
        Me.Name = "Frm_Pembayaran"
        Me.Text = "Pembayaran"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents BtnBayar As Button
End Class
