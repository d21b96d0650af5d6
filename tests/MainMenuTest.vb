''' <summary>
''' Drives the main window through its login dialog and checks what a login, a failed login, logout
''' and exit leave behind: USERDATA, the name and level labels, Panel6 and the six menu buttons. It
''' also checks the count tiles against active rows and how forms stack in Panel7. Jawab answers the
''' modal windows.
''' </summary>
Public Class MainMenuTest
    Inherits Uji

    ''' <summary>
    ''' The two admin-only buttons come first, matching the False, False at the start of the Petugas
    ''' pattern.
    ''' </summary>
    Shared Function Tombol() As ToolStripItem()
        With Forms.MainMenu
            Return {.toolManageUser, .ToolTarif, .ToolPelanggan, .ToolPenggunaan, .ToolTagihan, .ToolStripLaporan}
        End With
    End Function

    <Fact>
    Sub AdminMasukLewatJendelaUtama()
        Mulai("admin", "admin")
        ' Skip(1) leaves out id_user, whose value depends on the database, so it is only checked
        ' to be non-empty.
        Assert.Equal({"Administrator", "Admin"}, SQLControl.USERDATA.Skip(1))
        Assert.NotEqual("", SQLControl.USERDATA(0))
        Assert.False(Forms.LoginForm1.Visible)
        Assert.Equal("Administrator", Forms.MainMenu.nama_user.Text)
        Assert.Equal("Admin", Forms.MainMenu.ToolStripStatusLabel2.Text)
        Assert.True(Forms.MainMenu.Panel6.Visible)
        Assert.All(Tombol(), Sub(b) Assert.True(b.Visible AndAlso b.Enabled, b.Text))
    End Sub

    <Fact>
    Sub PetugasTidakMelihatUserDanTarif()
        SQLControl.Query("INSERT INTO user (username, password, nama, level) VALUES ('budi', 'rahasia', 'Budi', 'Petugas')")
        Mulai("budi", "rahasia")
        Assert.Equal({"Budi", "Petugas"}, SQLControl.USERDATA.Skip(1))
        Assert.Equal({False, False, True, True, True, True}, Tombol().Select(Function(b) b.Visible AndAlso b.Enabled))
    End Sub

    <Fact>
    Sub IsianKosongDanPasswordSalahTidakMasuk()
        Dim judul As New List(Of String)
        Jawab(AddressOf Forms.MainMenu.Show,
              Sub(f)
                  ' Each inner Jawab answers the one message box with OK and returns its title: an
                  ' empty password gives 'Login', a wrong one 'Login Gagal'.
                  judul.AddRange(Jawab(Sub() Masuk(f, "admin", ""), AddressOf Oke))
                  judul.AddRange(Jawab(Sub() Masuk(f, "admin", "salah"), AddressOf Oke))
                  Assert.True(f.Visible)
                  ' Cancel closes the dialog without a login, so Show returns with the menu still
                  ' locked.
                  DirectCast(f, LoginForm1).Cancel.PerformClick()
              End Sub)
        Assert.Equal({"Login", "Login Gagal"}, judul)
        Assert.Equal("", SQLControl.USERDATA(0))
        Assert.Equal("Login", Forms.MainMenu.nama_user.Text)
        Assert.All(Tombol(), Sub(b) Assert.False(b.Visible))
    End Sub

    <Fact>
    Sub KotakJumlahHanyaMenghitungDataAktif()
        SQLControl.Query("INSERT INTO tarif (daya, tarifperkwh) VALUES (900, 1352), (1300, 1444.7)")
        SQLControl.Query("INSERT INTO pelanggan (nomor_kwh, nama_pelanggan, alamat, id_tarif, stat) VALUES ('1', 'A', 'x', 1, 'A'), ('2', 'B', 'x', 1, 'D')")
        SQLControl.Query("INSERT INTO penggunaan (id_pelanggan, bulan, tahun, meter_awal, meter_akhir, stat) VALUES (1, 'Januari', 2026, 0, 10, 'A'), (1, 'Februari', 2026, 10, 20, 'A'), (1, 'Maret', 2026, 20, 30, 'D')")
        SQLControl.Query("INSERT INTO tagihan (id_penggunaan, id_pelanggan, bulan, tahun, jumlah_meter, status, stat) VALUES (1, 1, 'Januari', 2026, 10, 'Terbayar', 'A'), (2, 1, 'Februari', 2026, 10, 'Belum Terbayar', 'A'), (3, 1, 'Maret', 2026, 10, 'Belum Terbayar', 'D')")
        Mulai("admin", "admin")
        With Forms.MainMenu
            ' One customer has stat 'A'. Two usage rows are active. Only one bill is both active
            ' and unpaid out of three, so both filters apply. Both tariffs count, because tarif
            ' has no stat.
            Assert.Equal({"1", "2", "1", "2"}, { .JumlahPelanggan.Text, .JumlahPenggunaan.Text, .JumlahTagihan.Text, .JumlahTarif.Text})
        End With
    End Sub

    <Fact>
    Sub LogoutMenyembunyikanTombol()
        Mulai("admin", "admin")
        Forms.MainMenu.ToolPelanggan.PerformClick()
        Dim pelanggan = Forms.Frm_Pelanggan
        ' Ya confirms the Logout question. The second window is the login dialog shown again,
        ' which must have an empty password.
        Assert.Equal({"Logout", "Login"}, Jawab(AddressOf Forms.MainMenu.LogoutToolStripMenuItem1.PerformClick,
                                                AddressOf Ya,
                                                Sub(f)
                                                    Assert.Equal("", DirectCast(f, LoginForm1).PasswordTextBox.Text)
                                                    DirectCast(f, LoginForm1).Cancel.PerformClick()
                                                End Sub))
        Assert.Equal({"", "", ""}, SQLControl.USERDATA)
        Assert.Equal("Login", Forms.MainMenu.nama_user.Text)
        Assert.False(Forms.MainMenu.Panel6.Visible)
        ' Logout removes the form opened in Panel7 before it.
        Assert.DoesNotContain(pelanggan, Forms.MainMenu.Panel7.Controls.Cast(Of Control))
        Assert.All(Tombol(), Sub(b) Assert.False(b.Visible OrElse b.Enabled))
    End Sub

    <Fact>
    Sub FormTampilDiDepanDalamPanel7()
        Mulai("admin", "admin")
        Dim panel = Forms.MainMenu.Panel7
        SQLControl.MunculkeunFormKaPanel(Forms.Frm_Pelanggan, panel)
        SQLControl.MunculkeunFormKaPanel(Forms.Frm_Laporan, panel)
        SQLControl.MunculkeunFormKaPanel(Forms.Frm_Pelanggan, panel)
        ' Three calls leave two children, so showing a form that is already in the panel adds no
        ' copy; BringToFront puts it at index 0, the front.
        Assert.Same(Forms.Frm_Pelanggan, panel.Controls(0))
        Assert.Equal(2, panel.Controls.Count)
        Assert.True(Forms.Frm_Pelanggan.Visible)
        Assert.False(Forms.Frm_Pelanggan.TopLevel)
        ' Dock Fill makes the form take the panel's whole client area.
        Assert.Equal(panel.ClientSize, Forms.Frm_Pelanggan.Size)
    End Sub

    <Fact>
    Sub KeluarHanyaBilaDijawabYa()
        Mulai("admin", "admin")
        Dim menu = Forms.MainMenu
        ' Answering No keeps the window open; Yes closes and disposes it.
        Assert.Equal({"Keluar ?"}, Jawab(AddressOf menu.KeluarAplikasiToolStripMenuItem.PerformClick, Sub(m) m.DialogResult = DialogResult.No))
        Assert.True(menu.Visible)
        Jawab(AddressOf menu.KeluarAplikasiToolStripMenuItem.PerformClick, AddressOf Ya)
        Assert.True(menu.IsDisposed)
    End Sub
End Class
