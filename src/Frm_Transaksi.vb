Public Class Frm_Transaksi

    ''' <summary>The bill being paid: a row of Frm_Pembayaran's grid.</summary>
    Private Tagihan As DataRow

    ''' <summary>Shows the bill picked in Frm_Pembayaran; called before the dialog opens.</summary>
    Sub TampilTagihan(baris As DataRow)
        Tagihan = baris
        LblTagihan.Text = $"Pelanggan : {baris("nama_pelanggan")}" & vbCrLf & $"Periode : {baris("bulan")} {baris("tahun")}" & vbCrLf &
                          $"Pemakaian : {baris("jumlah_meter")} kWh" & vbCrLf & $"Total : Rp {baris("total")}"
        TxtBayar.Text = ""
        LblKembalian.Text = ""
    End Sub

    ''' <summary>
    ''' An empty or non-numeric amount, or one below the total: a message and nothing stored. Else
    ''' the payment is stored for the logged-in user, the bill becomes 'Terbayar' and the change is shown.
    ''' </summary>
    Private Sub BtnBayar_Click(sender As Object, e As EventArgs) Handles BtnBayar.Click
        If Not IsNumeric(TxtBayar.Text) OrElse CDec(TxtBayar.Text) < CDec(Tagihan("total")) Then
            MsgBox("Uang bayar harus angka dan tidak kurang dari total tagihan.", MsgBoxStyle.Exclamation, "Transaksi Pembayaran")
            Exit Sub
        End If
        SQLControl.Query("INSERT INTO pembayaran (id_tagihan, id_pelanggan, tanggal_pembayaran, total_bayar, id_user) VALUES (@p0, @p1, CURDATE(), @p2, @p3); " &
                         "UPDATE tagihan SET status = 'Terbayar' WHERE id_tagihan = @p0",
                         Tagihan("id_tagihan"), Tagihan("id_pelanggan"), Tagihan("total"), SQLControl.USERDATA(0))
        LblKembalian.Text = "Kembalian : Rp " & (CDec(TxtBayar.Text) - CDec(Tagihan("total")))
        MsgBox(LblKembalian.Text, MsgBoxStyle.Information, "Pembayaran Berhasil")
        Me.Close()
    End Sub
End Class
