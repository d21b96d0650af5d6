''' <summary>
''' Maintains customers in a grid bound only to active rows, with a tariff combo filled from the
''' tarif table on load. Save and update send the combo's SelectedValue, which is an id_tarif, not
''' the daya it shows. Delete only marks the row with stat 'D'. Each action reloads the grid through
''' TampilData, and selecting a row copies it back into the inputs, including the tariff through
''' SelectedValue.
''' </summary>
Public Class Frm_Pelanggan

    Private Sub Frm_Pelanggan_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' DisplayMember and ValueMember are set before DataSource, so the combo binds with them at
        ' once: it shows daya and yields id_tarif.
        CmbTarif.DisplayMember = "daya"
        CmbTarif.ValueMember = "id_tarif"
        CmbTarif.DataSource = SQLControl.Query("SELECT id_tarif, daya FROM tarif")
        TampilData()
    End Sub

    ''' <summary>Only live customers (stat 'A'), each with its tariff's daya.</summary>
    Sub TampilData()
        ' The LEFT JOIN keeps a customer whose id_tarif matches no tariff, with daya empty.
        ' id_tarif is selected so that SelectionChanged can set the combo from it.
        DataGridView1.DataSource = SQLControl.Query("SELECT p.id_pelanggan, p.nomor_kwh, p.nama_pelanggan, p.alamat, p.id_tarif, t.daya " &
                                                    "FROM pelanggan p LEFT JOIN tarif t ON t.id_tarif = p.id_tarif WHERE p.stat = 'A'")
    End Sub

    ''' <summary>Every field must be filled and a tariff picked; else a message.</summary>
    Function IsianLengkap() As Boolean
        ' When the tarif table is empty, SelectedValue is Nothing, so no customer can be saved
        ' without a tariff.
        If TxtNomor.Text <> "" And TxtNama.Text <> "" And TxtAlamat.Text <> "" And CmbTarif.SelectedValue IsNot Nothing Then Return True
        MsgBox("Nomor kWh, nama, alamat dan tarif harus diisi.", MsgBoxStyle.Exclamation, "Data Pelanggan")
        Return False
    End Function

    Private Sub BtnSimpan_Click(sender As Object, e As EventArgs) Handles BtnSimpan.Click
        If Not IsianLengkap() Then Exit Sub
        ' stat is written as 'A', so a new customer appears here and in Frm_Penggunaan's customer
        ' list, which filters on it.
        SQLControl.Query("INSERT INTO pelanggan (nomor_kwh, nama_pelanggan, alamat, id_tarif, stat) VALUES (@p0, @p1, @p2, @p3, 'A')",
                         TxtNomor.Text, TxtNama.Text, TxtAlamat.Text, CmbTarif.SelectedValue)
        TampilData()
    End Sub

    Private Sub BtnUbah_Click(sender As Object, e As EventArgs) Handles BtnUbah.Click
        If DataGridView1.CurrentRow Is Nothing OrElse Not IsianLengkap() Then Exit Sub
        ' The row to change is found by the current row's id_pelanggan, which no input holds, so
        ' the id itself cannot be edited.
        SQLControl.Query("UPDATE pelanggan SET nomor_kwh = @p0, nama_pelanggan = @p1, alamat = @p2, id_tarif = @p3 WHERE id_pelanggan = @p4",
                         TxtNomor.Text, TxtNama.Text, TxtAlamat.Text, CmbTarif.SelectedValue, DataGridView1.CurrentRow.Cells("id_pelanggan").Value)
        TampilData()
    End Sub

    ''' <summary>Deleting keeps the row but sets stat 'D', so it leaves the grid and the counts.</summary>
    Private Sub BtnHapus_Click(sender As Object, e As EventArgs) Handles BtnHapus.Click
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        SQLControl.Query("UPDATE pelanggan SET stat = 'D' WHERE id_pelanggan = @p0", DataGridView1.CurrentRow.Cells("id_pelanggan").Value)
        TampilData()
    End Sub

    ''' <summary>The row picked in the grid fills the fields.</summary>
    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        TxtNomor.Text = DataGridView1.CurrentRow.Cells("nomor_kwh").Value.ToString()
        TxtNama.Text = DataGridView1.CurrentRow.Cells("nama_pelanggan").Value.ToString()
        TxtAlamat.Text = DataGridView1.CurrentRow.Cells("alamat").Value.ToString()
        CmbTarif.SelectedValue = DataGridView1.CurrentRow.Cells("id_tarif").Value
    End Sub
End Class
