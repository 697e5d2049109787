''' <summary>
''' The combo box values list (si_pendukung, Number_Menu 10): FrmTambahComboBox adds and edits a
''' value, and ComboADD offers the values of a kind (jenis) in the forms.
''' </summary>
Module MdlPendukung
    Dim Query_Master As String = "SELECT aiu,jenis,`values` FROM si_pendukung"
    Dim Query_Count As String = "SELECT count(aiu) as ct FROM si_pendukung"

    Sub QueryDataPendukung(ByVal DgData As DataGridView)
        StartPaggin()
        DataPendukung(Query_Master & " order by jenis,aiu", DgData, Query_Count)
        With FrmMasterData.CbFilter
            .Items.Clear()
            .Items.Add("Data Combo Box")
            .Items.Add("Jenis Data")
            .SelectedIndex = 0
        End With
    End Sub

    Sub QueryPencarianDataPendukung(ByVal data As DataGridView, ByVal ValueCari As String)
        StartPaggin()
        Dim CariAman As String = Replace(Replace(ValueCari, "\", "\\"), "'", "''")
        NilaiUjiCari = " where ucase(" & If(FrmMasterData.CbFilter.SelectedIndex = 1, "jenis", "`values`") & ") like '%" & UCase(CariAman) & "%'"
        DataPendukung(Query_Master & NilaiUjiCari & " order by jenis,aiu", data, Query_Count & NilaiUjiCari)
    End Sub

    Sub DataPendukung(ByVal Query As String, ByVal DgData As DataGridView, ByVal QueryCount As String)
        DgData.Columns.Clear()
        DgData.Columns.Add(Number, "No.")
        DgData.Columns(0).Width = 40
        DgData.Columns.Add(Number, "Jenis Data")
        DgData.Columns.Add(Number, "Data Combo Box")
        DgData.Columns(2).Width = 300
        DgData.RowTemplate.Height = 30
        ProsesQueryExecuteDataSET(Query, DgData, QueryCount)
        ' The code has no delete for these values.
        Block32_Tombol(FrmMasterData.BtnHapus, False)
    End Sub

    Sub AddROwDataPendukung(ByVal DgData As DataGridView)
        For a As Integer = 0 To DtTable.Rows.Count - 1
            DgData.Rows.Add(a + 1, DtTable.Rows(a)("jenis").ToString, DtTable.Rows(a)("values").ToString)
            ' Tag keeps the row's aiu key, which FrmTambahComboBox.CariUbah takes.
            DgData.Rows(a).Tag = DtTable.Rows(a)("aiu").ToString
        Next
        DGSelect(DgData)
    End Sub
End Module
