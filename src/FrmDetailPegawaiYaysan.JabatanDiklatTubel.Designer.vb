Partial Class FrmDetailPegawaiYaysan
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDetailPegawaiYaysan))
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Button1.Location = New System.Drawing.Point(384, 152)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(108, 43)
        Me.Button1.TabIndex = 648
        Me.Button1.Text = "     &Batal"
        Me.ToolTip1.SetToolTip(Me.Button1, "Batal atau refresh data")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Red
        Me.Label65.Location = New System.Drawing.Point(343, 86)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(15, 19)
        Me.Label65.TabIndex = 645
        Me.Label65.Text = "*"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Red
        Me.Label66.Location = New System.Drawing.Point(7, 150)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(553, 57)
        Me.Label66.TabIndex = 644
        Me.Label66.Text = "Catatan : " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1. Data tidak boleh kosong (*)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Silahkan posting data d" & _
            "engan benar, mulailah positing dari golongan awal dan terakhir"
        '
        'Gol_Save
        '
        Me.Gol_Save.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gol_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Gol_Save.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gol_Save.Image = CType(resources.GetObject("Gol_Save.Image"), System.Drawing.Image)
        Me.Gol_Save.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Gol_Save.Location = New System.Drawing.Point(500, 152)
        Me.Gol_Save.Name = "Gol_Save"
        Me.Gol_Save.Size = New System.Drawing.Size(110, 43)
        Me.Gol_Save.TabIndex = 643
        Me.Gol_Save.Text = "&Simpan"
        Me.ToolTip1.SetToolTip(Me.Gol_Save, "Simpan")
        Me.Gol_Save.UseVisualStyleBackColor = True
        '
        'Gol_Tandatangan_SK
        '
        Me.Gol_Tandatangan_SK.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gol_Tandatangan_SK.BackColor = System.Drawing.Color.White
        Me.Gol_Tandatangan_SK.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gol_Tandatangan_SK.Location = New System.Drawing.Point(539, 115)
        Me.Gol_Tandatangan_SK.MaxLength = 100
        Me.Gol_Tandatangan_SK.Name = "Gol_Tandatangan_SK"
        Me.Gol_Tandatangan_SK.Size = New System.Drawing.Size(71, 29)
        Me.Gol_Tandatangan_SK.TabIndex = 639
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(523, 120)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(12, 18)
        Me.Label69.TabIndex = 638
        Me.Label69.Text = ":"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Location = New System.Drawing.Point(367, 118)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(205, 23)
        Me.Label70.TabIndex = 637
        Me.Label70.Text = "Nama Penandatangan SK"
        '
        'Gol_Nomor_BKN
        '
        Me.Gol_Nomor_BKN.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gol_Nomor_BKN.BackColor = System.Drawing.Color.White
        Me.Gol_Nomor_BKN.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gol_Nomor_BKN.Location = New System.Drawing.Point(539, 83)
        Me.Gol_Nomor_BKN.MaxLength = 100
        Me.Gol_Nomor_BKN.Name = "Gol_Nomor_BKN"
        Me.Gol_Nomor_BKN.Size = New System.Drawing.Size(71, 29)
        Me.Gol_Nomor_BKN.TabIndex = 633
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(523, 88)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(12, 18)
        Me.Label73.TabIndex = 632
        Me.Label73.Text = ":"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Location = New System.Drawing.Point(367, 87)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(71, 23)
        Me.Label74.TabIndex = 631
        Me.Label74.Text = "No BKN"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(523, 22)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(12, 18)
        Me.Label75.TabIndex = 629
        Me.Label75.Text = ":"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Location = New System.Drawing.Point(366, 22)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(123, 23)
        Me.Label76.TabIndex = 628
        Me.Label76.Text = "TMT Golongan"
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.White
        Me.TextBox8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(122, 115)
        Me.TextBox8.MaxLength = 30
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(236, 29)
        Me.TextBox8.TabIndex = 624
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(106, 120)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(12, 18)
        Me.Label79.TabIndex = 623
        Me.Label79.Text = ":"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Location = New System.Drawing.Point(5, 119)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(93, 23)
        Me.Label80.TabIndex = 622
        Me.Label80.Text = "Masa Kerja"
        '
        'Gol_Nomor_SK
        '
        Me.Gol_Nomor_SK.BackColor = System.Drawing.Color.White
        Me.Gol_Nomor_SK.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gol_Nomor_SK.Location = New System.Drawing.Point(122, 83)
        Me.Gol_Nomor_SK.MaxLength = 100
        Me.Gol_Nomor_SK.Name = "Gol_Nomor_SK"
        Me.Gol_Nomor_SK.Size = New System.Drawing.Size(236, 29)
        Me.Gol_Nomor_SK.TabIndex = 621
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(106, 88)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(12, 18)
        Me.Label81.TabIndex = 620
        Me.Label81.Text = ":"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Location = New System.Drawing.Point(5, 87)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(61, 23)
        Me.Label82.TabIndex = 619
        Me.Label82.Text = "No. SK"
        '
        'Gol_Tanggal_SK
        '
        Me.Gol_Tanggal_SK.CustomFormat = "dd MMM yyyy"
        Me.Gol_Tanggal_SK.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Gol_Tanggal_SK.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Gol_Tanggal_SK.Location = New System.Drawing.Point(122, 50)
        Me.Gol_Tanggal_SK.Name = "Gol_Tanggal_SK"
        Me.Gol_Tanggal_SK.ShowCheckBox = True
        Me.Gol_Tanggal_SK.Size = New System.Drawing.Size(154, 29)
        Me.Gol_Tanggal_SK.TabIndex = 618
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(106, 56)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(12, 18)
        Me.Label83.TabIndex = 617
        Me.Label83.Text = ":"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Location = New System.Drawing.Point(5, 54)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(93, 23)
        Me.Label84.TabIndex = 616
        Me.Label84.Text = "Tanggal SK"
        '
        'Gol_Golongan
        '
        Me.Gol_Golongan.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Gol_Golongan.FormattingEnabled = True
        Me.Gol_Golongan.Location = New System.Drawing.Point(122, 17)
        Me.Gol_Golongan.Name = "Gol_Golongan"
        Me.Gol_Golongan.Size = New System.Drawing.Size(154, 29)
        Me.Gol_Golongan.TabIndex = 615
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(106, 23)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(12, 18)
        Me.Label85.TabIndex = 614
        Me.Label85.Text = ":"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Location = New System.Drawing.Point(5, 21)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(85, 23)
        Me.Label86.TabIndex = 613
        Me.Label86.Text = "Golongan"
        '
        'Gol_Tanggal_BKN
        '
        Me.Gol_Tanggal_BKN.CustomFormat = "dd MMM yyyy"
        Me.Gol_Tanggal_BKN.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Gol_Tanggal_BKN.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Gol_Tanggal_BKN.Location = New System.Drawing.Point(540, 50)
        Me.Gol_Tanggal_BKN.Name = "Gol_Tanggal_BKN"
        Me.Gol_Tanggal_BKN.ShowCheckBox = True
        Me.Gol_Tanggal_BKN.Size = New System.Drawing.Size(154, 29)
        Me.Gol_Tanggal_BKN.TabIndex = 655
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(523, 56)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(12, 18)
        Me.Label71.TabIndex = 635
        Me.Label71.Text = ":"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Location = New System.Drawing.Point(366, 55)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(107, 23)
        Me.Label72.TabIndex = 634
        Me.Label72.Text = "Tanggal BKN"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Jab_DgData)
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Location = New System.Drawing.Point(4, 30)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(631, 608)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Jabatan"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Jab_DgData
        '
        Me.Jab_DgData.AllowUserToAddRows = False
        Me.Jab_DgData.AllowUserToDeleteRows = False
        Me.Jab_DgData.AllowUserToResizeColumns = False
        Me.Jab_DgData.AllowUserToResizeRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Jab_DgData.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.Jab_DgData.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Jab_DgData.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Jab_DgData.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Jab_DgData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Jab_DgData.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn27, Me.Column42, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29})
        Me.Jab_DgData.GridColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Jab_DgData.Location = New System.Drawing.Point(-2, 196)
        Me.Jab_DgData.Name = "Jab_DgData"
        Me.Jab_DgData.RowHeadersWidth = 10
        Me.Jab_DgData.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Jab_DgData.Size = New System.Drawing.Size(634, 417)
        Me.Jab_DgData.TabIndex = 616
        Me.ToolTip1.SetToolTip(Me.Jab_DgData, "Riwayat keluarga Suami/Istri")
        '
        'DataGridViewTextBoxColumn15
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn15.Frozen = True
        Me.DataGridViewTextBoxColumn15.HeaderText = "No."
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Width = 40
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.Frozen = True
        Me.DataGridViewTextBoxColumn16.HeaderText = "Jabatan"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Width = 150
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.HeaderText = "TMT Jabatan"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Width = 130
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.HeaderText = "KUM"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Width = 130
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.HeaderText = "Tgl SK"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.HeaderText = "No SK"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.Width = 200
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.HeaderText = "Nama Penandatangan SK"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.Width = 250
        '
        'Column42
        '
        Me.Column42.HeaderText = "File Jabatan"
        Me.Column42.Name = "Column42"
        Me.Column42.Width = 250
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.HeaderText = "Operator"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.HeaderText = "Last Update"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.Width = 150
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.Controls.Add(Me.TMT_JABATAN)
        Me.GroupBox5.Controls.Add(Me.Jab_Tgl_SK)
        Me.GroupBox5.Controls.Add(Me.Button4)
        Me.GroupBox5.Controls.Add(Me.Label78)
        Me.GroupBox5.Controls.Add(Me.Jab_Save)
        Me.GroupBox5.Controls.Add(Me.Jab_Tandatangan_SK)
        Me.GroupBox5.Controls.Add(Me.Label89)
        Me.GroupBox5.Controls.Add(Me.Label90)
        Me.GroupBox5.Controls.Add(Me.Jab_Nomor_SK)
        Me.GroupBox5.Controls.Add(Me.Label93)
        Me.GroupBox5.Controls.Add(Me.Label94)
        Me.GroupBox5.Controls.Add(Me.Label95)
        Me.GroupBox5.Controls.Add(Me.Label96)
        Me.GroupBox5.Controls.Add(Me.Label97)
        Me.GroupBox5.Controls.Add(Me.Label98)
        Me.GroupBox5.Controls.Add(Me.Jab_KUM)
        Me.GroupBox5.Controls.Add(Me.Label99)
        Me.GroupBox5.Controls.Add(Me.Label100)
        Me.GroupBox5.Controls.Add(Me.Jab_jabatan)
        Me.GroupBox5.Controls.Add(Me.Label103)
        Me.GroupBox5.Controls.Add(Me.Label104)
        Me.GroupBox5.Location = New System.Drawing.Point(4, -1)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(621, 191)
        Me.GroupBox5.TabIndex = 617
        Me.GroupBox5.TabStop = False
        '
        'TMT_JABATAN
        '
        Me.TMT_JABATAN.CustomFormat = "dd MMM yyyy"
        Me.TMT_JABATAN.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.TMT_JABATAN.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.TMT_JABATAN.Location = New System.Drawing.Point(122, 50)
        Me.TMT_JABATAN.Name = "TMT_JABATAN"
        Me.TMT_JABATAN.ShowCheckBox = True
        Me.TMT_JABATAN.Size = New System.Drawing.Size(154, 29)
        Me.TMT_JABATAN.TabIndex = 658
        '
        'Jab_Tgl_SK
        '
        Me.Jab_Tgl_SK.CustomFormat = "dd MMM yyyy"
        Me.Jab_Tgl_SK.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Jab_Tgl_SK.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Jab_Tgl_SK.Location = New System.Drawing.Point(516, 17)
        Me.Jab_Tgl_SK.Name = "Jab_Tgl_SK"
        Me.Jab_Tgl_SK.ShowCheckBox = True
        Me.Jab_Tgl_SK.Size = New System.Drawing.Size(154, 29)
        Me.Jab_Tgl_SK.TabIndex = 654
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(391, 134)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(104, 43)
        Me.Button4.TabIndex = 648
        Me.Button4.Text = "     &Batal"
        Me.ToolTip1.SetToolTip(Me.Button4, "Batal atau refresh data")
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Red
        Me.Label78.Location = New System.Drawing.Point(7, 132)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(540, 57)
        Me.Label78.TabIndex = 644
        Me.Label78.Text = "Catatan : " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1. Data tidak boleh kosong (*)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Silahkan posting data d" & _
            "engan benar, mulailah positing dari jabatan awal dan terakhir"
        '
        'Jab_Save
        '
        Me.Jab_Save.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Jab_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Jab_Save.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Jab_Save.Image = CType(resources.GetObject("Jab_Save.Image"), System.Drawing.Image)
        Me.Jab_Save.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Jab_Save.Location = New System.Drawing.Point(502, 134)
        Me.Jab_Save.Name = "Jab_Save"
        Me.Jab_Save.Size = New System.Drawing.Size(110, 43)
        Me.Jab_Save.TabIndex = 643
        Me.Jab_Save.Text = "&Simpan"
        Me.ToolTip1.SetToolTip(Me.Jab_Save, "Simpan")
        Me.Jab_Save.UseVisualStyleBackColor = True
        '
        'Jab_Tandatangan_SK
        '
        Me.Jab_Tandatangan_SK.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Jab_Tandatangan_SK.BackColor = System.Drawing.Color.White
        Me.Jab_Tandatangan_SK.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Jab_Tandatangan_SK.Location = New System.Drawing.Point(516, 83)
        Me.Jab_Tandatangan_SK.MaxLength = 100
        Me.Jab_Tandatangan_SK.Name = "Jab_Tandatangan_SK"
        Me.Jab_Tandatangan_SK.Size = New System.Drawing.Size(94, 29)
        Me.Jab_Tandatangan_SK.TabIndex = 639
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(500, 88)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(12, 18)
        Me.Label89.TabIndex = 638
        Me.Label89.Text = ":"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.Location = New System.Drawing.Point(367, 86)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(181, 23)
        Me.Label90.TabIndex = 637
        Me.Label90.Text = "Nama Penandatangan"
        '
        'Jab_Nomor_SK
        '
        Me.Jab_Nomor_SK.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Jab_Nomor_SK.BackColor = System.Drawing.Color.White
        Me.Jab_Nomor_SK.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Jab_Nomor_SK.Location = New System.Drawing.Point(516, 50)
        Me.Jab_Nomor_SK.MaxLength = 100
        Me.Jab_Nomor_SK.Name = "Jab_Nomor_SK"
        Me.Jab_Nomor_SK.Size = New System.Drawing.Size(94, 29)
        Me.Jab_Nomor_SK.TabIndex = 633
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.Color.Transparent
        Me.Label93.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(500, 55)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(12, 18)
        Me.Label93.TabIndex = 632
        Me.Label93.Text = ":"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.BackColor = System.Drawing.Color.Transparent
        Me.Label94.Location = New System.Drawing.Point(367, 54)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(61, 23)
        Me.Label94.TabIndex = 631
        Me.Label94.Text = "No. SK"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.BackColor = System.Drawing.Color.Transparent
        Me.Label95.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(500, 22)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(12, 18)
        Me.Label95.TabIndex = 629
        Me.Label95.Text = ":"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.BackColor = System.Drawing.Color.Transparent
        Me.Label96.Location = New System.Drawing.Point(367, 22)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(93, 23)
        Me.Label96.TabIndex = 628
        Me.Label96.Text = "Tanggal SK"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.Color.Transparent
        Me.Label97.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(106, 55)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(12, 18)
        Me.Label97.TabIndex = 623
        Me.Label97.Text = ":"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.Color.Transparent
        Me.Label98.Location = New System.Drawing.Point(5, 54)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(107, 23)
        Me.Label98.TabIndex = 622
        Me.Label98.Text = "TMT Jabatan"
        '
        'Jab_KUM
        '
        Me.Jab_KUM.BackColor = System.Drawing.Color.White
        Me.Jab_KUM.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Jab_KUM.Location = New System.Drawing.Point(122, 83)
        Me.Jab_KUM.MaxLength = 100
        Me.Jab_KUM.Name = "Jab_KUM"
        Me.Jab_KUM.Size = New System.Drawing.Size(236, 29)
        Me.Jab_KUM.TabIndex = 621
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(106, 88)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(12, 18)
        Me.Label99.TabIndex = 620
        Me.Label99.Text = ":"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.BackColor = System.Drawing.Color.Transparent
        Me.Label100.Location = New System.Drawing.Point(5, 87)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(47, 23)
        Me.Label100.TabIndex = 619
        Me.Label100.Text = "KUM"
        '
        'Jab_jabatan
        '
        Me.Jab_jabatan.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Jab_jabatan.FormattingEnabled = True
        Me.Jab_jabatan.Location = New System.Drawing.Point(122, 17)
        Me.Jab_jabatan.Name = "Jab_jabatan"
        Me.Jab_jabatan.Size = New System.Drawing.Size(236, 29)
        Me.Jab_jabatan.TabIndex = 615
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.BackColor = System.Drawing.Color.Transparent
        Me.Label103.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(106, 23)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(12, 18)
        Me.Label103.TabIndex = 614
        Me.Label103.Text = ":"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.BackColor = System.Drawing.Color.Transparent
        Me.Label104.Location = New System.Drawing.Point(5, 21)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(69, 23)
        Me.Label104.TabIndex = 613
        Me.Label104.Text = "Jabatan"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Dik_DgData)
        Me.TabPage4.Controls.Add(Me.GroupBox6)
        Me.TabPage4.Location = New System.Drawing.Point(4, 30)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(631, 608)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Diklat Fungsional"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Dik_DgData
        '
        Me.Dik_DgData.AllowUserToAddRows = False
        Me.Dik_DgData.AllowUserToDeleteRows = False
        Me.Dik_DgData.AllowUserToResizeColumns = False
        Me.Dik_DgData.AllowUserToResizeRows = False
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Dik_DgData.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.Dik_DgData.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dik_DgData.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Dik_DgData.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Dik_DgData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dik_DgData.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.Column44, Me.Column43, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39})
        Me.Dik_DgData.GridColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Dik_DgData.Location = New System.Drawing.Point(-2, 175)
        Me.Dik_DgData.Name = "Dik_DgData"
        Me.Dik_DgData.RowHeadersWidth = 10
        Me.Dik_DgData.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dik_DgData.Size = New System.Drawing.Size(634, 438)
        Me.Dik_DgData.TabIndex = 616
        Me.ToolTip1.SetToolTip(Me.Dik_DgData, "Riwayat keluarga Suami/Istri")
        '
        'DataGridViewTextBoxColumn25
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn25.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn25.Frozen = True
        Me.DataGridViewTextBoxColumn25.HeaderText = "No."
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.Width = 40
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.Frozen = True
        Me.DataGridViewTextBoxColumn26.HeaderText = "Nama Diklat"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.Width = 150
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.HeaderText = "Tgl Diklat"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.HeaderText = "No Sertifikat"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.Width = 200
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.HeaderText = "Lama Diklat"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.HeaderText = "Institusi Penyelenggara"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.Width = 200
        '
        'Column44
        '
        Me.Column44.HeaderText = "Keterangan"
        Me.Column44.Name = "Column44"
        Me.Column44.Width = 200
        '
        'Column43
        '
        Me.Column43.HeaderText = "File Diklat"
        Me.Column43.Name = "Column43"
        Me.Column43.Width = 250
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.HeaderText = "Operator"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.HeaderText = "Last Update"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.Width = 150
        '
        'GroupBox6
        '
        Me.GroupBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.Controls.Add(Me.Label63)
        Me.GroupBox6.Controls.Add(Me.Label101)
        Me.GroupBox6.Controls.Add(Me.Dik_Keterangan)
        Me.GroupBox6.Controls.Add(Me.Label91)
        Me.GroupBox6.Controls.Add(Me.Dik_Nama_Diklat)
        Me.GroupBox6.Controls.Add(Me.Button6)
        Me.GroupBox6.Controls.Add(Me.Label102)
        Me.GroupBox6.Controls.Add(Me.Label105)
        Me.GroupBox6.Controls.Add(Me.Dik_Save)
        Me.GroupBox6.Controls.Add(Me.Dik_Institusi)
        Me.GroupBox6.Controls.Add(Me.Label106)
        Me.GroupBox6.Controls.Add(Me.Label107)
        Me.GroupBox6.Controls.Add(Me.Dik_Lama_Diklat)
        Me.GroupBox6.Controls.Add(Me.Label110)
        Me.GroupBox6.Controls.Add(Me.Label111)
        Me.GroupBox6.Controls.Add(Me.Dik_Nomor_Sertifikat)
        Me.GroupBox6.Controls.Add(Me.Label116)
        Me.GroupBox6.Controls.Add(Me.Label117)
        Me.GroupBox6.Controls.Add(Me.Dik_Tgl_Dik)
        Me.GroupBox6.Controls.Add(Me.Label118)
        Me.GroupBox6.Controls.Add(Me.Label119)
        Me.GroupBox6.Controls.Add(Me.Label120)
        Me.GroupBox6.Controls.Add(Me.Label121)
        Me.GroupBox6.Location = New System.Drawing.Point(4, -1)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(621, 166)
        Me.GroupBox6.TabIndex = 617
        Me.GroupBox6.TabStop = False
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Red
        Me.Label63.Location = New System.Drawing.Point(343, 19)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(15, 19)
        Me.Label63.TabIndex = 653
        Me.Label63.Text = "*"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.Color.Transparent
        Me.Label101.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(510, 89)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(12, 18)
        Me.Label101.TabIndex = 652
        Me.Label101.Text = ":"
        '
        'Dik_Keterangan
        '
        Me.Dik_Keterangan.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dik_Keterangan.BackColor = System.Drawing.Color.White
        Me.Dik_Keterangan.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dik_Keterangan.Location = New System.Drawing.Point(526, 83)
        Me.Dik_Keterangan.MaxLength = 100
        Me.Dik_Keterangan.Name = "Dik_Keterangan"
        Me.Dik_Keterangan.Size = New System.Drawing.Size(83, 29)
        Me.Dik_Keterangan.TabIndex = 651
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Location = New System.Drawing.Point(367, 87)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(98, 23)
        Me.Label91.TabIndex = 650
        Me.Label91.Text = "Keterangan"
        '
        'Dik_Nama_Diklat
        '
        Me.Dik_Nama_Diklat.BackColor = System.Drawing.Color.White
        Me.Dik_Nama_Diklat.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dik_Nama_Diklat.Location = New System.Drawing.Point(122, 16)
        Me.Dik_Nama_Diklat.MaxLength = 100
        Me.Dik_Nama_Diklat.Name = "Dik_Nama_Diklat"
        Me.Dik_Nama_Diklat.Size = New System.Drawing.Size(236, 29)
        Me.Dik_Nama_Diklat.TabIndex = 649
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.Location = New System.Drawing.Point(388, 116)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(104, 43)
        Me.Button6.TabIndex = 648
        Me.Button6.Text = "     &Batal"
        Me.ToolTip1.SetToolTip(Me.Button6, "Batal atau refresh data")
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.BackColor = System.Drawing.Color.Transparent
        Me.Label102.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.Red
        Me.Label102.Location = New System.Drawing.Point(343, 86)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(15, 19)
        Me.Label102.TabIndex = 645
        Me.Label102.Text = "*"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.BackColor = System.Drawing.Color.Transparent
        Me.Label105.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.Red
        Me.Label105.Location = New System.Drawing.Point(7, 114)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(559, 57)
        Me.Label105.TabIndex = 644
        Me.Label105.Text = "Catatan : " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1. Data tidak boleh kosong (*)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Silahkan posting data d" & _
            "engan benar, mulailah positing dari data diklat awal dan terakhir"
        '
        'Dik_Save
        '
        Me.Dik_Save.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dik_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Dik_Save.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dik_Save.Image = CType(resources.GetObject("Dik_Save.Image"), System.Drawing.Image)
        Me.Dik_Save.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Dik_Save.Location = New System.Drawing.Point(500, 116)
        Me.Dik_Save.Name = "Dik_Save"
        Me.Dik_Save.Size = New System.Drawing.Size(110, 43)
        Me.Dik_Save.TabIndex = 643
        Me.Dik_Save.Text = "&Simpan"
        Me.ToolTip1.SetToolTip(Me.Dik_Save, "Simpan")
        Me.Dik_Save.UseVisualStyleBackColor = True
        '
        'Dik_Institusi
        '
        Me.Dik_Institusi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dik_Institusi.BackColor = System.Drawing.Color.White
        Me.Dik_Institusi.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dik_Institusi.Location = New System.Drawing.Point(526, 50)
        Me.Dik_Institusi.MaxLength = 100
        Me.Dik_Institusi.Name = "Dik_Institusi"
        Me.Dik_Institusi.Size = New System.Drawing.Size(83, 29)
        Me.Dik_Institusi.TabIndex = 639
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.BackColor = System.Drawing.Color.Transparent
        Me.Label106.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(510, 52)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(12, 18)
        Me.Label106.TabIndex = 638
        Me.Label106.Text = ":"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.BackColor = System.Drawing.Color.Transparent
        Me.Label107.Location = New System.Drawing.Point(367, 52)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(186, 23)
        Me.Label107.TabIndex = 637
        Me.Label107.Text = "Institusi Penyelenggara"
        '
        'Dik_Lama_Diklat
        '
        Me.Dik_Lama_Diklat.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dik_Lama_Diklat.BackColor = System.Drawing.Color.White
        Me.Dik_Lama_Diklat.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dik_Lama_Diklat.Location = New System.Drawing.Point(526, 16)
        Me.Dik_Lama_Diklat.MaxLength = 100
        Me.Dik_Lama_Diklat.Name = "Dik_Lama_Diklat"
        Me.Dik_Lama_Diklat.Size = New System.Drawing.Size(83, 29)
        Me.Dik_Lama_Diklat.TabIndex = 633
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.BackColor = System.Drawing.Color.Transparent
        Me.Label110.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(510, 21)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(12, 18)
        Me.Label110.TabIndex = 632
        Me.Label110.Text = ":"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.BackColor = System.Drawing.Color.Transparent
        Me.Label111.Location = New System.Drawing.Point(367, 20)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(99, 23)
        Me.Label111.TabIndex = 631
        Me.Label111.Text = "Lama Diklat"
        '
        'Dik_Nomor_Sertifikat
        '
        Me.Dik_Nomor_Sertifikat.BackColor = System.Drawing.Color.White
        Me.Dik_Nomor_Sertifikat.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dik_Nomor_Sertifikat.Location = New System.Drawing.Point(122, 83)
        Me.Dik_Nomor_Sertifikat.MaxLength = 100
        Me.Dik_Nomor_Sertifikat.Name = "Dik_Nomor_Sertifikat"
        Me.Dik_Nomor_Sertifikat.Size = New System.Drawing.Size(236, 29)
        Me.Dik_Nomor_Sertifikat.TabIndex = 621
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.BackColor = System.Drawing.Color.Transparent
        Me.Label116.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(106, 88)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(12, 18)
        Me.Label116.TabIndex = 620
        Me.Label116.Text = ":"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.BackColor = System.Drawing.Color.Transparent
        Me.Label117.Location = New System.Drawing.Point(5, 87)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(108, 23)
        Me.Label117.TabIndex = 619
        Me.Label117.Text = "No. Sertifikat"
        '
        'Dik_Tgl_Dik
        '
        Me.Dik_Tgl_Dik.CustomFormat = "dd MMM yyyy"
        Me.Dik_Tgl_Dik.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Dik_Tgl_Dik.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Dik_Tgl_Dik.Location = New System.Drawing.Point(122, 50)
        Me.Dik_Tgl_Dik.Name = "Dik_Tgl_Dik"
        Me.Dik_Tgl_Dik.ShowCheckBox = True
        Me.Dik_Tgl_Dik.Size = New System.Drawing.Size(154, 29)
        Me.Dik_Tgl_Dik.TabIndex = 618
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.BackColor = System.Drawing.Color.Transparent
        Me.Label118.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(106, 56)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(12, 18)
        Me.Label118.TabIndex = 617
        Me.Label118.Text = ":"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.Color.Transparent
        Me.Label119.Location = New System.Drawing.Point(5, 54)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(117, 23)
        Me.Label119.TabIndex = 616
        Me.Label119.Text = "Tanggal Diklat"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.BackColor = System.Drawing.Color.Transparent
        Me.Label120.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(106, 23)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(12, 18)
        Me.Label120.TabIndex = 614
        Me.Label120.Text = ":"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.BackColor = System.Drawing.Color.Transparent
        Me.Label121.Location = New System.Drawing.Point(5, 21)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(104, 23)
        Me.Label121.TabIndex = 613
        Me.Label121.Text = "Nama Diklat"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Tubel_DgData)
        Me.TabPage6.Controls.Add(Me.GroupBox7)
        Me.TabPage6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabPage6.Location = New System.Drawing.Point(4, 30)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(631, 608)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Tubel/Izin Belajar"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Tubel_DgData
        '
        Me.Tubel_DgData.AllowUserToAddRows = False
        Me.Tubel_DgData.AllowUserToDeleteRows = False
        Me.Tubel_DgData.AllowUserToResizeColumns = False
        Me.Tubel_DgData.AllowUserToResizeRows = False
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Tubel_DgData.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        Me.Tubel_DgData.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tubel_DgData.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Tubel_DgData.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Tubel_DgData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Tubel_DgData.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn34, Me.Column45, Me.DataGridViewTextBoxColumn35, Me.Column38, Me.Column40, Me.Column39, Me.DataGridViewTextBoxColumn37, Me.Column46, Me.Column49, Me.Column50, Me.Column51, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43})
        Me.Tubel_DgData.GridColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tubel_DgData.Location = New System.Drawing.Point(-2, 348)
        Me.Tubel_DgData.Name = "Tubel_DgData"
        Me.Tubel_DgData.RowHeadersWidth = 10
        Me.Tubel_DgData.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Tubel_DgData.Size = New System.Drawing.Size(634, 265)
        Me.Tubel_DgData.TabIndex = 618
        Me.ToolTip1.SetToolTip(Me.Tubel_DgData, "Riwayat keluarga Suami/Istri")
        '
        'DataGridViewTextBoxColumn34
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn34.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn34.Frozen = True
        Me.DataGridViewTextBoxColumn34.HeaderText = "No."
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.Width = 40
        '
        'Column45
        '
        Me.Column45.Frozen = True
        Me.Column45.HeaderText = "Jenis Data"
        Me.Column45.Name = "Column45"
        Me.Column45.Width = 200
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.HeaderText = "No. SK"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.Width = 150
        '
        'Column38
        '
        Me.Column38.HeaderText = "Tanggal Tubel / Izin Belajar"
        Me.Column38.Name = "Column38"
        Me.Column38.Width = 200
        '
        'Column40
        '
        Me.Column40.HeaderText = "No.SK Penggunaan"
        Me.Column40.Name = "Column40"
        Me.Column40.Width = 200
        '
        'Column39
        '
        Me.Column39.HeaderText = "No.SK Pemberhentian"
        Me.Column39.Name = "Column39"
        Me.Column39.Width = 200
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.HeaderText = "Keterangan"
    End Sub


End Class
