<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Laporan
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.LblTotal = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.Location = New System.Drawing.Point(12, 12)
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(950, 200)
        Me.DataGridView1.TabIndex = 0
        '
        'LblTotal
        '
        Me.LblTotal.Location = New System.Drawing.Point(12, 220)
        Me.LblTotal.Size = New System.Drawing.Size(400, 20)
        '
        'Frm_Laporan
        '
        Me.ClientSize = New System.Drawing.Size(1080, 250)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.LblTotal)
        Me.Name = "Frm_Laporan"
        Me.Text = "Laporan"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents LblTotal As Label
End Class
