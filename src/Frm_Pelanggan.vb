Public Class Frm_Pelanggan

End Class
