<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmKP4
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmKP4))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.txt_nip_kp4 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_nama_kp4 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_ttl_kp4 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txt_jenkel_kp4 = New System.Windows.Forms.TextBox()
        Me.txt_agama_kp4 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txt_status_peg_kp4 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txt_jab_kp4 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txt_fungsional_kp4 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txt_gol_kp4 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txt_unit_kp4 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.txt_maskersel_bln_kp4 = New System.Windows.Forms.TextBox()
        Me.txt_maskersel_thn_kp4 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txt_maskertam_bln_kp4 = New System.Windows.Forms.TextBox()
        Me.txt_maskertam_thn_kp4 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txt_masker_bulan_kp4 = New System.Windows.Forms.TextBox()
        Me.txt_masker_tahun_kp4 = New System.Windows.Forms.TextBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txt_alamat_kp4 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txt_gapok_kp4 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.btn_btl = New System.Windows.Forms.Button()
        Me.btn_simpan = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DgSUAMI_ISTRI = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TxtPekerjaan = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TxtTglMenikah = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TxtStatusKeluarga = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.TxtTglLahir = New System.Windows.Forms.TextBox()
        Me.txt_pensiun_kp4 = New System.Windows.Forms.TextBox()
        Me.txt_hasil_kp4 = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TxtNama = New System.Windows.Forms.TextBox()
        Me.btn_add_kp4 = New System.Windows.Forms.Button()
        Me.CbData = New System.Windows.Forms.ComboBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txt_pekerjaan_lain_kp4 = New System.Windows.Forms.TextBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DgSUAMI_ISTRI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txt_nip_kp4
        '
        Me.txt_nip_kp4.BackColor = System.Drawing.Color.Azure
        Me.txt_nip_kp4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_nip_kp4.Location = New System.Drawing.Point(154, 49)
        Me.txt_nip_kp4.MaxLength = 18
        Me.txt_nip_kp4.Name = "txt_nip_kp4"
        Me.txt_nip_kp4.ReadOnly = True
        Me.txt_nip_kp4.Size = New System.Drawing.Size(283, 25)
        Me.txt_nip_kp4.TabIndex = 498
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(142, 88)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(10, 15)
        Me.Label23.TabIndex = 497
        Me.Label23.Text = ":"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Location = New System.Drawing.Point(17, 86)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(115, 17)
        Me.Label24.TabIndex = 496
        Me.Label24.Text = "Tempat / Tgl Lahir"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(142, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(10, 15)
        Me.Label5.TabIndex = 495
        Me.Label5.Text = ":"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(17, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 17)
        Me.Label1.TabIndex = 494
        Me.Label1.Text = "Nama Lengkap"
        '
        'txt_nama_kp4
        '
        Me.txt_nama_kp4.BackColor = System.Drawing.Color.Azure
        Me.txt_nama_kp4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_nama_kp4.Location = New System.Drawing.Point(154, 16)
        Me.txt_nama_kp4.MaxLength = 100
        Me.txt_nama_kp4.Name = "txt_nama_kp4"
        Me.txt_nama_kp4.ReadOnly = True
        Me.txt_nama_kp4.Size = New System.Drawing.Size(283, 25)
        Me.txt_nama_kp4.TabIndex = 493
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(142, 122)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(10, 15)
        Me.Label2.TabIndex = 500
        Me.Label2.Text = ":"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(17, 120)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 17)
        Me.Label3.TabIndex = 499
        Me.Label3.Text = "Jenis Kelamin"
        '
        'txt_ttl_kp4
        '
        Me.txt_ttl_kp4.BackColor = System.Drawing.Color.Azure
        Me.txt_ttl_kp4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_ttl_kp4.Location = New System.Drawing.Point(154, 83)
        Me.txt_ttl_kp4.MaxLength = 18
        Me.txt_ttl_kp4.Name = "txt_ttl_kp4"
        Me.txt_ttl_kp4.ReadOnly = True
        Me.txt_ttl_kp4.Size = New System.Drawing.Size(283, 25)
        Me.txt_ttl_kp4.TabIndex = 501
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(17, 52)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(28, 17)
        Me.Label4.TabIndex = 502
        Me.Label4.Text = "NIP"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(142, 54)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(10, 15)
        Me.Label6.TabIndex = 503
        Me.Label6.Text = ":"
        '
        'txt_jenkel_kp4
        '
        Me.txt_jenkel_kp4.BackColor = System.Drawing.Color.Azure
        Me.txt_jenkel_kp4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_jenkel_kp4.Location = New System.Drawing.Point(154, 115)
        Me.txt_jenkel_kp4.MaxLength = 18
        Me.txt_jenkel_kp4.Name = "txt_jenkel_kp4"
        Me.txt_jenkel_kp4.ReadOnly = True
        Me.txt_jenkel_kp4.Size = New System.Drawing.Size(283, 25)
        Me.txt_jenkel_kp4.TabIndex = 504
        '
        'txt_agama_kp4
        '
        Me.txt_agama_kp4.BackColor = System.Drawing.Color.Azure
        Me.txt_agama_kp4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_agama_kp4.Location = New System.Drawing.Point(154, 147)
        Me.txt_agama_kp4.MaxLength = 18
        Me.txt_agama_kp4.Name = "txt_agama_kp4"
        Me.txt_agama_kp4.ReadOnly = True
        Me.txt_agama_kp4.Size = New System.Drawing.Size(283, 25)
        Me.txt_agama_kp4.TabIndex = 507
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(142, 154)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(10, 15)
        Me.Label7.TabIndex = 506
        Me.Label7.Text = ":"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(17, 152)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(49, 17)
        Me.Label8.TabIndex = 505
        Me.Label8.Text = "Agama"
        '
        'txt_status_peg_kp4
        '
        Me.txt_status_peg_kp4.BackColor = System.Drawing.Color.White
        Me.txt_status_peg_kp4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_status_peg_kp4.Location = New System.Drawing.Point(154, 179)
        Me.txt_status_peg_kp4.MaxLength = 100
        Me.txt_status_peg_kp4.Name = "txt_status_peg_kp4"
        Me.txt_status_peg_kp4.Size = New System.Drawing.Size(283, 25)
        Me.txt_status_peg_kp4.TabIndex = 510
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(142, 186)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(10, 15)
        Me.Label9.TabIndex = 509
        Me.Label9.Text = ":"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(17, 184)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(125, 17)
        Me.Label10.TabIndex = 508
        Me.Label10.Text = "Status Kepegawaian"
        '
        'txt_jab_kp4
        '
        Me.txt_jab_kp4.BackColor = System.Drawing.Color.White
        Me.txt_jab_kp4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_jab_kp4.Location = New System.Drawing.Point(154, 210)
        Me.txt_jab_kp4.MaxLength = 100
        Me.txt_jab_kp4.Name = "txt_jab_kp4"
        Me.txt_jab_kp4.Size = New System.Drawing.Size(283, 25)
        Me.txt_jab_kp4.TabIndex = 513
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(142, 215)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(10, 15)
        Me.Label11.TabIndex = 512
        Me.Label11.Text = ":"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(17, 213)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(112, 17)
        Me.Label12.TabIndex = 511
        Me.Label12.Text = "Jabatan Struktural"
        '
        'txt_fungsional_kp4
        '
        Me.txt_fungsional_kp4.BackColor = System.Drawing.Color.White
        Me.txt_fungsional_kp4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_fungsional_kp4.Location = New System.Drawing.Point(154, 241)
        Me.txt_fungsional_kp4.MaxLength = 100
        Me.txt_fungsional_kp4.Name = "txt_fungsional_kp4"
        Me.txt_fungsional_kp4.Size = New System.Drawing.Size(283, 25)
        Me.txt_fungsional_kp4.TabIndex = 516
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(142, 246)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(10, 15)
        Me.Label13.TabIndex = 515
        Me.Label13.Text = ":"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(17, 244)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(70, 17)
        Me.Label14.TabIndex = 514
        Me.Label14.Text = "Fungsional"
        '
        'txt_gol_kp4
        '
        Me.txt_gol_kp4.BackColor = System.Drawing.Color.White
        Me.txt_gol_kp4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_gol_kp4.Location = New System.Drawing.Point(154, 272)
        Me.txt_gol_kp4.MaxLength = 100
        Me.txt_gol_kp4.Name = "txt_gol_kp4"
        Me.txt_gol_kp4.Size = New System.Drawing.Size(283, 25)
        Me.txt_gol_kp4.TabIndex = 519
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(142, 277)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(10, 15)
        Me.Label15.TabIndex = 518
        Me.Label15.Text = ":"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(17, 275)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(87, 17)
        Me.Label16.TabIndex = 517
        Me.Label16.Text = "Pangkat / Gol"
        '
        'txt_unit_kp4
        '
        Me.txt_unit_kp4.BackColor = System.Drawing.Color.White
        Me.txt_unit_kp4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_unit_kp4.Location = New System.Drawing.Point(154, 303)
        Me.txt_unit_kp4.MaxLength = 100
        Me.txt_unit_kp4.Name = "txt_unit_kp4"
        Me.txt_unit_kp4.Size = New System.Drawing.Size(283, 25)
        Me.txt_unit_kp4.TabIndex = 522
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(142, 308)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(10, 15)
        Me.Label17.TabIndex = 521
        Me.Label17.Text = ":"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(17, 306)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(65, 17)
        Me.Label18.TabIndex = 520
        Me.Label18.Text = "Unit Kerja"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label50)
        Me.GroupBox1.Controls.Add(Me.Panel3)
        Me.GroupBox1.Controls.Add(Me.txt_maskersel_bln_kp4)
        Me.GroupBox1.Controls.Add(Me.txt_maskersel_thn_kp4)
        Me.GroupBox1.Controls.Add(Me.Label51)
        Me.GroupBox1.Controls.Add(Me.TextBox6)
        Me.GroupBox1.Controls.Add(Me.Label48)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.txt_maskertam_bln_kp4)
        Me.GroupBox1.Controls.Add(Me.txt_maskertam_thn_kp4)
        Me.GroupBox1.Controls.Add(Me.Label49)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.Label88)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.txt_masker_bulan_kp4)
        Me.GroupBox1.Controls.Add(Me.txt_masker_tahun_kp4)
        Me.GroupBox1.Controls.Add(Me.Label87)
        Me.GroupBox1.Controls.Add(Me.TextBox11)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Location = New System.Drawing.Point(19, 390)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(418, 131)
        Me.GroupBox1.TabIndex = 523
        Me.GroupBox1.TabStop = False
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Azure
        Me.Label50.Location = New System.Drawing.Point(363, 92)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(39, 17)
        Me.Label50.TabIndex = 682
        Me.Label50.Text = "Bulan"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Gray
        Me.Panel3.Location = New System.Drawing.Point(284, 88)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1, 24)
        Me.Panel3.TabIndex = 681
        '
        'txt_maskersel_bln_kp4
        '
        Me.txt_maskersel_bln_kp4.BackColor = System.Drawing.Color.Azure
        Me.txt_maskersel_bln_kp4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_maskersel_bln_kp4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_maskersel_bln_kp4.Location = New System.Drawing.Point(290, 91)
        Me.txt_maskersel_bln_kp4.MaxLength = 2
        Me.txt_maskersel_bln_kp4.Name = "txt_maskersel_bln_kp4"
        Me.txt_maskersel_bln_kp4.Size = New System.Drawing.Size(67, 18)
        Me.txt_maskersel_bln_kp4.TabIndex = 680
        Me.txt_maskersel_bln_kp4.Text = "00"
        '
        'txt_maskersel_thn_kp4
        '
        Me.txt_maskersel_thn_kp4.BackColor = System.Drawing.Color.Azure
        Me.txt_maskersel_thn_kp4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_maskersel_thn_kp4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_maskersel_thn_kp4.Location = New System.Drawing.Point(174, 91)
        Me.txt_maskersel_thn_kp4.MaxLength = 2
        Me.txt_maskersel_thn_kp4.Name = "txt_maskersel_thn_kp4"
        Me.txt_maskersel_thn_kp4.Size = New System.Drawing.Size(62, 18)
        Me.txt_maskersel_thn_kp4.TabIndex = 679
        Me.txt_maskersel_thn_kp4.Text = "00"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Azure
        Me.Label51.Location = New System.Drawing.Point(238, 91)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(43, 17)
        Me.Label51.TabIndex = 678
        Me.Label51.Text = "Tahun"
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.Azure
        Me.TextBox6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(169, 88)
        Me.TextBox6.MaxLength = 30
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(236, 25)
        Me.TextBox6.TabIndex = 677
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.White
        Me.Label48.Location = New System.Drawing.Point(363, 60)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(39, 17)
        Me.Label48.TabIndex = 676
        Me.Label48.Text = "Bulan"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DarkGray
        Me.Panel1.Location = New System.Drawing.Point(284, 56)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1, 24)
        Me.Panel1.TabIndex = 675
        '
        'txt_maskertam_bln_kp4
        '
        Me.txt_maskertam_bln_kp4.BackColor = System.Drawing.Color.White
        Me.txt_maskertam_bln_kp4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_maskertam_bln_kp4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_maskertam_bln_kp4.Location = New System.Drawing.Point(290, 59)
        Me.txt_maskertam_bln_kp4.MaxLength = 2
        Me.txt_maskertam_bln_kp4.Name = "txt_maskertam_bln_kp4"
        Me.txt_maskertam_bln_kp4.Size = New System.Drawing.Size(67, 18)
        Me.txt_maskertam_bln_kp4.TabIndex = 674
        Me.txt_maskertam_bln_kp4.Text = "00"
        '
        'txt_maskertam_thn_kp4
        '
        Me.txt_maskertam_thn_kp4.BackColor = System.Drawing.Color.White
        Me.txt_maskertam_thn_kp4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_maskertam_thn_kp4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_maskertam_thn_kp4.Location = New System.Drawing.Point(174, 59)
        Me.txt_maskertam_thn_kp4.MaxLength = 2
        Me.txt_maskertam_thn_kp4.Name = "txt_maskertam_thn_kp4"
        Me.txt_maskertam_thn_kp4.Size = New System.Drawing.Size(62, 18)
        Me.txt_maskertam_thn_kp4.TabIndex = 673
        Me.txt_maskertam_thn_kp4.Text = "00"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(238, 59)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(43, 17)
        Me.Label49.TabIndex = 672
        Me.Label49.Text = "Tahun"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.White
        Me.TextBox3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(169, 56)
        Me.TextBox3.MaxLength = 30
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(236, 25)
        Me.TextBox3.TabIndex = 671
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.White
        Me.Label88.Location = New System.Drawing.Point(363, 28)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(39, 17)
        Me.Label88.TabIndex = 670
        Me.Label88.Text = "Bulan"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.DarkGray
        Me.Panel2.Location = New System.Drawing.Point(284, 24)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1, 24)
        Me.Panel2.TabIndex = 669
        '
        'txt_masker_bulan_kp4
        '
        Me.txt_masker_bulan_kp4.BackColor = System.Drawing.Color.White
        Me.txt_masker_bulan_kp4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_masker_bulan_kp4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_masker_bulan_kp4.Location = New System.Drawing.Point(290, 27)
        Me.txt_masker_bulan_kp4.MaxLength = 2
        Me.txt_masker_bulan_kp4.Name = "txt_masker_bulan_kp4"
        Me.txt_masker_bulan_kp4.Size = New System.Drawing.Size(67, 18)
        Me.txt_masker_bulan_kp4.TabIndex = 668
        Me.txt_masker_bulan_kp4.Text = "00"
        '
        'txt_masker_tahun_kp4
        '
        Me.txt_masker_tahun_kp4.BackColor = System.Drawing.Color.White
        Me.txt_masker_tahun_kp4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_masker_tahun_kp4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_masker_tahun_kp4.Location = New System.Drawing.Point(174, 27)
        Me.txt_masker_tahun_kp4.MaxLength = 2
        Me.txt_masker_tahun_kp4.Name = "txt_masker_tahun_kp4"
        Me.txt_masker_tahun_kp4.Size = New System.Drawing.Size(62, 18)
        Me.txt_masker_tahun_kp4.TabIndex = 667
        Me.txt_masker_tahun_kp4.Text = "00"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.Color.White
        Me.Label87.Location = New System.Drawing.Point(238, 27)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(43, 17)
        Me.Label87.TabIndex = 666
        Me.Label87.Text = "Tahun"
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.White
        Me.TextBox11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(169, 24)
        Me.TextBox11.MaxLength = 30
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(236, 25)
        Me.TextBox11.TabIndex = 665
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(153, 93)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(10, 15)
        Me.Label30.TabIndex = 539
        Me.Label30.Text = ":"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(153, 61)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(10, 15)
        Me.Label29.TabIndex = 538
        Me.Label29.Text = ":"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(153, 28)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(10, 15)
        Me.Label28.TabIndex = 537
        Me.Label28.Text = ":"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Location = New System.Drawing.Point(13, 92)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(141, 17)
        Me.Label27.TabIndex = 533
        Me.Label27.Text = "Masa Kerja Seluruhnya"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Location = New System.Drawing.Point(13, 59)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(139, 17)
        Me.Label26.TabIndex = 532
        Me.Label26.Text = "Masa Kerja Tambahan"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Location = New System.Drawing.Point(13, 27)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(74, 17)
        Me.Label25.TabIndex = 531
        Me.Label25.Text = "Masa Kerja"
        '
        'txt_alamat_kp4
        '
        Me.txt_alamat_kp4.BackColor = System.Drawing.Color.Azure
        Me.txt_alamat_kp4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_alamat_kp4.Location = New System.Drawing.Point(154, 334)
        Me.txt_alamat_kp4.MaxLength = 18
        Me.txt_alamat_kp4.Name = "txt_alamat_kp4"
        Me.txt_alamat_kp4.ReadOnly = True
        Me.txt_alamat_kp4.Size = New System.Drawing.Size(283, 25)
        Me.txt_alamat_kp4.TabIndex = 526
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(142, 339)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(10, 15)
        Me.Label19.TabIndex = 525
        Me.Label19.Text = ":"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Location = New System.Drawing.Point(17, 339)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(48, 17)
        Me.Label20.TabIndex = 524
        Me.Label20.Text = "Alamat"
        '
        'txt_gapok_kp4
        '
        Me.txt_gapok_kp4.BackColor = System.Drawing.Color.White
        Me.txt_gapok_kp4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_gapok_kp4.Location = New System.Drawing.Point(154, 365)
        Me.txt_gapok_kp4.MaxLength = 100
        Me.txt_gapok_kp4.Name = "txt_gapok_kp4"
        Me.txt_gapok_kp4.Size = New System.Drawing.Size(283, 25)
        Me.txt_gapok_kp4.TabIndex = 529
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(142, 370)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(10, 15)
        Me.Label21.TabIndex = 528
        Me.Label21.Text = ":"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Location = New System.Drawing.Point(17, 368)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(69, 17)
        Me.Label22.TabIndex = 527
        Me.Label22.Text = "Gaji Pokok"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Red
        Me.Label31.Location = New System.Drawing.Point(17, 534)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(460, 39)
        Me.Label31.TabIndex = 532
        Me.Label31.Text = "Catatan : " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1. Data tidak boleh kosong (*)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
    "2. Pastikan data KP4 sudah be" & _
    "nar, data yang sudah ditambahkan tidak dapat diperbaiki."
        '
        'btn_btl
        '
        Me.btn_btl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_btl.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_btl.Image = CType(resources.GetObject("btn_btl.Image"), System.Drawing.Image)
        Me.btn_btl.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_btl.Location = New System.Drawing.Point(762, 534)
        Me.btn_btl.Name = "btn_btl"
        Me.btn_btl.Size = New System.Drawing.Size(104, 43)
        Me.btn_btl.TabIndex = 531
        Me.btn_btl.Text = "     &Batal"
        Me.btn_btl.UseVisualStyleBackColor = True
        '
        'btn_simpan
        '
        Me.btn_simpan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_simpan.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_simpan.Image = CType(resources.GetObject("btn_simpan.Image"), System.Drawing.Image)
        Me.btn_simpan.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_simpan.Location = New System.Drawing.Point(878, 534)
        Me.btn_simpan.Name = "btn_simpan"
        Me.btn_simpan.Size = New System.Drawing.Size(110, 43)
        Me.btn_simpan.TabIndex = 530
        Me.btn_simpan.Text = "&Simpan"
        Me.btn_simpan.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.DgSUAMI_ISTRI)
        Me.GroupBox2.Controls.Add(Me.ComboBox4)
        Me.GroupBox2.Controls.Add(Me.ComboBox3)
        Me.GroupBox2.Controls.Add(Me.ComboBox2)
        Me.GroupBox2.Controls.Add(Me.ComboBox1)
        Me.GroupBox2.Controls.Add(Me.TxtPekerjaan)
        Me.GroupBox2.Controls.Add(Me.Label47)
        Me.GroupBox2.Controls.Add(Me.TxtTglMenikah)
        Me.GroupBox2.Controls.Add(Me.Label44)
        Me.GroupBox2.Controls.Add(Me.TxtStatusKeluarga)
        Me.GroupBox2.Controls.Add(Me.Label53)
        Me.GroupBox2.Controls.Add(Me.TxtTglLahir)
        Me.GroupBox2.Controls.Add(Me.txt_pensiun_kp4)
        Me.GroupBox2.Controls.Add(Me.txt_hasil_kp4)
        Me.GroupBox2.Controls.Add(Me.Label45)
        Me.GroupBox2.Controls.Add(Me.TxtNama)
        Me.GroupBox2.Controls.Add(Me.btn_add_kp4)
        Me.GroupBox2.Controls.Add(Me.CbData)
        Me.GroupBox2.Controls.Add(Me.Label42)
        Me.GroupBox2.Controls.Add(Me.Label43)
        Me.GroupBox2.Controls.Add(Me.Label41)
        Me.GroupBox2.Controls.Add(Me.Label40)
        Me.GroupBox2.Controls.Add(Me.Label39)
        Me.GroupBox2.Controls.Add(Me.Label38)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Controls.Add(Me.Label37)
        Me.GroupBox2.Controls.Add(Me.TextBox16)
        Me.GroupBox2.Controls.Add(Me.Label34)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.TextBox15)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Controls.Add(Me.txt_pekerjaan_lain_kp4)
        Me.GroupBox2.Location = New System.Drawing.Point(449, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(539, 515)
        Me.GroupBox2.TabIndex = 534
        Me.GroupBox2.TabStop = False
        '
        'DgSUAMI_ISTRI
        '
        Me.DgSUAMI_ISTRI.AllowUserToAddRows = False
        Me.DgSUAMI_ISTRI.AllowUserToResizeColumns = False
        Me.DgSUAMI_ISTRI.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.DgSUAMI_ISTRI.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgSUAMI_ISTRI.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DgSUAMI_ISTRI.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.DgSUAMI_ISTRI.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DgSUAMI_ISTRI.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgSUAMI_ISTRI.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6})
        Me.DgSUAMI_ISTRI.GridColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DgSUAMI_ISTRI.Location = New System.Drawing.Point(2, 240)
        Me.DgSUAMI_ISTRI.Name = "DgSUAMI_ISTRI"
        Me.DgSUAMI_ISTRI.RowHeadersWidth = 10
        Me.DgSUAMI_ISTRI.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgSUAMI_ISTRI.Size = New System.Drawing.Size(534, 274)
        Me.DgSUAMI_ISTRI.TabIndex = 509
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
        Me.Column2.HeaderText = "Nama Keluarga"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 120
        '
        'Column3
        '
        Me.Column3.HeaderText = "Tgl Lahir"
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        Me.Column4.HeaderText = "Tgl Menikah"
        Me.Column4.Name = "Column4"
        '
        'Column5
        '
        Me.Column5.HeaderText = "Pekerjaan/ Sekolah"
        Me.Column5.Name = "Column5"
        '
        'Column6
        '
        Me.Column6.HeaderText = "Status Keluarga"
        Me.Column6.Name = "Column6"
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(58, 445)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(245, 25)
        Me.ComboBox4.TabIndex = 536
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(59, 398)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(245, 25)
        Me.ComboBox3.TabIndex = 535
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(58, 354)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(245, 25)
        Me.ComboBox2.TabIndex = 534
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(58, 302)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(245, 25)
        Me.ComboBox1.TabIndex = 533
        '
        'TxtPekerjaan
        '
        Me.TxtPekerjaan.BackColor = System.Drawing.Color.White
        Me.TxtPekerjaan.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPekerjaan.Location = New System.Drawing.Point(15, 207)
        Me.TxtPekerjaan.MaxLength = 100
        Me.TxtPekerjaan.Name = "TxtPekerjaan"
        Me.TxtPekerjaan.Size = New System.Drawing.Size(508, 25)
        Me.TxtPekerjaan.TabIndex = 532
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Location = New System.Drawing.Point(431, 154)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(79, 17)
        Me.Label47.TabIndex = 531
        Me.Label47.Text = "Tgl Menikah"
        '
        'TxtTglMenikah
        '
        Me.TxtTglMenikah.BackColor = System.Drawing.Color.Azure
        Me.TxtTglMenikah.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTglMenikah.Location = New System.Drawing.Point(434, 176)
        Me.TxtTglMenikah.MaxLength = 100
        Me.TxtTglMenikah.Name = "TxtTglMenikah"
        Me.TxtTglMenikah.ReadOnly = True
        Me.TxtTglMenikah.Size = New System.Drawing.Size(89, 25)
        Me.TxtTglMenikah.TabIndex = 530
        Me.TxtTglMenikah.Text = "09 Sep 1992"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Location = New System.Drawing.Point(320, 154)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(99, 17)
        Me.Label44.TabIndex = 529
        Me.Label44.Text = "Status Keluarga"
        '
        'TxtStatusKeluarga
        '
        Me.TxtStatusKeluarga.BackColor = System.Drawing.Color.Azure
        Me.TxtStatusKeluarga.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtStatusKeluarga.Location = New System.Drawing.Point(323, 176)
        Me.TxtStatusKeluarga.MaxLength = 100
        Me.TxtStatusKeluarga.Name = "TxtStatusKeluarga"
        Me.TxtStatusKeluarga.ReadOnly = True
        Me.TxtStatusKeluarga.Size = New System.Drawing.Size(106, 25)
        Me.TxtStatusKeluarga.TabIndex = 528
        Me.TxtStatusKeluarga.Text = "ISTRI"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Location = New System.Drawing.Point(225, 154)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(58, 17)
        Me.Label53.TabIndex = 523
        Me.Label53.Text = "Tgl Lahir"
        '
        'TxtTglLahir
        '
        Me.TxtTglLahir.BackColor = System.Drawing.Color.Azure
        Me.TxtTglLahir.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTglLahir.Location = New System.Drawing.Point(228, 176)
        Me.TxtTglLahir.MaxLength = 100
        Me.TxtTglLahir.Name = "TxtTglLahir"
        Me.TxtTglLahir.ReadOnly = True
        Me.TxtTglLahir.Size = New System.Drawing.Size(90, 25)
        Me.TxtTglLahir.TabIndex = 522
        Me.TxtTglLahir.Text = "09 Sep 1992"
        '
        'txt_pensiun_kp4
        '
        Me.txt_pensiun_kp4.BackColor = System.Drawing.Color.White
        Me.txt_pensiun_kp4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_pensiun_kp4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_pensiun_kp4.Location = New System.Drawing.Point(182, 89)
        Me.txt_pensiun_kp4.MaxLength = 100
        Me.txt_pensiun_kp4.Name = "txt_pensiun_kp4"
        Me.txt_pensiun_kp4.Size = New System.Drawing.Size(145, 18)
        Me.txt_pensiun_kp4.TabIndex = 521
        Me.txt_pensiun_kp4.Text = "0"
        Me.txt_pensiun_kp4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_hasil_kp4
        '
        Me.txt_hasil_kp4.BackColor = System.Drawing.Color.White
        Me.txt_hasil_kp4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_hasil_kp4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_hasil_kp4.Location = New System.Drawing.Point(179, 58)
        Me.txt_hasil_kp4.MaxLength = 100
        Me.txt_hasil_kp4.Name = "txt_hasil_kp4"
        Me.txt_hasil_kp4.Size = New System.Drawing.Size(147, 18)
        Me.txt_hasil_kp4.TabIndex = 520
        Me.txt_hasil_kp4.Text = "0"
        Me.txt_hasil_kp4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Location = New System.Drawing.Point(12, 151)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(96, 17)
        Me.Label45.TabIndex = 516
        Me.Label45.Text = "Nama Lengkap"
        '
        'TxtNama
        '
        Me.TxtNama.BackColor = System.Drawing.Color.Azure
        Me.TxtNama.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNama.Location = New System.Drawing.Point(14, 176)
        Me.TxtNama.MaxLength = 100
        Me.TxtNama.Name = "TxtNama"
        Me.TxtNama.ReadOnly = True
        Me.TxtNama.Size = New System.Drawing.Size(208, 25)
        Me.TxtNama.TabIndex = 514
        '
        'btn_add_kp4
        '
        Me.btn_add_kp4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_add_kp4.Image = CType(resources.GetObject("btn_add_kp4.Image"), System.Drawing.Image)
        Me.btn_add_kp4.Location = New System.Drawing.Point(396, 118)
        Me.btn_add_kp4.Name = "btn_add_kp4"
        Me.btn_add_kp4.Size = New System.Drawing.Size(37, 27)
        Me.btn_add_kp4.TabIndex = 513
        Me.btn_add_kp4.UseVisualStyleBackColor = True
        '
        'CbData
        '
        Me.CbData.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbData.FormattingEnabled = True
        Me.CbData.Location = New System.Drawing.Point(145, 119)
        Me.CbData.Name = "CbData"
        Me.CbData.Size = New System.Drawing.Size(245, 25)
        Me.CbData.TabIndex = 512
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(133, 124)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(10, 15)
        Me.Label42.TabIndex = 511
        Me.Label42.Text = ":"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Location = New System.Drawing.Point(12, 122)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(91, 17)
        Me.Label43.TabIndex = 510
        Me.Label43.Text = "Data Keluarga"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(333, 90)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(54, 17)
        Me.Label41.TabIndex = 508
        Me.Label41.Text = "Sebulan"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.White
        Me.Label40.Location = New System.Drawing.Point(332, 59)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(54, 17)
        Me.Label40.TabIndex = 507
        Me.Label40.Text = "Sebulan"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(149, 88)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(27, 17)
        Me.Label39.TabIndex = 506
        Me.Label39.Text = "Rp."
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(147, 58)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(27, 17)
        Me.Label38.TabIndex = 505
        Me.Label38.Text = "Rp."
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(133, 90)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(10, 15)
        Me.Label36.TabIndex = 504
        Me.Label36.Text = ":"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Location = New System.Drawing.Point(12, 90)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(52, 17)
        Me.Label37.TabIndex = 503
        Me.Label37.Text = "Pensiun"
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.Color.White
        Me.TextBox16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(145, 86)
        Me.TextBox16.MaxLength = 100
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(245, 25)
        Me.TextBox16.TabIndex = 502
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(133, 59)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(10, 15)
        Me.Label34.TabIndex = 501
        Me.Label34.Text = ":"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Location = New System.Drawing.Point(12, 59)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(77, 17)
        Me.Label35.TabIndex = 500
        Me.Label35.Text = "Penghasilan"
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.White
        Me.TextBox15.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(145, 55)
        Me.TextBox15.MaxLength = 100
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(245, 25)
        Me.TextBox15.TabIndex = 499
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(133, 27)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(10, 15)
        Me.Label32.TabIndex = 498
        Me.Label32.Text = ":"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Location = New System.Drawing.Point(12, 27)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(91, 17)
        Me.Label33.TabIndex = 497
        Me.Label33.Text = "Pekerjaan Lain"
        '
        'txt_pekerjaan_lain_kp4
        '
        Me.txt_pekerjaan_lain_kp4.BackColor = System.Drawing.Color.White
        Me.txt_pekerjaan_lain_kp4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_pekerjaan_lain_kp4.Location = New System.Drawing.Point(145, 23)
        Me.txt_pekerjaan_lain_kp4.MaxLength = 100
        Me.txt_pekerjaan_lain_kp4.Name = "txt_pekerjaan_lain_kp4"
        Me.txt_pekerjaan_lain_kp4.Size = New System.Drawing.Size(378, 25)
        Me.txt_pekerjaan_lain_kp4.TabIndex = 496
        '
        'FrmKP4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1006, 597)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.btn_btl)
        Me.Controls.Add(Me.btn_simpan)
        Me.Controls.Add(Me.txt_gapok_kp4)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.txt_alamat_kp4)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txt_unit_kp4)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.txt_gol_kp4)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txt_fungsional_kp4)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txt_jab_kp4)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txt_status_peg_kp4)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txt_agama_kp4)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txt_jenkel_kp4)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txt_ttl_kp4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txt_nip_kp4)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txt_nama_kp4)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmKP4"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tambah KP4"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DgSUAMI_ISTRI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_nip_kp4 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_nama_kp4 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_ttl_kp4 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txt_jenkel_kp4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_agama_kp4 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txt_status_peg_kp4 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txt_jab_kp4 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txt_fungsional_kp4 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txt_gol_kp4 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txt_unit_kp4 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txt_alamat_kp4 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txt_gapok_kp4 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents btn_btl As System.Windows.Forms.Button
    Friend WithEvents btn_simpan As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txt_pekerjaan_lain_kp4 As System.Windows.Forms.TextBox
    Friend WithEvents DgSUAMI_ISTRI As System.Windows.Forms.DataGridView
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TxtNama As System.Windows.Forms.TextBox
    Friend WithEvents btn_add_kp4 As System.Windows.Forms.Button
    Friend WithEvents CbData As System.Windows.Forms.ComboBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txt_pensiun_kp4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_hasil_kp4 As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txt_masker_bulan_kp4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_masker_tahun_kp4 As System.Windows.Forms.TextBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents txt_maskersel_bln_kp4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_maskersel_thn_kp4 As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txt_maskertam_bln_kp4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_maskertam_thn_kp4 As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents TxtPekerjaan As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents TxtTglMenikah As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents TxtStatusKeluarga As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents TxtTglLahir As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
End Class
