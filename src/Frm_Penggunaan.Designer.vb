<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Penggunaan
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Name = "Frm_Penggunaan"
        Me.Text = "Data Penggunaan"
    End Sub
End Class
