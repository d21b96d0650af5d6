''' <summary>
''' Lists active unpaid bills with their computed totals and hands the chosen row to Frm_Transaksi,
''' which is shown as a modal dialog. The grid is reloaded once that dialog closes, so a bill that
''' was just paid drops out.
''' </summary>
Public Class Frm_Pembayaran

    Private Sub Frm_Pembayaran_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TampilData()
    End Sub

    ''' <summary>Live unpaid bills, each with total = jumlah_meter x tarifperkwh.</summary>
    Sub TampilData()
        ' Inner joins drop a bill whose customer or tariff is missing. The total uses the tariff's
        ' current price; for example, 100 kWh x 1352 = 135200.
        DataGridView1.DataSource = SQLControl.Query("SELECT t.id_tagihan, t.id_pelanggan, p.nomor_kwh, p.nama_pelanggan, t.bulan, t.tahun, t.jumlah_meter, " &
                                                    "r.tarifperkwh, t.jumlah_meter * r.tarifperkwh AS total FROM tagihan t " &
                                                    "JOIN pelanggan p ON p.id_pelanggan = t.id_pelanggan JOIN tarif r ON r.id_tarif = p.id_tarif " &
                                                    "WHERE t.stat = 'A' AND t.status = 'Belum Terbayar'")
    End Sub

    ''' <summary>Pays the bill picked in the grid through Frm_Transaksi, then reloads the grid.</summary>
    Private Sub BtnBayar_Click(sender As Object, e As EventArgs) Handles BtnBayar.Click
        If DataGridView1.CurrentRow Is Nothing Then
            MsgBox("Pilih tagihan yang akan dibayar.", MsgBoxStyle.Exclamation, "Pembayaran")
            Exit Sub
        End If
        ' DataBoundItem is a DataRowView of the bound DataTable, so its Row carries the total
        ' column that Frm_Transaksi reads.
        Frm_Transaksi.TampilTagihan(DirectCast(DataGridView1.CurrentRow.DataBoundItem, DataRowView).Row)
        SQLControl.MunculkeunForm(Frm_Transaksi)
        TampilData()
    End Sub
End Class
