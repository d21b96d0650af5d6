''' <summary>
''' Checks the report against payments inserted directly into the database: each customer with its
''' cashier, the summed total, and that opening the report again picks up a payment added later.
''' </summary>
Public Class LaporanTest
    Inherits Uji

    Shared Sub Bayar(nama As String, total As Integer)
        ' LAST_INSERT_ID first gives the new customer's id to the bill, then the bill's id to the
        ' SELECT that copies it into the payment.
        SQLControl.Query("INSERT INTO pelanggan (nomor_kwh, nama_pelanggan, alamat, id_tarif, stat) VALUES ('53', @p0, 'Bandung', 1, 'A'); " &
                         "INSERT INTO tagihan (id_penggunaan, id_pelanggan, bulan, tahun, jumlah_meter, status, stat) VALUES (1, LAST_INSERT_ID(), 'Januari', 2026, 10, 'Terbayar', 'A'); " &
                         "INSERT INTO pembayaran (id_tagihan, id_pelanggan, tanggal_pembayaran, total_bayar, id_user) " &
                         "SELECT id_tagihan, id_pelanggan, CURDATE(), @p1, 1 FROM tagihan WHERE id_tagihan = LAST_INSERT_ID()", nama, total)
    End Sub

    Shared Function Nama() As Object()
        Return Forms.Frm_Laporan.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("nama_pelanggan").Value & "/" & r.Cells("petugas").Value).ToArray()
    End Function

    <Fact>
    Sub LaporanMenampilkanPembayaranDanJumlahnya()
        ' Bayar stores id_user 1, so the admin is moved to that id to appear as petugas
        ' Administrator.
        SQLControl.Query("UPDATE user SET id_user = 1 WHERE username = 'admin'")
        Bayar("Asep", 135200)
        Bayar("Dewi", 72235)
        Mulai("admin", "admin")
        Forms.MainMenu.ToolStripLaporan.PerformClick()
        Assert.Equal({"Asep/Administrator", "Dewi/Administrator"}, Nama())
        ' 135200 + 72235 = 207435.
        Assert.Equal("Total Pembayaran : Rp 207435.00", Forms.Frm_Laporan.LblTotal.Text)
        Bayar("Rina", 1000)
        Forms.MainMenu.ToolStripLaporan.PerformClick()
        Assert.Equal(3, Nama().Length)
    End Sub
End Class
