Public Class Frm_Pembayaran

End Class
