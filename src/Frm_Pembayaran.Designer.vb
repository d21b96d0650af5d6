<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Pembayaran
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Name = "Frm_Pembayaran"
        Me.Text = "Pembayaran"
    End Sub
End Class
