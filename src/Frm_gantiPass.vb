Public Class Frm_gantiPass

    ''' <summary>
    ''' Changes the logged-in user's (USERDATA(0)) password once every field is filled, the old
    ''' password is right and the new one is typed twice alike; else a message and nothing changes.
    ''' </summary>
    Private Sub BtnSimpan_Click(sender As Object, e As EventArgs) Handles BtnSimpan.Click
        If TxtLama.Text = "" Or TxtBaru.Text = "" Or TxtUlang.Text = "" Then
            MsgBox("Semua kata sandi harus diisi.", MsgBoxStyle.Exclamation, "Ganti Kata Sandi")
        ElseIf SQLControl.Query("SELECT id_user FROM user WHERE id_user = @p0 AND password = @p1",
                                SQLControl.USERDATA(0), TxtLama.Text).Rows.Count = 0 Then
            MsgBox("Kata sandi lama salah.", MsgBoxStyle.Critical, "Ganti Kata Sandi")
        ElseIf TxtBaru.Text <> TxtUlang.Text Then
            MsgBox("Kata sandi baru tidak sama.", MsgBoxStyle.Exclamation, "Ganti Kata Sandi")
        Else
            SQLControl.Query("UPDATE user SET password = @p0 WHERE id_user = @p1", TxtBaru.Text, SQLControl.USERDATA(0))
            Me.Close()
        End If
    End Sub
End Class
