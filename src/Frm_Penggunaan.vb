Public Class Frm_Penggunaan

End Class
