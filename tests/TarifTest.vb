''' <summary>
''' Exercises the tariff form opened from the main menu. Each step runs inside the callback given to
''' Jawab while the form is open. After each button, Tarif reads the tarif table back so the
''' assertions check what was actually stored, not just what the grid shows.
''' </summary>
Public Class TarifTest
    Inherits Uji

    Shared Function Tarif() As String()
        Return Baris("SELECT daya, tarifperkwh FROM tarif")
    End Function

    <Fact>
    Sub TambahUbahHapusTarif()
        Mulai("admin", "admin")
        Jawab(AddressOf Forms.MainMenu.ToolTarif.PerformClick,
              Sub(f)
                  Dim t = DirectCast(f, Frm_Tarif)
                  t.TxtDaya.Text = "900"
                  t.TxtTarif.Text = "1352"
                  t.BtnSimpan.PerformClick()
                  t.TxtDaya.Text = "1300"
                  t.TxtTarif.Text = "1444.70"
                  t.BtnSimpan.PerformClick()
                  ' tarifperkwh comes back with two decimals, so the entered 1352 reads as
                  ' 1352.00.
                  Assert.Equal({"900/1352.00", "1300/1444.70"}, Tarif())
                  Assert.Equal(2, t.DataGridView1.Rows.Count)
                  ' Selecting a grid cell loads that row into the text boxes. The daya check
                  ' confirms this before the tariff is edited.
                  t.DataGridView1.CurrentCell = t.DataGridView1.Rows(0).Cells(1)
                  Assert.Equal("900", t.TxtDaya.Text)
                  t.TxtTarif.Text = "1400"
                  t.BtnUbah.PerformClick()
                  Assert.Equal({"900/1400.00", "1300/1444.70"}, Tarif())
                  ' Row 1 holds the 1300 tariff, so after the delete only the edited 900 row
                  ' remains in both the table and the grid.
                  t.DataGridView1.CurrentCell = t.DataGridView1.Rows(1).Cells(1)
                  t.BtnHapus.PerformClick()
                  Assert.Equal({"900/1400.00"}, Tarif())
                  Assert.Equal(1, t.DataGridView1.Rows.Count)
                  t.Close()
              End Sub)
    End Sub

    <Fact>
    Sub IsianKosongAtauBukanAngkaTidakDisimpan()
        Mulai("admin", "admin")
        Dim judul As New List(Of String)
        Jawab(AddressOf Forms.MainMenu.ToolTarif.PerformClick,
              Sub(f)
                  Dim t = DirectCast(f, Frm_Tarif)
                  ' The first save has an empty daya and the second a non-numeric one. Both should
                  ' only show a Tarif Listrik message and leave the table empty.
                  t.TxtTarif.Text = "1352"
                  judul.AddRange(Jawab(AddressOf t.BtnSimpan.PerformClick, AddressOf Oke))
                  t.TxtDaya.Text = "sembilan"
                  judul.AddRange(Jawab(AddressOf t.BtnSimpan.PerformClick, AddressOf Oke))
                  t.Close()
              End Sub)
        Assert.Equal({"Tarif Listrik", "Tarif Listrik"}, judul)
        Assert.Empty(Tarif())
    End Sub
End Class
