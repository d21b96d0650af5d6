''' <summary>
''' Runs the customer screen inside the main window: a full add, edit and delete cycle checked
''' against the database and the count tile, and a save with no tariff that is refused with a
''' message.
''' </summary>
Public Class PelangganTest
    Inherits Uji

    Shared Function Pelanggan() As String()
        ' Joining tarif turns the chosen id into daya, and stat is included so the soft delete
        ' shows.
        Return Baris("SELECT p.nomor_kwh, p.nama_pelanggan, p.alamat, t.daya, p.stat FROM pelanggan p JOIN tarif t ON t.id_tarif = p.id_tarif ORDER BY p.id_pelanggan")
    End Function

    Shared Function JumlahPelanggan() As String
        Forms.MainMenu.cokotjumlahdata()
        Return Forms.MainMenu.JumlahPelanggan.Text
    End Function

    <Fact>
    Sub TambahUbahHapusPelanggan()
        SQLControl.Query("INSERT INTO tarif (daya, tarifperkwh) VALUES (900, 1352), (1300, 1444.70)")
        Mulai("admin", "admin")
        Forms.MainMenu.ToolPelanggan.PerformClick()
        Dim p = Forms.Frm_Pelanggan
        Assert.Same(Forms.MainMenu.Panel7, p.Parent)
        p.TxtNomor.Text = "5300001"
        p.TxtNama.Text = "Asep"
        p.TxtAlamat.Text = "Bandung"
        ' Index 1 is the second tariff inserted, 1300, as the expected row shows.
        p.CmbTarif.SelectedIndex = 1
        p.BtnSimpan.PerformClick()
        Assert.Equal({"5300001/Asep/Bandung/1300/A"}, Pelanggan())
        Assert.Equal("1", JumlahPelanggan())
        ' Setting CurrentCell makes row 0 current for the update and delete that follow.
        p.DataGridView1.CurrentCell = p.DataGridView1.Rows(0).Cells(1)
        p.TxtAlamat.Text = "Cimahi"
        p.CmbTarif.SelectedIndex = 0
        p.BtnUbah.PerformClick()
        Assert.Equal({"5300001/Asep/Cimahi/900/A"}, Pelanggan())
        p.BtnHapus.PerformClick()
        Assert.Equal({"5300001/Asep/Cimahi/900/D"}, Pelanggan())
        ' The grid shows only stat 'A', so the customer leaves it while the row stays in the
        ' table.
        Assert.Equal(0, p.DataGridView1.Rows.Count)
        Assert.Equal("0", JumlahPelanggan())
    End Sub

    <Fact>
    Sub IsianKosongTidakDisimpan()
        Mulai("admin", "admin")
        Forms.MainMenu.ToolPelanggan.PerformClick()
        Dim p = Forms.Frm_Pelanggan
        p.TxtNomor.Text = "5300001"
        p.TxtNama.Text = "Asep"
        p.TxtAlamat.Text = "Bandung"
        ' No tariffs exist in this test, so SelectedValue is Nothing and validation fails.
        Assert.Equal({"Data Pelanggan"}, Jawab(AddressOf p.BtnSimpan.PerformClick, AddressOf Oke))
        Assert.Empty(Pelanggan())
    End Sub
End Class
