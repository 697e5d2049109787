Partial Class FrmDetailPegawaiYaysan
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDetailPegawaiYaysan))
        Dim DataGridViewCellStyle175 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle176 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(12, 18)
        Me.Label142.TabIndex = 686
        Me.Label142.Text = ":"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.BackColor = System.Drawing.Color.Transparent
        Me.Label143.Location = New System.Drawing.Point(14, 50)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(83, 23)
        Me.Label143.TabIndex = 685
        Me.Label143.Text = "Tipe Data"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.BackColor = System.Drawing.Color.Transparent
        Me.Label140.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(155, 21)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(12, 18)
        Me.Label140.TabIndex = 684
        Me.Label140.Text = ":"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.BackColor = System.Drawing.Color.Transparent
        Me.Label141.Location = New System.Drawing.Point(14, 20)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(87, 23)
        Me.Label141.TabIndex = 683
        Me.Label141.Text = "Jenis Data"
        '
        'CmbJenisData
        '
        Me.CmbJenisData.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbJenisData.FormattingEnabled = True
        Me.CmbJenisData.Items.AddRange(New Object() {"JURNAL", "SEMINAR", "BUKU"})
        Me.CmbJenisData.Location = New System.Drawing.Point(171, 17)
        Me.CmbJenisData.Name = "CmbJenisData"
        Me.CmbJenisData.Size = New System.Drawing.Size(161, 29)
        Me.CmbJenisData.TabIndex = 682
        '
        'RunTEXT
        '
        Me.RunTEXT.Interval = 250
        '
        'TxtBUP
        '
        Me.TxtBUP.BackColor = System.Drawing.Color.Azure
        Me.TxtBUP.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBUP.Location = New System.Drawing.Point(-448, 319)
        Me.TxtBUP.MaxLength = 100
        Me.TxtBUP.Name = "TxtBUP"
        Me.TxtBUP.ReadOnly = True
        Me.TxtBUP.Size = New System.Drawing.Size(427, 29)
        Me.TxtBUP.TabIndex = 563
        '
        'TxtAgama
        '
        Me.TxtAgama.BackColor = System.Drawing.Color.Azure
        Me.TxtAgama.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAgama.Location = New System.Drawing.Point(142, 255)
        Me.TxtAgama.MaxLength = 100000
        Me.TxtAgama.Name = "TxtAgama"
        Me.TxtAgama.ReadOnly = True
        Me.TxtAgama.Size = New System.Drawing.Size(111, 29)
        Me.TxtAgama.TabIndex = 564
        '
        'TxtJeniskelamin
        '
        Me.TxtJeniskelamin.BackColor = System.Drawing.Color.Azure
        Me.TxtJeniskelamin.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtJeniskelamin.Location = New System.Drawing.Point(141, 71)
        Me.TxtJeniskelamin.MaxLength = 100000
        Me.TxtJeniskelamin.Name = "TxtJeniskelamin"
        Me.TxtJeniskelamin.ReadOnly = True
        Me.TxtJeniskelamin.Size = New System.Drawing.Size(111, 29)
        Me.TxtJeniskelamin.TabIndex = 565
        '
        'TxtstatusSosial
        '
        Me.TxtstatusSosial.BackColor = System.Drawing.Color.Azure
        Me.TxtstatusSosial.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtstatusSosial.Location = New System.Drawing.Point(266, 71)
        Me.TxtstatusSosial.MaxLength = 100000
        Me.TxtstatusSosial.Name = "TxtstatusSosial"
        Me.TxtstatusSosial.ReadOnly = True
        Me.TxtstatusSosial.Size = New System.Drawing.Size(158, 29)
        Me.TxtstatusSosial.TabIndex = 566
        '
        'TxtTglLahir
        '
        Me.TxtTglLahir.BackColor = System.Drawing.Color.Azure
        Me.TxtTglLahir.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTglLahir.Location = New System.Drawing.Point(141, 163)
        Me.TxtTglLahir.MaxLength = 100000
        Me.TxtTglLahir.Name = "TxtTglLahir"
        Me.TxtTglLahir.ReadOnly = True
        Me.TxtTglLahir.Size = New System.Drawing.Size(144, 29)
        Me.TxtTglLahir.TabIndex = 567
        '
        'DgBerkasPegawai
        '
        Me.DgBerkasPegawai.AllowUserToAddRows = False
        Me.DgBerkasPegawai.AllowUserToDeleteRows = False
        Me.DgBerkasPegawai.AllowUserToResizeColumns = False
        Me.DgBerkasPegawai.AllowUserToResizeRows = False
        DataGridViewCellStyle175.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.DgBerkasPegawai.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle175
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
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle176.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle176
        Me.DataGridViewTextBoxColumn1.Frozen = True
        Me.DataGridViewTextBoxColumn1.HeaderText = "No."
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 40
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.HeaderText = "Judul File"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 200
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Nama File"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 250
        '
        'Column23
        '
        Me.Column23.HeaderText = "Operator"
        Me.Column23.Name = "Column23"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Last Update"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 200
        '
        'PictureBox6
        '
        Me.PictureBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox6.BackgroundImage = CType(resources.GetObject("PictureBox6.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox6.Location = New System.Drawing.Point(1186, 31)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(23, 23)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 581
        Me.PictureBox6.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox6, "Screen")
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.Label31.Location = New System.Drawing.Point(528, 487)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(19, 28)
        Me.Label31.TabIndex = 575
        Me.Label31.Text = "|"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.Label36.Location = New System.Drawing.Point(451, 487)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(19, 28)
        Me.Label36.TabIndex = 573
        Me.Label36.Text = "|"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.Label37.Location = New System.Drawing.Point(490, 487)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(19, 28)
        Me.Label37.TabIndex = 572
        Me.Label37.Text = "|"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(38, 491)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(134, 23)
        Me.Label38.TabIndex = 579
        Me.Label38.Text = "Berkas Pegawai"
        '
        'TimmerLoad
        '
        Me.TimmerLoad.Interval = 250
        '
        'KlikkananLihatBeras
        '
        Me.KlikkananLihatBeras.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LihatBerkasToolStripMenuItem})
        Me.KlikkananLihatBeras.Name = "KlikkananLihatBeras"
        Me.KlikkananLihatBeras.Size = New System.Drawing.Size(158, 28)
        '
        'LihatBerkasToolStripMenuItem
        '
        Me.LihatBerkasToolStripMenuItem.Image = CType(resources.GetObject("LihatBerkasToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LihatBerkasToolStripMenuItem.Name = "LihatBerkasToolStripMenuItem"
        Me.LihatBerkasToolStripMenuItem.Size = New System.Drawing.Size(157, 24)
        Me.LihatBerkasToolStripMenuItem.Text = "Lihat Berkas"
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(3, 484)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 580
        Me.PictureBox5.TabStop = False
        '
        'PictureBox1
        '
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
        '
        'PictureBox2
        '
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
        '
        'PictureBox3
        '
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
        '
        'PictureBox4
        '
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
        '
        'Img
        '
        Me.Img.BackColor = System.Drawing.Color.White
        Me.Img.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Img.Location = New System.Drawing.Point(430, 6)
        Me.Img.Name = "Img"
        Me.Img.Size = New System.Drawing.Size(138, 152)
        Me.Img.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Img.TabIndex = 517
        Me.Img.TabStop = False
        '
        'KlikKananpendidikan
        '
        Me.KlikKananpendidikan.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UploadBerkasToolStripMenuItem, Me.ToolStripMenuItem1, Me.ToolStripSeparator1, Me.SetCPNSToolStripMenuItem, Me.ToolStripSeparator2, Me.UbahDataToolStripMenuItem, Me.HapusDataToolStripMenuItem})
        Me.KlikKananpendidikan.Name = "KlikkananLihatBeras"
        Me.KlikKananpendidikan.Size = New System.Drawing.Size(175, 136)
        '
        'UploadBerkasToolStripMenuItem
        '
        Me.UploadBerkasToolStripMenuItem.Image = CType(resources.GetObject("UploadBerkasToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UploadBerkasToolStripMenuItem.Name = "UploadBerkasToolStripMenuItem"
        Me.UploadBerkasToolStripMenuItem.Size = New System.Drawing.Size(174, 24)
        Me.UploadBerkasToolStripMenuItem.Text = "Upload Berkas"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Image = CType(resources.GetObject("ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(174, 24)
        Me.ToolStripMenuItem1.Text = "Lihat Berkas"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(171, 6)
        '
        'SetCPNSToolStripMenuItem
        '
        Me.SetCPNSToolStripMenuItem.Image = CType(resources.GetObject("SetCPNSToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SetCPNSToolStripMenuItem.Name = "SetCPNSToolStripMenuItem"
        Me.SetCPNSToolStripMenuItem.Size = New System.Drawing.Size(174, 24)
        Me.SetCPNSToolStripMenuItem.Text = "SET CPNS"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(171, 6)
        '
        'UbahDataToolStripMenuItem
        '
        Me.UbahDataToolStripMenuItem.Image = CType(resources.GetObject("UbahDataToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UbahDataToolStripMenuItem.Name = "UbahDataToolStripMenuItem"
        Me.UbahDataToolStripMenuItem.Size = New System.Drawing.Size(174, 24)
        Me.UbahDataToolStripMenuItem.Text = "Ubah Data"
        '
        'HapusDataToolStripMenuItem
        '
        Me.HapusDataToolStripMenuItem.Image = CType(resources.GetObject("HapusDataToolStripMenuItem.Image"), System.Drawing.Image)
        Me.HapusDataToolStripMenuItem.Name = "HapusDataToolStripMenuItem"
        Me.HapusDataToolStripMenuItem.Size = New System.Drawing.Size(174, 24)
        Me.HapusDataToolStripMenuItem.Text = "Hapus Data"
        '
        'KlikKananGolongan
        '
        Me.KlikKananGolongan.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripSeparator3, Me.ToolStripMenuItem4, Me.ToolStripSeparator4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6, Me.ToolStripSeparator8, Me.SETNOURUTToolStripMenuItem})
        Me.KlikKananGolongan.Name = "KlikkananLihatBeras"
        Me.KlikKananGolongan.Size = New System.Drawing.Size(175, 166)
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Image = CType(resources.GetObject("ToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(174, 24)
        Me.ToolStripMenuItem2.Text = "Upload Berkas"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Image = CType(resources.GetObject("ToolStripMenuItem3.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(174, 24)
        Me.ToolStripMenuItem3.Text = "Lihat Berkas"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(171, 6)
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Image = CType(resources.GetObject("ToolStripMenuItem4.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(174, 24)
        Me.ToolStripMenuItem4.Text = "SET CPNS"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(171, 6)
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Image = CType(resources.GetObject("ToolStripMenuItem5.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(174, 24)
        Me.ToolStripMenuItem5.Text = "Ubah Data"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Image = CType(resources.GetObject("ToolStripMenuItem6.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(174, 24)
        Me.ToolStripMenuItem6.Text = "Hapus Data"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(171, 6)
        '
        'SETNOURUTToolStripMenuItem
        '
        Me.SETNOURUTToolStripMenuItem.Image = CType(resources.GetObject("SETNOURUTToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SETNOURUTToolStripMenuItem.Name = "SETNOURUTToolStripMenuItem"
        Me.SETNOURUTToolStripMenuItem.Size = New System.Drawing.Size(174, 24)
        Me.SETNOURUTToolStripMenuItem.Text = "SET NO URUT"
        '
        'KlikKananJabatan
        '
        Me.KlikKananJabatan.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripSeparator5, Me.ToolStripMenuItem10, Me.ToolStripMenuItem11, Me.ToolStripSeparator9, Me.ToolStripMenuItem19})
        Me.KlikKananJabatan.Name = "KlikkananLihatBeras"
        Me.KlikKananJabatan.Size = New System.Drawing.Size(175, 136)
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Image = CType(resources.GetObject("ToolStripMenuItem7.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(174, 24)
        Me.ToolStripMenuItem7.Text = "Upload Berkas"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Image = CType(resources.GetObject("ToolStripMenuItem8.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(174, 24)
        Me.ToolStripMenuItem8.Text = "Lihat Berkas"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(171, 6)
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Image = CType(resources.GetObject("ToolStripMenuItem10.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(174, 24)
        Me.ToolStripMenuItem10.Text = "Ubah Data"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Image = CType(resources.GetObject("ToolStripMenuItem11.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(174, 24)
        Me.ToolStripMenuItem11.Text = "Hapus Data"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(171, 6)
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Image = CType(resources.GetObject("ToolStripMenuItem19.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(174, 24)
        Me.ToolStripMenuItem19.Text = "SET NO URUT"
        '
        'KlikkananDiklat
        '
        Me.KlikkananDiklat.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem9, Me.ToolStripMenuItem12, Me.ToolStripSeparator6, Me.ToolStripMenuItem13, Me.ToolStripMenuItem14})
        Me.KlikkananDiklat.Name = "KlikkananLihatBeras"
        Me.KlikkananDiklat.Size = New System.Drawing.Size(175, 106)
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Image = CType(resources.GetObject("ToolStripMenuItem9.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(174, 24)
        Me.ToolStripMenuItem9.Text = "Upload Berkas"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Image = CType(resources.GetObject("ToolStripMenuItem12.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(174, 24)
        Me.ToolStripMenuItem12.Text = "Lihat Berkas"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(171, 6)
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Image = CType(resources.GetObject("ToolStripMenuItem13.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(174, 24)
        Me.ToolStripMenuItem13.Text = "Ubah Data"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Image = CType(resources.GetObject("ToolStripMenuItem14.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(174, 24)
        Me.ToolStripMenuItem14.Text = "Hapus Data"
        '
        'KlikKananTubel
        '
        Me.KlikKananTubel.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem15, Me.ToolStripMenuItem16, Me.ToolStripSeparator7, Me.ToolStripMenuItem17, Me.ToolStripMenuItem18})
        Me.KlikKananTubel.Name = "KlikkananLihatBeras"
        Me.KlikKananTubel.Size = New System.Drawing.Size(175, 106)
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Image = CType(resources.GetObject("ToolStripMenuItem15.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(174, 24)
        Me.ToolStripMenuItem15.Text = "Upload Berkas"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Image = CType(resources.GetObject("ToolStripMenuItem16.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(174, 24)
        Me.ToolStripMenuItem16.Text = "Lihat Berkas"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(171, 6)
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Image = CType(resources.GetObject("ToolStripMenuItem17.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(174, 24)
        Me.ToolStripMenuItem17.Text = "Ubah Data"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Image = CType(resources.GetObject("ToolStripMenuItem18.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(174, 24)
        Me.ToolStripMenuItem18.Text = "Hapus Data"
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Azure
        Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(400, 9)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(21, 20)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 582
        Me.PictureBox7.TabStop = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.ColumnHeadersVisible = False
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn18})
        Me.DataGridView1.Location = New System.Drawing.Point(-1, 320)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidth = 10
        Me.DataGridView1.Size = New System.Drawing.Size(578, 155)
        Me.DataGridView1.TabIndex = 583
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Status"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.Width = 40
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn18.HeaderText = "Column2"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'TxtFakultas
        '
        Me.TxtFakultas.BackColor = System.Drawing.Color.Azure
        Me.TxtFakultas.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFakultas.Location = New System.Drawing.Point(141, 286)
        Me.TxtFakultas.MaxLength = 100000
        Me.TxtFakultas.Name = "TxtFakultas"
        Me.TxtFakultas.ReadOnly = True
        Me.TxtFakultas.Size = New System.Drawing.Size(427, 29)
        Me.TxtFakultas.TabIndex = 584
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(129, 291)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(12, 18)
        Me.Label33.TabIndex = 586
        Me.Label33.Text = ":"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Location = New System.Drawing.Point(8, 289)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(70, 23)
        Me.Label67.TabIndex = 585
        Me.Label67.Text = "Fakultas"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Azure
        Me.TextBox1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(141, 132)
        Me.TextBox1.MaxLength = 100000
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(283, 29)
        Me.TextBox1.TabIndex = 587
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(130, 136)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(12, 18)
        Me.Label68.TabIndex = 589
        Me.Label68.Text = ":"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.BackColor = System.Drawing.Color.Transparent
        Me.Label128.Location = New System.Drawing.Point(8, 135)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(96, 23)
        Me.Label128.TabIndex = 588
        Me.Label128.Text = "keterangan"
        '
        'KlikKananSerdos
        '
        Me.KlikKananSerdos.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem22, Me.ToolStripMenuItem23})
        Me.KlikKananSerdos.Name = "KlikkananLihatBeras"
        Me.KlikKananSerdos.Size = New System.Drawing.Size(157, 52)
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.Image = CType(resources.GetObject("ToolStripMenuItem22.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(156, 24)
        Me.ToolStripMenuItem22.Text = "Ubah Data"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Image = CType(resources.GetObject("ToolStripMenuItem23.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(156, 24)
        Me.ToolStripMenuItem23.Text = "Hapus Data"
        '
        'KlikKanankaryaIlmiah
        '
        Me.KlikKanankaryaIlmiah.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem20, Me.ToolStripMenuItem21})
        Me.KlikKanankaryaIlmiah.Name = "KlikkananLihatBeras"
        Me.KlikKanankaryaIlmiah.Size = New System.Drawing.Size(157, 52)
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Image = CType(resources.GetObject("ToolStripMenuItem20.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(156, 24)
        Me.ToolStripMenuItem20.Text = "Ubah Data"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Image = CType(resources.GetObject("ToolStripMenuItem21.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(156, 24)
        Me.ToolStripMenuItem21.Text = "Hapus Data"
        '
        'CmbTahun
        '
        Me.CmbTahun.Location = New System.Drawing.Point(246, 241)
        Me.CmbTahun.MaxLength = 4
        Me.CmbTahun.Name = "CmbTahun"
        Me.CmbTahun.Size = New System.Drawing.Size(86, 29)
        Me.CmbTahun.TabIndex = 721
        '
        'FrmDetailPegawaiYaysan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1212, 637)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label128)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.TxtFakultas)
        Me.Controls.Add(Me.DataGridView1)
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
        Me.Name = "FrmDetailPegawaiYaysan"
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
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.DgSerdos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        CType(Me.DgaryaIlmiah, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KlikKananSerdos.ResumeLayout(False)
        Me.KlikKanankaryaIlmiah.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
