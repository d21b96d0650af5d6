Public Class Frm_Transaksi

End Class
