<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPegwaiYaysan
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPegwaiYaysan))
        Me.CbC = New System.Windows.Forms.ComboBox
        Me.CbB = New System.Windows.Forms.ComboBox
        Me.CbA = New System.Windows.Forms.ComboBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.CkGajiPokok = New System.Windows.Forms.CheckBox
        Me.CariFotoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TXtGajiPokok = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TxtKotaLahir = New System.Windows.Forms.TextBox
        Me.DtBUPAwal = New System.Windows.Forms.DateTimePicker
        Me.Label20 = New System.Windows.Forms.Label
        Me.DTTglPAngkatYAD = New System.Windows.Forms.DateTimePicker
        Me.CbBUP = New System.Windows.Forms.ComboBox
        Me.TxtCuti = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.TxtKAREPG = New System.Windows.Forms.TextBox
        Me.ProgresUploadLogo = New System.ComponentModel.BackgroundWorker
        Me.ProgresLogo = New System.ComponentModel.BackgroundWorker
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.CkBUP = New System.Windows.Forms.CheckBox
        Me.KlikKananIMG = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.HapusFotoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DtBupAkhir = New System.Windows.Forms.DateTimePicker
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label30 = New System.Windows.Forms.Label
        Me.DTKGBYAD = New System.Windows.Forms.DateTimePicker
        Me.TxtEmail = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.CmbGaji = New System.Windows.Forms.ComboBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.TxtKet = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.CmbGolongan = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TxtNIDN = New System.Windows.Forms.TextBox
        Me.TXTNIPP = New System.Windows.Forms.TextBox
        Me.CbAgama = New System.Windows.Forms.ComboBox
        Me.CkPegawai = New System.Windows.Forms.CheckBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.CbStatusSosial = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label29 = New System.Windows.Forms.Label
        Me.TxtNoTelpon = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.TxtAlamat = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.TxtNPWP = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Img = New System.Windows.Forms.PictureBox
        Me.CmbJenisKelamin = New System.Windows.Forms.ComboBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.DtTglLahir = New System.Windows.Forms.DateTimePicker
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TxtNamaLengkap = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.cmbProdi = New System.Windows.Forms.ComboBox
        Me.CmbFaultasLain = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.KlikKananIMG.SuspendLayout()
        CType(Me.Img, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CbC
        '
        Me.CbC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CbC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbC.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.CbC.FormattingEnabled = True
        Me.CbC.Items.AddRange(New Object() {"CbC"})
        Me.CbC.Location = New System.Drawing.Point(340, 40)
        Me.CbC.Name = "CbC"
        Me.CbC.Size = New System.Drawing.Size(60, 25)
        Me.CbC.TabIndex = 524
        '
        'CbB
        '
        Me.CbB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CbB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbB.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.CbB.FormattingEnabled = True
        Me.CbB.Location = New System.Drawing.Point(284, 40)
        Me.CbB.Name = "CbB"
        Me.CbB.Size = New System.Drawing.Size(52, 25)
        Me.CbB.TabIndex = 523
        '
        'CbA
        '
        Me.CbA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CbA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbA.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.CbA.FormattingEnabled = True
        Me.CbA.Location = New System.Drawing.Point(179, 40)
        Me.CbA.Name = "CbA"
        Me.CbA.Size = New System.Drawing.Size(100, 25)
        Me.CbA.TabIndex = 522
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(433, 18)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(110, 15)
        Me.Label33.TabIndex = 518
        Me.Label33.Text = "Gaji Pokok Pegawai"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Azure
        Me.Label3.Location = New System.Drawing.Point(408, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 15)
        Me.Label3.TabIndex = 516
        Me.Label3.Text = "Rp."
        '
        'CkGajiPokok
        '
        Me.CkGajiPokok.AutoSize = True
        Me.CkGajiPokok.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CkGajiPokok.Location = New System.Drawing.Point(180, 17)
        Me.CkGajiPokok.Name = "CkGajiPokok"
        Me.CkGajiPokok.Size = New System.Drawing.Size(129, 19)
        Me.CkGajiPokok.TabIndex = 514
        Me.CkGajiPokok.Text = "Gaji Pokok Pegawai"
        Me.CkGajiPokok.UseVisualStyleBackColor = True
        '
        'CariFotoToolStripMenuItem
        '
        Me.CariFotoToolStripMenuItem.Image = CType(resources.GetObject("CariFotoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CariFotoToolStripMenuItem.Name = "CariFotoToolStripMenuItem"
        Me.CariFotoToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.CariFotoToolStripMenuItem.Text = "Cari Foto"
        '
        'TXtGajiPokok
        '
        Me.TXtGajiPokok.BackColor = System.Drawing.Color.Azure
        Me.TXtGajiPokok.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXtGajiPokok.Location = New System.Drawing.Point(404, 40)
        Me.TXtGajiPokok.MaxLength = 99999
        Me.TXtGajiPokok.Name = "TXtGajiPokok"
        Me.TXtGajiPokok.ReadOnly = True
        Me.TXtGajiPokok.Size = New System.Drawing.Size(137, 25)
        Me.TXtGajiPokok.TabIndex = 510
        Me.TXtGajiPokok.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Location = New System.Drawing.Point(169, 9)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1, 123)
        Me.Panel1.TabIndex = 508
        '
        'TxtKotaLahir
        '
        Me.TxtKotaLahir.BackColor = System.Drawing.Color.White
        Me.TxtKotaLahir.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtKotaLahir.Location = New System.Drawing.Point(302, 171)
        Me.TxtKotaLahir.MaxLength = 50
        Me.TxtKotaLahir.Name = "TxtKotaLahir"
        Me.TxtKotaLahir.Size = New System.Drawing.Size(271, 25)
        Me.TxtKotaLahir.TabIndex = 516
        '
        'DtBUPAwal
        '
        Me.DtBUPAwal.CustomFormat = "dd MMM yyyy"
        Me.DtBUPAwal.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.DtBUPAwal.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtBUPAwal.Location = New System.Drawing.Point(990, 328)
        Me.DtBUPAwal.Name = "DtBUPAwal"
        Me.DtBUPAwal.ShowCheckBox = True
        Me.DtBUPAwal.Size = New System.Drawing.Size(134, 25)
        Me.DtBUPAwal.TabIndex = 558
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(821, 333)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(10, 15)
        Me.Label20.TabIndex = 557
        Me.Label20.Text = ":"
        '
        'DTTglPAngkatYAD
        '
        Me.DTTglPAngkatYAD.CustomFormat = "dd MMM yyyy"
        Me.DTTglPAngkatYAD.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.DTTglPAngkatYAD.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTTglPAngkatYAD.Location = New System.Drawing.Point(12, 97)
        Me.DTTglPAngkatYAD.Name = "DTTglPAngkatYAD"
        Me.DTTglPAngkatYAD.ShowCheckBox = True
        Me.DTTglPAngkatYAD.Size = New System.Drawing.Size(146, 25)
        Me.DTTglPAngkatYAD.TabIndex = 507
        '
        'CbBUP
        '
        Me.CbBUP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CbBUP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbBUP.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.CbBUP.FormattingEnabled = True
        Me.CbBUP.Location = New System.Drawing.Point(834, 328)
        Me.CbBUP.Name = "CbBUP"
        Me.CbBUP.Size = New System.Drawing.Size(143, 25)
        Me.CbBUP.TabIndex = 556
        '
        'TxtCuti
        '
        Me.TxtCuti.BackColor = System.Drawing.Color.White
        Me.TxtCuti.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCuti.Location = New System.Drawing.Point(237, 76)
        Me.TxtCuti.MaxLength = 100000
        Me.TxtCuti.Name = "TxtCuti"
        Me.TxtCuti.Size = New System.Drawing.Size(192, 25)
        Me.TxtCuti.TabIndex = 555
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(812, 110)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(50, 15)
        Me.Label10.TabIndex = 554
        Me.Label10.Text = "KARPEG"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(930, 114)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(10, 15)
        Me.Label18.TabIndex = 553
        Me.Label18.Text = ":"
        '
        'TxtKAREPG
        '
        Me.TxtKAREPG.BackColor = System.Drawing.Color.White
        Me.TxtKAREPG.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtKAREPG.Location = New System.Drawing.Point(942, 109)
        Me.TxtKAREPG.MaxLength = 50
        Me.TxtKAREPG.Name = "TxtKAREPG"
        Me.TxtKAREPG.Size = New System.Drawing.Size(283, 25)
        Me.TxtKAREPG.TabIndex = 552
        '
        'ProgresUploadLogo
        '
        '
        'ProgresLogo
        '
        '
        'Timer1
        '
        '
        'CkBUP
        '
        Me.CkBUP.AutoSize = True
        Me.CkBUP.BackColor = System.Drawing.Color.Transparent
        Me.CkBUP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CkBUP.Location = New System.Drawing.Point(706, 332)
        Me.CkBUP.Name = "CkBUP"
        Me.CkBUP.Size = New System.Drawing.Size(95, 19)
        Me.CkBUP.TabIndex = 562
        Me.CkBUP.Text = "BUP Pegawai"
        Me.CkBUP.UseVisualStyleBackColor = False
        '
        'KlikKananIMG
        '
        Me.KlikKananIMG.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CariFotoToolStripMenuItem, Me.HapusFotoToolStripMenuItem})
        Me.KlikKananIMG.Name = "KlikKananIMG"
        Me.KlikKananIMG.Size = New System.Drawing.Size(136, 48)
        '
        'HapusFotoToolStripMenuItem
        '
        Me.HapusFotoToolStripMenuItem.Image = CType(resources.GetObject("HapusFotoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.HapusFotoToolStripMenuItem.Name = "HapusFotoToolStripMenuItem"
        Me.HapusFotoToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.HapusFotoToolStripMenuItem.Text = "Hapus Foto"
        '
        'DtBupAkhir
        '
        Me.DtBupAkhir.CustomFormat = "dd MMM yyyy"
        Me.DtBupAkhir.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.DtBupAkhir.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtBupAkhir.Location = New System.Drawing.Point(1125, 328)
        Me.DtBupAkhir.Name = "DtBupAkhir"
        Me.DtBupAkhir.ShowCheckBox = True
        Me.DtBupAkhir.Size = New System.Drawing.Size(135, 25)
        Me.DtBupAkhir.TabIndex = 559
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Location = New System.Drawing.Point(9, 76)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(104, 15)
        Me.Label30.TabIndex = 506
        Me.Label30.Text = "TMT Pangkat YAD"
        '
        'DTKGBYAD
        '
        Me.DTKGBYAD.CustomFormat = "dd MMM yyyy"
        Me.DTKGBYAD.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.DTKGBYAD.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTKGBYAD.Location = New System.Drawing.Point(12, 40)
        Me.DTKGBYAD.Name = "DTKGBYAD"
        Me.DTKGBYAD.ShowCheckBox = True
        Me.DTKGBYAD.Size = New System.Drawing.Size(146, 25)
        Me.DTKGBYAD.TabIndex = 505
        '
        'TxtEmail
        '
        Me.TxtEmail.BackColor = System.Drawing.Color.White
        Me.TxtEmail.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEmail.Location = New System.Drawing.Point(302, 233)
        Me.TxtEmail.MaxLength = 100
        Me.TxtEmail.Name = "TxtEmail"
        Me.TxtEmail.Size = New System.Drawing.Size(271, 25)
        Me.TxtEmail.TabIndex = 529
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Location = New System.Drawing.Point(9, 18)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(83, 15)
        Me.Label21.TabIndex = 502
        Me.Label21.Text = "TMT KGB YAD"
        '
        'CmbGaji
        '
        Me.CmbGaji.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbGaji.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.CmbGaji.FormattingEnabled = True
        Me.CmbGaji.Location = New System.Drawing.Point(353, 76)
        Me.CmbGaji.Name = "CmbGaji"
        Me.CmbGaji.Size = New System.Drawing.Size(167, 25)
        Me.CmbGaji.TabIndex = 521
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(182, 72)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(76, 15)
        Me.Label34.TabIndex = 519
        Me.Label34.Text = "Keterangan  :"
        '
        'TxtKet
        '
        Me.TxtKet.BackColor = System.Drawing.Color.White
        Me.TxtKet.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtKet.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtKet.Location = New System.Drawing.Point(184, 84)
        Me.TxtKet.MaxLength = 99999
        Me.TxtKet.Multiline = True
        Me.TxtKet.Name = "TxtKet"
        Me.TxtKet.Size = New System.Drawing.Size(354, 34)
        Me.TxtKet.TabIndex = 520
        Me.TxtKet.Text = "1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(16, 51)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(74, 15)
        Me.Label9.TabIndex = 551
        Me.Label9.Text = "NIDN / NIDK"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(180, 71)
        Me.TextBox1.MaxLength = 99999
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(361, 51)
        Me.TextBox1.TabIndex = 517
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CmbGolongan
        '
        Me.CmbGolongan.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbGolongan.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.CmbGolongan.FormattingEnabled = True
        Me.CmbGolongan.Location = New System.Drawing.Point(186, 76)
        Me.CmbGolongan.Name = "CmbGolongan"
        Me.CmbGolongan.Size = New System.Drawing.Size(167, 25)
        Me.CmbGolongan.TabIndex = 515
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(134, 50)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(10, 15)
        Me.Label8.TabIndex = 550
        Me.Label8.Text = ":"
        '
        'TxtNIDN
        '
        Me.TxtNIDN.BackColor = System.Drawing.Color.White
        Me.TxtNIDN.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNIDN.Location = New System.Drawing.Point(146, 46)
        Me.TxtNIDN.MaxLength = 50
        Me.TxtNIDN.Name = "TxtNIDN"
        Me.TxtNIDN.Size = New System.Drawing.Size(283, 25)
        Me.TxtNIDN.TabIndex = 549
        '
        'TXTNIPP
        '
        Me.TXTNIPP.BackColor = System.Drawing.Color.White
        Me.TXTNIPP.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTNIPP.Location = New System.Drawing.Point(814, 47)
        Me.TXTNIPP.MaxLength = 18
        Me.TXTNIPP.Name = "TXTNIPP"
        Me.TXTNIPP.Size = New System.Drawing.Size(190, 25)
        Me.TXTNIPP.TabIndex = 547
        '
        'CbAgama
        '
        Me.CbAgama.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbAgama.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.CbAgama.FormattingEnabled = True
        Me.CbAgama.Location = New System.Drawing.Point(147, 262)
        Me.CbAgama.Name = "CbAgama"
        Me.CbAgama.Size = New System.Drawing.Size(142, 25)
        Me.CbAgama.TabIndex = 545
        '
        'CkPegawai
        '
        Me.CkPegawai.AutoSize = True
        Me.CkPegawai.BackColor = System.Drawing.Color.White
        Me.CkPegawai.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CkPegawai.Location = New System.Drawing.Point(152, 80)
        Me.CkPegawai.Name = "CkPegawai"
        Me.CkPegawai.Size = New System.Drawing.Size(74, 19)
        Me.CkPegawai.TabIndex = 543
        Me.CkPegawai.Text = "Peg Aktif"
        Me.CkPegawai.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(259, 114)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(11, 15)
        Me.Label6.TabIndex = 542
        Me.Label6.Text = "-"
        '
        'CbStatusSosial
        '
        Me.CbStatusSosial.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbStatusSosial.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.CbStatusSosial.FormattingEnabled = True
        Me.CbStatusSosial.Location = New System.Drawing.Point(271, 109)
        Me.CbStatusSosial.Name = "CbStatusSosial"
        Me.CbStatusSosial.Size = New System.Drawing.Size(158, 25)
        Me.CbStatusSosial.TabIndex = 541
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(16, 454)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(267, 39)
        Me.Label2.TabIndex = 540
        Me.Label2.Text = "Catatan : " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1. Data tidak boleh kosong (*)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Klik Kanan untuk memilih atau menghapus fo" & _
            "to "
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(352, 456)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(104, 43)
        Me.Button2.TabIndex = 539
        Me.Button2.Text = "     &Batal"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(465, 456)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(110, 43)
        Me.Button1.TabIndex = 538
        Me.Button1.Text = "&Simpan"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label29.Location = New System.Drawing.Point(290, 235)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(11, 15)
        Me.Label29.TabIndex = 537
        Me.Label29.Text = "-"
        '
        'TxtNoTelpon
        '
        Me.TxtNoTelpon.BackColor = System.Drawing.Color.White
        Me.TxtNoTelpon.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNoTelpon.Location = New System.Drawing.Point(146, 232)
        Me.TxtNoTelpon.MaxLength = 20
        Me.TxtNoTelpon.Name = "TxtNoTelpon"
        Me.TxtNoTelpon.Size = New System.Drawing.Size(144, 25)
        Me.TxtNoTelpon.TabIndex = 536
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(134, 235)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(10, 15)
        Me.Label28.TabIndex = 535
        Me.Label28.Text = ":"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Location = New System.Drawing.Point(16, 235)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(106, 15)
        Me.Label27.TabIndex = 534
        Me.Label27.Text = "No. Telpon - Email"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(134, 206)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(10, 15)
        Me.Label26.TabIndex = 533
        Me.Label26.Text = ":"
        '
        'TxtAlamat
        '
        Me.TxtAlamat.BackColor = System.Drawing.Color.White
        Me.TxtAlamat.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAlamat.Location = New System.Drawing.Point(147, 202)
        Me.TxtAlamat.MaxLength = 100
        Me.TxtAlamat.Name = "TxtAlamat"
        Me.TxtAlamat.Size = New System.Drawing.Size(426, 25)
        Me.TxtAlamat.TabIndex = 532
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Location = New System.Drawing.Point(16, 206)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(93, 15)
        Me.Label25.TabIndex = 531
        Me.Label25.Text = "Alamat Lengkap"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(134, 208)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(10, 15)
        Me.Label13.TabIndex = 530
        Me.Label13.Text = ":"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(16, 267)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(84, 15)
        Me.Label14.TabIndex = 528
        Me.Label14.Text = "Agama - Prodi"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(134, 114)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(10, 15)
        Me.Label11.TabIndex = 527
        Me.Label11.Text = ":"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(16, 104)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(89, 30)
        Me.Label12.TabIndex = 526
        Me.Label12.Text = "Jenis Kelamin - " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Status Sosial"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(802, 51)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(10, 15)
        Me.Label23.TabIndex = 525
        Me.Label23.Text = ":"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Location = New System.Drawing.Point(684, 51)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(98, 15)
        Me.Label24.TabIndex = 524
        Me.Label24.Text = "NIP - Status Kerja"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(134, 145)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(10, 15)
        Me.Label19.TabIndex = 523
        Me.Label19.Text = ":"
        '
        'TxtNPWP
        '
        Me.TxtNPWP.BackColor = System.Drawing.Color.White
        Me.TxtNPWP.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNPWP.Location = New System.Drawing.Point(147, 141)
        Me.TxtNPWP.MaxLength = 50
        Me.TxtNPWP.Name = "TxtNPWP"
        Me.TxtNPWP.Size = New System.Drawing.Size(282, 25)
        Me.TxtNPWP.TabIndex = 522
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Location = New System.Drawing.Point(16, 145)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(41, 15)
        Me.Label22.TabIndex = 521
        Me.Label22.Text = "NPWP"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.White
        Me.Label45.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Red
        Me.Label45.Location = New System.Drawing.Point(412, 15)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(13, 17)
        Me.Label45.TabIndex = 520
        Me.Label45.Text = "*"
        '
        'Img
        '
        Me.Img.BackColor = System.Drawing.Color.White
        Me.Img.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Img.Location = New System.Drawing.Point(435, 14)
        Me.Img.Name = "Img"
        Me.Img.Size = New System.Drawing.Size(138, 152)
        Me.Img.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Img.TabIndex = 519
        Me.Img.TabStop = False
        '
        'CmbJenisKelamin
        '
        Me.CmbJenisKelamin.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbJenisKelamin.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.CmbJenisKelamin.FormattingEnabled = True
        Me.CmbJenisKelamin.Location = New System.Drawing.Point(146, 109)
        Me.CmbJenisKelamin.Name = "CmbJenisKelamin"
        Me.CmbJenisKelamin.Size = New System.Drawing.Size(112, 25)
        Me.CmbJenisKelamin.TabIndex = 518
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label17.Location = New System.Drawing.Point(291, 175)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(11, 15)
        Me.Label17.TabIndex = 517
        Me.Label17.Text = "-"
        '
        'DtTglLahir
        '
        Me.DtTglLahir.CustomFormat = "dd MMM yyyy"
        Me.DtTglLahir.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.DtTglLahir.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtTglLahir.Location = New System.Drawing.Point(147, 171)
        Me.DtTglLahir.Name = "DtTglLahir"
        Me.DtTglLahir.ShowCheckBox = True
        Me.DtTglLahir.Size = New System.Drawing.Size(143, 25)
        Me.DtTglLahir.TabIndex = 515
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(134, 175)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(10, 15)
        Me.Label15.TabIndex = 514
        Me.Label15.Text = ":"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(16, 175)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(114, 15)
        Me.Label16.TabIndex = 513
        Me.Label16.Text = "Tanggal - Kota Lahir"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(134, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(10, 15)
        Me.Label5.TabIndex = 512
        Me.Label5.Text = ":"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(16, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 15)
        Me.Label1.TabIndex = 511
        Me.Label1.Text = "Nama Lengkap"
        '
        'TxtNamaLengkap
        '
        Me.TxtNamaLengkap.BackColor = System.Drawing.Color.White
        Me.TxtNamaLengkap.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNamaLengkap.Location = New System.Drawing.Point(146, 14)
        Me.TxtNamaLengkap.MaxLength = 100
        Me.TxtNamaLengkap.Name = "TxtNamaLengkap"
        Me.TxtNamaLengkap.Size = New System.Drawing.Size(283, 25)
        Me.TxtNamaLengkap.TabIndex = 510
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.White
        Me.TextBox5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(146, 76)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(85, 25)
        Me.TextBox5.TabIndex = 544
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.CbC)
        Me.GroupBox1.Controls.Add(Me.CbB)
        Me.GroupBox1.Controls.Add(Me.CbA)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.CkGajiPokok)
        Me.GroupBox1.Controls.Add(Me.TXtGajiPokok)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.DTTglPAngkatYAD)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.DTKGBYAD)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.TxtKet)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.CmbGaji)
        Me.GroupBox1.Controls.Add(Me.CmbGolongan)
        Me.GroupBox1.Location = New System.Drawing.Point(604, 353)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(554, 134)
        Me.GroupBox1.TabIndex = 560
        Me.GroupBox1.TabStop = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label31.Location = New System.Drawing.Point(979, 333)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(10, 15)
        Me.Label31.TabIndex = 561
        Me.Label31.Text = "/"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(16, 81)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(103, 15)
        Me.Label4.TabIndex = 564
        Me.Label4.Text = "Status Dosen - Ket"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(134, 81)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(10, 15)
        Me.Label32.TabIndex = 563
        Me.Label32.Text = ":"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(134, 266)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(10, 15)
        Me.Label35.TabIndex = 565
        Me.Label35.Text = ":"
        '
        'cmbProdi
        '
        Me.cmbProdi.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.cmbProdi.FormattingEnabled = True
        Me.cmbProdi.Location = New System.Drawing.Point(302, 264)
        Me.cmbProdi.Name = "cmbProdi"
        Me.cmbProdi.Size = New System.Drawing.Size(271, 25)
        Me.cmbProdi.TabIndex = 566
        '
        'CmbFaultasLain
        '
        Me.CmbFaultasLain.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.CmbFaultasLain.FormattingEnabled = True
        Me.CmbFaultasLain.Location = New System.Drawing.Point(147, 296)
        Me.CmbFaultasLain.Name = "CmbFaultasLain"
        Me.CmbFaultasLain.Size = New System.Drawing.Size(426, 25)
        Me.CmbFaultasLain.TabIndex = 567
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(134, 300)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(10, 15)
        Me.Label7.TabIndex = 569
        Me.Label7.Text = ":"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Location = New System.Drawing.Point(16, 300)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(50, 15)
        Me.Label36.TabIndex = 568
        Me.Label36.Text = "Fakultas"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.ColumnHeadersVisible = False
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        Me.DataGridView1.Location = New System.Drawing.Point(147, 329)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidth = 10
        Me.DataGridView1.Size = New System.Drawing.Size(427, 118)
        Me.DataGridView1.TabIndex = 570
        '
        'Column1
        '
        Me.Column1.HeaderText = "Status"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 40
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(134, 333)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(10, 15)
        Me.Label37.TabIndex = 572
        Me.Label37.Text = ":"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Location = New System.Drawing.Point(16, 333)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(86, 30)
        Me.Label38.TabIndex = 571
        Me.Label38.Text = "Jabatan Dosen " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "diluar Kampus"
        '
        'FrmPegwaiYaysan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(592, 516)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.CmbFaultasLain)
        Me.Controls.Add(Me.cmbProdi)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.TxtKotaLahir)
        Me.Controls.Add(Me.DtBUPAwal)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.CbBUP)
        Me.Controls.Add(Me.TxtCuti)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TxtKAREPG)
        Me.Controls.Add(Me.CkBUP)
        Me.Controls.Add(Me.DtBupAkhir)
        Me.Controls.Add(Me.TxtEmail)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtNIDN)
        Me.Controls.Add(Me.TXTNIPP)
        Me.Controls.Add(Me.CbAgama)
        Me.Controls.Add(Me.CkPegawai)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.CbStatusSosial)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.TxtNoTelpon)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.TxtAlamat)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.TxtNPWP)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Img)
        Me.Controls.Add(Me.CmbJenisKelamin)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.DtTglLahir)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtNamaLengkap)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label31)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmPegwaiYaysan"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmPegwaiYaysan"
        Me.KlikKananIMG.ResumeLayout(False)
        CType(Me.Img, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CbC As System.Windows.Forms.ComboBox
    Friend WithEvents CbB As System.Windows.Forms.ComboBox
    Friend WithEvents CbA As System.Windows.Forms.ComboBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CkGajiPokok As System.Windows.Forms.CheckBox
    Friend WithEvents CariFotoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TXtGajiPokok As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TxtKotaLahir As System.Windows.Forms.TextBox
    Friend WithEvents DtBUPAwal As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents DTTglPAngkatYAD As System.Windows.Forms.DateTimePicker
    Friend WithEvents CbBUP As System.Windows.Forms.ComboBox
    Friend WithEvents TxtCuti As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TxtKAREPG As System.Windows.Forms.TextBox
    Friend WithEvents ProgresUploadLogo As System.ComponentModel.BackgroundWorker
    Friend WithEvents ProgresLogo As System.ComponentModel.BackgroundWorker
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents CkBUP As System.Windows.Forms.CheckBox
    Friend WithEvents KlikKananIMG As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents HapusFotoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DtBupAkhir As System.Windows.Forms.DateTimePicker
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents DTKGBYAD As System.Windows.Forms.DateTimePicker
    Friend WithEvents TxtEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents CmbGaji As System.Windows.Forms.ComboBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TxtKet As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CmbGolongan As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtNIDN As System.Windows.Forms.TextBox
    Friend WithEvents TXTNIPP As System.Windows.Forms.TextBox
    Friend WithEvents CbAgama As System.Windows.Forms.ComboBox
    Friend WithEvents CkPegawai As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CbStatusSosial As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TxtNoTelpon As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TxtAlamat As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TxtNPWP As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Img As System.Windows.Forms.PictureBox
    Friend WithEvents CmbJenisKelamin As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents DtTglLahir As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtNamaLengkap As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents cmbProdi As System.Windows.Forms.ComboBox
    Friend WithEvents CmbFaultasLain As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
End Class
