''' <summary>
''' Pays one of two bills through the payment screen and its transaction dialog. A short amount must
''' store nothing; a sufficient one stores the payment, marks the bill paid and leaves the other
''' bill unpaid.
''' </summary>
Public Class PembayaranTest
    Inherits Uji

    <Fact>
    Sub BayarTagihanDanUangKurangTidakDisimpan()
        ' LAST_INSERT_ID gives the tariff's id to the customer, then the customer's id to both
        ' bills.
        SQLControl.Query("INSERT INTO tarif (daya, tarifperkwh) VALUES (900, 1352); " &
                         "INSERT INTO pelanggan (nomor_kwh, nama_pelanggan, alamat, id_tarif, stat) VALUES ('5300001', 'Asep', 'Bandung', LAST_INSERT_ID(), 'A'); " &
                         "INSERT INTO tagihan (id_penggunaan, id_pelanggan, bulan, tahun, jumlah_meter, status, stat) VALUES (1, LAST_INSERT_ID(), 'Januari', 2026, 100, 'Belum Terbayar', 'A'), (2, LAST_INSERT_ID(), 'Februari', 2026, 50, 'Belum Terbayar', 'A')")
        Mulai("admin", "admin")
        Forms.MainMenu.ToolTagihan.PerformClick()
        Dim p = Forms.Frm_Pembayaran
        ' 100 kWh x 1352 per kWh = 135200 for the first bill.
        Assert.Equal(135200D, CDec(p.DataGridView1.Rows(0).Cells("total").Value))
        Dim judul As New List(Of String)
        Jawab(AddressOf p.BtnBayar.PerformClick,
              Sub(f)
                  Dim t = DirectCast(f, Frm_Transaksi)
                  t.TxtBayar.Text = "100000"
                  ' 100000 is below 135200, so only the warning appears and no payment is stored.
                  judul.AddRange(Jawab(AddressOf t.BtnBayar.PerformClick, AddressOf Oke))
                  Assert.Empty(SQLControl.Query("SELECT * FROM pembayaran").Rows)
                  t.TxtBayar.Text = "150000"
                  judul.AddRange(Jawab(AddressOf t.BtnBayar.PerformClick, AddressOf Oke))
              End Sub)
        Assert.Equal({"Transaksi Pembayaran", "Pembayaran Berhasil"}, judul)
        ' 150000 - 135200 = 14800.
        Assert.Equal("Kembalian : Rp 14800.00", Forms.Frm_Transaksi.LblKembalian.Text)
        Dim bayar = SQLControl.Query("SELECT b.total_bayar, b.id_user, b.tanggal_pembayaran, t.bulan, t.status FROM pembayaran b JOIN tagihan t ON t.id_tagihan = b.id_tagihan").Rows
        ' The stored amount is the bill total, not the 150000 handed over.
        Assert.Equal({135200D, CInt(SQLControl.USERDATA(0)), Today, "Januari", "Terbayar"}, bayar.Cast(Of DataRow).Single().ItemArray)
        Assert.Equal(1, p.DataGridView1.Rows.Count)
        Forms.MainMenu.cokotjumlahdata()
        Assert.Equal("1", Forms.MainMenu.JumlahTagihan.Text)
    End Sub
End Class
