''' <summary>
''' Covers user management, password change and logging back in, all through the main menu. Each
''' form is driven inside a Jawab callback. The lists Jawab returns are compared against expected
''' message titles, and the user table is checked through Users. A seeded admin account with
''' password admin is assumed throughout, which is why that account appears as the first expected
''' row.
''' </summary>
Public Class UserTest
    Inherits Uji

    Shared Function Users() As String()
        ' Ordering by id_user keeps the admin account first, so the expected arrays keep a fixed
        ' order.
        Return Baris("SELECT username, password, nama, level FROM user ORDER BY id_user")
    End Function

    <Fact>
    Sub UserBaruBisaMasukDenganLevelnya()
        Mulai("admin", "admin")
        Jawab(AddressOf Forms.MainMenu.toolManageUser.PerformClick,
              Sub(f)
                  Dim u = DirectCast(f, Frm_ManageUser)
                  u.TxtUsername.Text = "budi"
                  u.TxtPassword.Text = "rahasia"
                  u.TxtNama.Text = "Budi"
                  u.CmbLevel.SelectedItem = "Petugas"
                  u.BtnSimpan.PerformClick()
                  ' Two grid rows means the admin account plus the newly saved user.
                  Assert.Equal(2, u.DataGridView1.Rows.Count)
                  u.Close()
              End Sub)
        ' Logs out, answering Ya to the confirmation, then logs in as the new user on the form
        ' handed to the last callback.
        Jawab(AddressOf Forms.MainMenu.LogoutToolStripMenuItem1.PerformClick, AddressOf Ya, Sub(f) Masuk(f, "budi", "rahasia"))
        ' After its first element, USERDATA holds the logged-in user's name and level.
        Assert.Equal({"Budi", "Petugas"}, SQLControl.USERDATA.Skip(1))
        ' Logging in at the Petugas level hides the user management menu.
        Assert.False(Forms.MainMenu.toolManageUser.Visible)
    End Sub

    <Fact>
    Sub UbahHapusDanIsianKosong()
        ' Inserted straight into the table so this user sits in grid row 1, after admin.
        SQLControl.Query("INSERT INTO user (username, password, nama, level) VALUES ('budi', 'rahasia', 'Budi', 'Petugas')")
        Mulai("admin", "admin")
        Dim judul As List(Of String) = Nothing
        Jawab(AddressOf Forms.MainMenu.toolManageUser.PerformClick,
              Sub(f)
                  Dim u = DirectCast(f, Frm_ManageUser)
                  u.DataGridView1.CurrentCell = u.DataGridView1.Rows(1).Cells(1)
                  ' Selecting the row fills the username, password and level fields from it.
                  Assert.Equal({"budi", "rahasia", "Petugas"}, {u.TxtUsername.Text, u.TxtPassword.Text, u.CmbLevel.Text})
                  u.TxtNama.Text = "Budi Santoso"
                  u.CmbLevel.SelectedItem = "Admin"
                  u.BtnUbah.PerformClick()
                  Assert.Equal({"admin/admin/Administrator/Admin", "budi/rahasia/Budi Santoso/Admin"}, Users())
                  u.TxtNama.Text = ""
                  ' With an empty name, Simpan is expected to show only a Manajemen User message
                  ' and save nothing.
                  judul = Jawab(AddressOf u.BtnSimpan.PerformClick, AddressOf Oke)
                  ' Row 1 is selected again so that Hapus removes the edited user, not admin.
                  u.DataGridView1.CurrentCell = u.DataGridView1.Rows(1).Cells(1)
                  u.BtnHapus.PerformClick()
                  u.Close()
              End Sub)
        Assert.Equal({"Manajemen User"}, judul)
        Assert.Equal({"admin/admin/Administrator/Admin"}, Users())
    End Sub

    <Fact>
    Sub GantiKataSandiLaluMasukDenganYangBaru()
        Mulai("admin", "admin")
        Jawab(AddressOf Forms.MainMenu.GantiKataSandiToolStripMenuItem.PerformClick,
              Sub(f)
                  Dim g = DirectCast(f, Frm_gantiPass)
                  g.TxtLama.Text = "admin"
                  g.TxtBaru.Text = "baru"
                  g.TxtUlang.Text = "baru"
                  g.BtnSimpan.PerformClick()
              End Sub)
        Dim judul As New List(Of String)
        Jawab(AddressOf Forms.MainMenu.LogoutToolStripMenuItem1.PerformClick, AddressOf Ya,
              Sub(f)
                  ' The old password must now fail with a Login Gagal message before the new one
                  ' is tried.
                  judul.AddRange(Jawab(Sub() Masuk(f, "admin", "admin"), AddressOf Oke))
                  Masuk(f, "admin", "baru")
              End Sub)
        Assert.Equal({"Login Gagal"}, judul)
        ' Index 2 of USERDATA holds the level, which shows the login with the new password
        ' succeeded.
        Assert.Equal("Admin", SQLControl.USERDATA(2))
    End Sub

    <Fact>
    Sub KataSandiLamaSalahAtauBaruBerbedaTidakMengganti()
        Mulai("admin", "admin")
        Dim judul As New List(Of String)
        Jawab(AddressOf Forms.MainMenu.GantiKataSandiToolStripMenuItem.PerformClick,
              Sub(f)
                  Dim g = DirectCast(f, Frm_gantiPass)
                  g.TxtLama.Text = "salah"
                  g.TxtBaru.Text = "baru"
                  g.TxtUlang.Text = "baru"
                  judul.AddRange(Jawab(AddressOf g.BtnSimpan.PerformClick, AddressOf Oke))
                  g.TxtLama.Text = "admin"
                  g.TxtUlang.Text = "lain"
                  judul.AddRange(Jawab(AddressOf g.BtnSimpan.PerformClick, AddressOf Oke))
                  ' Neither rejected save closes the form, so it is still visible here.
                  Assert.True(g.Visible)
                  g.Close()
              End Sub)
        Assert.Equal({"Ganti Kata Sandi", "Ganti Kata Sandi"}, judul)
        ' The password stays admin after both rejected attempts.
        Assert.Equal({"admin/admin/Administrator/Admin"}, Users())
    End Sub
End Class
