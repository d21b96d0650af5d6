''' <summary>
''' What the screens share: who is logged in, the database (connection string "listrik" in
''' App.config) and the two ways a screen is shown.
''' </summary>
Module SQLControl
    ''' <summary>(0) id_user, (1) nama, (2) level; all "" while nobody is logged in.</summary>
    Public USERDATA() As String = {"", "", ""}

    Sub CLEARUSERDATA()
        USERDATA = {"", "", ""}
    End Sub

    ''' <summary>
    ''' Runs a query or statement whose values stand in it as @p0, @p1, ... and returns its rows.
    ''' </summary>
    Function Query(sql As String, ParamArray nilai() As Object) As DataTable
        Using conn As New MySqlConnection(ConfigurationManager.ConnectionStrings("listrik").ConnectionString)
            Dim cmd As New MySqlCommand(sql, conn)
            For i = 0 To nilai.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, nilai(i))
            Next
            Dim dt As New DataTable
            Call New MySqlDataAdapter(cmd).Fill(dt)
            Return dt
        End Using
    End Function

    Sub JumlahData(tabel As String, label As Label)
        label.Text = Query("SELECT COUNT(*) FROM " & tabel).Rows(0)(0).ToString()
    End Sub

    Sub MunculkeunForm(form As Form)
        form.ShowDialog()
    End Sub

    Sub MunculkeunFormKaPanel(form As Form, panel As Panel)
        form.TopLevel = False
        form.FormBorderStyle = FormBorderStyle.None
        form.Dock = DockStyle.Fill
        panel.Controls.Add(form)
        form.Show()
        form.BringToFront()
    End Sub
End Module
