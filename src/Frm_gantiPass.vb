Public Class Frm_gantiPass

End Class
