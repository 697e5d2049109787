Partial Class FrmDetailPegawaiYaysan
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDetailPegawaiYaysan))
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.Width = 200
        Me.Column46.HeaderText = "File Pendukung"
        Me.Column46.Name = "Column46"
        Me.Column46.Width = 200
        Me.Column49.HeaderText = "Perguruan Tinggi Penyelenggara"
        Me.Column49.Name = "Column49"
        Me.Column49.Width = 300
        Me.Column50.HeaderText = "Jenjang Pendidiakan"
        Me.Column50.Name = "Column50"
        Me.Column51.HeaderText = "Bidang Ilmu"
        Me.Column51.Name = "Column51"
        Me.DataGridViewTextBoxColumn42.HeaderText = "Operator"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn43.HeaderText = "Last Update"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.Width = 180
        Me.GroupBox7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox7.Controls.Add(Me.Label133)
        Me.GroupBox7.Controls.Add(Me.bidang)
        Me.GroupBox7.Controls.Add(Me.jenjang)
        Me.GroupBox7.Controls.Add(Me.Label131)
        Me.GroupBox7.Controls.Add(Me.Label132)
        Me.GroupBox7.Controls.Add(Me.Label129)
        Me.GroupBox7.Controls.Add(Me.pts_panitia)
        Me.GroupBox7.Controls.Add(Me.Label130)
        Me.GroupBox7.Controls.Add(Me.Label126)
        Me.GroupBox7.Controls.Add(Me.Label109)
        Me.GroupBox7.Controls.Add(Me.Label125)
        Me.GroupBox7.Controls.Add(Me.Tubel_COmbo)
        Me.GroupBox7.Controls.Add(Me.Label108)
        Me.GroupBox7.Controls.Add(Me.Label77)
        Me.GroupBox7.Controls.Add(Me.Tubel_No_SK_Penggunaan)
        Me.GroupBox7.Controls.Add(Me.Tubel_No_SK_Pembehentian)
        Me.GroupBox7.Controls.Add(Me.Label127)
        Me.GroupBox7.Controls.Add(Me.Label115)
        Me.GroupBox7.Controls.Add(Me.Label122)
        Me.GroupBox7.Controls.Add(Me.Label113)
        Me.GroupBox7.Controls.Add(Me.Label114)
        Me.GroupBox7.Controls.Add(Me.Tubel_NoSK)
        Me.GroupBox7.Controls.Add(Me.Button8)
        Me.GroupBox7.Controls.Add(Me.Label92)
        Me.GroupBox7.Controls.Add(Me.Tubel_Save)
        Me.GroupBox7.Controls.Add(Me.Tubel_Keterangan)
        Me.GroupBox7.Controls.Add(Me.Label112)
        Me.GroupBox7.Controls.Add(Me.Label123)
        Me.GroupBox7.Controls.Add(Me.Label124)
        Me.GroupBox7.Controls.Add(Me.Panel4)
        Me.GroupBox7.Location = New System.Drawing.Point(4, -1)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(621, 343)
        Me.GroupBox7.TabIndex = 619
        Me.GroupBox7.TabStop = False
        '
        'Label133
        '
        Me.Label133.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label133.AutoSize = True
        Me.Label133.BackColor = System.Drawing.Color.Transparent
        Me.Label133.Location = New System.Drawing.Point(410, 256)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(17, 23)
        Me.Label133.TabIndex = 690
        Me.Label133.Text = "-"
        '
        'bidang
        '
        Me.bidang.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bidang.BackColor = System.Drawing.Color.White
        Me.bidang.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bidang.Location = New System.Drawing.Point(425, 251)
        Me.bidang.MaxLength = 100
        Me.bidang.Multiline = True
        Me.bidang.Name = "bidang"
        Me.bidang.Size = New System.Drawing.Size(183, 27)
        Me.bidang.TabIndex = 689
        '
        'jenjang
        '
        Me.jenjang.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.jenjang.BackColor = System.Drawing.Color.White
        Me.jenjang.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jenjang.Location = New System.Drawing.Point(225, 251)
        Me.jenjang.MaxLength = 100
        Me.jenjang.Multiline = True
        Me.jenjang.Name = "jenjang"
        Me.jenjang.Size = New System.Drawing.Size(183, 27)
        Me.jenjang.TabIndex = 688
        '
        'Label131
        '
        Me.Label131.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label131.AutoSize = True
        Me.Label131.BackColor = System.Drawing.Color.Transparent
        Me.Label131.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(210, 256)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(12, 18)
        Me.Label131.TabIndex = 687
        Me.Label131.Text = ":"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.BackColor = System.Drawing.Color.Transparent
        Me.Label132.Location = New System.Drawing.Point(10, 254)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(314, 23)
        Me.Label132.TabIndex = 686
        Me.Label132.Text = "Jenjang Pendidikan - Bidang Pendidikan"
        '
        'Label129
        '
        Me.Label129.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label129.AutoSize = True
        Me.Label129.BackColor = System.Drawing.Color.Transparent
        Me.Label129.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(210, 223)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(12, 18)
        Me.Label129.TabIndex = 685
        Me.Label129.Text = ":"
        '
        'pts_panitia
        '
        Me.pts_panitia.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pts_panitia.BackColor = System.Drawing.Color.White
        Me.pts_panitia.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pts_panitia.Location = New System.Drawing.Point(225, 218)
        Me.pts_panitia.MaxLength = 100
        Me.pts_panitia.Multiline = True
        Me.pts_panitia.Name = "pts_panitia"
        Me.pts_panitia.Size = New System.Drawing.Size(383, 27)
        Me.pts_panitia.TabIndex = 684
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.BackColor = System.Drawing.Color.Transparent
        Me.Label130.Location = New System.Drawing.Point(10, 211)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(263, 46)
        Me.Label130.TabIndex = 683
        Me.Label130.Text = "Perguruan Tinggi Penyelenggara " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tugas Belajar"
        '
        'Label126
        '
        Me.Label126.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label126.AutoSize = True
        Me.Label126.BackColor = System.Drawing.Color.Transparent
        Me.Label126.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.Red
        Me.Label126.Location = New System.Drawing.Point(593, 58)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(15, 19)
        Me.Label126.TabIndex = 682
        Me.Label126.Text = "*"
        '
        'Label109
        '
        Me.Label109.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label109.AutoSize = True
        Me.Label109.BackColor = System.Drawing.Color.Transparent
        Me.Label109.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(209, 23)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(12, 18)
        Me.Label109.TabIndex = 681
        Me.Label109.Text = ":"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.BackColor = System.Drawing.Color.Transparent
        Me.Label125.Location = New System.Drawing.Point(10, 22)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(87, 23)
        Me.Label125.TabIndex = 680
        Me.Label125.Text = "Jenis Data"
        '
        'Tubel_COmbo
        '
        Me.Tubel_COmbo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tubel_COmbo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Tubel_COmbo.FormattingEnabled = True
        Me.Tubel_COmbo.Items.AddRange(New Object() {"TUBEL BEASISWA PEMERINTAH", "TUBEL BIAYA SENDIRI", "IZIN BELAJAR"})
        Me.Tubel_COmbo.Location = New System.Drawing.Point(225, 20)
        Me.Tubel_COmbo.Name = "Tubel_COmbo"
        Me.Tubel_COmbo.Size = New System.Drawing.Size(294, 29)
        Me.Tubel_COmbo.TabIndex = 679
        '
        'Label108
        '
        Me.Label108.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label108.AutoSize = True
        Me.Label108.BackColor = System.Drawing.Color.Transparent
        Me.Label108.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(210, 159)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(12, 18)
        Me.Label108.TabIndex = 678
        Me.Label108.Text = ":"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Location = New System.Drawing.Point(10, 158)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(69, 23)
        Me.Label77.TabIndex = 677
        Me.Label77.Text = "Tanggal"
        '
        'Tubel_No_SK_Penggunaan
        '
        Me.Tubel_No_SK_Penggunaan.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tubel_No_SK_Penggunaan.BackColor = System.Drawing.Color.White
        Me.Tubel_No_SK_Penggunaan.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tubel_No_SK_Penggunaan.Location = New System.Drawing.Point(225, 86)
        Me.Tubel_No_SK_Penggunaan.MaxLength = 100
        Me.Tubel_No_SK_Penggunaan.Multiline = True
        Me.Tubel_No_SK_Penggunaan.Name = "Tubel_No_SK_Penggunaan"
        Me.Tubel_No_SK_Penggunaan.Size = New System.Drawing.Size(352, 27)
        Me.Tubel_No_SK_Penggunaan.TabIndex = 669
        '
        'Tubel_No_SK_Pembehentian
        '
        Me.Tubel_No_SK_Pembehentian.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tubel_No_SK_Pembehentian.BackColor = System.Drawing.Color.White
        Me.Tubel_No_SK_Pembehentian.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tubel_No_SK_Pembehentian.Location = New System.Drawing.Point(225, 119)
        Me.Tubel_No_SK_Pembehentian.MaxLength = 100
        Me.Tubel_No_SK_Pembehentian.Multiline = True
        Me.Tubel_No_SK_Pembehentian.Name = "Tubel_No_SK_Pembehentian"
        Me.Tubel_No_SK_Pembehentian.Size = New System.Drawing.Size(254, 27)
        Me.Tubel_No_SK_Pembehentian.TabIndex = 668
        '
        'Label127
        '
        Me.Label127.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label127.AutoSize = True
        Me.Label127.BackColor = System.Drawing.Color.Transparent
        Me.Label127.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(210, 190)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(12, 18)
        Me.Label127.TabIndex = 667
        Me.Label127.Text = ":"
        '
        'Label115
        '
        Me.Label115.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label115.AutoSize = True
        Me.Label115.BackColor = System.Drawing.Color.Transparent
        Me.Label115.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(210, 93)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(12, 18)
        Me.Label115.TabIndex = 665
        Me.Label115.Text = ":"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.BackColor = System.Drawing.Color.Transparent
        Me.Label122.Location = New System.Drawing.Point(10, 89)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(155, 23)
        Me.Label122.TabIndex = 664
        Me.Label122.Text = "No. SK Pengaktifan"
        '
        'Label113
        '
        Me.Label113.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label113.AutoSize = True
        Me.Label113.BackColor = System.Drawing.Color.Transparent
        Me.Label113.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(210, 124)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(12, 18)
        Me.Label113.TabIndex = 662
        Me.Label113.Text = ":"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.BackColor = System.Drawing.Color.Transparent
        Me.Label114.Location = New System.Drawing.Point(11, 122)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(182, 23)
        Me.Label114.TabIndex = 661
        Me.Label114.Text = "No. SK Pemberhentian"
        '
        'Tubel_NoSK
        '
        Me.Tubel_NoSK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tubel_NoSK.BackColor = System.Drawing.Color.White
        Me.Tubel_NoSK.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tubel_NoSK.Location = New System.Drawing.Point(225, 54)
        Me.Tubel_NoSK.MaxLength = 100
        Me.Tubel_NoSK.Name = "Tubel_NoSK"
        Me.Tubel_NoSK.Size = New System.Drawing.Size(383, 29)
        Me.Tubel_NoSK.TabIndex = 649
        '
        'Button8
        '
        Me.Button8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Image = CType(resources.GetObject("Button8.Image"), System.Drawing.Image)
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.Location = New System.Drawing.Point(403, 289)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(98, 43)
        Me.Button8.TabIndex = 648
        Me.Button8.Text = "     &Batal"
        Me.ToolTip1.SetToolTip(Me.Button8, "Batal atau refresh data")
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.Color.Transparent
        Me.Label92.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.Red
        Me.Label92.Location = New System.Drawing.Point(11, 289)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(526, 57)
        Me.Label92.TabIndex = 644
        Me.Label92.Text = "Catatan : " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1. Data tidak boleh kosong (*)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Silahkan posting d" & _
            "ata dengan benar, mulai lah positing dari data awal dan terakhir"
        '
        'Tubel_Save
        '
        Me.Tubel_Save.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tubel_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Tubel_Save.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tubel_Save.Image = CType(resources.GetObject("Tubel_Save.Image"), System.Drawing.Image)
        Me.Tubel_Save.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Tubel_Save.Location = New System.Drawing.Point(509, 289)
        Me.Tubel_Save.Name = "Tubel_Save"
        Me.Tubel_Save.Size = New System.Drawing.Size(100, 43)
        Me.Tubel_Save.TabIndex = 643
        Me.Tubel_Save.Text = "  &Simpan"
        Me.ToolTip1.SetToolTip(Me.Tubel_Save, "Simpan")
        Me.Tubel_Save.UseVisualStyleBackColor = True
        '
        'Tubel_Keterangan
        '
        Me.Tubel_Keterangan.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tubel_Keterangan.BackColor = System.Drawing.Color.White
        Me.Tubel_Keterangan.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tubel_Keterangan.Location = New System.Drawing.Point(225, 185)
        Me.Tubel_Keterangan.MaxLength = 100
        Me.Tubel_Keterangan.Multiline = True
        Me.Tubel_Keterangan.Name = "Tubel_Keterangan"
        Me.Tubel_Keterangan.Size = New System.Drawing.Size(254, 27)
        Me.Tubel_Keterangan.TabIndex = 633
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.BackColor = System.Drawing.Color.Transparent
        Me.Label112.Location = New System.Drawing.Point(10, 188)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(166, 23)
        Me.Label112.TabIndex = 631
        Me.Label112.Text = "Sumber Pembiayaan"
        '
        'Label123
        '
        Me.Label123.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label123.AutoSize = True
        Me.Label123.BackColor = System.Drawing.Color.Transparent
        Me.Label123.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(209, 59)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(12, 18)
        Me.Label123.TabIndex = 614
        Me.Label123.Text = ":"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.BackColor = System.Drawing.Color.Transparent
        Me.Label124.Location = New System.Drawing.Point(9, 57)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(113, 23)
        Me.Label124.TabIndex = 613
        Me.Label124.Tag = "No. SK"
        Me.Label124.Text = "No. SK  Tubel"
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.Controls.Add(Me.Tubel_Tgl_Akhir)
        Me.Panel4.Controls.Add(Me.Label64)
        Me.Panel4.Controls.Add(Me.Tubel_Tgl_Awal)
        Me.Panel4.Location = New System.Drawing.Point(217, 147)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(341, 35)
        Me.Panel4.TabIndex = 676
        '
        'Tubel_Tgl_Akhir
        '
        Me.Tubel_Tgl_Akhir.CustomFormat = "dd MMM yyyy"
        Me.Tubel_Tgl_Akhir.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Tubel_Tgl_Akhir.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Tubel_Tgl_Akhir.Location = New System.Drawing.Point(174, 6)
        Me.Tubel_Tgl_Akhir.Name = "Tubel_Tgl_Akhir"
        Me.Tubel_Tgl_Akhir.ShowCheckBox = True
        Me.Tubel_Tgl_Akhir.Size = New System.Drawing.Size(152, 29)
        Me.Tubel_Tgl_Akhir.TabIndex = 678
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Location = New System.Drawing.Point(143, 9)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(34, 23)
        Me.Label64.TabIndex = 677
        Me.Label64.Text = "s/d"
        '
        'Tubel_Tgl_Awal
        '
        Me.Tubel_Tgl_Awal.CustomFormat = "dd MMM yyyy"
        Me.Tubel_Tgl_Awal.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Tubel_Tgl_Awal.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Tubel_Tgl_Awal.Location = New System.Drawing.Point(8, 6)
        Me.Tubel_Tgl_Awal.Name = "Tubel_Tgl_Awal"
        Me.Tubel_Tgl_Awal.ShowCheckBox = True
        Me.Tubel_Tgl_Awal.Size = New System.Drawing.Size(134, 29)
        Me.Tubel_Tgl_Awal.TabIndex = 676
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.DgSerdos)
        Me.TabPage5.Controls.Add(Me.BtnSerdos)
        Me.TabPage5.Controls.Add(Me.TxttanggalSerdos)
        Me.TabPage5.Controls.Add(Me.Label138)
        Me.TabPage5.Controls.Add(Me.Label139)
        Me.TabPage5.Controls.Add(Me.Label134)
        Me.TabPage5.Controls.Add(Me.TxtBidangIlmuSerdos)
        Me.TabPage5.Controls.Add(Me.Label135)
        Me.TabPage5.Controls.Add(Me.Label136)
        Me.TabPage5.Controls.Add(Me.TxtNoSertifikatSerdos)
        Me.TabPage5.Controls.Add(Me.Label137)
        Me.TabPage5.Location = New System.Drawing.Point(4, 30)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(631, 608)
        Me.TabPage5.TabIndex = 7
        Me.TabPage5.Text = "Sertifikasi Dosen"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'DgSerdos
        '
        Me.DgSerdos.AllowUserToAddRows = False
        Me.DgSerdos.AllowUserToDeleteRows = False
        Me.DgSerdos.AllowUserToResizeColumns = False
        Me.DgSerdos.AllowUserToResizeRows = False
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.DgSerdos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.DgSerdos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DgSerdos.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.DgSerdos.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DgSerdos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgSerdos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.Column52})
        Me.DgSerdos.GridColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DgSerdos.Location = New System.Drawing.Point(-2, 128)
        Me.DgSerdos.Name = "DgSerdos"
        Me.DgSerdos.RowHeadersWidth = 10
        Me.DgSerdos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgSerdos.Size = New System.Drawing.Size(634, 484)
        Me.DgSerdos.TabIndex = 696
        Me.ToolTip1.SetToolTip(Me.DgSerdos, "Riwayat keluarga Suami/Istri")
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn36.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn36.Frozen = True
        Me.DataGridViewTextBoxColumn36.HeaderText = "No."
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.Width = 40
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.Frozen = True
        Me.DataGridViewTextBoxColumn40.HeaderText = "No.Sertifikat"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.Width = 200
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.HeaderText = "Tanggal"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.Width = 150
        '
        'Column52
        '
        Me.Column52.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column52.HeaderText = "Bidang Ilmu"
        Me.Column52.Name = "Column52"
        '
        'BtnSerdos
        '
        Me.BtnSerdos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSerdos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnSerdos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSerdos.Image = CType(resources.GetObject("BtnSerdos.Image"), System.Drawing.Image)
        Me.BtnSerdos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnSerdos.Location = New System.Drawing.Point(288, 84)
        Me.BtnSerdos.Name = "BtnSerdos"
        Me.BtnSerdos.Size = New System.Drawing.Size(100, 29)
        Me.BtnSerdos.TabIndex = 695
        Me.BtnSerdos.Text = "  &Simpan"
        Me.ToolTip1.SetToolTip(Me.BtnSerdos, "Simpan")
        Me.BtnSerdos.UseVisualStyleBackColor = True
        '
        'TxttanggalSerdos
        '
        Me.TxttanggalSerdos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxttanggalSerdos.CustomFormat = "dd MMM yyyy"
        Me.TxttanggalSerdos.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.TxttanggalSerdos.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.TxttanggalSerdos.Location = New System.Drawing.Point(148, 87)
        Me.TxttanggalSerdos.Name = "TxttanggalSerdos"
        Me.TxttanggalSerdos.ShowCheckBox = True
        Me.TxttanggalSerdos.Size = New System.Drawing.Size(134, 29)
        Me.TxttanggalSerdos.TabIndex = 692
        '
        'Label138
        '
        Me.Label138.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label138.AutoSize = True
        Me.Label138.BackColor = System.Drawing.Color.Transparent
        Me.Label138.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(133, 52)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(12, 18)
        Me.Label138.TabIndex = 694
        Me.Label138.Text = ":"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.BackColor = System.Drawing.Color.Transparent
        Me.Label139.Location = New System.Drawing.Point(15, 87)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(69, 23)
        Me.Label139.TabIndex = 693
        Me.Label139.Text = "Tanggal"
        '
        'Label134
        '
        Me.Label134.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label134.AutoSize = True
        Me.Label134.BackColor = System.Drawing.Color.Transparent
        Me.Label134.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(133, 89)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(12, 18)
        Me.Label134.TabIndex = 691
        Me.Label134.Text = ":"
        '
        'TxtBidangIlmuSerdos
        '
        Me.TxtBidangIlmuSerdos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtBidangIlmuSerdos.BackColor = System.Drawing.Color.White
        Me.TxtBidangIlmuSerdos.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBidangIlmuSerdos.Location = New System.Drawing.Point(148, 52)
        Me.TxtBidangIlmuSerdos.MaxLength = 100
        Me.TxtBidangIlmuSerdos.Multiline = True
        Me.TxtBidangIlmuSerdos.Name = "TxtBidangIlmuSerdos"
        Me.TxtBidangIlmuSerdos.Size = New System.Drawing.Size(383, 27)
        Me.TxtBidangIlmuSerdos.TabIndex = 690
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.BackColor = System.Drawing.Color.Transparent
        Me.Label135.Location = New System.Drawing.Point(15, 52)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(102, 23)
        Me.Label135.TabIndex = 689
        Me.Label135.Text = "Bidang Ilmu"
        '
        'Label136
        '
        Me.Label136.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label136.AutoSize = True
        Me.Label136.BackColor = System.Drawing.Color.Transparent
        Me.Label136.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(133, 24)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(12, 18)
        Me.Label136.TabIndex = 688
        Me.Label136.Text = ":"
        '
        'TxtNoSertifikatSerdos
        '
        Me.TxtNoSertifikatSerdos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtNoSertifikatSerdos.BackColor = System.Drawing.Color.White
        Me.TxtNoSertifikatSerdos.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNoSertifikatSerdos.Location = New System.Drawing.Point(148, 19)
        Me.TxtNoSertifikatSerdos.MaxLength = 100
        Me.TxtNoSertifikatSerdos.Multiline = True
        Me.TxtNoSertifikatSerdos.Name = "TxtNoSertifikatSerdos"
        Me.TxtNoSertifikatSerdos.Size = New System.Drawing.Size(254, 27)
        Me.TxtNoSertifikatSerdos.TabIndex = 687
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.BackColor = System.Drawing.Color.Transparent
        Me.Label137.Location = New System.Drawing.Point(15, 22)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(108, 23)
        Me.Label137.TabIndex = 686
        Me.Label137.Text = "No. Sertifikat"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.CmbTahun)
        Me.TabPage8.Controls.Add(Me.DgaryaIlmiah)
        Me.TabPage8.Controls.Add(Me.Label157)
        Me.TabPage8.Controls.Add(Me.Button5)
        Me.TabPage8.Controls.Add(Me.Label158)
        Me.TabPage8.Controls.Add(Me.Label159)
        Me.TabPage8.Controls.Add(Me.TxtLokasi)
        Me.TabPage8.Controls.Add(Me.Label151)
        Me.TabPage8.Controls.Add(Me.A3)
        Me.TabPage8.Controls.Add(Me.TxtPengelenggara)
        Me.TabPage8.Controls.Add(Me.TxtEdisi)
        Me.TabPage8.Controls.Add(Me.Label145)
        Me.TabPage8.Controls.Add(Me.A2)
        Me.TabPage8.Controls.Add(Me.TxtUrl)
        Me.TabPage8.Controls.Add(Me.Label155)
        Me.TabPage8.Controls.Add(Me.Label156)
        Me.TabPage8.Controls.Add(Me.Label154)
        Me.TabPage8.Controls.Add(Me.CmbBulan)
        Me.TabPage8.Controls.Add(Me.Label152)
        Me.TabPage8.Controls.Add(Me.Label153)
        Me.TabPage8.Controls.Add(Me.TxtVolume)
        Me.TabPage8.Controls.Add(Me.Label150)
        Me.TabPage8.Controls.Add(Me.Volume)
        Me.TabPage8.Controls.Add(Me.TxtISBN)
        Me.TabPage8.Controls.Add(Me.Label148)
        Me.TabPage8.Controls.Add(Me.Label149)
        Me.TabPage8.Controls.Add(Me.TxtJudulArtikel)
        Me.TabPage8.Controls.Add(Me.TxtNamaJurnal)
        Me.TabPage8.Controls.Add(Me.Label146)
        Me.TabPage8.Controls.Add(Me.Label147)
        Me.TabPage8.Controls.Add(Me.Label144)
        Me.TabPage8.Controls.Add(Me.A1)
        Me.TabPage8.Controls.Add(Me.CmbTipeData)
        Me.TabPage8.Controls.Add(Me.Label142)
        Me.TabPage8.Controls.Add(Me.Label143)
        Me.TabPage8.Controls.Add(Me.Label140)
        Me.TabPage8.Controls.Add(Me.Label141)
        Me.TabPage8.Controls.Add(Me.CmbJenisData)
        Me.TabPage8.Location = New System.Drawing.Point(4, 30)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(631, 608)
        Me.TabPage8.TabIndex = 8
        Me.TabPage8.Text = "Karya Ilmiah"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'DgaryaIlmiah
        '
        Me.DgaryaIlmiah.AllowUserToAddRows = False
        Me.DgaryaIlmiah.AllowUserToDeleteRows = False
        Me.DgaryaIlmiah.AllowUserToResizeColumns = False
        Me.DgaryaIlmiah.AllowUserToResizeRows = False
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.DgaryaIlmiah.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        Me.DgaryaIlmiah.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DgaryaIlmiah.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.DgaryaIlmiah.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DgaryaIlmiah.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgaryaIlmiah.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.Column53, Me.Column54, Me.Column55, Me.Column56, Me.Column57})
        Me.DgaryaIlmiah.GridColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DgaryaIlmiah.Location = New System.Drawing.Point(-2, 430)
        Me.DgaryaIlmiah.Name = "DgaryaIlmiah"
        Me.DgaryaIlmiah.RowHeadersWidth = 10
        Me.DgaryaIlmiah.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgaryaIlmiah.Size = New System.Drawing.Size(634, 182)
        Me.DgaryaIlmiah.TabIndex = 720
        Me.ToolTip1.SetToolTip(Me.DgaryaIlmiah, "Riwayat keluarga Suami/Istri")
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn44.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn44.Frozen = True
        Me.DataGridViewTextBoxColumn44.HeaderText = "No."
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.Width = 40
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.Frozen = True
        Me.DataGridViewTextBoxColumn45.HeaderText = "Jenis Data"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.HeaderText = "Tipe Data"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.Width = 200
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.HeaderText = "Nama"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        '
        'Column53
        '
        Me.Column53.HeaderText = "Judul"
        Me.Column53.Name = "Column53"
        '
        'Column54
        '
        Me.Column54.HeaderText = "ISSN/.ISBN"
        Me.Column54.Name = "Column54"
        '
        'Column55
        '
        Me.Column55.HeaderText = "Volume"
        Me.Column55.Name = "Column55"
        '
        'Column56
        '
        Me.Column56.HeaderText = "No.Edisi"
        Me.Column56.Name = "Column56"
        '
        'Column57
        '
        Me.Column57.HeaderText = "Bulan - Tahun"
        Me.Column57.Name = "Column57"
        Me.Column57.Width = 130
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.BackColor = System.Drawing.Color.Transparent
        Me.Label157.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.ForeColor = System.Drawing.Color.Red
        Me.Label157.Location = New System.Drawing.Point(14, 369)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(526, 57)
        Me.Label157.TabIndex = 718
        Me.Label157.Text = "Catatan : " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1. Data tidak boleh kosong (*)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Silahkan posting d" & _
            "ata dengan benar, mulai lah positing dari data awal dan terakhir"
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(509, 369)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(100, 43)
        Me.Button5.TabIndex = 717
        Me.Button5.Text = "  &Simpan"
        Me.ToolTip1.SetToolTip(Me.Button5, "Simpan")
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.BackColor = System.Drawing.Color.Transparent
        Me.Label158.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(155, 280)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(12, 18)
        Me.Label158.TabIndex = 716
        Me.Label158.Text = ":"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.BackColor = System.Drawing.Color.Transparent
        Me.Label159.Location = New System.Drawing.Point(14, 278)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(186, 23)
        Me.Label159.TabIndex = 715
        Me.Label159.Text = "Tanggal Penyelenggara"
        '
        'TxtLokasi
        '
        Me.TxtLokasi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtLokasi.Location = New System.Drawing.Point(171, 306)
        Me.TxtLokasi.Name = "TxtLokasi"
        Me.TxtLokasi.Size = New System.Drawing.Size(436, 29)
        Me.TxtLokasi.TabIndex = 714
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.BackColor = System.Drawing.Color.Transparent
        Me.Label151.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(155, 311)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(12, 18)
        Me.Label151.TabIndex = 713
        Me.Label151.Text = ":"
        '
        'A3
        '
        Me.A3.AutoSize = True
        Me.A3.BackColor = System.Drawing.Color.Transparent
        Me.A3.Location = New System.Drawing.Point(14, 311)
        Me.A3.Name = "A3"
        Me.A3.Size = New System.Drawing.Size(173, 23)
        Me.A3.TabIndex = 712
        Me.A3.Text = "Lokasi Penyelenggara"
        '
        'TxtPengelenggara
        '
        Me.TxtPengelenggara.Location = New System.Drawing.Point(171, 274)
        Me.TxtPengelenggara.Name = "TxtPengelenggara"
        Me.TxtPengelenggara.Size = New System.Drawing.Size(271, 29)
        Me.TxtPengelenggara.TabIndex = 711
        '
        'TxtEdisi
        '
        Me.TxtEdisi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtEdisi.Location = New System.Drawing.Point(171, 210)
        Me.TxtEdisi.Name = "TxtEdisi"
        Me.TxtEdisi.Size = New System.Drawing.Size(436, 29)
        Me.TxtEdisi.TabIndex = 710
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.BackColor = System.Drawing.Color.Transparent
        Me.Label145.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(155, 215)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(12, 18)
        Me.Label145.TabIndex = 709
        Me.Label145.Text = ":"
        '
        'A2
        '
        Me.A2.AutoSize = True
        Me.A2.BackColor = System.Drawing.Color.Transparent
        Me.A2.Location = New System.Drawing.Point(14, 215)
        Me.A2.Name = "A2"
        Me.A2.Size = New System.Drawing.Size(76, 23)
        Me.A2.TabIndex = 708
        Me.A2.Text = "No. Edisi"
        '
        'TxtUrl
        '
        Me.TxtUrl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtUrl.Location = New System.Drawing.Point(171, 338)
        Me.TxtUrl.Name = "TxtUrl"
        Me.TxtUrl.Size = New System.Drawing.Size(436, 29)
        Me.TxtUrl.TabIndex = 707
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.BackColor = System.Drawing.Color.Transparent
        Me.Label155.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(155, 343)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(12, 18)
        Me.Label155.TabIndex = 706
        Me.Label155.Text = ":"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.BackColor = System.Drawing.Color.Transparent
        Me.Label156.Location = New System.Drawing.Point(14, 341)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(40, 23)
        Me.Label156.TabIndex = 705
        Me.Label156.Text = "URL"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(232, 244)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(17, 23)
        Me.Label154.TabIndex = 704
        Me.Label154.Text = "-"
        '
        'CmbBulan
        '
        Me.CmbBulan.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbBulan.FormattingEnabled = True
        Me.CmbBulan.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.CmbBulan.Location = New System.Drawing.Point(171, 241)
        Me.CmbBulan.Name = "CmbBulan"
        Me.CmbBulan.Size = New System.Drawing.Size(59, 29)
        Me.CmbBulan.TabIndex = 702
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.BackColor = System.Drawing.Color.Transparent
        Me.Label152.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(155, 246)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(12, 18)
        Me.Label152.TabIndex = 701
        Me.Label152.Text = ":"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.BackColor = System.Drawing.Color.Transparent
        Me.Label153.Location = New System.Drawing.Point(14, 246)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(116, 23)
        Me.Label153.TabIndex = 700
        Me.Label153.Text = "Bulan - Tahun"
        '
        'TxtVolume
        '
        Me.TxtVolume.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtVolume.Location = New System.Drawing.Point(171, 179)
        Me.TxtVolume.Name = "TxtVolume"
        Me.TxtVolume.Size = New System.Drawing.Size(436, 29)
        Me.TxtVolume.TabIndex = 699
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.BackColor = System.Drawing.Color.Transparent
        Me.Label150.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.Location = New System.Drawing.Point(155, 184)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(12, 18)
        Me.Label150.TabIndex = 698
        Me.Label150.Text = ":"
        '
        'Volume
        '
        Me.Volume.AutoSize = True
        Me.Volume.BackColor = System.Drawing.Color.Transparent
        Me.Volume.Location = New System.Drawing.Point(14, 184)
        Me.Volume.Name = "Volume"
        Me.Volume.Size = New System.Drawing.Size(68, 23)
        Me.Volume.TabIndex = 697
        Me.Volume.Text = "Volume"
        '
        'TxtISBN
        '
        Me.TxtISBN.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtISBN.Location = New System.Drawing.Point(171, 148)
        Me.TxtISBN.Name = "TxtISBN"
        Me.TxtISBN.Size = New System.Drawing.Size(436, 29)
        Me.TxtISBN.TabIndex = 696
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.BackColor = System.Drawing.Color.Transparent
        Me.Label148.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(155, 153)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(12, 18)
        Me.Label148.TabIndex = 695
        Me.Label148.Text = ":"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.BackColor = System.Drawing.Color.Transparent
        Me.Label149.Location = New System.Drawing.Point(14, 153)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(100, 23)
        Me.Label149.TabIndex = 694
        Me.Label149.Text = "ISSN / ISBN"
        '
        'TxtJudulArtikel
        '
        Me.TxtJudulArtikel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtJudulArtikel.Location = New System.Drawing.Point(171, 117)
        Me.TxtJudulArtikel.Name = "TxtJudulArtikel"
        Me.TxtJudulArtikel.Size = New System.Drawing.Size(436, 29)
        Me.TxtJudulArtikel.TabIndex = 693
        '
        'TxtNamaJurnal
        '
        Me.TxtNamaJurnal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtNamaJurnal.Location = New System.Drawing.Point(171, 84)
        Me.TxtNamaJurnal.Name = "TxtNamaJurnal"
        Me.TxtNamaJurnal.Size = New System.Drawing.Size(436, 29)
        Me.TxtNamaJurnal.TabIndex = 692
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.BackColor = System.Drawing.Color.Transparent
        Me.Label146.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(155, 122)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(12, 18)
        Me.Label146.TabIndex = 691
        Me.Label146.Text = ":"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.BackColor = System.Drawing.Color.Transparent
        Me.Label147.Location = New System.Drawing.Point(14, 120)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(103, 23)
        Me.Label147.TabIndex = 690
        Me.Label147.Text = "Judul Artikel"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.BackColor = System.Drawing.Color.Transparent
        Me.Label144.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(155, 89)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(12, 18)
        Me.Label144.TabIndex = 689
        Me.Label144.Text = ":"
        '
        'A1
        '
        Me.A1.AutoSize = True
        Me.A1.BackColor = System.Drawing.Color.Transparent
        Me.A1.Location = New System.Drawing.Point(14, 86)
        Me.A1.Name = "A1"
        Me.A1.Size = New System.Drawing.Size(106, 23)
        Me.A1.TabIndex = 688
        Me.A1.Text = "Nama Jurnal"
        '
        'CmbTipeData
        '
        Me.CmbTipeData.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbTipeData.FormattingEnabled = True
        Me.CmbTipeData.Items.AddRange(New Object() {"JURNAL", "SEMINAR", "BUKA"})
        Me.CmbTipeData.Location = New System.Drawing.Point(171, 49)
        Me.CmbTipeData.Name = "CmbTipeData"
        Me.CmbTipeData.Size = New System.Drawing.Size(375, 29)
        Me.CmbTipeData.TabIndex = 687
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.BackColor = System.Drawing.Color.Transparent
        Me.Label142.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(155, 51)
    End Sub

End Class
