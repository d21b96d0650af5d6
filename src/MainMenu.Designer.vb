<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainMenu
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.nama_user = New System.Windows.Forms.ToolStripDropDownButton()
        Me.AkunToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogoutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.GantiKataSandiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.KeluarAplikasiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.toolManageUser = New System.Windows.Forms.ToolStripButton()
        Me.ToolTarif = New System.Windows.Forms.ToolStripButton()
        Me.ToolPelanggan = New System.Windows.Forms.ToolStripButton()
        Me.ToolPenggunaan = New System.Windows.Forms.ToolStripButton()
        Me.ToolTagihan = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLaporan = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripWaktu = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.JumlahTagihan = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.JumlahTarif = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.JumlahPenggunaan = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.JumlahPelanggan = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.ToolStrip1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.nama_user, Me.ToolStripLabel1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ToolStrip1.Size = New System.Drawing.Size(1291, 70)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'nama_user
        '
        Me.nama_user.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.nama_user.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.nama_user.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AkunToolStripMenuItem, Me.ToolStripMenuItem1, Me.KeluarAplikasiToolStripMenuItem})
        Me.nama_user.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.nama_user.ForeColor = System.Drawing.Color.Black
        Me.nama_user.Image = My.Resources.Resources.Entypo_d83d_0__64
        Me.nama_user.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.nama_user.Margin = New System.Windows.Forms.Padding(0, 18, 2, 18)
        Me.nama_user.Name = "nama_user"
        Me.nama_user.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.nama_user.Size = New System.Drawing.Size(82, 34)
        Me.nama_user.Text = "Login"
        '
        'AkunToolStripMenuItem
        '
        Me.AkunToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LogoutToolStripMenuItem1, Me.ToolStripMenuItem3, Me.GantiKataSandiToolStripMenuItem})
        Me.AkunToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.AkunToolStripMenuItem.Name = "AkunToolStripMenuItem"
        Me.AkunToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.AkunToolStripMenuItem.Text = "Akun"
        '
        'LogoutToolStripMenuItem1
        '
        Me.LogoutToolStripMenuItem1.Name = "LogoutToolStripMenuItem1"
        Me.LogoutToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.LogoutToolStripMenuItem1.Size = New System.Drawing.Size(153, 22)
        Me.LogoutToolStripMenuItem1.Text = "Logout"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(150, 6)
        '
        'GantiKataSandiToolStripMenuItem
        '
        Me.GantiKataSandiToolStripMenuItem.Name = "GantiKataSandiToolStripMenuItem"
        Me.GantiKataSandiToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
            Or System.Windows.Forms.Keys.G), System.Windows.Forms.Keys)
        Me.GantiKataSandiToolStripMenuItem.ShowShortcutKeys = False
        Me.GantiKataSandiToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.GantiKataSandiToolStripMenuItem.Text = "Ganti Kata Sandi"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(190, 6)
        '
        'KeluarAplikasiToolStripMenuItem
        '
        Me.KeluarAplikasiToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.KeluarAplikasiToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.KeluarAplikasiToolStripMenuItem.Margin = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.KeluarAplikasiToolStripMenuItem.Name = "KeluarAplikasiToolStripMenuItem"
        Me.KeluarAplikasiToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.KeluarAplikasiToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.KeluarAplikasiToolStripMenuItem.Text = "Keluar Aplikasi"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.AutoSize = False
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.Black
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(373, 65)
        Me.ToolStripLabel1.Text = "Pembayaran Listrik Pasca Bayar"
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Left
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.toolManageUser, Me.ToolTarif, Me.ToolPelanggan, Me.ToolPenggunaan, Me.ToolTagihan, Me.ToolStripLaporan})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 70)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(26, 595)
        Me.ToolStrip2.TabIndex = 1
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'toolManageUser
        '
        Me.toolManageUser.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.toolManageUser.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.toolManageUser.Enabled = False
        Me.toolManageUser.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.toolManageUser.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.toolManageUser.Image = My.Resources.Resources.Entypo_d83d_0__641
        Me.toolManageUser.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.toolManageUser.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolManageUser.Margin = New System.Windows.Forms.Padding(10, 12, 10, 2)
        Me.toolManageUser.Name = "toolManageUser"
        Me.toolManageUser.Size = New System.Drawing.Size(122, 88)
        Me.toolManageUser.Text = "Manajemen User"
        Me.toolManageUser.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.toolManageUser.Visible = False
        '
        'ToolTarif
        '
        Me.ToolTarif.Enabled = False
        Me.ToolTarif.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.ToolTarif.Image = My.Resources.Resources.FontAwesome_f0e7_0__64
        Me.ToolTarif.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolTarif.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolTarif.Margin = New System.Windows.Forms.Padding(10, 1, 10, 2)
        Me.ToolTarif.Name = "ToolTarif"
        Me.ToolTarif.Size = New System.Drawing.Size(119, 88)
        Me.ToolTarif.Text = "Tarif Listrik"
        Me.ToolTarif.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolTarif.Visible = False
        '
        'ToolPelanggan
        '
        Me.ToolPelanggan.Enabled = False
        Me.ToolPelanggan.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.ToolPelanggan.Image = My.Resources.Resources.Entypo_d83d_0__642
        Me.ToolPelanggan.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolPelanggan.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolPelanggan.Margin = New System.Windows.Forms.Padding(10, 1, 10, 2)
        Me.ToolPelanggan.Name = "ToolPelanggan"
        Me.ToolPelanggan.Size = New System.Drawing.Size(119, 88)
        Me.ToolPelanggan.Text = "Data Pelanggan"
        Me.ToolPelanggan.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolPelanggan.Visible = False
        '
        'ToolPenggunaan
        '
        Me.ToolPenggunaan.Enabled = False
        Me.ToolPenggunaan.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.ToolPenggunaan.Image = My.Resources.Resources.Entypo_d83d_0__643
        Me.ToolPenggunaan.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolPenggunaan.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolPenggunaan.Margin = New System.Windows.Forms.Padding(10, 1, 10, 2)
        Me.ToolPenggunaan.Name = "ToolPenggunaan"
        Me.ToolPenggunaan.Size = New System.Drawing.Size(119, 88)
        Me.ToolPenggunaan.Text = "Data Pengunaan"
        Me.ToolPenggunaan.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolPenggunaan.Visible = False
        '
        'ToolTagihan
        '
        Me.ToolTagihan.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ToolTagihan.Enabled = False
        Me.ToolTagihan.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.ToolTagihan.Image = My.Resources.Resources.FontAwesome_f155_0__64
        Me.ToolTagihan.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolTagihan.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolTagihan.Margin = New System.Windows.Forms.Padding(10, 1, 10, 2)
        Me.ToolTagihan.Name = "ToolTagihan"
        Me.ToolTagihan.Size = New System.Drawing.Size(92, 88)
        Me.ToolTagihan.Text = "Pembayaran"
        Me.ToolTagihan.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolTagihan.Visible = False
        '
        'ToolStripLaporan
        '
        Me.ToolStripLaporan.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ToolStripLaporan.Enabled = False
        Me.ToolStripLaporan.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.ToolStripLaporan.Image = My.Resources.Resources.Entypo_e736_0__64
        Me.ToolStripLaporan.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripLaporan.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripLaporan.Margin = New System.Windows.Forms.Padding(10, 1, 10, 2)
        Me.ToolStripLaporan.Name = "ToolStripLaporan"
        Me.ToolStripLaporan.Size = New System.Drawing.Size(66, 88)
        Me.ToolStripLaporan.Text = "Laporan"
        Me.ToolStripLaporan.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripLaporan.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.AutoSize = False
        Me.StatusStrip1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.StatusStrip1.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripWaktu})
        Me.StatusStrip1.Location = New System.Drawing.Point(26, 612)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1265, 53)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.AutoSize = False
        Me.ToolStripStatusLabel1.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.ToolStripStatusLabel1.Margin = New System.Windows.Forms.Padding(10, 10, 0, 10)
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(55, 33)
        Me.ToolStripStatusLabel1.Text = "Level :"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.AutoSize = False
        Me.ToolStripStatusLabel2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ToolStripStatusLabel2.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel2.ForeColor = System.Drawing.Color.Black
        Me.ToolStripStatusLabel2.Margin = New System.Windows.Forms.Padding(0, 10, 0, 10)
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(80, 33)
        '
        'ToolStripWaktu
        '
        Me.ToolStripWaktu.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripWaktu.Margin = New System.Windows.Forms.Padding(10, 10, 0, 10)
        Me.ToolStripWaktu.Name = "ToolStripWaktu"
        Me.ToolStripWaktu.Size = New System.Drawing.Size(54, 33)
        Me.ToolStripWaktu.Text = "Waktu"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Panel7)
        Me.Panel1.Controls.Add(Me.Panel6)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(26, 70)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 200, 3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1265, 542)
        Me.Panel1.TabIndex = 3
        '
        'Panel7
        '
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(0, 140)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1261, 398)
        Me.Panel7.TabIndex = 6
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Panel5)
        Me.Panel6.Controls.Add(Me.Panel4)
        Me.Panel6.Controls.Add(Me.Panel3)
        Me.Panel6.Controls.Add(Me.Panel2)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel6.Size = New System.Drawing.Size(1261, 140)
        Me.Panel6.TabIndex = 5
        Me.Panel6.Visible = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.JumlahTagihan)
        Me.Panel5.Controls.Add(Me.Label5)
        Me.Panel5.Controls.Add(Me.PictureBox4)
        Me.Panel5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel5.Location = New System.Drawing.Point(890, 23)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(10)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(270, 100)
        Me.Panel5.TabIndex = 6
        '
        'JumlahTagihan
        '
        Me.JumlahTagihan.Cursor = System.Windows.Forms.Cursors.Default
        Me.JumlahTagihan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.JumlahTagihan.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JumlahTagihan.Location = New System.Drawing.Point(100, 40)
        Me.JumlahTagihan.Name = "JumlahTagihan"
        Me.JumlahTagihan.Size = New System.Drawing.Size(168, 58)
        Me.JumlahTagihan.TabIndex = 2
        Me.JumlahTagihan.Text = "0"
        Me.JumlahTagihan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(100, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(168, 40)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Jumlah Tagihan"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox4
        '
        Me.PictureBox4.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox4.Image = My.Resources.Resources.FontAwesome_f155_0__128
        Me.PictureBox4.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(100, 98)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 0
        Me.PictureBox4.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.JumlahTarif)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.PictureBox3)
        Me.Panel4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel4.Location = New System.Drawing.Point(600, 22)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(10)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(270, 100)
        Me.Panel4.TabIndex = 5
        '
        'JumlahTarif
        '
        Me.JumlahTarif.Cursor = System.Windows.Forms.Cursors.Default
        Me.JumlahTarif.Dock = System.Windows.Forms.DockStyle.Fill
        Me.JumlahTarif.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JumlahTarif.Location = New System.Drawing.Point(100, 40)
        Me.JumlahTarif.Name = "JumlahTarif"
        Me.JumlahTarif.Size = New System.Drawing.Size(168, 58)
        Me.JumlahTarif.TabIndex = 2
        Me.JumlahTarif.Text = "0"
        Me.JumlahTarif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(100, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(168, 40)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Jumlah Tarif"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox3
        '
        Me.PictureBox3.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox3.Image = My.Resources.Resources.FontAwesome_f0e7_0__128
        Me.PictureBox3.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(100, 98)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.JumlahPenggunaan)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.PictureBox2)
        Me.Panel3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel3.Location = New System.Drawing.Point(310, 21)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(10)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(270, 100)
        Me.Panel3.TabIndex = 4
        '
        'JumlahPenggunaan
        '
        Me.JumlahPenggunaan.Cursor = System.Windows.Forms.Cursors.Default
        Me.JumlahPenggunaan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.JumlahPenggunaan.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JumlahPenggunaan.Location = New System.Drawing.Point(100, 40)
        Me.JumlahPenggunaan.Name = "JumlahPenggunaan"
        Me.JumlahPenggunaan.Size = New System.Drawing.Size(168, 58)
        Me.JumlahPenggunaan.TabIndex = 2
        Me.JumlahPenggunaan.Text = "0"
        Me.JumlahPenggunaan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(100, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(168, 40)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Jumlah Penggunaan"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox2
        '
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox2.Image = My.Resources.Resources.Entypo_d83d_0__128
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(100, 98)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.JumlahPelanggan)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2.Location = New System.Drawing.Point(20, 20)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(10)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(270, 100)
        Me.Panel2.TabIndex = 1
        '
        'JumlahPelanggan
        '
        Me.JumlahPelanggan.Cursor = System.Windows.Forms.Cursors.Default
        Me.JumlahPelanggan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.JumlahPelanggan.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JumlahPelanggan.Location = New System.Drawing.Point(100, 40)
        Me.JumlahPelanggan.Name = "JumlahPelanggan"
        Me.JumlahPelanggan.Size = New System.Drawing.Size(168, 58)
        Me.JumlahPelanggan.TabIndex = 2
        Me.JumlahPelanggan.Text = "0"
        Me.JumlahPelanggan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(100, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(168, 40)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Jumlah Pelanggan"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox1.Image = My.Resources.Resources.Entypo_e73d_0__256
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 98)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.PictureBox5.Image = My.Resources.Resources.IP_PLN
        Me.PictureBox5.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(174, 45)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 5
        Me.PictureBox5.TabStop = False
        '
        'MainMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(1291, 665)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "MainMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Menu Utama"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents nama_user As ToolStripDropDownButton
    Friend WithEvents ToolStripLabel1 As ToolStripLabel
    Friend WithEvents ToolStripMenuItem1 As ToolStripSeparator
    Friend WithEvents KeluarAplikasiToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Timer2 As Timer
    Friend WithEvents ToolStrip2 As ToolStrip
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
    Friend WithEvents ToolStripWaktu As ToolStripStatusLabel
    Friend WithEvents toolManageUser As ToolStripButton
    Friend WithEvents ToolTarif As ToolStripButton
    Friend WithEvents AkunToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LogoutToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As ToolStripSeparator
    Friend WithEvents GantiKataSandiToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolPelanggan As ToolStripButton
    Friend WithEvents ToolPenggunaan As ToolStripButton
    Friend WithEvents ToolTagihan As ToolStripButton
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel6 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents JumlahPelanggan As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Panel5 As Panel
    Friend WithEvents JumlahTagihan As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents Panel4 As Panel
    Friend WithEvents JumlahTarif As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents Panel3 As Panel
    Friend WithEvents JumlahPenggunaan As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Panel7 As Panel
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents ToolStripLaporan As ToolStripButton
End Class
