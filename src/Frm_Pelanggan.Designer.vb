<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Pelanggan
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Name = "Frm_Pelanggan"
        Me.Text = "Data Pelanggan"
    End Sub
End Class
