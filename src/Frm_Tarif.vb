''' <summary>
''' Maintains the tariff table through a grid and two numeric inputs. Selecting a grid row fills the
''' inputs, and insert, update and delete each run one statement through SQLControl.Query and then
''' rebind the grid through TampilData. Update and delete act on the id_tarif of the row that is
''' current at click time.
''' </summary>
Public Class Frm_Tarif

    Private Sub Frm_Tarif_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TampilData()
    End Sub

    Sub TampilData()
        DataGridView1.DataSource = SQLControl.Query("SELECT id_tarif, daya, tarifperkwh FROM tarif")
    End Sub

    ''' <summary>Daya and tarif per kWh must both be numbers; else a message.</summary>
    Function IsianBenar() As Boolean
        ' IsNumeric only checks the text; the string itself is still what gets sent, so the
        ' database does the conversion, for example of '1444.70'.
        If IsNumeric(TxtDaya.Text) And IsNumeric(TxtTarif.Text) Then Return True
        MsgBox("Daya dan tarif per kWh harus diisi dengan angka.", MsgBoxStyle.Exclamation, "Tarif Listrik")
        Return False
    End Function

    Private Sub BtnSimpan_Click(sender As Object, e As EventArgs) Handles BtnSimpan.Click
        If Not IsianBenar() Then Exit Sub
        ' The values travel as @p0 and @p1 parameters, so the typed text is never pasted into the
        ' SQL.
        SQLControl.Query("INSERT INTO tarif (daya, tarifperkwh) VALUES (@p0, @p1)", TxtDaya.Text, TxtTarif.Text)
        TampilData()
    End Sub

    Private Sub BtnUbah_Click(sender As Object, e As EventArgs) Handles BtnUbah.Click
        If DataGridView1.CurrentRow Is Nothing OrElse Not IsianBenar() Then Exit Sub
        SQLControl.Query("UPDATE tarif SET daya = @p0, tarifperkwh = @p1 WHERE id_tarif = @p2",
                         TxtDaya.Text, TxtTarif.Text, DataGridView1.CurrentRow.Cells("id_tarif").Value)
        TampilData()
    End Sub

    ''' <summary>The tariff tile counts every row, so this deletes the row itself.</summary>
    Private Sub BtnHapus_Click(sender As Object, e As EventArgs) Handles BtnHapus.Click
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        SQLControl.Query("DELETE FROM tarif WHERE id_tarif = @p0", DataGridView1.CurrentRow.Cells("id_tarif").Value)
        TampilData()
    End Sub

    ''' <summary>The row picked in the grid fills the fields.</summary>
    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        ' Only daya and tarifperkwh are copied; the id used for an update is read from the current
        ' row when the button is clicked.
        TxtDaya.Text = DataGridView1.CurrentRow.Cells("daya").Value.ToString()
        TxtTarif.Text = DataGridView1.CurrentRow.Cells("tarifperkwh").Value.ToString()
    End Sub
End Class
