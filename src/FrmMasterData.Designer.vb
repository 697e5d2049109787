<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMasterData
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CbFilter = New System.Windows.Forms.ComboBox()
        Me.TxtCari = New System.Windows.Forms.TextBox()
        Me.BtnTambah = New System.Windows.Forms.PictureBox()
        Me.BtnUbah = New System.Windows.Forms.PictureBox()
        Me.BtnHapus = New System.Windows.Forms.PictureBox()
        Me.BtnRelasi = New System.Windows.Forms.PictureBox()
        Me.BtnRefresh = New System.Windows.Forms.PictureBox()
        Me.BtnExport = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.BtnSebelumnya = New System.Windows.Forms.Button()
        Me.BtnBerikutnya = New System.Windows.Forms.Button()
        Me.LblHalaman = New System.Windows.Forms.Label()
        Me.DgData = New System.Windows.Forms.DataGridView()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ProsesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintOutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RincianToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ValidasiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MutasiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KP4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1.SuspendLayout()
        CType(Me.BtnTambah, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnUbah, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnHapus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnRelasi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnRefresh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnExport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.DgData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel1.Controls.Add(Me.CbFilter)
        Me.Panel1.Controls.Add(Me.TxtCari)
        Me.Panel1.Controls.Add(Me.BtnTambah)
        Me.Panel1.Controls.Add(Me.BtnUbah)
        Me.Panel1.Controls.Add(Me.BtnHapus)
        Me.Panel1.Controls.Add(Me.BtnRelasi)
        Me.Panel1.Controls.Add(Me.BtnRefresh)
        Me.Panel1.Controls.Add(Me.BtnExport)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(884, 40)
        Me.Panel1.TabIndex = 0
        '
        'CbFilter
        '
        Me.CbFilter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbFilter.Location = New System.Drawing.Point(8, 9)
        Me.CbFilter.Name = "CbFilter"
        Me.CbFilter.Size = New System.Drawing.Size(140, 21)
        Me.CbFilter.TabIndex = 0
        '
        'TxtCari
        '
        Me.TxtCari.Location = New System.Drawing.Point(154, 9)
        Me.TxtCari.Name = "TxtCari"
        Me.TxtCari.Size = New System.Drawing.Size(260, 20)
        Me.TxtCari.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.TxtCari, "Cari (Enter)")
        '
        'BtnTambah
        '
        Me.BtnTambah.BackColor = System.Drawing.Color.SeaGreen
        Me.BtnTambah.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnTambah.Location = New System.Drawing.Point(440, 8)
        Me.BtnTambah.Name = "BtnTambah"
        Me.BtnTambah.Size = New System.Drawing.Size(24, 24)
        Me.BtnTambah.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.BtnTambah.TabIndex = 2
        Me.BtnTambah.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BtnTambah, "Tambah")
        '
        'BtnUbah
        '
        Me.BtnUbah.BackColor = System.Drawing.Color.SteelBlue
        Me.BtnUbah.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnUbah.Location = New System.Drawing.Point(472, 8)
        Me.BtnUbah.Name = "BtnUbah"
        Me.BtnUbah.Size = New System.Drawing.Size(24, 24)
        Me.BtnUbah.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.BtnUbah.TabIndex = 3
        Me.BtnUbah.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BtnUbah, "Ubah")
        '
        'BtnHapus
        '
        Me.BtnHapus.BackColor = System.Drawing.Color.Firebrick
        Me.BtnHapus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnHapus.Location = New System.Drawing.Point(504, 8)
        Me.BtnHapus.Name = "BtnHapus"
        Me.BtnHapus.Size = New System.Drawing.Size(24, 24)
        Me.BtnHapus.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.BtnHapus.TabIndex = 4
        Me.BtnHapus.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BtnHapus, "Hapus")
        '
        'BtnRelasi
        '
        Me.BtnRelasi.BackColor = System.Drawing.Color.DarkOrange
        Me.BtnRelasi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnRelasi.Location = New System.Drawing.Point(536, 8)
        Me.BtnRelasi.Name = "BtnRelasi"
        Me.BtnRelasi.Size = New System.Drawing.Size(24, 24)
        Me.BtnRelasi.TabIndex = 5
        Me.BtnRelasi.TabStop = False
        Me.BtnRelasi.Visible = False
        Me.ToolTip1.SetToolTip(Me.BtnRelasi, "Akun Saya")
        '
        'BtnRefresh
        '
        Me.BtnRefresh.BackColor = System.Drawing.Color.Teal
        Me.BtnRefresh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnRefresh.Location = New System.Drawing.Point(568, 8)
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.Size = New System.Drawing.Size(24, 24)
        Me.BtnRefresh.TabIndex = 6
        Me.BtnRefresh.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BtnRefresh, "Refresh")
        '
        'BtnExport
        '
        Me.BtnExport.BackColor = System.Drawing.Color.ForestGreen
        Me.BtnExport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnExport.Location = New System.Drawing.Point(600, 8)
        Me.BtnExport.Name = "BtnExport"
        Me.BtnExport.Size = New System.Drawing.Size(24, 24)
        Me.BtnExport.TabIndex = 7
        Me.BtnExport.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BtnExport, "Export Excel")
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel2.Controls.Add(Me.BtnSebelumnya)
        Me.Panel2.Controls.Add(Me.BtnBerikutnya)
        Me.Panel2.Controls.Add(Me.LblHalaman)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 521)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(884, 34)
        Me.Panel2.TabIndex = 2
        '
        'BtnSebelumnya
        '
        Me.BtnSebelumnya.Location = New System.Drawing.Point(8, 5)
        Me.BtnSebelumnya.Name = "BtnSebelumnya"
        Me.BtnSebelumnya.Size = New System.Drawing.Size(40, 24)
        Me.BtnSebelumnya.TabIndex = 0
        Me.BtnSebelumnya.Text = "<"
        '
        'BtnBerikutnya
        '
        Me.BtnBerikutnya.Location = New System.Drawing.Point(54, 5)
        Me.BtnBerikutnya.Name = "BtnBerikutnya"
        Me.BtnBerikutnya.Size = New System.Drawing.Size(40, 24)
        Me.BtnBerikutnya.TabIndex = 1
        Me.BtnBerikutnya.Text = ">"
        '
        'LblHalaman
        '
        Me.LblHalaman.AutoSize = True
        Me.LblHalaman.Location = New System.Drawing.Point(104, 10)
        Me.LblHalaman.Name = "LblHalaman"
        Me.LblHalaman.Size = New System.Drawing.Size(0, 13)
        Me.LblHalaman.TabIndex = 2
        '
        'DgData
        '
        Me.DgData.AllowUserToAddRows = False
        Me.DgData.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.DgData.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgData.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.DgData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DgData.Location = New System.Drawing.Point(0, 40)
        Me.DgData.MultiSelect = False
        Me.DgData.Name = "DgData"
        Me.DgData.ReadOnly = True
        Me.DgData.RowHeadersWidth = 10
        Me.DgData.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgData.Size = New System.Drawing.Size(884, 481)
        Me.DgData.TabIndex = 1
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProsesToolStripMenuItem, Me.ToolStripMenuItem1, Me.PrintOutToolStripMenuItem, Me.RincianToolStripMenuItem, Me.ValidasiToolStripMenuItem, Me.MutasiToolStripMenuItem, Me.KP4ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(160, 114)
        '
        'ProsesToolStripMenuItem
        '
        Me.ProsesToolStripMenuItem.Name = "ProsesToolStripMenuItem"
        Me.ProsesToolStripMenuItem.Text = "Proses"
        Me.ProsesToolStripMenuItem.Visible = False
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Text = "Koreksi Analis"
        Me.ToolStripMenuItem1.Visible = False
        '
        'PrintOutToolStripMenuItem
        '
        Me.PrintOutToolStripMenuItem.Name = "PrintOutToolStripMenuItem"
        Me.PrintOutToolStripMenuItem.Text = "Print Out"
        Me.PrintOutToolStripMenuItem.Visible = False
        '
        'RincianToolStripMenuItem
        '
        Me.RincianToolStripMenuItem.Name = "RincianToolStripMenuItem"
        Me.RincianToolStripMenuItem.Text = "Rincian"
        Me.RincianToolStripMenuItem.Visible = False
        '
        'ValidasiToolStripMenuItem
        '
        Me.ValidasiToolStripMenuItem.Name = "ValidasiToolStripMenuItem"
        Me.ValidasiToolStripMenuItem.Text = "Validasi"
        Me.ValidasiToolStripMenuItem.Visible = False
        '
        'MutasiToolStripMenuItem
        '
        Me.MutasiToolStripMenuItem.Name = "MutasiToolStripMenuItem"
        Me.MutasiToolStripMenuItem.Text = "Pindah Home Base"
        Me.MutasiToolStripMenuItem.Visible = False
        '
        'KP4ToolStripMenuItem
        '
        Me.KP4ToolStripMenuItem.Name = "KP4ToolStripMenuItem"
        Me.KP4ToolStripMenuItem.Text = "Buat KP4"
        Me.KP4ToolStripMenuItem.Visible = False
        '
        'FrmMasterData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 555)
        Me.Controls.Add(Me.DgData)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.KeyPreview = True
        Me.Name = "FrmMasterData"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Data"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.BtnTambah, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnUbah, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnHapus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnRelasi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnRefresh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnExport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.DgData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CbFilter As System.Windows.Forms.ComboBox
    Friend WithEvents TxtCari As System.Windows.Forms.TextBox
    Friend WithEvents BtnTambah As System.Windows.Forms.PictureBox
    Friend WithEvents BtnUbah As System.Windows.Forms.PictureBox
    Friend WithEvents BtnHapus As System.Windows.Forms.PictureBox
    Friend WithEvents BtnRelasi As System.Windows.Forms.PictureBox
    Friend WithEvents BtnRefresh As System.Windows.Forms.PictureBox
    Friend WithEvents BtnExport As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents BtnSebelumnya As System.Windows.Forms.Button
    Friend WithEvents BtnBerikutnya As System.Windows.Forms.Button
    Friend WithEvents LblHalaman As System.Windows.Forms.Label
    Friend WithEvents DgData As System.Windows.Forms.DataGridView
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ProsesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintOutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RincianToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ValidasiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MutasiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KP4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
