Public Class Frm_Tarif

End Class
