Partial Class FrmDetailPegawaiMaster
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDetailPegawaiMaster))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label77.Location = New System.Drawing.Point(323, 56)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(55, 17)
        Me.Label77.TabIndex = 677
        Me.Label77.Text = "Tanggal"
        Me.Tubel_No_SK_Penggunaan.BackColor = System.Drawing.Color.White
        Me.Tubel_No_SK_Penggunaan.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tubel_No_SK_Penggunaan.Location = New System.Drawing.Point(144, 85)
        Me.Tubel_No_SK_Penggunaan.MaxLength = 100
        Me.Tubel_No_SK_Penggunaan.Multiline = True
        Me.Tubel_No_SK_Penggunaan.Name = "Tubel_No_SK_Penggunaan"
        Me.Tubel_No_SK_Penggunaan.Size = New System.Drawing.Size(166, 27)
        Me.Tubel_No_SK_Penggunaan.TabIndex = 669
        Me.Tubel_No_SK_Pembehentian.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tubel_No_SK_Pembehentian.BackColor = System.Drawing.Color.White
        Me.Tubel_No_SK_Pembehentian.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tubel_No_SK_Pembehentian.Location = New System.Drawing.Point(480, 20)
        Me.Tubel_No_SK_Pembehentian.MaxLength = 100
        Me.Tubel_No_SK_Pembehentian.Multiline = True
        Me.Tubel_No_SK_Pembehentian.Name = "Tubel_No_SK_Pembehentian"
        Me.Tubel_No_SK_Pembehentian.Size = New System.Drawing.Size(129, 27)
        Me.Tubel_No_SK_Pembehentian.TabIndex = 668
        Me.Label127.AutoSize = True
        Me.Label127.BackColor = System.Drawing.Color.Transparent
        Me.Label127.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(468, 91)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(10, 15)
        Me.Label127.TabIndex = 667
        Me.Label127.Text = ":"
        Me.Label115.AutoSize = True
        Me.Label115.BackColor = System.Drawing.Color.Transparent
        Me.Label115.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(129, 92)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(10, 15)
        Me.Label115.TabIndex = 665
        Me.Label115.Text = ":"
        Me.Label122.AutoSize = True
        Me.Label122.BackColor = System.Drawing.Color.Transparent
        Me.Label122.Location = New System.Drawing.Point(6, 89)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(124, 17)
        Me.Label122.TabIndex = 664
        Me.Label122.Text = "No. SK Penggunaan"
        Me.Label113.AutoSize = True
        Me.Label113.BackColor = System.Drawing.Color.Transparent
        Me.Label113.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(468, 25)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(10, 15)
        Me.Label113.TabIndex = 662
        Me.Label113.Text = ":"
        Me.Label114.AutoSize = True
        Me.Label114.BackColor = System.Drawing.Color.Transparent
        Me.Label114.Location = New System.Drawing.Point(324, 23)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(139, 17)
        Me.Label114.TabIndex = 661
        Me.Label114.Text = "No. SK Pemberhentian"
        Me.Tubel_NoSK.BackColor = System.Drawing.Color.White
        Me.Tubel_NoSK.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tubel_NoSK.Location = New System.Drawing.Point(144, 53)
        Me.Tubel_NoSK.MaxLength = 100
        Me.Tubel_NoSK.Name = "Tubel_NoSK"
        Me.Tubel_NoSK.Size = New System.Drawing.Size(166, 25)
        Me.Tubel_NoSK.TabIndex = 649
        Me.Button8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Image = CType(resources.GetObject("Button8.Image"), System.Drawing.Image)
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.Location = New System.Drawing.Point(389, 123)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(104, 43)
        Me.Button8.TabIndex = 648
        Me.Button8.Text = "     &Batal"
        Me.ToolTip1.SetToolTip(Me.Button8, "Batal atau refresh data")
        Me.Button8.UseVisualStyleBackColor = True
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.Color.Transparent
        Me.Label92.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.Red
        Me.Label92.Location = New System.Drawing.Point(5, 122)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(449, 39)
        Me.Label92.TabIndex = 644
        Me.Label92.Text = "Catatan : " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1. Data tidak boleh kosong (*)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Silahkan posting " & _
            "data dengan benar, mulai lah positing dari data awal dan terakhir"
        Me.Tubel_Save.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tubel_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Tubel_Save.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tubel_Save.Image = CType(resources.GetObject("Tubel_Save.Image"), System.Drawing.Image)
        Me.Tubel_Save.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Tubel_Save.Location = New System.Drawing.Point(499, 123)
        Me.Tubel_Save.Name = "Tubel_Save"
        Me.Tubel_Save.Size = New System.Drawing.Size(110, 43)
        Me.Tubel_Save.TabIndex = 643
        Me.Tubel_Save.Text = "&Simpan"
        Me.ToolTip1.SetToolTip(Me.Tubel_Save, "Simpan")
        Me.Tubel_Save.UseVisualStyleBackColor = True
        Me.Tubel_Keterangan.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tubel_Keterangan.BackColor = System.Drawing.Color.White
        Me.Tubel_Keterangan.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tubel_Keterangan.Location = New System.Drawing.Point(480, 86)
        Me.Tubel_Keterangan.MaxLength = 100
        Me.Tubel_Keterangan.Multiline = True
        Me.Tubel_Keterangan.Name = "Tubel_Keterangan"
        Me.Tubel_Keterangan.Size = New System.Drawing.Size(129, 27)
        Me.Tubel_Keterangan.TabIndex = 633
        Me.Label112.AutoSize = True
        Me.Label112.BackColor = System.Drawing.Color.Transparent
        Me.Label112.Location = New System.Drawing.Point(324, 89)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(75, 17)
        Me.Label112.TabIndex = 631
        Me.Label112.Text = "Keterangan"
        Me.Label123.AutoSize = True
        Me.Label123.BackColor = System.Drawing.Color.Transparent
        Me.Label123.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(128, 58)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(10, 15)
        Me.Label123.TabIndex = 614
        Me.Label123.Text = ":"
        Me.Label124.AutoSize = True
        Me.Label124.BackColor = System.Drawing.Color.Transparent
        Me.Label124.Location = New System.Drawing.Point(5, 57)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(88, 17)
        Me.Label124.TabIndex = 613
        Me.Label124.Tag = "No. SK"
        Me.Label124.Text = "No. SK  Tubel"
        Me.Panel4.Controls.Add(Me.Tubel_Tgl_Akhir)
        Me.Panel4.Controls.Add(Me.Label64)
        Me.Panel4.Controls.Add(Me.Tubel_Tgl_Awal)
        Me.Panel4.Location = New System.Drawing.Point(472, 48)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(323, 35)
        Me.Panel4.TabIndex = 676
        Me.Tubel_Tgl_Akhir.CustomFormat = "dd MMM yyyy"
        Me.Tubel_Tgl_Akhir.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Tubel_Tgl_Akhir.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Tubel_Tgl_Akhir.Location = New System.Drawing.Point(156, 6)
        Me.Tubel_Tgl_Akhir.Name = "Tubel_Tgl_Akhir"
        Me.Tubel_Tgl_Akhir.ShowCheckBox = True
        Me.Tubel_Tgl_Akhir.Size = New System.Drawing.Size(132, 25)
        Me.Tubel_Tgl_Akhir.TabIndex = 678
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Location = New System.Drawing.Point(129, 9)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(27, 17)
        Me.Label64.TabIndex = 677
        Me.Label64.Text = "s/d"
        Me.Tubel_Tgl_Awal.CustomFormat = "dd MMM yyyy"
        Me.Tubel_Tgl_Awal.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Tubel_Tgl_Awal.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Tubel_Tgl_Awal.Location = New System.Drawing.Point(8, 6)
        Me.Tubel_Tgl_Awal.Name = "Tubel_Tgl_Awal"
        Me.Tubel_Tgl_Awal.ShowCheckBox = True
        Me.Tubel_Tgl_Awal.Size = New System.Drawing.Size(121, 25)
        Me.Tubel_Tgl_Awal.TabIndex = 676
        Me.RunTEXT.Interval = 250
        Me.TxtBUP.BackColor = System.Drawing.Color.Azure
        Me.TxtBUP.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBUP.Location = New System.Drawing.Point(141, 319)
        Me.TxtBUP.MaxLength = 100
        Me.TxtBUP.Name = "TxtBUP"
        Me.TxtBUP.ReadOnly = True
        Me.TxtBUP.Size = New System.Drawing.Size(427, 25)
        Me.TxtBUP.TabIndex = 563
        Me.TxtAgama.BackColor = System.Drawing.Color.Azure
        Me.TxtAgama.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAgama.Location = New System.Drawing.Point(142, 195)
        Me.TxtAgama.MaxLength = 100000
        Me.TxtAgama.Name = "TxtAgama"
        Me.TxtAgama.ReadOnly = True
        Me.TxtAgama.Size = New System.Drawing.Size(111, 25)
        Me.TxtAgama.TabIndex = 564
        Me.TxtJeniskelamin.BackColor = System.Drawing.Color.Azure
        Me.TxtJeniskelamin.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtJeniskelamin.Location = New System.Drawing.Point(141, 132)
        Me.TxtJeniskelamin.MaxLength = 100000
        Me.TxtJeniskelamin.Name = "TxtJeniskelamin"
        Me.TxtJeniskelamin.ReadOnly = True
        Me.TxtJeniskelamin.Size = New System.Drawing.Size(111, 25)
        Me.TxtJeniskelamin.TabIndex = 565
        Me.TxtstatusSosial.BackColor = System.Drawing.Color.Azure
        Me.TxtstatusSosial.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtstatusSosial.Location = New System.Drawing.Point(266, 132)
        Me.TxtstatusSosial.MaxLength = 100000
        Me.TxtstatusSosial.Name = "TxtstatusSosial"
        Me.TxtstatusSosial.ReadOnly = True
        Me.TxtstatusSosial.Size = New System.Drawing.Size(158, 25)
        Me.TxtstatusSosial.TabIndex = 566
        Me.TxtTglLahir.BackColor = System.Drawing.Color.Azure
        Me.TxtTglLahir.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTglLahir.Location = New System.Drawing.Point(141, 226)
        Me.TxtTglLahir.MaxLength = 100000
        Me.TxtTglLahir.Name = "TxtTglLahir"
        Me.TxtTglLahir.ReadOnly = True
        Me.TxtTglLahir.Size = New System.Drawing.Size(144, 25)
        Me.TxtTglLahir.TabIndex = 567
        Me.DgBerkasPegawai.AllowUserToAddRows = False
        Me.DgBerkasPegawai.AllowUserToDeleteRows = False
        Me.DgBerkasPegawai.AllowUserToResizeColumns = False
        Me.DgBerkasPegawai.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.DgBerkasPegawai.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgBerkasPegawai.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DgBerkasPegawai.BackgroundColor = System.Drawing.Color.White
        Me.DgBerkasPegawai.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DgBerkasPegawai.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgBerkasPegawai.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn4, Me.Column23, Me.DataGridViewTextBoxColumn3})
        Me.DgBerkasPegawai.GridColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DgBerkasPegawai.Location = New System.Drawing.Point(-2, 519)
        Me.DgBerkasPegawai.Name = "DgBerkasPegawai"
        Me.DgBerkasPegawai.RowHeadersWidth = 10
        Me.DgBerkasPegawai.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgBerkasPegawai.Size = New System.Drawing.Size(579, 118)
        Me.DgBerkasPegawai.TabIndex = 568
        Me.ToolTip1.SetToolTip(Me.DgBerkasPegawai, "Riwayat keluarga anak")
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn1.Frozen = True
        Me.DataGridViewTextBoxColumn1.HeaderText = "No."
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 40
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.HeaderText = "Judul File"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 200
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Nama File"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 250
        Me.Column23.HeaderText = "Operator"
        Me.Column23.Name = "Column23"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Last Update"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 200
        Me.PictureBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox6.BackgroundImage = CType(resources.GetObject("PictureBox6.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox6.Location = New System.Drawing.Point(1186, 0)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(23, 23)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 581
        Me.PictureBox6.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox6, "Screen")
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.Label31.Location = New System.Drawing.Point(528, 487)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(15, 21)
        Me.Label31.TabIndex = 575
        Me.Label31.Text = "|"
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.Label36.Location = New System.Drawing.Point(451, 487)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(15, 21)
        Me.Label36.TabIndex = 573
        Me.Label36.Text = "|"
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.Label37.Location = New System.Drawing.Point(490, 487)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(15, 21)
        Me.Label37.TabIndex = 572
        Me.Label37.Text = "|"
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(38, 491)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(103, 17)
        Me.Label38.TabIndex = 579
        Me.Label38.Text = "Berkas Pegawai"
        Me.TimmerLoad.Interval = 250
        Me.KlikkananLihatBeras.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LihatBerkasToolStripMenuItem})
        Me.KlikkananLihatBeras.Name = "KlikkananLihatBeras"
        Me.KlikkananLihatBeras.Size = New System.Drawing.Size(153, 48)
        Me.LihatBerkasToolStripMenuItem.Image = CType(resources.GetObject("LihatBerkasToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LihatBerkasToolStripMenuItem.Name = "LihatBerkasToolStripMenuItem"
        Me.LihatBerkasToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.LihatBerkasToolStripMenuItem.Text = "Lihat Berkas"
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(7, 484)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 580
        Me.PictureBox5.TabStop = False
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(542, 487)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 574
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Tag = "11"
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Location = New System.Drawing.Point(503, 487)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 570
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Tag = "3"
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.BackgroundImage = CType(resources.GetObject("PictureBox3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Location = New System.Drawing.Point(427, 487)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 569
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Tag = "5"
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.BackgroundImage = CType(resources.GetObject("PictureBox4.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Location = New System.Drawing.Point(465, 487)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 571
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Tag = "4"
        Me.Img.BackColor = System.Drawing.Color.White
        Me.Img.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Img.Location = New System.Drawing.Point(430, 6)
        Me.Img.Name = "Img"
        Me.Img.Size = New System.Drawing.Size(138, 152)
        Me.Img.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Img.TabIndex = 517
        Me.Img.TabStop = False
        Me.KlikKananpendidikan.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UploadBerkasToolStripMenuItem, Me.ToolStripMenuItem1, Me.ToolStripSeparator1, Me.SetCPNSToolStripMenuItem, Me.ToolStripSeparator2, Me.UbahDataToolStripMenuItem, Me.HapusDataToolStripMenuItem})
        Me.KlikKananpendidikan.Name = "KlikkananLihatBeras"
        Me.KlikKananpendidikan.Size = New System.Drawing.Size(150, 126)
        Me.UploadBerkasToolStripMenuItem.Image = CType(resources.GetObject("UploadBerkasToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UploadBerkasToolStripMenuItem.Name = "UploadBerkasToolStripMenuItem"
        Me.UploadBerkasToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.UploadBerkasToolStripMenuItem.Text = "Upload Berkas"
        Me.ToolStripMenuItem1.Image = CType(resources.GetObject("ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(149, 22)
        Me.ToolStripMenuItem1.Text = "Lihat Berkas"
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(146, 6)
        Me.SetCPNSToolStripMenuItem.Image = CType(resources.GetObject("SetCPNSToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SetCPNSToolStripMenuItem.Name = "SetCPNSToolStripMenuItem"
        Me.SetCPNSToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.SetCPNSToolStripMenuItem.Text = "SET CPNS"
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(146, 6)
        Me.UbahDataToolStripMenuItem.Image = CType(resources.GetObject("UbahDataToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UbahDataToolStripMenuItem.Name = "UbahDataToolStripMenuItem"
        Me.UbahDataToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.UbahDataToolStripMenuItem.Text = "Ubah Data"
        Me.HapusDataToolStripMenuItem.Image = CType(resources.GetObject("HapusDataToolStripMenuItem.Image"), System.Drawing.Image)
        Me.HapusDataToolStripMenuItem.Name = "HapusDataToolStripMenuItem"
        Me.HapusDataToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.HapusDataToolStripMenuItem.Text = "Hapus Data"
        Me.KlikKananGolongan.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripSeparator3, Me.ToolStripMenuItem4, Me.ToolStripSeparator4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6, Me.ToolStripSeparator8, Me.SETNOURUTToolStripMenuItem})
        Me.KlikKananGolongan.Name = "KlikkananLihatBeras"
        Me.KlikKananGolongan.Size = New System.Drawing.Size(150, 154)
        Me.ToolStripMenuItem2.Image = CType(resources.GetObject("ToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(149, 22)
        Me.ToolStripMenuItem2.Text = "Upload Berkas"
        Me.ToolStripMenuItem3.Image = CType(resources.GetObject("ToolStripMenuItem3.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(149, 22)
        Me.ToolStripMenuItem3.Text = "Lihat Berkas"
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(146, 6)
        Me.ToolStripMenuItem4.Image = CType(resources.GetObject("ToolStripMenuItem4.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(149, 22)
        Me.ToolStripMenuItem4.Text = "SET CPNS"
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(146, 6)
        Me.ToolStripMenuItem5.Image = CType(resources.GetObject("ToolStripMenuItem5.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(149, 22)
        Me.ToolStripMenuItem5.Text = "Ubah Data"
        Me.ToolStripMenuItem6.Image = CType(resources.GetObject("ToolStripMenuItem6.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(149, 22)
        Me.ToolStripMenuItem6.Text = "Hapus Data"
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(146, 6)
        Me.SETNOURUTToolStripMenuItem.Image = CType(resources.GetObject("SETNOURUTToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SETNOURUTToolStripMenuItem.Name = "SETNOURUTToolStripMenuItem"
        Me.SETNOURUTToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.SETNOURUTToolStripMenuItem.Text = "SET NO URUT"
        Me.KlikKananJabatan.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripSeparator5, Me.ToolStripMenuItem10, Me.ToolStripMenuItem11, Me.ToolStripSeparator9, Me.ToolStripMenuItem19})
        Me.KlikKananJabatan.Name = "KlikkananLihatBeras"
        Me.KlikKananJabatan.Size = New System.Drawing.Size(150, 126)
        Me.ToolStripMenuItem7.Image = CType(resources.GetObject("ToolStripMenuItem7.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(149, 22)
        Me.ToolStripMenuItem7.Text = "Upload Berkas"
        Me.ToolStripMenuItem8.Image = CType(resources.GetObject("ToolStripMenuItem8.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(149, 22)
        Me.ToolStripMenuItem8.Text = "Lihat Berkas"
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(146, 6)
        Me.ToolStripMenuItem10.Image = CType(resources.GetObject("ToolStripMenuItem10.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(149, 22)
        Me.ToolStripMenuItem10.Text = "Ubah Data"
        Me.ToolStripMenuItem11.Image = CType(resources.GetObject("ToolStripMenuItem11.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(149, 22)
        Me.ToolStripMenuItem11.Text = "Hapus Data"
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(146, 6)
        Me.ToolStripMenuItem19.Image = CType(resources.GetObject("ToolStripMenuItem19.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(149, 22)
        Me.ToolStripMenuItem19.Text = "SET NO URUT"
        Me.KlikkananDiklat.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem9, Me.ToolStripMenuItem12, Me.ToolStripSeparator6, Me.ToolStripMenuItem13, Me.ToolStripMenuItem14})
        Me.KlikkananDiklat.Name = "KlikkananLihatBeras"
        Me.KlikkananDiklat.Size = New System.Drawing.Size(150, 98)
        Me.ToolStripMenuItem9.Image = CType(resources.GetObject("ToolStripMenuItem9.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(149, 22)
        Me.ToolStripMenuItem9.Text = "Upload Berkas"
        Me.ToolStripMenuItem12.Image = CType(resources.GetObject("ToolStripMenuItem12.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(149, 22)
        Me.ToolStripMenuItem12.Text = "Lihat Berkas"
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(146, 6)
        Me.ToolStripMenuItem13.Image = CType(resources.GetObject("ToolStripMenuItem13.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(149, 22)
        Me.ToolStripMenuItem13.Text = "Ubah Data"
        Me.ToolStripMenuItem14.Image = CType(resources.GetObject("ToolStripMenuItem14.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(149, 22)
        Me.ToolStripMenuItem14.Text = "Hapus Data"
        Me.KlikKananTubel.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem15, Me.ToolStripMenuItem16, Me.ToolStripSeparator7, Me.ToolStripMenuItem17, Me.ToolStripMenuItem18})
        Me.KlikKananTubel.Name = "KlikkananLihatBeras"
        Me.KlikKananTubel.Size = New System.Drawing.Size(150, 98)
        Me.ToolStripMenuItem15.Image = CType(resources.GetObject("ToolStripMenuItem15.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(149, 22)
        Me.ToolStripMenuItem15.Text = "Upload Berkas"
        Me.ToolStripMenuItem16.Image = CType(resources.GetObject("ToolStripMenuItem16.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(149, 22)
        Me.ToolStripMenuItem16.Text = "Lihat Berkas"
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(146, 6)
        Me.ToolStripMenuItem17.Image = CType(resources.GetObject("ToolStripMenuItem17.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(149, 22)
        Me.ToolStripMenuItem17.Text = "Ubah Data"
        Me.ToolStripMenuItem18.Image = CType(resources.GetObject("ToolStripMenuItem18.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(149, 22)
        Me.ToolStripMenuItem18.Text = "Hapus Data"
        Me.PictureBox7.BackColor = System.Drawing.Color.Azure
        Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(400, 9)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(21, 20)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 582
        Me.PictureBox7.TabStop = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1212, 637)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.DgBerkasPegawai)
        Me.Controls.Add(Me.TxtKotaLahir)
        Me.Controls.Add(Me.TxtTglLahir)
        Me.Controls.Add(Me.TxtstatusSosial)
        Me.Controls.Add(Me.TxtJeniskelamin)
        Me.Controls.Add(Me.TxtAgama)
        Me.Controls.Add(Me.TxtBUP)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtCuti)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TxtKAREPG)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtNIDN)
        Me.Controls.Add(Me.TXTNIPP)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.CkPegawai)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.TxtNoTelpon)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.TxtAlamat)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TxtEmail)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.TxtNPWP)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Img)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtNamaLengkap)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label4)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmDetailPegawai"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Detail Pegawai"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.BtnRefresh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DgSUAMI_ISTRI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DgAnak, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnHapus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnTambah, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnUbah, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        CType(Me.Pen_DgData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.Gol_DgData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.Jab_DgData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.Dik_DgData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        CType(Me.Tubel_DgData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.DgBerkasPegawai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KlikkananLihatBeras.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Img, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KlikKananpendidikan.ResumeLayout(False)
        Me.KlikKananGolongan.ResumeLayout(False)
        Me.KlikKananJabatan.ResumeLayout(False)
        Me.KlikkananDiklat.ResumeLayout(False)
        Me.KlikKananTubel.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
