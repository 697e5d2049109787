Partial Class FrmDetailPegawaiMaster
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDetailPegawaiMaster))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Label73.TabIndex = 632
        Label73.Text = ":"
        '
        'Label74
        '
        Label74.AutoSize = True
        Label74.BackColor = System.Drawing.Color.Transparent
        Label74.Location = New System.Drawing.Point(367, 87)
        Label74.Name = "Label74"
        Label74.Size = New System.Drawing.Size(55, 17)
        Label74.TabIndex = 631
        Label74.Text = "No BKN"
        '
        'Label75
        '
        Label75.AutoSize = True
        Label75.BackColor = System.Drawing.Color.Transparent
        Label75.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label75.Location = New System.Drawing.Point(523, 22)
        Label75.Name = "Label75"
        Label75.Size = New System.Drawing.Size(10, 15)
        Label75.TabIndex = 629
        Label75.Text = ":"
        '
        'Label76
        '
        Label76.AutoSize = True
        Label76.BackColor = System.Drawing.Color.Transparent
        Label76.Location = New System.Drawing.Point(366, 22)
        Label76.Name = "Label76"
        Label76.Size = New System.Drawing.Size(95, 17)
        Label76.TabIndex = 628
        Label76.Text = "TMT Golongan"
        '
        'TextBox8
        '
        TextBox8.BackColor = System.Drawing.Color.White
        TextBox8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox8.Location = New System.Drawing.Point(122, 115)
        TextBox8.MaxLength = 30
        TextBox8.Name = "TextBox8"
        TextBox8.Size = New System.Drawing.Size(236, 25)
        TextBox8.TabIndex = 624
        '
        'Label79
        '
        Label79.AutoSize = True
        Label79.BackColor = System.Drawing.Color.Transparent
        Label79.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label79.Location = New System.Drawing.Point(106, 120)
        Label79.Name = "Label79"
        Label79.Size = New System.Drawing.Size(10, 15)
        Label79.TabIndex = 623
        Label79.Text = ":"
        '
        'Label80
        '
        Label80.AutoSize = True
        Label80.BackColor = System.Drawing.Color.Transparent
        Label80.Location = New System.Drawing.Point(5, 119)
        Label80.Name = "Label80"
        Label80.Size = New System.Drawing.Size(74, 17)
        Label80.TabIndex = 622
        Label80.Text = "Masa Kerja"
        '
        'Gol_Nomor_SK
        '
        Gol_Nomor_SK.BackColor = System.Drawing.Color.White
        Gol_Nomor_SK.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Gol_Nomor_SK.Location = New System.Drawing.Point(122, 83)
        Gol_Nomor_SK.MaxLength = 100
        Gol_Nomor_SK.Name = "Gol_Nomor_SK"
        Gol_Nomor_SK.Size = New System.Drawing.Size(236, 25)
        Gol_Nomor_SK.TabIndex = 621
        '
        'Label81
        '
        Label81.AutoSize = True
        Label81.BackColor = System.Drawing.Color.Transparent
        Label81.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label81.Location = New System.Drawing.Point(106, 88)
        Label81.Name = "Label81"
        Label81.Size = New System.Drawing.Size(10, 15)
        Label81.TabIndex = 620
        Label81.Text = ":"
        '
        'Label82
        '
        Label82.AutoSize = True
        Label82.BackColor = System.Drawing.Color.Transparent
        Label82.Location = New System.Drawing.Point(5, 87)
        Label82.Name = "Label82"
        Label82.Size = New System.Drawing.Size(48, 17)
        Label82.TabIndex = 619
        Label82.Text = "No. SK"
        '
        'Gol_Tanggal_SK
        '
        Gol_Tanggal_SK.CustomFormat = "dd MMM yyyy"
        Gol_Tanggal_SK.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Gol_Tanggal_SK.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Gol_Tanggal_SK.Location = New System.Drawing.Point(122, 50)
        Gol_Tanggal_SK.Name = "Gol_Tanggal_SK"
        Gol_Tanggal_SK.ShowCheckBox = True
        Gol_Tanggal_SK.Size = New System.Drawing.Size(154, 25)
        Gol_Tanggal_SK.TabIndex = 618
        '
        'Label83
        '
        Label83.AutoSize = True
        Label83.BackColor = System.Drawing.Color.Transparent
        Label83.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label83.Location = New System.Drawing.Point(106, 56)
        Label83.Name = "Label83"
        Label83.Size = New System.Drawing.Size(10, 15)
        Label83.TabIndex = 617
        Label83.Text = ":"
        '
        'Label84
        '
        Label84.AutoSize = True
        Label84.BackColor = System.Drawing.Color.Transparent
        Label84.Location = New System.Drawing.Point(5, 54)
        Label84.Name = "Label84"
        Label84.Size = New System.Drawing.Size(74, 17)
        Label84.TabIndex = 616
        Label84.Text = "Tanggal SK"
        '
        'Gol_Golongan
        '
        Gol_Golongan.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Gol_Golongan.FormattingEnabled = True
        Gol_Golongan.Location = New System.Drawing.Point(122, 17)
        Gol_Golongan.Name = "Gol_Golongan"
        Gol_Golongan.Size = New System.Drawing.Size(154, 25)
        Gol_Golongan.TabIndex = 615
        '
        'Label85
        '
        Label85.AutoSize = True
        Label85.BackColor = System.Drawing.Color.Transparent
        Label85.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label85.Location = New System.Drawing.Point(106, 23)
        Label85.Name = "Label85"
        Label85.Size = New System.Drawing.Size(10, 15)
        Label85.TabIndex = 614
        Label85.Text = ":"
        '
        'Label86
        '
        Label86.AutoSize = True
        Label86.BackColor = System.Drawing.Color.Transparent
        Label86.Location = New System.Drawing.Point(5, 21)
        Label86.Name = "Label86"
        Label86.Size = New System.Drawing.Size(65, 17)
        Label86.TabIndex = 613
        Label86.Text = "Golongan"
        '
        'Gol_Tanggal_BKN
        '
        Gol_Tanggal_BKN.CustomFormat = "dd MMM yyyy"
        Gol_Tanggal_BKN.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Gol_Tanggal_BKN.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Gol_Tanggal_BKN.Location = New System.Drawing.Point(540, 50)
        Gol_Tanggal_BKN.Name = "Gol_Tanggal_BKN"
        Gol_Tanggal_BKN.ShowCheckBox = True
        Gol_Tanggal_BKN.Size = New System.Drawing.Size(154, 25)
        Gol_Tanggal_BKN.TabIndex = 655
        '
        'Label71
        '
        Label71.AutoSize = True
        Label71.BackColor = System.Drawing.Color.Transparent
        Label71.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label71.Location = New System.Drawing.Point(523, 56)
        Label71.Name = "Label71"
        Label71.Size = New System.Drawing.Size(10, 15)
        Label71.TabIndex = 635
        Label71.Text = ":"
        '
        'Label72
        '
        Label72.AutoSize = True
        Label72.BackColor = System.Drawing.Color.Transparent
        Label72.Location = New System.Drawing.Point(366, 55)
        Label72.Name = "Label72"
        Label72.Size = New System.Drawing.Size(84, 17)
        Label72.TabIndex = 634
        Label72.Text = "Tanggal BKN"
        '
        'TabPage3
        '
        TabPage3.Controls.Add(Jab_DgData)
        TabPage3.Controls.Add(GroupBox5)
        TabPage3.Location = New System.Drawing.Point(4, 26)
        TabPage3.Name = "TabPage3"
        TabPage3.Size = New System.Drawing.Size(631, 612)
        TabPage3.TabIndex = 2
        TabPage3.Text = "Jabatan"
        TabPage3.UseVisualStyleBackColor = True
        '
        'Jab_DgData
        '
        Jab_DgData.AllowUserToAddRows = False
        Jab_DgData.AllowUserToDeleteRows = False
        Jab_DgData.AllowUserToResizeColumns = False
        Jab_DgData.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Jab_DgData.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Jab_DgData.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Jab_DgData.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Jab_DgData.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Jab_DgData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Jab_DgData.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DataGridViewTextBoxColumn15, DataGridViewTextBoxColumn16, DataGridViewTextBoxColumn21, DataGridViewTextBoxColumn23, DataGridViewTextBoxColumn24, DataGridViewTextBoxColumn22, DataGridViewTextBoxColumn27, Column42, DataGridViewTextBoxColumn28, DataGridViewTextBoxColumn29})
        Jab_DgData.GridColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Jab_DgData.Location = New System.Drawing.Point(-2, 196)
        Jab_DgData.Name = "Jab_DgData"
        Jab_DgData.RowHeadersWidth = 10
        Jab_DgData.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Jab_DgData.Size = New System.Drawing.Size(634, 417)
        Jab_DgData.TabIndex = 616
        ToolTip1.SetToolTip(Jab_DgData, "Riwayat keluarga Suami/Istri")
        '
        'DataGridViewTextBoxColumn15
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle2
        DataGridViewTextBoxColumn15.Frozen = True
        DataGridViewTextBoxColumn15.HeaderText = "No."
        DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        DataGridViewTextBoxColumn15.Width = 40
        '
        'DataGridViewTextBoxColumn16
        '
        DataGridViewTextBoxColumn16.Frozen = True
        DataGridViewTextBoxColumn16.HeaderText = "Jabatan"
        DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        DataGridViewTextBoxColumn16.Width = 150
        '
        'DataGridViewTextBoxColumn21
        '
        DataGridViewTextBoxColumn21.HeaderText = "TMT Jabatan"
        DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        DataGridViewTextBoxColumn21.Width = 130
        '
        'DataGridViewTextBoxColumn23
        '
        DataGridViewTextBoxColumn23.HeaderText = "KUM"
        DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        DataGridViewTextBoxColumn23.Width = 130
        '
        'DataGridViewTextBoxColumn24
        '
        DataGridViewTextBoxColumn24.HeaderText = "Tgl SK"
        DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn22
        '
        DataGridViewTextBoxColumn22.HeaderText = "No SK"
        DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        DataGridViewTextBoxColumn22.Width = 200
        '
        'DataGridViewTextBoxColumn27
        '
        DataGridViewTextBoxColumn27.HeaderText = "Nama Penandatangan SK"
        DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        DataGridViewTextBoxColumn27.Width = 250
        '
        'Column42
        '
        Column42.HeaderText = "File Jabatan"
        Column42.Name = "Column42"
        Column42.Width = 250
        '
        'DataGridViewTextBoxColumn28
        '
        DataGridViewTextBoxColumn28.HeaderText = "Operator"
        DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        DataGridViewTextBoxColumn29.HeaderText = "Last Update"
        DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        DataGridViewTextBoxColumn29.Width = 150
        '
        'GroupBox5
        '
        GroupBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupBox5.Controls.Add(TMT_JABATAN)
        GroupBox5.Controls.Add(Jab_Tgl_SK)
        GroupBox5.Controls.Add(Button4)
        GroupBox5.Controls.Add(Label78)
        GroupBox5.Controls.Add(Jab_Save)
        GroupBox5.Controls.Add(Jab_Tandatangan_SK)
        GroupBox5.Controls.Add(Label89)
        GroupBox5.Controls.Add(Label90)
        GroupBox5.Controls.Add(Jab_Nomor_SK)
        GroupBox5.Controls.Add(Label93)
        GroupBox5.Controls.Add(Label94)
        GroupBox5.Controls.Add(Label95)
        GroupBox5.Controls.Add(Label96)
        GroupBox5.Controls.Add(Label97)
        GroupBox5.Controls.Add(Label98)
        GroupBox5.Controls.Add(Jab_KUM)
        GroupBox5.Controls.Add(Label99)
        GroupBox5.Controls.Add(Label100)
        GroupBox5.Controls.Add(Jab_jabatan)
        GroupBox5.Controls.Add(Label103)
        GroupBox5.Controls.Add(Label104)
        GroupBox5.Location = New System.Drawing.Point(4, -1)
        GroupBox5.Name = "GroupBox5"
        GroupBox5.Size = New System.Drawing.Size(621, 191)
        GroupBox5.TabIndex = 617
        GroupBox5.TabStop = False
        '
        'TMT_JABATAN
        '
        TMT_JABATAN.CustomFormat = "dd MMM yyyy"
        TMT_JABATAN.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        TMT_JABATAN.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        TMT_JABATAN.Location = New System.Drawing.Point(122, 50)
        TMT_JABATAN.Name = "TMT_JABATAN"
        TMT_JABATAN.ShowCheckBox = True
        TMT_JABATAN.Size = New System.Drawing.Size(154, 25)
        TMT_JABATAN.TabIndex = 658
        '
        'Jab_Tgl_SK
        '
        Jab_Tgl_SK.CustomFormat = "dd MMM yyyy"
        Jab_Tgl_SK.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Jab_Tgl_SK.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Jab_Tgl_SK.Location = New System.Drawing.Point(516, 17)
        Jab_Tgl_SK.Name = "Jab_Tgl_SK"
        Jab_Tgl_SK.ShowCheckBox = True
        Jab_Tgl_SK.Size = New System.Drawing.Size(154, 25)
        Jab_Tgl_SK.TabIndex = 654
        '
        'Button4
        '
        Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Button4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Button4.Location = New System.Drawing.Point(391, 134)
        Button4.Name = "Button4"
        Button4.Size = New System.Drawing.Size(104, 43)
        Button4.TabIndex = 648
        Button4.Text = "     &Batal"
        ToolTip1.SetToolTip(Button4, "Batal atau refresh data")
        Button4.UseVisualStyleBackColor = True
        '
        'Label78
        '
        Label78.AutoSize = True
        Label78.BackColor = System.Drawing.Color.Transparent
        Label78.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label78.ForeColor = System.Drawing.Color.Red
        Label78.Location = New System.Drawing.Point(7, 132)
        Label78.Name = "Label78"
        Label78.Size = New System.Drawing.Size(462, 39)
        Label78.TabIndex = 644
        Label78.Text = "Catatan : " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1. Data tidak boleh kosong (*)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Silahkan p" & _
            "osting data dengan benar, mulailah positing dari jabatan awal dan terakhir"
        '
        'Jab_Save
        '
        Jab_Save.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Jab_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Jab_Save.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Jab_Save.Image = CType(resources.GetObject("Jab_Save.Image"), System.Drawing.Image)
        Jab_Save.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Jab_Save.Location = New System.Drawing.Point(502, 134)
        Jab_Save.Name = "Jab_Save"
        Jab_Save.Size = New System.Drawing.Size(110, 43)
        Jab_Save.TabIndex = 643
        Jab_Save.Text = "&Simpan"
        ToolTip1.SetToolTip(Jab_Save, "Simpan")
        Jab_Save.UseVisualStyleBackColor = True
        '
        'Jab_Tandatangan_SK
        '
        Jab_Tandatangan_SK.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Jab_Tandatangan_SK.BackColor = System.Drawing.Color.White
        Jab_Tandatangan_SK.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Jab_Tandatangan_SK.Location = New System.Drawing.Point(516, 83)
        Jab_Tandatangan_SK.MaxLength = 100
        Jab_Tandatangan_SK.Name = "Jab_Tandatangan_SK"
        Jab_Tandatangan_SK.Size = New System.Drawing.Size(94, 25)
        Jab_Tandatangan_SK.TabIndex = 639
        '
        'Label89
        '
        Label89.AutoSize = True
        Label89.BackColor = System.Drawing.Color.Transparent
        Label89.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label89.Location = New System.Drawing.Point(500, 88)
        Label89.Name = "Label89"
        Label89.Size = New System.Drawing.Size(10, 15)
        Label89.TabIndex = 638
        Label89.Text = ":"
        '
        'Label90
        '
        Label90.AutoSize = True
        Label90.BackColor = System.Drawing.Color.Transparent
        Label90.Location = New System.Drawing.Point(367, 86)
        Label90.Name = "Label90"
        Label90.Size = New System.Drawing.Size(137, 17)
        Label90.TabIndex = 637
        Label90.Text = "Nama Penandatangan"
        '
        'Jab_Nomor_SK
        '
        Jab_Nomor_SK.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Jab_Nomor_SK.BackColor = System.Drawing.Color.White
        Jab_Nomor_SK.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Jab_Nomor_SK.Location = New System.Drawing.Point(516, 50)
        Jab_Nomor_SK.MaxLength = 100
        Jab_Nomor_SK.Name = "Jab_Nomor_SK"
        Jab_Nomor_SK.Size = New System.Drawing.Size(94, 25)
        Jab_Nomor_SK.TabIndex = 633
        '
        'Label93
        '
        Label93.AutoSize = True
        Label93.BackColor = System.Drawing.Color.Transparent
        Label93.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label93.Location = New System.Drawing.Point(500, 55)
        Label93.Name = "Label93"
        Label93.Size = New System.Drawing.Size(10, 15)
        Label93.TabIndex = 632
        Label93.Text = ":"
        '
        'Label94
        '
        Label94.AutoSize = True
        Label94.BackColor = System.Drawing.Color.Transparent
        Label94.Location = New System.Drawing.Point(367, 54)
        Label94.Name = "Label94"
        Label94.Size = New System.Drawing.Size(48, 17)
        Label94.TabIndex = 631
        Label94.Text = "No. SK"
        '
        'Label95
        '
        Label95.AutoSize = True
        Label95.BackColor = System.Drawing.Color.Transparent
        Label95.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label95.Location = New System.Drawing.Point(500, 22)
        Label95.Name = "Label95"
        Label95.Size = New System.Drawing.Size(10, 15)
        Label95.TabIndex = 629
        Label95.Text = ":"
        '
        'Label96
        '
        Label96.AutoSize = True
        Label96.BackColor = System.Drawing.Color.Transparent
        Label96.Location = New System.Drawing.Point(367, 22)
        Label96.Name = "Label96"
        Label96.Size = New System.Drawing.Size(74, 17)
        Label96.TabIndex = 628
        Label96.Text = "Tanggal SK"
        '
        'Label97
        '
        Label97.AutoSize = True
        Label97.BackColor = System.Drawing.Color.Transparent
        Label97.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label97.Location = New System.Drawing.Point(106, 55)
        Label97.Name = "Label97"
        Label97.Size = New System.Drawing.Size(10, 15)
        Label97.TabIndex = 623
        Label97.Text = ":"
        '
        'Label98
        '
        Label98.AutoSize = True
        Label98.BackColor = System.Drawing.Color.Transparent
        Label98.Location = New System.Drawing.Point(5, 54)
        Label98.Name = "Label98"
        Label98.Size = New System.Drawing.Size(83, 17)
        Label98.TabIndex = 622
        Label98.Text = "TMT Jabatan"
        '
        'Jab_KUM
        '
        Jab_KUM.BackColor = System.Drawing.Color.White
        Jab_KUM.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Jab_KUM.Location = New System.Drawing.Point(122, 83)
        Jab_KUM.MaxLength = 100
        Jab_KUM.Name = "Jab_KUM"
        Jab_KUM.Size = New System.Drawing.Size(236, 25)
        Jab_KUM.TabIndex = 621
        '
        'Label99
        '
        Label99.AutoSize = True
        Label99.BackColor = System.Drawing.Color.Transparent
        Label99.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label99.Location = New System.Drawing.Point(106, 88)
        Label99.Name = "Label99"
        Label99.Size = New System.Drawing.Size(10, 15)
        Label99.TabIndex = 620
        Label99.Text = ":"
        '
        'Label100
        '
        Label100.AutoSize = True
        Label100.BackColor = System.Drawing.Color.Transparent
        Label100.Location = New System.Drawing.Point(5, 87)
        Label100.Name = "Label100"
        Label100.Size = New System.Drawing.Size(37, 17)
        Label100.TabIndex = 619
        Label100.Text = "KUM"
        '
        'Jab_jabatan
        '
        Jab_jabatan.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Jab_jabatan.FormattingEnabled = True
        Jab_jabatan.Location = New System.Drawing.Point(122, 17)
        Jab_jabatan.Name = "Jab_jabatan"
        Jab_jabatan.Size = New System.Drawing.Size(236, 25)
        Jab_jabatan.TabIndex = 615
        '
        'Label103
        '
        Label103.AutoSize = True
        Label103.BackColor = System.Drawing.Color.Transparent
        Label103.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label103.Location = New System.Drawing.Point(106, 23)
        Label103.Name = "Label103"
        Label103.Size = New System.Drawing.Size(10, 15)
        Label103.TabIndex = 614
        Label103.Text = ":"
        '
        'Label104
        '
        Label104.AutoSize = True
        Label104.BackColor = System.Drawing.Color.Transparent
        Label104.Location = New System.Drawing.Point(5, 21)
        Label104.Name = "Label104"
        Label104.Size = New System.Drawing.Size(53, 17)
        Label104.TabIndex = 613
        Label104.Text = "Jabatan"
        '
        'TabPage4
        '
        TabPage4.Controls.Add(Dik_DgData)
        TabPage4.Controls.Add(GroupBox6)
        TabPage4.Location = New System.Drawing.Point(4, 26)
        TabPage4.Name = "TabPage4"
        TabPage4.Size = New System.Drawing.Size(631, 612)
        TabPage4.TabIndex = 3
        TabPage4.Text = "Diklat Fungsional"
        TabPage4.UseVisualStyleBackColor = True
        '
        'Dik_DgData
        '
        Dik_DgData.AllowUserToAddRows = False
        Dik_DgData.AllowUserToDeleteRows = False
        Dik_DgData.AllowUserToResizeColumns = False
        Dik_DgData.AllowUserToResizeRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Dik_DgData.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Dik_DgData.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Dik_DgData.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Dik_DgData.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Dik_DgData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Dik_DgData.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DataGridViewTextBoxColumn25, DataGridViewTextBoxColumn26, DataGridViewTextBoxColumn30, DataGridViewTextBoxColumn31, DataGridViewTextBoxColumn32, DataGridViewTextBoxColumn33, Column44, Column43, DataGridViewTextBoxColumn38, DataGridViewTextBoxColumn39})
        Dik_DgData.GridColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Dik_DgData.Location = New System.Drawing.Point(-2, 175)
        Dik_DgData.Name = "Dik_DgData"
        Dik_DgData.RowHeadersWidth = 10
        Dik_DgData.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Dik_DgData.Size = New System.Drawing.Size(634, 438)
        Dik_DgData.TabIndex = 616
        ToolTip1.SetToolTip(Dik_DgData, "Riwayat keluarga Suami/Istri")
        '
        'DataGridViewTextBoxColumn25
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewTextBoxColumn25.DefaultCellStyle = DataGridViewCellStyle4
        DataGridViewTextBoxColumn25.Frozen = True
        DataGridViewTextBoxColumn25.HeaderText = "No."
        DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        DataGridViewTextBoxColumn25.Width = 40
        '
        'DataGridViewTextBoxColumn26
        '
        DataGridViewTextBoxColumn26.Frozen = True
        DataGridViewTextBoxColumn26.HeaderText = "Nama Diklat"
        DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        DataGridViewTextBoxColumn26.Width = 150
        '
        'DataGridViewTextBoxColumn30
        '
        DataGridViewTextBoxColumn30.HeaderText = "Tgl Diklat"
        DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        DataGridViewTextBoxColumn31.HeaderText = "No Sertifikat"
        DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        DataGridViewTextBoxColumn31.Width = 200
        '
        'DataGridViewTextBoxColumn32
        '
        DataGridViewTextBoxColumn32.HeaderText = "Lama Diklat"
        DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        DataGridViewTextBoxColumn33.HeaderText = "Institusi Penyelenggara"
        DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        DataGridViewTextBoxColumn33.Width = 200
        '
        'Column44
        '
        Column44.HeaderText = "Keterangan"
        Column44.Name = "Column44"
        Column44.Width = 200
        '
        'Column43
        '
        Column43.HeaderText = "File Diklat"
        Column43.Name = "Column43"
        Column43.Width = 250
        '
        'DataGridViewTextBoxColumn38
        '
        DataGridViewTextBoxColumn38.HeaderText = "Operator"
        DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn39
        '
        DataGridViewTextBoxColumn39.HeaderText = "Last Update"
        DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        DataGridViewTextBoxColumn39.Width = 150
        '
        'GroupBox6
        '
        GroupBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupBox6.Controls.Add(Label63)
        GroupBox6.Controls.Add(Label101)
        GroupBox6.Controls.Add(Dik_Keterangan)
        GroupBox6.Controls.Add(Label91)
        GroupBox6.Controls.Add(Dik_Nama_Diklat)
        GroupBox6.Controls.Add(Button6)
        GroupBox6.Controls.Add(Label102)
        GroupBox6.Controls.Add(Label105)
        GroupBox6.Controls.Add(Dik_Save)
        GroupBox6.Controls.Add(Dik_Institusi)
        GroupBox6.Controls.Add(Label106)
        GroupBox6.Controls.Add(Label107)
        GroupBox6.Controls.Add(Dik_Lama_Diklat)
        GroupBox6.Controls.Add(Label110)
        GroupBox6.Controls.Add(Label111)
        GroupBox6.Controls.Add(Dik_Nomor_Sertifikat)
        GroupBox6.Controls.Add(Label116)
        GroupBox6.Controls.Add(Label117)
        GroupBox6.Controls.Add(Dik_Tgl_Dik)
        GroupBox6.Controls.Add(Label118)
        GroupBox6.Controls.Add(Label119)
        GroupBox6.Controls.Add(Label120)
        GroupBox6.Controls.Add(Label121)
        GroupBox6.Location = New System.Drawing.Point(4, -1)
        GroupBox6.Name = "GroupBox6"
        GroupBox6.Size = New System.Drawing.Size(621, 166)
        GroupBox6.TabIndex = 617
        GroupBox6.TabStop = False
        '
        'Label63
        '
        Label63.AutoSize = True
        Label63.BackColor = System.Drawing.Color.Transparent
        Label63.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label63.ForeColor = System.Drawing.Color.Red
        Label63.Location = New System.Drawing.Point(343, 19)
        Label63.Name = "Label63"
        Label63.Size = New System.Drawing.Size(12, 13)
        Label63.TabIndex = 653
        Label63.Text = "*"
        '
        'Label101
        '
        Label101.AutoSize = True
        Label101.BackColor = System.Drawing.Color.Transparent
        Label101.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label101.Location = New System.Drawing.Point(510, 89)
        Label101.Name = "Label101"
        Label101.Size = New System.Drawing.Size(10, 15)
        Label101.TabIndex = 652
        Label101.Text = ":"
        '
        'Dik_Keterangan
        '
        Dik_Keterangan.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Dik_Keterangan.BackColor = System.Drawing.Color.White
        Dik_Keterangan.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Dik_Keterangan.Location = New System.Drawing.Point(526, 83)
        Dik_Keterangan.MaxLength = 100
        Dik_Keterangan.Name = "Dik_Keterangan"
        Dik_Keterangan.Size = New System.Drawing.Size(83, 25)
        Dik_Keterangan.TabIndex = 651
        '
        'Label91
        '
        Label91.AutoSize = True
        Label91.BackColor = System.Drawing.Color.Transparent
        Label91.Location = New System.Drawing.Point(367, 87)
        Label91.Name = "Label91"
        Label91.Size = New System.Drawing.Size(75, 17)
        Label91.TabIndex = 650
        Label91.Text = "Keterangan"
        '
        'Dik_Nama_Diklat
        '
        Dik_Nama_Diklat.BackColor = System.Drawing.Color.White
        Dik_Nama_Diklat.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Dik_Nama_Diklat.Location = New System.Drawing.Point(122, 16)
        Dik_Nama_Diklat.MaxLength = 100
        Dik_Nama_Diklat.Name = "Dik_Nama_Diklat"
        Dik_Nama_Diklat.Size = New System.Drawing.Size(236, 25)
        Dik_Nama_Diklat.TabIndex = 649
        '
        'Button6
        '
        Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Button6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Button6.Location = New System.Drawing.Point(388, 116)
        Button6.Name = "Button6"
        Button6.Size = New System.Drawing.Size(104, 43)
        Button6.TabIndex = 648
        Button6.Text = "     &Batal"
        ToolTip1.SetToolTip(Button6, "Batal atau refresh data")
        Button6.UseVisualStyleBackColor = True
        '
        'Label102
        '
        Label102.AutoSize = True
        Label102.BackColor = System.Drawing.Color.Transparent
        Label102.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label102.ForeColor = System.Drawing.Color.Red
        Label102.Location = New System.Drawing.Point(343, 86)
        Label102.Name = "Label102"
        Label102.Size = New System.Drawing.Size(12, 13)
        Label102.TabIndex = 645
        Label102.Text = "*"
        '
        'Label105
        '
        Label105.AutoSize = True
        Label105.BackColor = System.Drawing.Color.Transparent
        Label105.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label105.ForeColor = System.Drawing.Color.Red
        Label105.Location = New System.Drawing.Point(7, 114)
        Label105.Name = "Label105"
        Label105.Size = New System.Drawing.Size(478, 39)
        Label105.TabIndex = 644
        Label105.Text = "Catatan : " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1. Data tidak boleh kosong (*)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Silahkan p" & _
            "osting data dengan benar, mulailah positing dari data diklat awal dan terakhir"
        '
        'Dik_Save
        '
        Dik_Save.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Dik_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Dik_Save.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Dik_Save.Image = CType(resources.GetObject("Dik_Save.Image"), System.Drawing.Image)
        Dik_Save.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Dik_Save.Location = New System.Drawing.Point(500, 116)
        Dik_Save.Name = "Dik_Save"
        Dik_Save.Size = New System.Drawing.Size(110, 43)
        Dik_Save.TabIndex = 643
        Dik_Save.Text = "&Simpan"
        ToolTip1.SetToolTip(Dik_Save, "Simpan")
        Dik_Save.UseVisualStyleBackColor = True
        '
        'Dik_Institusi
        '
        Dik_Institusi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Dik_Institusi.BackColor = System.Drawing.Color.White
        Dik_Institusi.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Dik_Institusi.Location = New System.Drawing.Point(526, 50)
        Dik_Institusi.MaxLength = 100
        Dik_Institusi.Name = "Dik_Institusi"
        Dik_Institusi.Size = New System.Drawing.Size(83, 25)
        Dik_Institusi.TabIndex = 639
        '
        'Label106
        '
        Label106.AutoSize = True
        Label106.BackColor = System.Drawing.Color.Transparent
        Label106.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label106.Location = New System.Drawing.Point(510, 52)
        Label106.Name = "Label106"
        Label106.Size = New System.Drawing.Size(10, 15)
        Label106.TabIndex = 638
        Label106.Text = ":"
        '
        'Label107
        '
        Label107.AutoSize = True
        Label107.BackColor = System.Drawing.Color.Transparent
        Label107.Location = New System.Drawing.Point(367, 52)
        Label107.Name = "Label107"
        Label107.Size = New System.Drawing.Size(141, 17)
        Label107.TabIndex = 637
        Label107.Text = "Institusi Penyelenggara"
        '
        'Dik_Lama_Diklat
        '
        Dik_Lama_Diklat.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Dik_Lama_Diklat.BackColor = System.Drawing.Color.White
        Dik_Lama_Diklat.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Dik_Lama_Diklat.Location = New System.Drawing.Point(526, 16)
        Dik_Lama_Diklat.MaxLength = 100
        Dik_Lama_Diklat.Name = "Dik_Lama_Diklat"
        Dik_Lama_Diklat.Size = New System.Drawing.Size(83, 25)
        Dik_Lama_Diklat.TabIndex = 633
        '
        'Label110
        '
        Label110.AutoSize = True
        Label110.BackColor = System.Drawing.Color.Transparent
        Label110.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label110.Location = New System.Drawing.Point(510, 21)
        Label110.Name = "Label110"
        Label110.Size = New System.Drawing.Size(10, 15)
        Label110.TabIndex = 632
        Label110.Text = ":"
        '
        'Label111
        '
        Label111.AutoSize = True
        Label111.BackColor = System.Drawing.Color.Transparent
        Label111.Location = New System.Drawing.Point(367, 20)
        Label111.Name = "Label111"
        Label111.Size = New System.Drawing.Size(75, 17)
        Label111.TabIndex = 631
        Label111.Text = "Lama Diklat"
        '
        'Dik_Nomor_Sertifikat
        '
        Dik_Nomor_Sertifikat.BackColor = System.Drawing.Color.White
        Dik_Nomor_Sertifikat.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Dik_Nomor_Sertifikat.Location = New System.Drawing.Point(122, 83)
        Dik_Nomor_Sertifikat.MaxLength = 100
        Dik_Nomor_Sertifikat.Name = "Dik_Nomor_Sertifikat"
        Dik_Nomor_Sertifikat.Size = New System.Drawing.Size(236, 25)
        Dik_Nomor_Sertifikat.TabIndex = 621
        '
        'Label116
        '
        Label116.AutoSize = True
        Label116.BackColor = System.Drawing.Color.Transparent
        Label116.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label116.Location = New System.Drawing.Point(106, 88)
        Label116.Name = "Label116"
        Label116.Size = New System.Drawing.Size(10, 15)
        Label116.TabIndex = 620
        Label116.Text = ":"
        '
        'Label117
        '
        Label117.AutoSize = True
        Label117.BackColor = System.Drawing.Color.Transparent
        Label117.Location = New System.Drawing.Point(5, 87)
        Label117.Name = "Label117"
        Label117.Size = New System.Drawing.Size(83, 17)
        Label117.TabIndex = 619
        Label117.Text = "No. Sertifikat"
        '
        'Dik_Tgl_Dik
        '
        Dik_Tgl_Dik.CustomFormat = "dd MMM yyyy"
        Dik_Tgl_Dik.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Dik_Tgl_Dik.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Dik_Tgl_Dik.Location = New System.Drawing.Point(122, 50)
        Dik_Tgl_Dik.Name = "Dik_Tgl_Dik"
        Dik_Tgl_Dik.ShowCheckBox = True
        Dik_Tgl_Dik.Size = New System.Drawing.Size(154, 25)
        Dik_Tgl_Dik.TabIndex = 618
        '
        'Label118
        '
        Label118.AutoSize = True
        Label118.BackColor = System.Drawing.Color.Transparent
        Label118.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label118.Location = New System.Drawing.Point(106, 56)
        Label118.Name = "Label118"
        Label118.Size = New System.Drawing.Size(10, 15)
        Label118.TabIndex = 617
        Label118.Text = ":"
        '
        'Label119
        '
        Label119.AutoSize = True
        Label119.BackColor = System.Drawing.Color.Transparent
        Label119.Location = New System.Drawing.Point(5, 54)
        Label119.Name = "Label119"
        Label119.Size = New System.Drawing.Size(91, 17)
        Label119.TabIndex = 616
        Label119.Text = "Tanggal Diklat"
        '
        'Label120
        '
        Label120.AutoSize = True
        Label120.BackColor = System.Drawing.Color.Transparent
        Label120.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label120.Location = New System.Drawing.Point(106, 23)
        Label120.Name = "Label120"
        Label120.Size = New System.Drawing.Size(10, 15)
        Label120.TabIndex = 614
        Label120.Text = ":"
        '
        'Label121
        '
        Label121.AutoSize = True
        Label121.BackColor = System.Drawing.Color.Transparent
        Label121.Location = New System.Drawing.Point(5, 21)
        Label121.Name = "Label121"
        Label121.Size = New System.Drawing.Size(79, 17)
        Label121.TabIndex = 613
        Label121.Text = "Nama Diklat"
        '
        'TabPage6
        '
        TabPage6.Controls.Add(Tubel_DgData)
        TabPage6.Controls.Add(GroupBox7)
        TabPage6.Cursor = System.Windows.Forms.Cursors.Hand
        TabPage6.Location = New System.Drawing.Point(4, 26)
        TabPage6.Name = "TabPage6"
        TabPage6.Size = New System.Drawing.Size(631, 612)
        TabPage6.TabIndex = 5
        TabPage6.Text = "Tubel/Izin Belajar"
        TabPage6.UseVisualStyleBackColor = True
        '
        'Tubel_DgData
        '
        Tubel_DgData.AllowUserToAddRows = False
        Tubel_DgData.AllowUserToDeleteRows = False
        Tubel_DgData.AllowUserToResizeColumns = False
        Tubel_DgData.AllowUserToResizeRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Tubel_DgData.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Tubel_DgData.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Tubel_DgData.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Tubel_DgData.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Tubel_DgData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Tubel_DgData.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DataGridViewTextBoxColumn34, Column45, DataGridViewTextBoxColumn35, Column38, Column40, Column39, DataGridViewTextBoxColumn37, Column46, DataGridViewTextBoxColumn42, DataGridViewTextBoxColumn43})
        Tubel_DgData.GridColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Tubel_DgData.Location = New System.Drawing.Point(-2, 184)
        Tubel_DgData.Name = "Tubel_DgData"
        Tubel_DgData.RowHeadersWidth = 10
        Tubel_DgData.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Tubel_DgData.Size = New System.Drawing.Size(634, 429)
        Tubel_DgData.TabIndex = 618
        ToolTip1.SetToolTip(Tubel_DgData, "Riwayat keluarga Suami/Istri")
        '
        'DataGridViewTextBoxColumn34
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewTextBoxColumn34.DefaultCellStyle = DataGridViewCellStyle6
        DataGridViewTextBoxColumn34.Frozen = True
        DataGridViewTextBoxColumn34.HeaderText = "No."
        DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        DataGridViewTextBoxColumn34.Width = 40
        '
        'Column45
        '
        Column45.Frozen = True
        Column45.HeaderText = "Jenis Data"
        Column45.Name = "Column45"
        Column45.Width = 90
        '
        'DataGridViewTextBoxColumn35
        '
        DataGridViewTextBoxColumn35.Frozen = True
        DataGridViewTextBoxColumn35.HeaderText = "No. SK"
        DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        DataGridViewTextBoxColumn35.Width = 150
        '
        'Column38
        '
        Column38.HeaderText = "Tanggal Tubel / Izin Belajar"
        Column38.Name = "Column38"
        Column38.Width = 200
        '
        'Column40
        '
        Column40.HeaderText = "No.SK Penggunaan"
        Column40.Name = "Column40"
        Column40.Width = 200
        '
        'Column39
        '
        Column39.HeaderText = "No.SK Pemberhentian"
        Column39.Name = "Column39"
        Column39.Width = 200
        '
        'DataGridViewTextBoxColumn37
        '
        DataGridViewTextBoxColumn37.HeaderText = "Keterangan"
        DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        DataGridViewTextBoxColumn37.Width = 200
        '
        'Column46
        '
        Column46.HeaderText = "File Pendukung"
        Column46.Name = "Column46"
        Column46.Width = 200
        '
        'DataGridViewTextBoxColumn42
        '
        DataGridViewTextBoxColumn42.HeaderText = "Operator"
        DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        '
        'DataGridViewTextBoxColumn43
        '
        DataGridViewTextBoxColumn43.HeaderText = "Last Update"
        DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        DataGridViewTextBoxColumn43.Width = 150
        '
        'GroupBox7
        '
        GroupBox7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupBox7.Controls.Add(Label126)
        GroupBox7.Controls.Add(Label109)
        GroupBox7.Controls.Add(Label125)
        GroupBox7.Controls.Add(Tubel_COmbo)
        GroupBox7.Controls.Add(Label108)
        GroupBox7.Controls.Add(Label77)
        GroupBox7.Controls.Add(Tubel_No_SK_Penggunaan)
        GroupBox7.Controls.Add(Tubel_No_SK_Pembehentian)
        GroupBox7.Controls.Add(Label127)
        GroupBox7.Controls.Add(Label115)
        GroupBox7.Controls.Add(Label122)
        GroupBox7.Controls.Add(Label113)
        GroupBox7.Controls.Add(Label114)
        GroupBox7.Controls.Add(Tubel_NoSK)
        GroupBox7.Controls.Add(Button8)
        GroupBox7.Controls.Add(Label92)
        GroupBox7.Controls.Add(Tubel_Save)
        GroupBox7.Controls.Add(Tubel_Keterangan)
        GroupBox7.Controls.Add(Label112)
        GroupBox7.Controls.Add(Label123)
        GroupBox7.Controls.Add(Label124)
        GroupBox7.Controls.Add(Panel4)
        GroupBox7.Location = New System.Drawing.Point(4, -1)
        GroupBox7.Name = "GroupBox7"
        GroupBox7.Size = New System.Drawing.Size(621, 179)
        GroupBox7.TabIndex = 619
        GroupBox7.TabStop = False
        '
        'Label126
        '
        Label126.AutoSize = True
        Label126.BackColor = System.Drawing.Color.Transparent
        Label126.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label126.ForeColor = System.Drawing.Color.Red
        Label126.Location = New System.Drawing.Point(294, 57)
        Label126.Name = "Label126"
        Label126.Size = New System.Drawing.Size(12, 13)
        Label126.TabIndex = 682
        Label126.Text = "*"
        '
        'Label109
        '
        Label109.AutoSize = True
        Label109.BackColor = System.Drawing.Color.Transparent
        Label109.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label109.Location = New System.Drawing.Point(128, 22)
        Label109.Name = "Label109"
        Label109.Size = New System.Drawing.Size(10, 15)
        Label109.TabIndex = 681
        Label109.Text = ":"
        '
        'Label125
        '
        Label125.AutoSize = True
        Label125.BackColor = System.Drawing.Color.Transparent
        Label125.Location = New System.Drawing.Point(6, 22)
        Label125.Name = "Label125"
        Label125.Size = New System.Drawing.Size(67, 17)
        Label125.TabIndex = 680
        Label125.Text = "Jenis Data"
        '
        'Tubel_COmbo
        '
        Tubel_COmbo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Tubel_COmbo.FormattingEnabled = True
        Tubel_COmbo.Items.AddRange(New Object() {"Tubel", "Izin Belajar"})
        Tubel_COmbo.Location = New System.Drawing.Point(144, 19)
        Tubel_COmbo.Name = "Tubel_COmbo"
        Tubel_COmbo.Size = New System.Drawing.Size(121, 25)
        Tubel_COmbo.TabIndex = 679
        '
        'Label108
        '
        Label108.AutoSize = True
        Label108.BackColor = System.Drawing.Color.Transparent
        Label108.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label108.Location = New System.Drawing.Point(468, 60)
        Label108.Name = "Label108"
        Label108.Size = New System.Drawing.Size(10, 15)
        Label108.TabIndex = 678
        Label108.Text = ":"
        '
        'Label77
        '
        Label77.AutoSize = True
        Label77.BackColor = System.Drawing.Color.Transparent
    End Sub

End Class
