<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Laporan
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Name = "Frm_Laporan"
        Me.Text = "Laporan"
    End Sub
End Class
