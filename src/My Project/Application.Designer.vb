Namespace My
    ' The VB application framework starts the program on MainMenu.
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Pembayaran_Listrik_Pasca_Bayar.MainMenu
        End Sub
    End Class
End Namespace
