''' <summary>
''' Shows base salary rows by grade in a grid and lets the user refresh, add, edit or delete them.
''' CariData reads the query result from DtTable after SqlDaAdapter succeeds and keeps each row's
''' aiu key in its Tag. The add, edit and delete handlers call CariData again only when their action
''' reports success.
''' </summary>
Public Class FrmDataGajiPokok

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        If FrmGajiPokok.Add Then
            CariData()
        End If
    End Sub
    Sub CariData()
        Cursor = Cursors.WaitCursor
        Dgdata.Rows.Clear()
        ' The operator name comes from a subquery matching si_pengguna.aiu to the opt id, and rows
        ' are ordered by golongan ascending.
        If SS_001_Database.SqlDaAdapter("SELECT aiu,golongan,nominal,last_update,(SELECT si_pengguna.nama from si_pengguna WHERE si_pengguna.aiu=si_gaji_pkok.opt) as opt FROM `si_gaji_pkok` order by golongan asc", "si_gaji_pkok") = True Then
            For I = 0 To DtTable.Rows.Count - 1
                Dgdata.Rows.Add(I + 1, DtTable.Rows(I).Item("golongan").ToString, "Rp. " & ValueMoney(DtTable.Rows(I).Item("nominal").ToString), DtTable.Rows(I).Item("opt").ToString, ReplaceTanggalViewFULL(DtTable.Rows(I).Item("last_update").ToString))
                ' Edit and delete read this key from the row's Tag, since aiu is not shown as a
                ' column.
                Dgdata.Rows(I).Tag = DtTable.Rows(I).Item("aiu").ToString
            Next
        End If
        ' With no rows CurrentRow is Nothing, and this lets the cursor still be reset.
        On Error Resume Next
        Dgdata.CurrentRow.Selected = False
        Cursor = Cursors.Default
    End Sub
    Private Sub FrmDataGajiPokok_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Close()
        End If
    End Sub

    Private Sub FrmDataGajiPokok_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CariData()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        CariData()
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        If Not Dgdata.Rows.Count = 0 Then
            ' CariData clears the selection after loading, so the user must click a row first.
            If Not Dgdata.CurrentRow.Selected Then Return
            If Konfirmasi("hapus") = True Then
                ' Backslashes and single quotes are doubled before the key goes into the SQL
                ' literal.
                If ExecuteNonQuery("delete from  si_gaji_pkok where aiu='" & Replace(Replace(CStr(Dgdata.CurrentRow.Tag), "\", "\\"), "'", "''") & "'") = True Then
                    MsgBox("Data berhasil dihapus!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Pesan")
                    CariData()
                End If
            End If
        End If
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        If Not Dgdata.Rows.Count = 0 Then
            If Not Dgdata.CurrentRow.Selected Then Return
            If FrmGajiPokok.Cariubah(Dgdata.CurrentRow.Tag) = True Then
                CariData()
            End If
        End If
    End Sub
End Class
