''' <summary>
''' Maintains the user table through a grid and four inputs. Selecting a grid row copies it into the
''' inputs, and save, update and delete each run one statement through SQLControl.Query and then
''' rebind the grid through TampilData. Update and delete act on the id_user of the row that is
''' current when the button is clicked, so they do nothing while no row is current.
''' </summary>
Public Class Frm_ManageUser

    Private Sub Frm_ManageUser_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TampilData()
    End Sub

    Sub TampilData()
        DataGridView1.DataSource = SQLControl.Query("SELECT id_user, username, password, nama, level FROM user")
    End Sub

    ''' <summary>Every field must be filled; else a message.</summary>
    Function IsianLengkap() As Boolean
        ' CmbLevel.Text is tested rather than a selected item, so a level typed into the combo
        ' also passes.
        If TxtUsername.Text <> "" And TxtPassword.Text <> "" And TxtNama.Text <> "" And CmbLevel.Text <> "" Then Return True
        MsgBox("Username, password, nama dan level harus diisi.", MsgBoxStyle.Exclamation, "Manajemen User")
        Return False
    End Function

    Private Sub BtnSimpan_Click(sender As Object, e As EventArgs) Handles BtnSimpan.Click
        If Not IsianLengkap() Then Exit Sub
        SQLControl.Query("INSERT INTO user (username, password, nama, level) VALUES (@p0, @p1, @p2, @p3)",
                         TxtUsername.Text, TxtPassword.Text, TxtNama.Text, CmbLevel.Text)
        ' Rebinding the grid can move the current row, and SelectionChanged then refills the
        ' inputs from it.
        TampilData()
    End Sub

    Private Sub BtnUbah_Click(sender As Object, e As EventArgs) Handles BtnUbah.Click
        ' OrElse skips validation when no row is current, so that case exits with no message.
        If DataGridView1.CurrentRow Is Nothing OrElse Not IsianLengkap() Then Exit Sub
        SQLControl.Query("UPDATE user SET username = @p0, password = @p1, nama = @p2, level = @p3 WHERE id_user = @p4",
                         TxtUsername.Text, TxtPassword.Text, TxtNama.Text, CmbLevel.Text, DataGridView1.CurrentRow.Cells("id_user").Value)
        TampilData()
    End Sub

    Private Sub BtnHapus_Click(sender As Object, e As EventArgs) Handles BtnHapus.Click
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        SQLControl.Query("DELETE FROM user WHERE id_user = @p0", DataGridView1.CurrentRow.Cells("id_user").Value)
        TampilData()
    End Sub

    ''' <summary>The row picked in the grid fills the fields.</summary>
    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        ' A database NULL arrives as DBNull, whose ToString is empty, so that field is shown
        ' blank.
        TxtUsername.Text = DataGridView1.CurrentRow.Cells("username").Value.ToString()
        TxtPassword.Text = DataGridView1.CurrentRow.Cells("password").Value.ToString()
        TxtNama.Text = DataGridView1.CurrentRow.Cells("nama").Value.ToString()
        CmbLevel.Text = DataGridView1.CurrentRow.Cells("level").Value.ToString()
    End Sub
End Class
