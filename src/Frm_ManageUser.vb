Public Class Frm_ManageUser

End Class
