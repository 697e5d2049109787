''' <summary>
''' One grid window for every list. Number_Menu (set by FrmHome) picks the list: 1 users, 2 KGB
''' requests, 3 KP4 requests, 4 data corrections, 5 honorary staff, 6 lecturer census.
''' </summary>
Public Class FrmMasterData
    Public StExport As Boolean

    Private Sub FrmMasterData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor
        Select Case Number_Menu
            Case "1" : Me.Text = "Data Pengguna" : QueryDataUser(DgPenjualan)
            Case "2" : Me.Text = "Data Gaji Berkala" : QueryDataGajiBerkala(DgPenjualan)
            Case "3" : Me.Text = "Data KP4" : QueryDataGajiKP(DgPenjualan)
            Case "4" : Me.Text = "Data Koreksi" : QueryDataPengaduan(DgPenjualan)
            Case "5" : Me.Text = "Data Pegawai Honorer" : QueryDataHonor(DgPenjualan)
            Case "6" : Me.Text = "Data Pendataan Dosen" : QueryDataPendataanDosenYayasan(DgPenjualan)
        End Select
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Fills the grid from DtTable through the list's AddROwData*.
    ''' </summary>
    Public Sub Addrow()
        DgPenjualan.Rows.Clear()
        Select Case Number_Menu
            Case "1" : AddROwDataUser(DgPenjualan)
            Case "2" : AddROwDataGajiBerkala(DgPenjualan)
            Case "3" : AddROwDataGajiKP(DgPenjualan)
            Case "4" : AddROwDataPengaduan(DgPenjualan)
            Case "5" : AddROwDataHonor(DgPenjualan)
            Case "6" : AddROwDataPendataanDosenYayasan(DgPenjualan)
        End Select
        LblHalaman.Text = "Halaman " & Page & " dari " & JumPage & "  |  Jumlah data : " & JumROw
    End Sub

    ''' <summary>
    ''' Reloads the current page (Start and Page kept) with the last query and its count.
    ''' </summary>
    Public Sub AddrowPage()
        Select Case Number_Menu
            Case "1" : DataUser(QueryUJI, DgPenjualan, QueryCt)
            Case "2" : DataGajiBerkala(QueryUJI, DgPenjualan, QueryCt)
            Case "3" : DataGajiKP(QueryUJI, DgPenjualan, QueryCt)
            Case "4" : DataPengaduan(QueryUJI, DgPenjualan, QueryCt)
            Case "5" : DataHonor(QueryUJI, DgPenjualan, QueryCt)
            Case "6" : DataPendataanDosenYayasan(QueryUJI, DgPenjualan, QueryCt)
        End Select
    End Sub

    Public Sub RefreshData()
        AddrowPage()
    End Sub

    Private Sub TxtCari_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtCari.KeyDown
        If e.KeyCode <> Keys.Enter Then Exit Sub
        Select Case Number_Menu
            Case "1" : QueryPencarianDataUser(DgPenjualan, TxtCari.Text)
            Case "2" : QueryPencarianDataGajiBerkala(DgPenjualan, TxtCari.Text)
            Case "3" : QueryPencarianDataGajiKP(DgPenjualan, TxtCari.Text)
            Case "4" : QueryPencarianDataPengaduan(DgPenjualan, TxtCari.Text)
            Case "5" : QueryPencarianDataHonor(DgPenjualan, TxtCari.Text)
            Case "6" : QueryPencarianDataPendataanDosenYayasan(DgPenjualan, TxtCari.Text)
        End Select
    End Sub

    Private Sub BtnSebelumnya_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSebelumnya.Click
        If Page <= 1 Then Exit Sub
        Page = Page - 1
        Start = Start - JumRowDatagrid
        AddrowPage()
    End Sub

    Private Sub BtnBerikutnya_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBerikutnya.Click
        If Page >= JumPage Then Exit Sub
        Page = Page + 1
        Start = Start + JumRowDatagrid
        AddrowPage()
    End Sub

    Private Sub BtnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRefresh.Click
        RefreshData()
    End Sub

    ''' <summary>
    ''' Loads every row of the current query into the grid, exports it, then shows the page again.
    ''' </summary>
    Private Sub BtnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExport.Click
        StExport = True
        AddrowPage()
        Export_Excel(DgPenjualan, Me.Text)
        AddrowPage()
    End Sub

    ''' <summary>
    ''' True when a row is picked; CekNoUrut clears the selection after each load.
    ''' </summary>
    Private Function BarisDipilih() As Boolean
        Return DgPenjualan.CurrentRow IsNot Nothing AndAlso DgPenjualan.CurrentRow.Selected
    End Function

    Private Sub BtnTambah_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnTambah.Click
        Select Case Number_Menu
            Case "1" : FrmPenngguna.TambahData()
        End Select
        RefreshData()
    End Sub

    Private Sub BtnUbah_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUbah.Click
        If Not BarisDipilih() Then Exit Sub
        Select Case Number_Menu
            Case "1" : FrmPenngguna.CariDataUbah(DgPenjualan.CurrentRow.Tag, True)
        End Select
        RefreshData()
    End Sub

    Private Sub BtnHapus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnHapus.Click
        If Not BarisDipilih() Then Exit Sub
        Dim Baris As DataGridViewRow = DgPenjualan.CurrentRow
        Select Case Number_Menu
            Case "1" : HapusDataUser(Baris.Tag)
            Case "2" : HapusDataGajiBerkala(Baris.Tag)
            Case "3" : HpausKP4(Baris.Tag)
            Case "4" : HapusDataPengaduan(Baris.Tag, Baris.Cells(0).Tag)
            Case "5" : HapusDataHonor(Baris.Tag)
            Case "6" : HapusDataPendataanDosenYayasan(Baris.Tag)
        End Select
    End Sub

    Private Sub BtnRelasi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRelasi.Click
        FrmPenngguna.CariDataUbah(ID_User, False)
    End Sub

    ''' <summary>
    ''' The row's cells and tags are those AddROwDataGajiBerkala and AddROwDataGajiKP write.
    ''' </summary>
    Private Sub ProsesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProsesToolStripMenuItem.Click
        If Not BarisDipilih() Then Exit Sub
        Dim Baris As DataGridViewRow = DgPenjualan.CurrentRow
        Select Case Number_Menu
            Case "2" : FrmKoreksiGajiBerkala.Cari(Baris.Tag, Baris.Cells(2).Value, Baris.Cells(4).Value, Baris.Cells(5).Value, Baris.Cells(6).Value, Baris.Cells(11).Value, Baris.Cells(1).Tag, Baris.Cells(0).Tag, Baris.Cells(2).Tag)
            Case "3" : FrmKoreksiKP4.Cari(Baris.Tag, Baris.Cells(2).Value, Baris.Cells(4).Value)
        End Select
        RefreshData()
    End Sub

    Private Sub RincianToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RincianToolStripMenuItem.Click
        If Not BarisDipilih() Then Exit Sub
        FrmPegawai_update.CariUbah_Koreksi(DgPenjualan.CurrentRow.Tag)
        RefreshData()
    End Sub

    ''' <summary>
    ''' A right click picks the row under the mouse before the row's context menu opens.
    ''' </summary>
    Private Sub DgPenjualan_CellMouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DgPenjualan.CellMouseDown
        If e.Button = MouseButtons.Right AndAlso e.RowIndex >= 0 Then
            DgPenjualan.CurrentCell = DgPenjualan.Rows(e.RowIndex).Cells(e.ColumnIndex)
            DgPenjualan.Rows(e.RowIndex).Selected = True
        End If
    End Sub

    Private Sub FrmMasterData_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    ''' <summary>
    ''' Disposed on close, so the next list opens a fresh window and runs its own load.
    ''' </summary>
    Private Sub FrmMasterData_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
End Class
