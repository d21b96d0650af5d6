''' <summary>
''' Drives the usage form from the main menu, after seeding one tariff and one customer, and checks
''' the saved usage and bill rows straight from the database. Isi must run first in each test
''' because it seeds the data, logs in, opens the form and fills it. Tagihan reads back the joined
''' rows for the assertions.
''' </summary>
Public Class PenggunaanTest
    Inherits Uji

    Shared Function Tagihan() As String()
        ' Only usage rows that have a matching bill come back, so a save that wrote usage without
        ' a bill would also read as empty.
        Return Baris("SELECT g.meter_awal, g.meter_akhir, g.stat, t.jumlah_meter, t.status, t.stat FROM penggunaan g JOIN tagihan t ON t.id_penggunaan = g.id_penggunaan")
    End Function

    Shared Function Isi(awal As String, akhir As String) As Frm_Penggunaan
        ' LAST_INSERT_ID() ties the customer to the tariff inserted just before it in the same
        ' batch, so these two statements must stay in this order.
        SQLControl.Query("INSERT INTO tarif (daya, tarifperkwh) VALUES (900, 1352); " &
                         "INSERT INTO pelanggan (nomor_kwh, nama_pelanggan, alamat, id_tarif, stat) VALUES ('5300001', 'Asep', 'Bandung', LAST_INSERT_ID(), 'A')")
        Mulai("admin", "admin")
        Forms.MainMenu.ToolPenggunaan.PerformClick()
        Dim g = Forms.Frm_Penggunaan
        g.TxtBulan.Text = "Januari"
        g.TxtTahun.Text = "2026"
        g.TxtAwal.Text = awal
        g.TxtAkhir.Text = akhir
        Return g
    End Function

    <Fact>
    Sub SimpanMembuatTagihanDanHapusMenghapusKeduanya()
        Dim g = Isi("1200", "1350")
        g.BtnSimpan.PerformClick()
        ' 1350 minus 1200 gives the 150 stored as jumlah_meter, and both rows start with stat A.
        Assert.Equal({"1200/1350/A/150/Belum Terbayar/A"}, Tagihan())
        Assert.Equal("Asep", g.DataGridView1.Rows(0).Cells("nama_pelanggan").Value)
        Forms.MainMenu.cokotjumlahdata()
        Assert.Equal({"1", "1"}, {Forms.MainMenu.JumlahPenggunaan.Text, Forms.MainMenu.JumlahTagihan.Text})
        g.BtnHapus.PerformClick()
        ' Hapus marks both rows D instead of removing them, yet the counts below drop from 1 to 0,
        ' so those counts leave out D rows.
        Assert.Equal({"1200/1350/D/150/Belum Terbayar/D"}, Tagihan())
        Forms.MainMenu.cokotjumlahdata()
        Assert.Equal({"0", "0"}, {Forms.MainMenu.JumlahPenggunaan.Text, Forms.MainMenu.JumlahTagihan.Text})
    End Sub

    <Fact>
    Sub MeterAkhirKurangAtauIsianKosongTidakDisimpan()
        ' A final meter below the start meter is the first rejected case, and clearing the final
        ' meter is the second. Each save is expected to show one Data Penggunaan message.
        Dim g = Isi("1350", "1200")
        Dim judul = Jawab(AddressOf g.BtnSimpan.PerformClick, AddressOf Oke)
        g.TxtAkhir.Text = ""
        judul.AddRange(Jawab(AddressOf g.BtnSimpan.PerformClick, AddressOf Oke))
        Assert.Equal({"Data Penggunaan", "Data Penggunaan"}, judul)
        Assert.Empty(Tagihan())
    End Sub
End Class
