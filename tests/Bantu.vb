' The forms share their default instances, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts on an empty test database (but for the admin login) and ends with the main
''' window closed the way a user closes it and every form disposed, so the next test gets new ones.
''' </summary>
Public MustInherit Class Uji
    Implements IDisposable

    Sub New()
        For Each tabel In {"pembayaran", "tagihan", "penggunaan", "pelanggan", "tarif"}
            SQLControl.Query("DELETE FROM " & tabel)
        Next
        SQLControl.Query("DELETE FROM user WHERE username <> 'admin'")
        SQLControl.Query("UPDATE user SET password = 'admin' WHERE username = 'admin'")
        SQLControl.CLEARUSERDATA()
    End Sub

    ''' <summary>The default instances of the forms, as the program uses them.</summary>
    Friend Shared ReadOnly Property Forms As Pembayaran_Listrik_Pasca_Bayar.My.MyProject.MyForms
        Get
            Return Pembayaran_Listrik_Pasca_Bayar.My.MyProject.Forms
        End Get
    End Property

    Sub Dispose() Implements IDisposable.Dispose
        If Forms.MainMenu.Visible Then Jawab(AddressOf Forms.MainMenu.Close, AddressOf Ya)
        For Each form In Forms.GetType().GetProperties()
            form.SetValue(Forms, Nothing)
        Next
    End Sub

    Shared Sub Ya(m As Form)
        m.DialogResult = DialogResult.Yes
    End Sub

    Shared Sub Oke(m As Form)
        m.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Runs buka and, from a timer, hands each modal window it opens (a MsgBox or a dialog) to the
    ''' next of jawaban; returns the titles of the windows answered.
    ''' </summary>
    Shared Function Jawab(buka As Action, ParamArray jawaban() As Action(Of Form)) As List(Of String)
        Dim judul As New List(Of String), galat As Exception = Nothing
        Dim dijawab = Application.OpenForms.Cast(Of Form).Where(Function(f) f.Visible).ToList()
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim f = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(x) x.Modal AndAlso x.Visible AndAlso Not dijawab.Contains(x))
                               If f Is Nothing Then Return
                               t.Stop()
                               dijawab.Add(f)
                               judul.Add(f.Text)
                               Try
                                   jawaban(judul.Count - 1)(f)
                                   If judul.Count < jawaban.Length Then t.Start()
                               Catch ex As Exception
                                   galat = ex
                                   f.Close()
                               End Try
                           End Sub
        t.Start()
        buka()
        t.Dispose()
        If galat IsNot Nothing Then Throw galat
        Return judul
    End Function

    ''' <summary>The rows of a query on the test database, each as its values joined by "/".</summary>
    Shared Function Baris(sql As String) As String()
        Return SQLControl.Query(sql).Rows.Cast(Of DataRow).Select(Function(r) String.Join("/", r.ItemArray)).ToArray()
    End Function

    ''' <summary>Starts the main window as the program does and logs in through its dialog.</summary>
    Shared Sub Mulai(username As String, password As String)
        Jawab(AddressOf Forms.MainMenu.Show, Sub(f) Masuk(f, username, password))
    End Sub

    Shared Sub Masuk(f As Form, username As String, password As String)
        Dim login = DirectCast(f, LoginForm1)
        login.UsernameTextBox.Text = username
        login.PasswordTextBox.Text = password
        login.OK.PerformClick()
    End Sub
End Class
