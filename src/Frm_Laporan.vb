''' <summary>
''' Lists every payment joined to its bill, customer and cashier, and puts the sum of all payments
''' in the total label; both queries run on each load through SQLControl.Query.
''' </summary>
Public Class Frm_Laporan

    ''' <summary>Every payment with its customer, period and the user who took it, and their sum.</summary>
    Private Sub Frm_Laporan_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DataGridView1.DataSource = SQLControl.Query("SELECT b.tanggal_pembayaran, p.nomor_kwh, p.nama_pelanggan, t.bulan, t.tahun, t.jumlah_meter, " &
                                                    "b.total_bayar, u.nama AS petugas FROM pembayaran b JOIN tagihan t ON t.id_tagihan = b.id_tagihan " &
                                                    "JOIN pelanggan p ON p.id_pelanggan = b.id_pelanggan LEFT JOIN user u ON u.id_user = b.id_user")
        ' COALESCE turns the NULL that SUM gives over no rows into 0, so an empty table shows Rp
        ' 0.
        LblTotal.Text = "Total Pembayaran : Rp " & SQLControl.Query("SELECT COALESCE(SUM(total_bayar), 0) FROM pembayaran").Rows(0)(0).ToString()
    End Sub
End Class
