Public Class Frm_Penggunaan

    Private Sub Frm_Penggunaan_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CmbPelanggan.DisplayMember = "nama_pelanggan"
        CmbPelanggan.ValueMember = "id_pelanggan"
        CmbPelanggan.DataSource = SQLControl.Query("SELECT id_pelanggan, nama_pelanggan FROM pelanggan WHERE stat = 'A'")
        TampilData()
    End Sub

    ''' <summary>Only live usage rows (stat 'A'), each with its customer's name.</summary>
    Sub TampilData()
        DataGridView1.DataSource = SQLControl.Query("SELECT g.id_penggunaan, p.nama_pelanggan, g.bulan, g.tahun, g.meter_awal, g.meter_akhir " &
                                                    "FROM penggunaan g JOIN pelanggan p ON p.id_pelanggan = g.id_pelanggan WHERE g.stat = 'A'")
    End Sub

    ''' <summary>
    ''' Stores the usage and, with it, its bill: jumlah_meter = meter akhir - meter awal, status
    ''' 'Belum Terbayar'. An empty or non-numeric field, or meter akhir below meter awal: a message.
    ''' </summary>
    Private Sub BtnSimpan_Click(sender As Object, e As EventArgs) Handles BtnSimpan.Click
        If CmbPelanggan.SelectedValue Is Nothing Or TxtBulan.Text = "" Or Not IsNumeric(TxtTahun.Text) Or
           Not IsNumeric(TxtAwal.Text) Or Not IsNumeric(TxtAkhir.Text) Then
            MsgBox("Pelanggan, bulan, tahun, meter awal dan meter akhir harus diisi.", MsgBoxStyle.Exclamation, "Data Penggunaan")
        ElseIf CInt(TxtAkhir.Text) < CInt(TxtAwal.Text) Then
            MsgBox("Meter akhir tidak boleh kurang dari meter awal.", MsgBoxStyle.Exclamation, "Data Penggunaan")
        Else
            SQLControl.Query("INSERT INTO penggunaan (id_pelanggan, bulan, tahun, meter_awal, meter_akhir, stat) VALUES (@p0, @p1, @p2, @p3, @p4, 'A'); " &
                             "INSERT INTO tagihan (id_penggunaan, id_pelanggan, bulan, tahun, jumlah_meter, status, stat) " &
                             "VALUES (LAST_INSERT_ID(), @p0, @p1, @p2, @p5, 'Belum Terbayar', 'A')",
                             CmbPelanggan.SelectedValue, TxtBulan.Text, TxtTahun.Text, TxtAwal.Text, TxtAkhir.Text, CInt(TxtAkhir.Text) - CInt(TxtAwal.Text))
            TampilData()
        End If
    End Sub

    ''' <summary>Sets stat 'D' on the usage picked in the grid and on its bill.</summary>
    Private Sub BtnHapus_Click(sender As Object, e As EventArgs) Handles BtnHapus.Click
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        SQLControl.Query("UPDATE penggunaan SET stat = 'D' WHERE id_penggunaan = @p0; UPDATE tagihan SET stat = 'D' WHERE id_penggunaan = @p0",
                         DataGridView1.CurrentRow.Cells("id_penggunaan").Value)
        TampilData()
    End Sub
End Class
