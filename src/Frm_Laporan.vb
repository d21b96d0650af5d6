Public Class Frm_Laporan

End Class
