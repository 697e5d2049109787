Partial Class FrmDetailPegawaiYaysan
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDetailPegawaiYaysan))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(639, 642)
        Me.TabControl1.TabIndex = 562
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.GroupBox2)
        Me.TabPage7.ForeColor = System.Drawing.Color.Black
        Me.TabPage7.Location = New System.Drawing.Point(4, 30)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(631, 608)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Riwayat Keluarga"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.BtnRefresh)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.CkAnak)
        Me.GroupBox2.Controls.Add(Me.CkSuami)
        Me.GroupBox2.Controls.Add(Me.DgSUAMI_ISTRI)
        Me.GroupBox2.Controls.Add(Me.DgAnak)
        Me.GroupBox2.Controls.Add(Me.LblData)
        Me.GroupBox2.Controls.Add(Me.BtnHapus)
        Me.GroupBox2.Controls.Add(Me.BtnTambah)
        Me.GroupBox2.Controls.Add(Me.BtnUbah)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label34)
        Me.GroupBox2.Location = New System.Drawing.Point(-2, -10)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(620, 627)
        Me.GroupBox2.TabIndex = 562
        Me.GroupBox2.TabStop = False
        '
        'BtnRefresh
        '
        Me.BtnRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnRefresh.BackColor = System.Drawing.Color.Transparent
        Me.BtnRefresh.BackgroundImage = CType(resources.GetObject("BtnRefresh.BackgroundImage"), System.Drawing.Image)
        Me.BtnRefresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRefresh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnRefresh.Image = CType(resources.GetObject("BtnRefresh.Image"), System.Drawing.Image)
        Me.BtnRefresh.Location = New System.Drawing.Point(577, 21)
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.Size = New System.Drawing.Size(24, 24)
        Me.BtnRefresh.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.BtnRefresh.TabIndex = 400
        Me.BtnRefresh.TabStop = False
        Me.BtnRefresh.Tag = "11"
        Me.ToolTip1.SetToolTip(Me.BtnRefresh, "Refresh")
        '
        'Label35
        '
        Me.Label35.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.Label35.Location = New System.Drawing.Point(563, 21)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(19, 28)
        Me.Label35.TabIndex = 401
        Me.Label35.Text = "|"
        '
        'CkAnak
        '
        Me.CkAnak.AutoSize = True
        Me.CkAnak.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkAnak.ForeColor = System.Drawing.Color.Navy
        Me.CkAnak.Location = New System.Drawing.Point(106, 34)
        Me.CkAnak.Name = "CkAnak"
        Me.CkAnak.Size = New System.Drawing.Size(64, 23)
        Me.CkAnak.TabIndex = 399
        Me.CkAnak.TabStop = True
        Me.CkAnak.Text = "Anak"
        Me.CkAnak.UseVisualStyleBackColor = True
        '
        'CkSuami
        '
        Me.CkSuami.AutoSize = True
        Me.CkSuami.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkSuami.ForeColor = System.Drawing.Color.Navy
        Me.CkSuami.Location = New System.Drawing.Point(12, 34)
        Me.CkSuami.Name = "CkSuami"
        Me.CkSuami.Size = New System.Drawing.Size(110, 23)
        Me.CkSuami.TabIndex = 398
        Me.CkSuami.TabStop = True
        Me.CkSuami.Text = "Suami / Istri"
        Me.CkSuami.UseVisualStyleBackColor = True
        '
        'DgSUAMI_ISTRI
        '
        Me.DgSUAMI_ISTRI.AllowUserToAddRows = False
        Me.DgSUAMI_ISTRI.AllowUserToDeleteRows = False
        Me.DgSUAMI_ISTRI.AllowUserToResizeColumns = False
        Me.DgSUAMI_ISTRI.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.DgSUAMI_ISTRI.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgSUAMI_ISTRI.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DgSUAMI_ISTRI.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.DgSUAMI_ISTRI.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DgSUAMI_ISTRI.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgSUAMI_ISTRI.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8, Me.Column9, Me.Column10, Me.Column22, Me.Column47})
        Me.DgSUAMI_ISTRI.GridColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DgSUAMI_ISTRI.Location = New System.Drawing.Point(0, 56)
        Me.DgSUAMI_ISTRI.Name = "DgSUAMI_ISTRI"
        Me.DgSUAMI_ISTRI.RowHeadersWidth = 10
        Me.DgSUAMI_ISTRI.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgSUAMI_ISTRI.Size = New System.Drawing.Size(619, 226)
        Me.DgSUAMI_ISTRI.TabIndex = 396
        Me.ToolTip1.SetToolTip(Me.DgSUAMI_ISTRI, "Riwayat keluarga Suami/Istri")
        '
        'Column1
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column1.Frozen = True
        Me.Column1.HeaderText = "No."
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 40
        '
        'Column2
        '
        Me.Column2.Frozen = True
        Me.Column2.HeaderText = "Status"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 60
        '
        'Column3
        '
        Me.Column3.HeaderText = "PNS"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 40
        '
        'Column4
        '
        Me.Column4.HeaderText = "NIP BARU"
        Me.Column4.Name = "Column4"
        '
        'Column5
        '
        Me.Column5.HeaderText = "Nama Lengkap"
        Me.Column5.Name = "Column5"
        Me.Column5.Width = 150
        '
        'Column6
        '
        Me.Column6.HeaderText = "Kotal Lahir"
        Me.Column6.Name = "Column6"
        '
        'Column7
        '
        Me.Column7.HeaderText = "Tgl Lahir"
        Me.Column7.Name = "Column7"
        '
        'Column8
        '
        Me.Column8.HeaderText = "Tgl Menikah"
        Me.Column8.Name = "Column8"
        Me.Column8.Width = 120
        '
        'Column9
        '
        Me.Column9.HeaderText = "Tgl Berpisah"
        Me.Column9.Name = "Column9"
        Me.Column9.Width = 150
        '
        'Column10
        '
        Me.Column10.HeaderText = "No BPJS Kesehatan"
        Me.Column10.Name = "Column10"
        Me.Column10.Width = 150
        '
        'Column22
        '
        Me.Column22.HeaderText = "No. Telpon"
        Me.Column22.Name = "Column22"
        '
        'Column47
        '
        Me.Column47.HeaderText = "Operator"
        Me.Column47.Name = "Column47"
        '
        'DgAnak
        '
        Me.DgAnak.AllowUserToAddRows = False
        Me.DgAnak.AllowUserToDeleteRows = False
        Me.DgAnak.AllowUserToResizeColumns = False
        Me.DgAnak.AllowUserToResizeRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.DgAnak.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DgAnak.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DgAnak.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.DgAnak.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DgAnak.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgAnak.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column11, Me.Column13, Me.Column12, Me.Column14, Me.Column15, Me.Column16, Me.Column17, Me.Column18, Me.Column19, Me.Column20, Me.Column21, Me.Column48})
        Me.DgAnak.GridColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DgAnak.Location = New System.Drawing.Point(1, 280)
        Me.DgAnak.Name = "DgAnak"
        Me.DgAnak.RowHeadersWidth = 10
        Me.DgAnak.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgAnak.Size = New System.Drawing.Size(617, 343)
        Me.DgAnak.TabIndex = 397
        Me.ToolTip1.SetToolTip(Me.DgAnak, "Riwayat keluarga anak")
        '
        'Column11
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column11.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column11.Frozen = True
        Me.Column11.HeaderText = "No."
        Me.Column11.Name = "Column11"
        Me.Column11.Width = 40
        '
        'Column13
        '
        Me.Column13.Frozen = True
        Me.Column13.HeaderText = "Nama Lengkap"
        Me.Column13.Name = "Column13"
        Me.Column13.Width = 120
        '
        'Column12
        '
        Me.Column12.HeaderText = "PNS"
        Me.Column12.Name = "Column12"
        Me.Column12.Width = 40
        '
        'Column14
        '
        Me.Column14.HeaderText = "Kota lahir"
        Me.Column14.Name = "Column14"
        '
        'Column15
        '
        Me.Column15.HeaderText = "Tgl lahir"
        Me.Column15.Name = "Column15"
        '
        'Column16
        '
        Me.Column16.HeaderText = "Jekel"
        Me.Column16.Name = "Column16"
        '
        'Column17
        '
        Me.Column17.HeaderText = "No. BPJS Kesehatan"
        Me.Column17.Name = "Column17"
        Me.Column17.Width = 150
        '
        'Column18
        '
        Me.Column18.HeaderText = "Status Anak"
        Me.Column18.Name = "Column18"
        '
        'Column19
        '
        Me.Column19.HeaderText = "Status Pendidikan"
        Me.Column19.Name = "Column19"
        Me.Column19.Width = 200
        '
        'Column20
        '
        Me.Column20.HeaderText = "Pendidikan Terakhir"
        Me.Column20.Name = "Column20"
        Me.Column20.Width = 150
        '
        'Column21
        '
        Me.Column21.HeaderText = "No. Telpon"
        Me.Column21.Name = "Column21"
        '
        'Column48
        '
        Me.Column48.HeaderText = "Operator"
        Me.Column48.Name = "Column48"
        '
        'LblData
        '
        Me.LblData.AutoSize = True
        Me.LblData.BackColor = System.Drawing.Color.Transparent
        Me.LblData.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblData.ForeColor = System.Drawing.Color.Black
        Me.LblData.Location = New System.Drawing.Point(8, 11)
        Me.LblData.Name = "LblData"
        Me.LblData.Size = New System.Drawing.Size(178, 28)
        Me.LblData.TabIndex = 395
        Me.LblData.Text = "Riwayat Keluarga"
        '
        'BtnHapus
        '
        Me.BtnHapus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnHapus.BackColor = System.Drawing.Color.Transparent
        Me.BtnHapus.BackgroundImage = CType(resources.GetObject("BtnHapus.BackgroundImage"), System.Drawing.Image)
        Me.BtnHapus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnHapus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnHapus.Location = New System.Drawing.Point(538, 21)
        Me.BtnHapus.Name = "BtnHapus"
        Me.BtnHapus.Size = New System.Drawing.Size(24, 24)
        Me.BtnHapus.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.BtnHapus.TabIndex = 390
        Me.BtnHapus.TabStop = False
        Me.BtnHapus.Tag = "3"
        Me.ToolTip1.SetToolTip(Me.BtnHapus, "Hapus data")
        '
        'BtnTambah
        '
        Me.BtnTambah.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnTambah.BackColor = System.Drawing.Color.Transparent
        Me.BtnTambah.BackgroundImage = CType(resources.GetObject("BtnTambah.BackgroundImage"), System.Drawing.Image)
        Me.BtnTambah.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnTambah.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnTambah.Location = New System.Drawing.Point(462, 21)
        Me.BtnTambah.Name = "BtnTambah"
        Me.BtnTambah.Size = New System.Drawing.Size(24, 24)
        Me.BtnTambah.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.BtnTambah.TabIndex = 389
        Me.BtnTambah.TabStop = False
        Me.BtnTambah.Tag = "5"
        Me.ToolTip1.SetToolTip(Me.BtnTambah, "Tambah data")
        '
        'BtnUbah
        '
        Me.BtnUbah.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnUbah.BackColor = System.Drawing.Color.Transparent
        Me.BtnUbah.BackgroundImage = CType(resources.GetObject("BtnUbah.BackgroundImage"), System.Drawing.Image)
        Me.BtnUbah.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnUbah.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnUbah.Location = New System.Drawing.Point(500, 21)
        Me.BtnUbah.Name = "BtnUbah"
        Me.BtnUbah.Size = New System.Drawing.Size(24, 24)
        Me.BtnUbah.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.BtnUbah.TabIndex = 391
        Me.BtnUbah.TabStop = False
        Me.BtnUbah.Tag = "4"
        Me.ToolTip1.SetToolTip(Me.BtnUbah, "Ubah data")
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.Label2.Location = New System.Drawing.Point(486, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(19, 28)
        Me.Label2.TabIndex = 393
        Me.Label2.Text = "|"
        '
        'Label34
        '
        Me.Label34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.Label34.Location = New System.Drawing.Point(525, 21)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(19, 28)
        Me.Label34.TabIndex = 392
        Me.Label34.Text = "|"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Pen_DgData)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabPage1.Location = New System.Drawing.Point(4, 30)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(631, 608)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Pendidikan"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Pen_DgData
        '
        Me.Pen_DgData.AllowUserToAddRows = False
        Me.Pen_DgData.AllowUserToDeleteRows = False
        Me.Pen_DgData.AllowUserToResizeColumns = False
        Me.Pen_DgData.AllowUserToResizeRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Pen_DgData.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.Pen_DgData.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Pen_DgData.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Pen_DgData.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pen_DgData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Pen_DgData.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.Column24, Me.Column25, Me.Column26, Me.Column27, Me.Column28, Me.Column29, Me.Column30, Me.Column31, Me.Column32, Me.Column33, Me.Column34, Me.Column35, Me.Column36, Me.Column37})
        Me.Pen_DgData.GridColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Pen_DgData.Location = New System.Drawing.Point(-2, 238)
        Me.Pen_DgData.Name = "Pen_DgData"
        Me.Pen_DgData.RowHeadersWidth = 10
        Me.Pen_DgData.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Pen_DgData.Size = New System.Drawing.Size(634, 373)
        Me.Pen_DgData.TabIndex = 397
        Me.ToolTip1.SetToolTip(Me.Pen_DgData, "Riwayat keluarga Suami/Istri")
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn5.Frozen = True
        Me.DataGridViewTextBoxColumn5.HeaderText = "No."
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 40
        '
        'Column24
        '
        Me.Column24.Frozen = True
        Me.Column24.HeaderText = "Pendidikan"
        Me.Column24.Name = "Column24"
        '
        'Column25
        '
        Me.Column25.HeaderText = "CPNS"
        Me.Column25.Name = "Column25"
        Me.Column25.Width = 50
        '
        'Column26
        '
        Me.Column26.HeaderText = "Tgl Lulus"
        Me.Column26.Name = "Column26"
        '
        'Column27
        '
        Me.Column27.HeaderText = "No. Ijazah"
        Me.Column27.Name = "Column27"
        Me.Column27.Width = 150
        '
        'Column28
        '
        Me.Column28.HeaderText = "Program Studi"
        Me.Column28.Name = "Column28"
        Me.Column28.Width = 130
        '
        'Column29
        '
        Me.Column29.HeaderText = "Fakultas"
        Me.Column29.Name = "Column29"
        '
        'Column30
        '
        Me.Column30.HeaderText = "Nama Sekolah"
        Me.Column30.Name = "Column30"
        Me.Column30.Width = 150
        '
        'Column31
        '
        Me.Column31.HeaderText = "Judul Penulisan Ilmia"
        Me.Column31.Name = "Column31"
        Me.Column31.Width = 200
        '
        'Column32
        '
        Me.Column32.HeaderText = "Gelar Depan"
        Me.Column32.Name = "Column32"
        Me.Column32.Width = 120
        '
        'Column33
        '
        Me.Column33.HeaderText = "Gelar Belakang"
        Me.Column33.Name = "Column33"
        Me.Column33.Width = 120
        '
        'Column34
        '
        Me.Column34.HeaderText = "Nama Penandatangan Ijazah"
        Me.Column34.Name = "Column34"
        Me.Column34.Width = 250
        '
        'Column35
        '
        Me.Column35.HeaderText = "File Ijazah"
        Me.Column35.Name = "Column35"
        Me.Column35.Width = 200
        '
        'Column36
        '
        Me.Column36.HeaderText = "Operator"
        Me.Column36.Name = "Column36"
        '
        'Column37
        '
        Me.Column37.HeaderText = "Last Update"
        Me.Column37.Name = "Column37"
        Me.Column37.Width = 150
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.Button2)
        Me.GroupBox3.Controls.Add(Me.Label62)
        Me.GroupBox3.Controls.Add(Me.Label61)
        Me.GroupBox3.Controls.Add(Me.Label60)
        Me.GroupBox3.Controls.Add(Me.Label59)
        Me.GroupBox3.Controls.Add(Me.Pen_save)
        Me.GroupBox3.Controls.Add(Me.Pen_Nama_Penandatangan)
        Me.GroupBox3.Controls.Add(Me.Label57)
        Me.GroupBox3.Controls.Add(Me.Label58)
        Me.GroupBox3.Controls.Add(Me.Pen_Gelar_Belakang)
        Me.GroupBox3.Controls.Add(Me.Label55)
        Me.GroupBox3.Controls.Add(Me.Label56)
        Me.GroupBox3.Controls.Add(Me.Pen_Gelar_deapn)
        Me.GroupBox3.Controls.Add(Me.Label53)
        Me.GroupBox3.Controls.Add(Me.Label54)
        Me.GroupBox3.Controls.Add(Me.Pen_JudulPenulisanIlmia)
        Me.GroupBox3.Controls.Add(Me.Label51)
        Me.GroupBox3.Controls.Add(Me.Label52)
        Me.GroupBox3.Controls.Add(Me.Pen_Nama_Sekolah)
        Me.GroupBox3.Controls.Add(Me.Label49)
        Me.GroupBox3.Controls.Add(Me.Label50)
        Me.GroupBox3.Controls.Add(Me.Pen_Fakultas)
        Me.GroupBox3.Controls.Add(Me.Label47)
        Me.GroupBox3.Controls.Add(Me.Label48)
        Me.GroupBox3.Controls.Add(Me.Pen_Prodi)
        Me.GroupBox3.Controls.Add(Me.Label45)
        Me.GroupBox3.Controls.Add(Me.Label46)
        Me.GroupBox3.Controls.Add(Me.Pen_No_Ijazah)
        Me.GroupBox3.Controls.Add(Me.Label44)
        Me.GroupBox3.Controls.Add(Me.Label43)
        Me.GroupBox3.Controls.Add(Me.Pen_Tanggal_Lulus)
        Me.GroupBox3.Controls.Add(Me.Label41)
        Me.GroupBox3.Controls.Add(Me.Label42)
        Me.GroupBox3.Controls.Add(Me.Pen_Pendidiksan)
        Me.GroupBox3.Controls.Add(Me.Label39)
        Me.GroupBox3.Controls.Add(Me.Label40)
        Me.GroupBox3.Location = New System.Drawing.Point(4, -3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(621, 234)
        Me.GroupBox3.TabIndex = 613
        Me.GroupBox3.TabStop = False
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(391, 181)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(104, 43)
        Me.Button2.TabIndex = 648
        Me.Button2.Text = "     &Batal"
        Me.ToolTip1.SetToolTip(Me.Button2, "Batal atau refresh data")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label62
        '
        Me.Label62.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Red
        Me.Label62.Location = New System.Drawing.Point(595, 151)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(15, 19)
        Me.Label62.TabIndex = 647
        Me.Label62.Text = "*"
        '
        'Label61
        '
        Me.Label61.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Red
        Me.Label61.Location = New System.Drawing.Point(595, 21)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(15, 19)
        Me.Label61.TabIndex = 646
        Me.Label61.Text = "*"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Red
        Me.Label60.Location = New System.Drawing.Point(343, 86)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(15, 19)
        Me.Label60.TabIndex = 645
        Me.Label60.Text = "*"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Red
        Me.Label59.Location = New System.Drawing.Point(7, 179)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(562, 57)
        Me.Label59.TabIndex = 644
        Me.Label59.Text = "Catatan : " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1. Data tidak boleh kosong (*)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. S" & _
            "ilahkan posting data dengan benar, mulailah positing dari pendidikan awal dan te" & _
            "rakhir"
        '
        'Pen_save
        '
        Me.Pen_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Pen_save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pen_save.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pen_save.Image = CType(resources.GetObject("Pen_save.Image"), System.Drawing.Image)
        Me.Pen_save.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Pen_save.Location = New System.Drawing.Point(502, 181)
        Me.Pen_save.Name = "Pen_save"
        Me.Pen_save.Size = New System.Drawing.Size(110, 43)
        Me.Pen_save.TabIndex = 643
        Me.Pen_save.Text = "&Simpan"
        Me.ToolTip1.SetToolTip(Me.Pen_save, "Simpan")
        Me.Pen_save.UseVisualStyleBackColor = True
        '
        'Pen_Nama_Penandatangan
        '
        Me.Pen_Nama_Penandatangan.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Pen_Nama_Penandatangan.BackColor = System.Drawing.Color.White
        Me.Pen_Nama_Penandatangan.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pen_Nama_Penandatangan.Location = New System.Drawing.Point(516, 147)
        Me.Pen_Nama_Penandatangan.MaxLength = 100
        Me.Pen_Nama_Penandatangan.Name = "Pen_Nama_Penandatangan"
        Me.Pen_Nama_Penandatangan.Size = New System.Drawing.Size(94, 29)
        Me.Pen_Nama_Penandatangan.TabIndex = 642
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(500, 152)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(12, 18)
        Me.Label57.TabIndex = 641
        Me.Label57.Text = ":"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Location = New System.Drawing.Point(367, 143)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(186, 46)
        Me.Label58.TabIndex = 640
        Me.Label58.Text = "Nama Penandatangan " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ijazah"
        '
        'Pen_Gelar_Belakang
        '
        Me.Pen_Gelar_Belakang.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Pen_Gelar_Belakang.BackColor = System.Drawing.Color.White
        Me.Pen_Gelar_Belakang.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pen_Gelar_Belakang.Location = New System.Drawing.Point(516, 115)
        Me.Pen_Gelar_Belakang.MaxLength = 100
        Me.Pen_Gelar_Belakang.Name = "Pen_Gelar_Belakang"
        Me.Pen_Gelar_Belakang.Size = New System.Drawing.Size(51, 29)
        Me.Pen_Gelar_Belakang.TabIndex = 639
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(500, 120)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(12, 18)
        Me.Label55.TabIndex = 638
        Me.Label55.Text = ":"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Location = New System.Drawing.Point(367, 118)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(124, 23)
        Me.Label56.TabIndex = 637
        Me.Label56.Text = "Gelar Belakang"
        '
        'Pen_Gelar_deapn
        '
        Me.Pen_Gelar_deapn.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Pen_Gelar_deapn.BackColor = System.Drawing.Color.White
        Me.Pen_Gelar_deapn.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pen_Gelar_deapn.Location = New System.Drawing.Point(516, 82)
        Me.Pen_Gelar_deapn.MaxLength = 100
        Me.Pen_Gelar_deapn.Name = "Pen_Gelar_deapn"
        Me.Pen_Gelar_deapn.Size = New System.Drawing.Size(51, 29)
        Me.Pen_Gelar_deapn.TabIndex = 636
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(500, 87)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(12, 18)
        Me.Label53.TabIndex = 635
        Me.Label53.Text = ":"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Location = New System.Drawing.Point(367, 86)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(105, 23)
        Me.Label54.TabIndex = 634
        Me.Label54.Text = "Gelar Depan"
        '
        'Pen_JudulPenulisanIlmia
        '
        Me.Pen_JudulPenulisanIlmia.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Pen_JudulPenulisanIlmia.BackColor = System.Drawing.Color.White
        Me.Pen_JudulPenulisanIlmia.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pen_JudulPenulisanIlmia.Location = New System.Drawing.Point(516, 50)
        Me.Pen_JudulPenulisanIlmia.MaxLength = 3500
        Me.Pen_JudulPenulisanIlmia.Name = "Pen_JudulPenulisanIlmia"
        Me.Pen_JudulPenulisanIlmia.Size = New System.Drawing.Size(94, 29)
        Me.Pen_JudulPenulisanIlmia.TabIndex = 633
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(500, 55)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(12, 18)
        Me.Label51.TabIndex = 632
        Me.Label51.Text = ":"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Location = New System.Drawing.Point(367, 54)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(169, 23)
        Me.Label52.TabIndex = 631
        Me.Label52.Text = "Judul Penulisan Ilmia"
        '
        'Pen_Nama_Sekolah
        '
        Me.Pen_Nama_Sekolah.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Pen_Nama_Sekolah.BackColor = System.Drawing.Color.White
        Me.Pen_Nama_Sekolah.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pen_Nama_Sekolah.Location = New System.Drawing.Point(516, 17)
        Me.Pen_Nama_Sekolah.MaxLength = 100
        Me.Pen_Nama_Sekolah.Name = "Pen_Nama_Sekolah"
        Me.Pen_Nama_Sekolah.Size = New System.Drawing.Size(94, 29)
        Me.Pen_Nama_Sekolah.TabIndex = 630
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(500, 22)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(12, 18)
        Me.Label49.TabIndex = 629
        Me.Label49.Text = ":"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Location = New System.Drawing.Point(367, 22)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(120, 23)
        Me.Label50.TabIndex = 628
        Me.Label50.Text = "Nama Sekolah"
        '
        'Pen_Fakultas
        '
        Me.Pen_Fakultas.BackColor = System.Drawing.Color.White
        Me.Pen_Fakultas.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pen_Fakultas.Location = New System.Drawing.Point(122, 147)
        Me.Pen_Fakultas.MaxLength = 100
        Me.Pen_Fakultas.Name = "Pen_Fakultas"
        Me.Pen_Fakultas.Size = New System.Drawing.Size(236, 29)
        Me.Pen_Fakultas.TabIndex = 627
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(106, 152)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(12, 18)
        Me.Label47.TabIndex = 626
        Me.Label47.Text = ":"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Location = New System.Drawing.Point(5, 147)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(70, 23)
        Me.Label48.TabIndex = 625
        Me.Label48.Text = "Fakultas"
        '
        'Pen_Prodi
        '
        Me.Pen_Prodi.BackColor = System.Drawing.Color.White
        Me.Pen_Prodi.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pen_Prodi.Location = New System.Drawing.Point(122, 115)
        Me.Pen_Prodi.MaxLength = 100
        Me.Pen_Prodi.Name = "Pen_Prodi"
        Me.Pen_Prodi.Size = New System.Drawing.Size(236, 29)
        Me.Pen_Prodi.TabIndex = 624
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(106, 120)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(12, 18)
        Me.Label45.TabIndex = 623
        Me.Label45.Text = ":"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Location = New System.Drawing.Point(5, 119)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(119, 23)
        Me.Label46.TabIndex = 622
        Me.Label46.Text = "Program Studi"
        '
        'Pen_No_Ijazah
        '
        Me.Pen_No_Ijazah.BackColor = System.Drawing.Color.White
        Me.Pen_No_Ijazah.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pen_No_Ijazah.Location = New System.Drawing.Point(122, 83)
        Me.Pen_No_Ijazah.MaxLength = 100
        Me.Pen_No_Ijazah.Name = "Pen_No_Ijazah"
        Me.Pen_No_Ijazah.Size = New System.Drawing.Size(236, 29)
        Me.Pen_No_Ijazah.TabIndex = 621
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(106, 88)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(12, 18)
        Me.Label44.TabIndex = 620
        Me.Label44.Text = ":"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Location = New System.Drawing.Point(5, 87)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(87, 23)
        Me.Label43.TabIndex = 619
        Me.Label43.Text = "No. Ijazah"
        '
        'Pen_Tanggal_Lulus
        '
        Me.Pen_Tanggal_Lulus.CustomFormat = "dd MMM yyyy"
        Me.Pen_Tanggal_Lulus.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Pen_Tanggal_Lulus.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Pen_Tanggal_Lulus.Location = New System.Drawing.Point(122, 50)
        Me.Pen_Tanggal_Lulus.Name = "Pen_Tanggal_Lulus"
        Me.Pen_Tanggal_Lulus.ShowCheckBox = True
        Me.Pen_Tanggal_Lulus.Size = New System.Drawing.Size(154, 29)
        Me.Pen_Tanggal_Lulus.TabIndex = 618
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(106, 56)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(12, 18)
        Me.Label41.TabIndex = 617
        Me.Label41.Text = ":"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Location = New System.Drawing.Point(5, 54)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(113, 23)
        Me.Label42.TabIndex = 616
        Me.Label42.Text = "Tanggal Lulus"
        '
        'Pen_Pendidiksan
        '
        Me.Pen_Pendidiksan.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Pen_Pendidiksan.FormattingEnabled = True
        Me.Pen_Pendidiksan.Location = New System.Drawing.Point(122, 17)
        Me.Pen_Pendidiksan.Name = "Pen_Pendidiksan"
        Me.Pen_Pendidiksan.Size = New System.Drawing.Size(154, 29)
        Me.Pen_Pendidiksan.TabIndex = 615
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(106, 23)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(12, 18)
        Me.Label39.TabIndex = 614
        Me.Label39.Text = ":"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Location = New System.Drawing.Point(5, 21)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(93, 23)
        Me.Label40.TabIndex = 613
        Me.Label40.Text = "Pendidikan"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Gol_DgData)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 30)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(631, 608)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Golongan"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Gol_DgData
        '
        Me.Gol_DgData.AllowUserToAddRows = False
        Me.Gol_DgData.AllowUserToDeleteRows = False
        Me.Gol_DgData.AllowUserToResizeColumns = False
        Me.Gol_DgData.AllowUserToResizeRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Gol_DgData.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.Gol_DgData.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gol_DgData.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Gol_DgData.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Gol_DgData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Gol_DgData.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn17, Me.Column41, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20})
        Me.Gol_DgData.GridColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Gol_DgData.Location = New System.Drawing.Point(-1, 213)
        Me.Gol_DgData.Name = "Gol_DgData"
        Me.Gol_DgData.RowHeadersWidth = 10
        Me.Gol_DgData.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Gol_DgData.Size = New System.Drawing.Size(634, 400)
        Me.Gol_DgData.TabIndex = 614
        Me.ToolTip1.SetToolTip(Me.Gol_DgData, "Riwayat keluarga Suami/Istri")
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn6.Frozen = True
        Me.DataGridViewTextBoxColumn6.HeaderText = "No."
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 40
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.Frozen = True
        Me.DataGridViewTextBoxColumn7.HeaderText = "Golongan"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "CPNS"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 50
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "Tgl SK"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "No SK"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 200
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "Masa Kerja"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 130
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = "TMT Gol"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.HeaderText = "No BKN"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 150
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.HeaderText = "Tgl BKN"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 200
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.HeaderText = "Nama Penandatangan SK"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Width = 250
        '
        'Column41
        '
        Me.Column41.HeaderText = "File Golongan"
        Me.Column41.Name = "Column41"
        Me.Column41.Width = 250
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.HeaderText = "Operator"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.HeaderText = "Last Update"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Width = 150
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.Panel2)
        Me.GroupBox4.Controls.Add(Me.Gol_TMT_Golongan)
        Me.GroupBox4.Controls.Add(Me.Gol_Masa_Kerja_Bulan)
        Me.GroupBox4.Controls.Add(Me.Gol_Masa_Kerja_Tahun)
        Me.GroupBox4.Controls.Add(Me.Label88)
        Me.GroupBox4.Controls.Add(Me.Label87)
        Me.GroupBox4.Controls.Add(Me.Button1)
        Me.GroupBox4.Controls.Add(Me.Label65)
        Me.GroupBox4.Controls.Add(Me.Label66)
        Me.GroupBox4.Controls.Add(Me.Gol_Save)
        Me.GroupBox4.Controls.Add(Me.Gol_Tandatangan_SK)
        Me.GroupBox4.Controls.Add(Me.Label69)
        Me.GroupBox4.Controls.Add(Me.Label70)
        Me.GroupBox4.Controls.Add(Me.Gol_Nomor_BKN)
        Me.GroupBox4.Controls.Add(Me.Label73)
        Me.GroupBox4.Controls.Add(Me.Label74)
        Me.GroupBox4.Controls.Add(Me.Label75)
        Me.GroupBox4.Controls.Add(Me.Label76)
        Me.GroupBox4.Controls.Add(Me.TextBox8)
        Me.GroupBox4.Controls.Add(Me.Label79)
        Me.GroupBox4.Controls.Add(Me.Label80)
        Me.GroupBox4.Controls.Add(Me.Gol_Nomor_SK)
        Me.GroupBox4.Controls.Add(Me.Label81)
        Me.GroupBox4.Controls.Add(Me.Label82)
        Me.GroupBox4.Controls.Add(Me.Gol_Tanggal_SK)
        Me.GroupBox4.Controls.Add(Me.Label83)
        Me.GroupBox4.Controls.Add(Me.Label84)
        Me.GroupBox4.Controls.Add(Me.Gol_Golongan)
        Me.GroupBox4.Controls.Add(Me.Label85)
        Me.GroupBox4.Controls.Add(Me.Label86)
        Me.GroupBox4.Controls.Add(Me.Gol_Tanggal_BKN)
        Me.GroupBox4.Controls.Add(Me.Label71)
        Me.GroupBox4.Controls.Add(Me.Label72)
        Me.GroupBox4.Location = New System.Drawing.Point(5, -1)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(621, 208)
        Me.GroupBox4.TabIndex = 615
        Me.GroupBox4.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.DarkGray
        Me.Panel2.Location = New System.Drawing.Point(237, 115)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1, 24)
        Me.Panel2.TabIndex = 656
        '
        'Gol_TMT_Golongan
        '
        Me.Gol_TMT_Golongan.CustomFormat = "dd MMM yyyy"
        Me.Gol_TMT_Golongan.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Gol_TMT_Golongan.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Gol_TMT_Golongan.Location = New System.Drawing.Point(539, 17)
        Me.Gol_TMT_Golongan.Name = "Gol_TMT_Golongan"
        Me.Gol_TMT_Golongan.ShowCheckBox = True
        Me.Gol_TMT_Golongan.Size = New System.Drawing.Size(154, 29)
        Me.Gol_TMT_Golongan.TabIndex = 654
        '
        'Gol_Masa_Kerja_Bulan
        '
        Me.Gol_Masa_Kerja_Bulan.BackColor = System.Drawing.Color.White
        Me.Gol_Masa_Kerja_Bulan.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Gol_Masa_Kerja_Bulan.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gol_Masa_Kerja_Bulan.Location = New System.Drawing.Point(243, 118)
        Me.Gol_Masa_Kerja_Bulan.MaxLength = 2
        Me.Gol_Masa_Kerja_Bulan.Name = "Gol_Masa_Kerja_Bulan"
        Me.Gol_Masa_Kerja_Bulan.Size = New System.Drawing.Size(67, 22)
        Me.Gol_Masa_Kerja_Bulan.TabIndex = 652
        Me.Gol_Masa_Kerja_Bulan.Text = "00"
        '
        'Gol_Masa_Kerja_Tahun
        '
        Me.Gol_Masa_Kerja_Tahun.BackColor = System.Drawing.Color.White
        Me.Gol_Masa_Kerja_Tahun.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Gol_Masa_Kerja_Tahun.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gol_Masa_Kerja_Tahun.Location = New System.Drawing.Point(127, 118)
        Me.Gol_Masa_Kerja_Tahun.MaxLength = 2
        Me.Gol_Masa_Kerja_Tahun.Name = "Gol_Masa_Kerja_Tahun"
        Me.Gol_Masa_Kerja_Tahun.Size = New System.Drawing.Size(62, 22)
        Me.Gol_Masa_Kerja_Tahun.TabIndex = 651
        Me.Gol_Masa_Kerja_Tahun.Text = "00"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.Location = New System.Drawing.Point(310, 118)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(53, 23)
        Me.Label88.TabIndex = 650
        Me.Label88.Text = "Bulan"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Location = New System.Drawing.Point(191, 118)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(56, 23)
        Me.Label87.TabIndex = 649
        Me.Label87.Text = "Tahun"
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    End Sub

End Class
