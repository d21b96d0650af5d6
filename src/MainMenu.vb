''' <summary>
''' MainMenu is the main window: it shows the login dialog, fills four count labels, keeps a header
''' clock, and switches which child form fills Panel7. Most navigation handlers follow one pattern:
''' close the first visible form among Frm_Penggunaan, Frm_Pembayaran and Frm_Laporan, then pass the
''' target form to SQLControl.MunculkeunFormKaPanel with Panel7, or to MunculkeunForm for forms not
''' placed in the panel. SQLControl.USERDATA is the shared state: an empty element 0 gates login,
''' password change and logout, and element 2 equal to "Admin" gates the tariff picture box. Logout
''' clears that data, hides the menu items through ResetForm and brings LoginForm1 back.
''' </summary>
Public Class MainMenu

    ''' <summary>
    ''' FormClosed fires only after FormClosing left e.Cancel False, so these other forms are closed
    ''' only after the user answered Yes.
    ''' </summary>
    Private Sub MainMenu_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        LoginForm1.Close()
        Frm_Pembayaran.Close()
        Frm_Penggunaan.Close()
        Frm_Pembayaran.Close()
        Frm_Transaksi.Close()
        Frm_Pelanggan.Close()
        Frm_Laporan.Close()
    End Sub

    Private Sub MainMenu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ShowDialog blocks Load until LoginForm1 is dismissed, so the counts below are read after
        ' the login dialog returns.
        LoginForm1.ShowDialog()
        cokotjumlahdata()
    End Sub

    Sub atur_header(waktu As Integer)
        ' Turning AutoSize on and then off leaves the label with a fixed size that the following
        ' Width assignment controls. For a 1000-pixel form and a 90-pixel nama_user, the label
        ' becomes 1000 - 90 - 210 = 700 pixels wide.
        ToolStripLabel1.AutoSize = True
        ToolStripLabel1.AutoSize = False
        ToolStripLabel1.Width = Me.Width - nama_user.Width - 210
    End Sub

    ''' <summary>
    ''' Each argument is a table name followed by its WHERE clause. Customers, usage and bills count
    ''' only rows with stat = 'A', bills only when still 'Belum Terbayar', and tariffs count every
    ''' row. It is called only from Load, so the tiles keep their first values.
    ''' </summary>
    Sub cokotjumlahdata()
        SQLControl.JumlahData("pelanggan where stat = 'A'", JumlahPelanggan)
        SQLControl.JumlahData("penggunaan where stat = 'A'", JumlahPenggunaan)
        SQLControl.JumlahData("tagihan where stat = 'A' and status = 'Belum Terbayar'", JumlahTagihan)
        SQLControl.JumlahData("tarif", JumlahTarif)
    End Sub
    ''' <summary>
    ''' The header width is recomputed on every resize, and Timer1 also recomputes it on each tick.
    ''' </summary>
    Private Sub MainMenu_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        atur_header(3)
    End Sub
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
    End Sub

    ''' <summary>
    ''' Only a Yes answer lets the close go ahead; No sets e.Cancel and the window stays open. Every
    ''' close path, including the menu item below, passes through this prompt.
    ''' </summary>
    Private Sub MainMenu_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If MsgBox("Apakah Anda yakin ingi keluar Aplikasi ?",
                  MsgBoxStyle.Question + vbYesNo, "Keluar ?") = MsgBoxResult.Yes Then
            e.Cancel = False
        Else
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Me.Close raises FormClosing, so this menu item gets the same Yes/No confirmation as the
    ''' window's close box.
    ''' </summary>
    Private Sub KeluarAplikasiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KeluarAplikasiToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Every role-dependent menu item is both hidden and disabled, Panel6 is hidden, and the
    ''' embedded forms are closed, so the next login starts from a blank main window.
    ''' </summary>
    Sub ResetForm()
        toolManageUser.Visible = False
        toolManageUser.Enabled = False
        ToolTarif.Enabled = False
        ToolTarif.Visible = False
        ToolPelanggan.Enabled = False
        ToolPelanggan.Visible = False
        ToolPenggunaan.Visible = False
        ToolPenggunaan.Enabled = False
        ToolTagihan.Visible = False
        ToolTagihan.Enabled = False
        ToolStripLaporan.Visible = False
        ToolStripLaporan.Enabled = False

        Panel6.Visible = False

        Frm_Penggunaan.Close()
        Frm_Pembayaran.Close()
        Frm_Pelanggan.Close()
        Frm_Laporan.Close()
    End Sub

    ''' <summary>
    ''' Format uses the current culture for the month abbreviation and the AM/PM designator. "hh" is
    ''' the 12-hour clock, so 14:05:09 displays as 02:05:09 followed by the afternoon designator.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        atur_header(3)
        ToolStripWaktu.Text = "Tanggal : " & Format(Now, "dd / MMM / yyyy") & " | " & Format(Now, "hh:mm:ss tt")
    End Sub
    Private Sub ToolStrip2_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles ToolStrip2.ItemClicked

    End Sub

    ''' <summary>
    ''' The login dialog reopens from the name label only while USERDATA(0) is an empty string, the
    ''' state logout leaves behind when it sets this label to "Login".
    ''' </summary>
    Private Sub nama_user_Click(sender As Object, e As EventArgs) Handles nama_user.Click
        If SQLControl.USERDATA(0) = "" Then
            LoginForm1.ShowDialog()
        End If
    End Sub

    Private Sub toolManageUser_Click(sender As Object, e As EventArgs) Handles toolManageUser.Click
        SQLControl.MunculkeunForm(Frm_ManageUser)
    End Sub

    Private Sub ToolTarif_Click(sender As Object, e As EventArgs) Handles ToolTarif.Click
        SQLControl.MunculkeunForm(Frm_Tarif)
    End Sub

    ''' <summary>
    ''' The password form opens only when USERDATA(0) holds a non-empty value; otherwise the click
    ''' does nothing.
    ''' </summary>
    Private Sub GantiKataSandiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GantiKataSandiToolStripMenuItem.Click
        If SQLControl.USERDATA(0) <> "" Then
            SQLControl.MunculkeunForm(Frm_gantiPass)
        End If
    End Sub

    ''' <summary>
    ''' The order matters: user data is cleared before ResetForm hides the menu items, and the
    ''' status and name labels are reset before LoginForm1 is shown again. A No answer changes
    ''' nothing.
    ''' </summary>
    Private Sub LogoutToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles LogoutToolStripMenuItem1.Click
        If SQLControl.USERDATA(0) <> "" Then
            If MsgBox("Apakah Anda yakin ingin Logout ?",
                  MsgBoxStyle.Question + vbYesNo, "Logout") = MsgBoxResult.Yes Then
                SQLControl.CLEARUSERDATA()
                ResetForm()
                ToolStripStatusLabel2.Text = ""
                nama_user.Text = "Login"
                SQLControl.MunculkeunForm(LoginForm1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The branches are checked in order, and at most one form is closed, the first visible one
    ''' among Penggunaan, Pembayaran and Laporan. Every branch then shows Frm_Pelanggan in Panel7.
    ''' </summary>
    Private Sub ToolPelanggan_Click(sender As Object, e As EventArgs) Handles ToolPelanggan.Click
        If Frm_Penggunaan.Visible Then
            Frm_Penggunaan.Close()
            SQLControl.MunculkeunFormKaPanel(Frm_Pelanggan, Panel7)
        ElseIf Frm_Pembayaran.Visible() Then
            Frm_Pembayaran.Close()
            SQLControl.MunculkeunFormKaPanel(Frm_Pelanggan, Panel7)
        ElseIf Frm_Laporan.Visible() Then
            Frm_Laporan.Close()
            SQLControl.MunculkeunFormKaPanel(Frm_Pelanggan, Panel7)
        Else
            SQLControl.MunculkeunFormKaPanel(Frm_Pelanggan, Panel7)
        End If

    End Sub

    ''' <summary>
    ''' Only Frm_Pembayaran or Frm_Laporan is checked and closed here before Frm_Penggunaan is shown
    ''' in Panel7.
    ''' </summary>
    Private Sub ToolPenggunaan_Click(sender As Object, e As EventArgs) Handles ToolPenggunaan.Click
        If Frm_Pembayaran.Visible() Then
            Frm_Pembayaran.Close()
            SQLControl.MunculkeunFormKaPanel(Frm_Penggunaan, Panel7)
        ElseIf Frm_Laporan.Visible() Then
            Frm_Laporan.Close()
            SQLControl.MunculkeunFormKaPanel(Frm_Penggunaan, Panel7)
        ElseIf Frm_Laporan.Visible() Then
            Frm_Laporan.Close()
            SQLControl.MunculkeunFormKaPanel(Frm_Penggunaan, Panel7)
        Else
            SQLControl.MunculkeunFormKaPanel(Frm_Penggunaan, Panel7)
        End If

    End Sub

    ''' <summary>
    ''' When Frm_Penggunaan or Frm_Laporan is visible it is closed first, then Frm_Pembayaran is
    ''' shown in Panel7.
    ''' </summary>
    Private Sub ToolTagihan_Click(sender As Object, e As EventArgs) Handles ToolTagihan.Click
        If Frm_Penggunaan.Visible Then
            Frm_Penggunaan.Close()
            SQLControl.MunculkeunFormKaPanel(Frm_Pembayaran, Panel7)
        ElseIf Frm_Laporan.Visible() Then
            Frm_Laporan.Close()
            SQLControl.MunculkeunFormKaPanel(Frm_Pembayaran, Panel7)
        ElseIf Frm_Laporan.Visible() Then
            Frm_Laporan.Close()
            SQLControl.MunculkeunFormKaPanel(Frm_Pembayaran, Panel7)
        Else
            SQLControl.MunculkeunFormKaPanel(Frm_Pembayaran, Panel7)
        End If
    End Sub

    Private Sub ToolStrip1_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles ToolStrip1.ItemClicked

    End Sub

    Private Sub Panel2_Click(sender As Object, e As EventArgs) Handles Panel2.Click
    End Sub

    ''' <summary>
    ''' The picture-box tile does the same thing as the ToolPelanggan menu item: it closes the first
    ''' visible embedded form and shows Frm_Pelanggan in Panel7.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        If Frm_Penggunaan.Visible Then
            Frm_Penggunaan.Close()
            SQLControl.MunculkeunFormKaPanel(Frm_Pelanggan, Panel7)
        ElseIf Frm_Pembayaran.Visible() Then
            Frm_Pembayaran.Close()
            SQLControl.MunculkeunFormKaPanel(Frm_Pelanggan, Panel7)
        ElseIf Frm_Laporan.Visible() Then
            Frm_Laporan.Close()
            SQLControl.MunculkeunFormKaPanel(Frm_Pelanggan, Panel7)
        Else
            SQLControl.MunculkeunFormKaPanel(Frm_Pelanggan, Panel7)
        End If
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
    End Sub

    Private Sub JumlahPelanggan_Click(sender As Object, e As EventArgs) Handles JumlahPelanggan.Click
    End Sub

    Private Sub JumlahPenggunaan_Click(sender As Object, e As EventArgs) Handles JumlahPenggunaan.Click

    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub

    ''' <summary>
    ''' If Frm_Penggunaan is already visible, it is closed and then passed straight back to
    ''' MunculkeunFormKaPanel, so the click reopens the same form.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        If Frm_Penggunaan.Visible Then
            Frm_Penggunaan.Close()
            SQLControl.MunculkeunFormKaPanel(Frm_Penggunaan, Panel7)
        ElseIf Frm_Pembayaran.Visible() Then
            Frm_Pembayaran.Close()
            SQLControl.MunculkeunFormKaPanel(Frm_Penggunaan, Panel7)
        ElseIf Frm_Laporan.Visible() Then
            Frm_Laporan.Close()
            SQLControl.MunculkeunFormKaPanel(Frm_Penggunaan, Panel7)
        Else
            SQLControl.MunculkeunFormKaPanel(Frm_Penggunaan, Panel7)
        End If
    End Sub

    Private Sub JumlahTagihan_Click(sender As Object, e As EventArgs) Handles JumlahTagihan.Click
    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click
    End Sub

    ''' <summary>
    ''' The same close-then-show sequence is used for Frm_Pembayaran, including closing and
    ''' reopening it when it is the visible form.
    ''' </summary>
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        If Frm_Penggunaan.Visible Then
            Frm_Penggunaan.Close()
            SQLControl.MunculkeunFormKaPanel(Frm_Pembayaran, Panel7)
        ElseIf Frm_Pembayaran.Visible() Then
            Frm_Pembayaran.Close()
            SQLControl.MunculkeunFormKaPanel(Frm_Pembayaran, Panel7)
        ElseIf Frm_Laporan.Visible() Then
            Frm_Laporan.Close()
            SQLControl.MunculkeunFormKaPanel(Frm_Pembayaran, Panel7)
        Else
            SQLControl.MunculkeunFormKaPanel(Frm_Pembayaran, Panel7)
        End If
    End Sub

    Private Sub JumlahTarif_Click(sender As Object, e As EventArgs) Handles JumlahTarif.Click
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
    End Sub

    ''' <summary>
    ''' Nothing happens unless USERDATA(2) equals "Admin". Frm_Tarif goes through MunculkeunForm
    ''' rather than into Panel7, yet a visible embedded form is still closed first.
    ''' </summary>
    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        If SQLControl.USERDATA(2) = "Admin" Then
            If Frm_Penggunaan.Visible Then
                Frm_Penggunaan.Close()
                SQLControl.MunculkeunForm(Frm_Tarif)
            ElseIf Frm_Pembayaran.Visible() Then
                Frm_Pembayaran.Close()
                SQLControl.MunculkeunForm(Frm_Tarif)
            ElseIf Frm_Laporan.Visible() Then
                Frm_Laporan.Close()
                SQLControl.MunculkeunForm(Frm_Tarif)
            Else
                SQLControl.MunculkeunForm(Frm_Tarif)
            End If
        End If

    End Sub

    ''' <summary>
    ''' When Frm_Laporan itself is visible, it is closed and then passed back to
    ''' MunculkeunFormKaPanel, the same pattern PictureBox2 uses for Frm_Penggunaan.
    ''' </summary>
    Private Sub ToolStripLaporan_Click(sender As Object, e As EventArgs) Handles ToolStripLaporan.Click
        If Frm_Penggunaan.Visible Then
            Frm_Penggunaan.Close()
            SQLControl.MunculkeunFormKaPanel(Frm_Laporan, Panel7)
        ElseIf Frm_Pembayaran.Visible() Then
            Frm_Pembayaran.Close()
            SQLControl.MunculkeunFormKaPanel(Frm_Laporan, Panel7)
        ElseIf Frm_Laporan.Visible() Then
            Frm_Laporan.Close()
            SQLControl.MunculkeunFormKaPanel(Frm_Laporan, Panel7)
        Else
            SQLControl.MunculkeunFormKaPanel(Frm_Laporan, Panel7)
        End If
    End Sub
End Class
