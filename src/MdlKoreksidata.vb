''' <summary>
''' Lists and deletes correction records from view_data_koreksi, limited to rows whose opt_master is
''' the current user. As with the KP4 listing, routines set the shared NilaiUjiCari and hand the
''' master and count queries to DataPengaduan, which rebuilds the columns and runs them.
''' AddROwDataPengaduan then copies DtTable into the grid and stores key fields in row and cell
''' tags. HapusDataPengaduan later uses the aiu and source table name from those tags.
''' </summary>
Module MdlKoreksidata
    Dim Query_Master As String = "SELECT * from view_data_koreksi"
    Dim Query_Count As String = "SELECT count(aiu) as ct FROM view_data_koreksi"
    Private Function AmanSQL(ByVal Nilai As String) As String
        Return Replace(Replace(Nilai, "\", "\\"), "'", "''")
    End Function
    ''' <summary>
    ''' Splits on dots, trims each part, doubles any backtick and wraps the part in backticks. For
    ''' example, "db.si_x" becomes `db`.`si_x` and "a`b" becomes `a``b`.
    ''' </summary>
    Private Function NamaTabelSQL(ByVal Nama As String) As String
        Dim Bagian() As String = Nama.Split("."c)
        For i As Integer = 0 To Bagian.Length - 1
            Bagian(i) = "`" & Replace(Bagian(i).Trim(), "`", "``") & "`"
        Next
        Return String.Join(".", Bagian)
    End Function
    Sub QueryDataPengaduan(ByVal DgData As DataGridView)
        StartPaggin()
        ' Unlike the KP4 listing, this one is oldest first.
        NilaiUjiCari = " where opt_master='" & ID_User & "' ORDER by aiu ASC "
        DataPengaduan(Query_Master & NilaiUjiCari, DgData, Query_Count & NilaiUjiCari)
        With FrmMasterData.CbFilter
            .Items.Clear()
            .Items.Add("Nama Pegawai")
            .SelectedIndex = 0
        End With
    End Sub
    Sub QueryPencarianDataPengaduan(ByVal data As DataGridView, ByVal ValueCari As String)
        StartPaggin()
        If FrmMasterData.CbFilter.SelectedIndex = 0 Then
            ' Keeps the opt_master restriction and adds a case-insensitive name match.
            NilaiUjiCari = " where opt_master='" & ID_User & "' and ucase(nama_peg) like'%" & AmanSQL(UCase(ValueCari)) & "%' order by aiu asc"
        End If
        DataPengaduan(Query_Master & NilaiUjiCari, data, Query_Count & NilaiUjiCari)

    End Sub
    Sub DataPengaduan(ByVal Query As String, ByVal DgData As DataGridView, ByVal QueryCount As String)
        DataGridPengaduan(DgData)
        ProsesQueryExecuteDataSET(Query, DgData, QueryCount)
        Block32_Tombol(FrmMasterData.BtnTambah, False)
        Block32_Tombol(FrmMasterData.BtnUbah, False)
        FrmMasterData.RincianToolStripMenuItem.Visible = True
    End Sub
    ''' <summary>
    ''' Builds five read-only columns (0 to 4). Keterangan fills whatever width the fixed columns
    ''' leave.
    ''' </summary>
    Sub DataGridPengaduan(ByVal DgData As DataGridView)
        DgData.Columns.Clear()
        With DgData
            .Columns.Add(Number, "No.")
            .Columns(0).Width = 40
            .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns.Add(Number, "Nama Pegawai")
            .Columns(1).Width = 200
            .Columns(1).Frozen = True
            .Columns.Add(Number, "Jenis Data")
            .Columns(2).Width = 150
            .Columns.Add(Number, "Keterangan")
            .Columns(3).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            .Columns.Add(Number, "Tanggal")
            .Columns(4).Width = 150
            .RowTemplate.Height = 30
        End With
        For a As Integer = 0 To 4
            DgData.Columns(a).ReadOnly = True
        Next
    End Sub
    Sub AddROwDataPengaduan(ByVal DgData As DataGridView)
        index = 0
        Try
            For a As Integer = 0 To DtTable.Rows.Count - 1
                My.Application.DoEvents()
                With DgData.Rows
                    .Add(New Object() {a + 1, _
                                       DtTable.Rows(a).Item("nama_peg").ToString, _
                                        DtTable.Rows(a).Item("jenis").ToString, _
                                       DtTable.Rows(a).Item("ket").ToString, _
                                        ReplaceTanggalViewFULL(DtTable.Rows(a).Item("tgl").ToString)})
                End With

                ' The tags carry what later actions need: aiu on the row, the source table name on
                ' cell 0, id_opt on cell 1 and the last_upadate value on cell 2.
                DgData.Rows(index).ContextMenuStrip = FrmMasterData.ContextMenuStrip1
                DgData.Rows(index).Tag = DtTable.Rows(a)("aiu").ToString
                DgData.Rows(index).Cells(0).Tag = DtTable.Rows(a)("tabel").ToString
                DgData.Rows(index).Cells(1).Tag = DtTable.Rows(a)("id_opt").ToString
                DgData.Rows(index).Cells(2).Tag = DtTable.Rows(a)("last_upadate").ToString


                index += 1
            Next
        Catch ex As Exception
            FrmMasterData.Cursor = Cursors.Default
        End Try
        DGSelect(DgData)
    End Sub
    ''' <summary>
    ''' Deletes from whichever table the caller names, matched by aiu. NamaTabelSQL quotes the name
    ''' part by part, so a schema-qualified name works. Only that single table is touched.
    ''' </summary>
    Sub HapusDataPengaduan(ByVal Id As String, ByVal NamaTabel As String)
        If Konfirmasi("hapus data koreksi") = True Then
            If ExecuteNonQuery("delete from " & NamaTabelSQL(NamaTabel) & " where aiu='" & AmanSQL(Id) & "'") = True Then
                My.Application.DoEvents()
                MsgBox("Data koreksi berhasil dihapus!", MsgBoxStyle.Information, "Pesan")
                FrmMasterData.RefreshData()
            End If
        End If
    End Sub

End Module
