Public Class LoginForm1

    ''' <summary>
    ''' The right username and password fill USERDATA and switch MainMenu on: every level gets the
    ''' customer, usage, payment and report buttons, only Admin gets users and tariffs.
    ''' </summary>
    Private Sub OK_Click(sender As Object, e As EventArgs) Handles OK.Click
        If UsernameTextBox.Text = "" Or PasswordTextBox.Text = "" Then
            MsgBox("Username dan password harus diisi.", MsgBoxStyle.Exclamation, "Login")
            Exit Sub
        End If
        Dim dt = SQLControl.Query("SELECT id_user, nama, level FROM user WHERE username = @p0 AND password = @p1",
                                  UsernameTextBox.Text, PasswordTextBox.Text)
        If dt.Rows.Count = 0 Then
            MsgBox("Username atau password salah.", MsgBoxStyle.Critical, "Login Gagal")
            Exit Sub
        End If
        SQLControl.USERDATA = {dt.Rows(0)("id_user").ToString(), dt.Rows(0)("nama").ToString(), dt.Rows(0)("level").ToString()}
        Dim admin As Boolean = SQLControl.USERDATA(2) = "Admin"
        MainMenu.nama_user.Text = SQLControl.USERDATA(1)
        MainMenu.ToolStripStatusLabel2.Text = SQLControl.USERDATA(2)
        MainMenu.Panel6.Visible = True
        For Each tombol In {MainMenu.ToolPelanggan, MainMenu.ToolPenggunaan, MainMenu.ToolTagihan, MainMenu.ToolStripLaporan}
            tombol.Visible = True
            tombol.Enabled = True
        Next
        For Each tombol In {MainMenu.toolManageUser, MainMenu.ToolTarif}
            tombol.Visible = admin
            tombol.Enabled = admin
        Next
        ' The dialog is shown again after logout, so it keeps no password for the next user.
        PasswordTextBox.Text = ""
        Me.Close()
    End Sub

    Private Sub Cancel_Click(sender As Object, e As EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub
End Class
