''' <summary>
''' Pages the master-data grid: a count query sets JumROw, CekCOuntRow turns that into JumPage and
''' the size of the last page, and the row query is limited to JumRowDatagrid rows starting at
''' Start. StartPaggin resets Start to 0 and Page to 1, and CekNoUrut numbers rows from Start, so
''' numbering continues across pages. The query texts are kept in QueryUJI and QueryCt.
''' FrmMasterData's StExport flag swaps one page for the full result.
''' </summary>
Module SS_004_Fungtion_Data
    Public QueryUJI, QueryCt As String
    Public Number As Integer = 1
    Public JumRowDatagrid As Integer = 20
    Public Number_Menu, NilaiUjiCari As String
    Public Lp, No, JumROw, Start, Page, JumPage, CountENdPage, index As Integer
    Public Tabel As String
    Public ST_Pencarian As Boolean

    Sub StartPaggin()
        FrmMasterData.DgData.Cursor = Cursors.Default
        Start = 0
        Page = 1
    End Sub

    Sub CekCOuntRow()
        ' With 20 rows per page, 45 rows give 3 pages with 5 on the last; 40 rows give 2 pages
        ' with a full last page of 20; 0 rows give 0 pages, which is raised to 1.
        If JumROw Mod JumRowDatagrid <> 0 Then
            JumPage = Int(JumROw / JumRowDatagrid) + 1
            CountENdPage = JumROw Mod JumRowDatagrid
        Else
            CountENdPage = JumRowDatagrid
            JumPage = Int(JumROw / JumRowDatagrid)
        End If
        If JumPage = 0 Then JumPage = 1
    End Sub

    Sub CekNoUrut(ByVal DataGrdi As DataGridView)
        If DataGrdi.Rows.Count = 0 Then Exit Sub
        ' Numbers continue from the page offset: with Start at 20, the first row shows 21.
        No = Start + 1
        For i = 0 To DataGrdi.Rows.Count - 1
            My.Application.DoEvents()
            DataGrdi.Rows(i).Cells(0).Value = No
            No = No + 1
        Next
        On Error Resume Next
        DataGrdi.CurrentRow.Selected = False
        DataGrdi.Cursor = Cursors.Default
    End Sub

    Sub ProsesQueryExecuteDataSET(ByVal Query As String, ByVal DgData As DataGridView, ByVal QueryCount As String)
        Dim ST As Boolean
        If Query = "" Then Exit Sub

        QueryUJI = Query
        QueryCt = QueryCount
        ST = SqlDaAdapter(QueryCount, "Select")
        If ST = True Then
            JumROw = DtTable.Rows(0).Item(0)
            CekCOuntRow()
            If FrmMasterData.StExport = True Then
                ST = SqlDaAdapter(Query, "select")
                If ST = True Then
                    FrmMasterData.Addrow()
                    FrmHakAkses.HakAksesTombol()
                End If
            Else
                ' LIMIT offset,count takes JumRowDatagrid rows from Start; export mode, above,
                ' loads every row instead.
                ST = SqlDaAdapter(Query + " limit " & Start & "," & Val(JumRowDatagrid), "select")
                If ST = True Then
                    FrmMasterData.Addrow()
                    FrmHakAkses.HakAksesTombol()
                End If
            End If

            ' Cleared after each run, so export mode covers a single load.
            FrmMasterData.StExport = False
        End If
    End Sub

    Sub RefreshData()
        FrmMasterData.AddrowPage()
    End Sub

    Public Sub Block32_Tombol(ByVal Tombol As PictureBox, ByVal Value As Boolean)
        If Value = False Then
            Tombol.Enabled = False
            Tombol.Image = My.Resources.block32
        Else
            Tombol.Enabled = True
            Tombol.Image = Nothing
        End If
    End Sub

    Sub DataComboBox(ByVal CMB As ComboBox, ByVal Jenis As String)
        If CMB.Items.Count = 0 Then
            CMB.Items.Clear()
            If SqlDaAdapter("select nama from si_combo_box where jenis='" + KarakterInjection(Jenis) + "'  order by aiu desc", "CMB") = True Then
                For i As Integer = 0 To DtTable.Rows.Count - 1
                    CMB.Items.Add(DtTable.Rows(i)("nama").ToString)
                Next
            End If
        End If

        ' A Tag holding text restores that text as the combo's text; a Tag that is empty or
        ' Nothing leaves nothing selected.
        If CMB.Tag = "" Then
            CMB.SelectedIndex = -1
        Else
            CMB.Text = CMB.Tag
        End If
    End Sub

End Module
