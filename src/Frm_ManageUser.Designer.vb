<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_ManageUser
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Name = "Frm_ManageUser"
        Me.Text = "Manajemen User"
    End Sub
End Class
