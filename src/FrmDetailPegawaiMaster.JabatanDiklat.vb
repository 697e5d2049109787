Imports System.ComponentModel
Imports System.Windows.Forms
Partial Public Class FrmDetailPegawaiMaster
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts one position record into the edit fields so Jab_Save_Click updates it instead of
    ''' inserting. The aiu goes into Jab_jabatan.Tag, and the save button is switched to "Ubah" mode
    ''' through Tag False. The date fields get the column text, which VB converts to a date on
    ''' assignment.
    ''' </summary>
    Sub Jabatan_CariUbah(ByVal Aiu As String)
        Bersihjabatan()
        ' Jab_jabatan.Tag holds the record key that the update statement's where clause reads. It
        ' must be set before the load so that it is kept even if the query returns False.
        Jab_jabatan.Tag = Aiu
        If SS_001_Database.SqlDaAdapter("select jabatan,tmt_jabatan,kum,tgl_sk,no_sk,	nama_penandatangan  from si_jabatan_pegawai where aiu='" & Aiu & "' ", Aiu) = True Then
            Jab_jabatan.Text = SS_001_Database.DtTable.Rows(0).Item("jabatan").ToString
            TMT_JABATAN.Value = SS_001_Database.DtTable.Rows(0).Item("tmt_jabatan").ToString
            Jab_KUM.Text = SS_001_Database.DtTable.Rows(0).Item("kum").ToString
            Jab_Tgl_SK.Value = SS_001_Database.DtTable.Rows(0).Item("tgl_sk").ToString
            Jab_Nomor_SK.Text = SS_001_Database.DtTable.Rows(0).Item("no_sk").ToString
            Jab_Tandatangan_SK.Text = SS_001_Database.DtTable.Rows(0).Item("nama_penandatangan").ToString
        End If
        ' The switch to update mode happens after the If, so it takes effect even when the query
        ' fails. Saving then targets the aiu held in Jab_jabatan.Tag.
        Jab_Save.Text = "Ubah"
        Jab_Save.Tag = False
    End Sub
    ''' <summary>
    ''' Saves the position fields. The Tag of Jab_Save picks the statement: True inserts a new row
    ''' owned by IDPEG, and False updates the row whose aiu Jabatan_CariUbah stored in
    ''' Jab_jabatan.Tag.
    ''' </summary>
    Private Sub Jab_Save_Click(sender As Object, e As EventArgs) Handles Jab_Save.Click
        ' Only an exactly empty name is refused. Unlike Dik_Save_Click, there is no Trim, so a
        ' name made only of spaces is accepted.
        If Jab_jabatan.Text = "" Then
            SS_003_Pendukung.PesanTidakBolehKosong("Jabatan")
            Jab_jabatan.Select()
        Else
            ' Tag is an Object compared with a Boolean, so the test is late-bound.
            ' Jabatan_CariUbah sets it False, which leads to the update branch.
            If Jab_Save.Tag = True Then
                If SS_003_Pendukung.Konfirmasi("simpan") = True Then
                    ' Text fields go through KarakterInjection and dates through
                    ' ReplaceTangganentry before they are spliced into the SQL. id_kepemilikan
                    ' ties the row to the employee loaded by Detail (IDPEG). id_opt and
                    ' last_update record the current user and the server time.
                    Dim baru As Boolean = SS_001_Database.ExecuteNonQuery("insert into si_jabatan_pegawai (jabatan,tmt_jabatan,kum,tgl_sk,no_sk,	nama_penandatangan,	id_kepemilikan,id_opt,last_update) values ('" &
                                                                                                            SS_003_Pendukung.KarakterInjection(Jab_jabatan.Text) & "','" &
                                                                                                      SS_003_Pendukung.ReplaceTangganentry(TMT_JABATAN.Value) & "','" &
                                                                                                       SS_003_Pendukung.KarakterInjection(Jab_KUM.Text) & "','" &
                                                                                                       SS_003_Pendukung.ReplaceTangganentry(Jab_Tgl_SK.Value) & "','" &
                                                                                                       SS_003_Pendukung.KarakterInjection(Jab_Nomor_SK.Text) & "','" &
                                                                                                       SS_003_Pendukung.KarakterInjection(Jab_Tandatangan_SK.Text) & "','" &
                                                                                                       IDPEG & "','" &
                                                                                                         SS_003_Pendukung.ID_User & "','" &
                                                                                                       SS_003_Pendukung.ReplaceTangganentry(SS_003_Pendukung.Tanggal_Server) & "')")
                    ' On failure nothing is shown here and the fields are kept, so the user can
                    ' retry. On success the form is reset and the grid is reloaded.
                    If baru = True Then
                        MsgBox("Jabatan berhasil ditambahkan !", MsgBoxStyle.Information, "Pesan")
                        Bersihjabatan()
                        DataJabatanPegawai()
                    End If
                End If
            Else
                ' This update branch mirrors the insert but leaves id_kepemilikan unchanged. It
                ' writes only to the row keyed by Jab_jabatan.Tag.
                If SS_003_Pendukung.Konfirmasi("ubah") = True Then
                    Dim baru As Boolean = SS_001_Database.ExecuteNonQuery("update si_jabatan_pegawai set jabatan='" & SS_003_Pendukung.KarakterInjection(Jab_jabatan.Text) & "',tmt_jabatan='" &
                                                                                                        SS_003_Pendukung.ReplaceTangganentry(TMT_JABATAN.Value) & "',kum='" &
                                                                                                       SS_003_Pendukung.KarakterInjection(Jab_KUM.Text) & "',	tgl_sk='" &
                                                                                                       SS_003_Pendukung.ReplaceTangganentry(Jab_Tgl_SK.Value) & "',no_sk='" &
                                                                                                       SS_003_Pendukung.KarakterInjection(Jab_Nomor_SK.Text) & "',	nama_penandatangan='" &
                                                                                                       SS_003_Pendukung.KarakterInjection(Jab_Tandatangan_SK.Text) & "',	id_opt='" &
                                                                                                         SS_003_Pendukung.ID_User & "',last_update='" &
                                                                                                       SS_003_Pendukung.ReplaceTangganentry(SS_003_Pendukung.Tanggal_Server) & "' where aiu ='" & Jab_jabatan.Tag & "'")
                    If baru = True Then
                        MsgBox("Jabatan berhasil diubah !", MsgBoxStyle.Information, "Pesan")
                        Bersihjabatan()
                        DataJabatanPegawai()
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Starts a background reload of the position grid. STLoad is shared with DataDiklatPegawai and
    ''' Detail, and it reads 1 while any grid load is running. A request made during that time is
    ''' dropped, not queued, so a diklat refresh asked for during a position load does nothing.
    ''' </summary>
    Sub DataJabatanPegawai()
        If STLoad = 1 Then

        Else
            STLoad = 1
            ' This waits for a previous run of this same worker to finish, pumping messages so the
            ' UI stays live. RunWorkerAsync would throw if the worker were still busy.
            Do While ProgressJabatan.IsBusy : Application.DoEvents() : Loop
            ProgressJabatan.WorkerReportsProgress = True
            ProgressJabatan.RunWorkerAsync()
        End If
    End Sub

    Private Sub ProgressJabatan_DoWork(sender As Object, e As DoWorkEventArgs) Handles ProgressJabatan.DoWork
        ' Mono's X11 driver hangs when a worker thread touches controls: run on the form's, once its window is made (Mono makes it anew at each ShowDialog).
        If InvokeRequired OrElse Not IsHandleCreated Then Threading.SpinWait.SpinUntil(Function() IsHandleCreated) : Invoke(New System.ComponentModel.DoWorkEventHandler(AddressOf ProgressJabatan_DoWork), sender, e) : Exit Sub
        ' This body runs on the UI thread because of the Invoke above, so it may touch the grid
        ' directly.
        Jab_DgData.Cursor = Cursors.WaitCursor
        ' The grid is emptied first, so row index jab in the loop below always matches the
        ' DataTable row just added.
        Jab_DgData.Rows.Clear()
        ' berkas is the first file whose id_pendukung is "JB" followed by this row's aiu. The same
        ' prefix is passed to AddFile and used by the delete. opt is the operator's name looked up
        ' from id_opt, and rows come out in no_urut order.
        If SS_001_Database.SqlDaAdapter("SELECT no_urut,(SELECT si_berkas_pegawai.nama_file from si_berkas_pegawai WHERE si_berkas_pegawai.id_pendukung=CONCAT('JB',si_jabatan_pegawai.aiu) LIMIT 1) as berkas, (SELECT si_pengguna.nama from si_pengguna WHERE si_pengguna.aiu=si_jabatan_pegawai.id_opt) as opt,aiu,jabatan,	tmt_jabatan,kum,tgl_sk,no_sk,	nama_penandatangan,	id_kepemilikan,id_opt,last_update FROM si_jabatan_pegawai WHERE 	id_kepemilikan='" & IDPEG & "' order by no_urut asc", "jab") = True Then
            For jab As Integer = 0 To ZALNONEX.SS_001_Database.DtTable.Rows.Count - 1
                ' The column order matters to the menu handlers. Cell 1 is the position name, cell
                ' 7 the file name (empty when no file exists) and cell 9 the formatted
                ' last_update.
                Me.Jab_DgData.Rows.Add(SS_001_Database.DtTable.Rows(jab).Item("no_urut").ToString, _
                                       SS_001_Database.DtTable.Rows(jab).Item("jabatan").ToString, _
                                       SS_003_Pendukung.ReplaceTanggalReport(SS_001_Database.DtTable.Rows(jab).Item("tmt_jabatan").ToString), _
                                       SS_001_Database.DtTable.Rows(jab).Item("kum").ToString, _
                                       SS_003_Pendukung.ReplaceTanggalReport(SS_001_Database.DtTable.Rows(jab).Item("tgl_sk").ToString), _
                                       SS_001_Database.DtTable.Rows(jab).Item("no_sk").ToString, _
                                       SS_001_Database.DtTable.Rows(jab).Item("nama_penandatangan").ToString, _
                                       SS_001_Database.DtTable.Rows(jab).Item("berkas").ToString, _
                                       SS_001_Database.DtTable.Rows(jab).Item("opt").ToString, _
                                       SS_003_Pendukung.ReplaceTanggalViewFULL(SS_001_Database.DtTable.Rows(jab).Item("last_update").ToString))
                ' The row Tag keeps the aiu. Edit, delete and file upload read it back from
                ' CurrentRow.Tag.
                Me.Jab_DgData.Rows(jab).Tag = SS_001_Database.DtTable.Rows(jab).Item("aiu").ToString
                Me.Jab_DgData.Rows(jab).ContextMenuStrip = KlikKananJabatan
                ' An empty opt means id_opt matched no si_pengguna row (or was null), and such
                ' rows are painted red with white text.
                If SS_001_Database.DtTable.Rows(jab).Item("opt").ToString = "" Then
                    Jab_DgData.Rows(jab).DefaultCellStyle.BackColor = Color.Red
                    Jab_DgData.Rows(jab).DefaultCellStyle.ForeColor = Color.White
                End If
            Next
        End If
        ' The value 5 is stored in NummberLoad, the shared counter that Detail resets to 0 before
        ' it starts TimmerLoad. STLoad is cleared so the next reload request is accepted.
        NummberLoad = 5
        STLoad = 0
        Jab_DgData.Cursor = Cursors.Default
        ' With an empty grid, CurrentRow is Nothing and the next line throws, but that error is
        ' skipped. Clearing the selection means the menu handlers do nothing until the user picks
        ' a row.
        On Error Resume Next
        Jab_DgData.CurrentRow.Selected = False
    End Sub

    ''' <summary>
    ''' Resets the position form to a blank entry and refreshes the grid from the database.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Bersihjabatan()
        DataJabatanPegawai()
    End Sub
    ''' <summary>
    ''' Attaches a file to the selected position row, or replaces the file it already has. The grid
    ''' is reloaded only when the file form reports success.
    ''' </summary>
    Private Sub ToolStripMenuItem7_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem7.Click
        If Jab_DgData.Rows.Count = 0 Then
            Exit Sub
        End If
        ' The row must be explicitly selected. After each reload the selection is cleared, so a
        ' stale current row is not used.
        If Jab_DgData.CurrentRow.Selected = False Then
            Exit Sub
        End If
        ' TopMost is turned off while the file form is open so that form can appear above this
        ' one. It is turned back on afterwards.
        Me.TopMost = False
        ' Cell 7 is the berkas column, and an empty value means no file with the "JB" prefix is
        ' linked to this row yet.
        If Jab_DgData.CurrentRow.Cells(7).Value = "" Then
            ' The label is "JABATAN " plus the position name. The record key, "JABATAN_PEG" and
            ' the "JB" prefix let AddFile link the file to this row.
            If FrmBerkas_Pegwai.AddFile("JABATAN " & Jab_DgData.CurrentRow.Cells(1).Value, IDPEG, Jab_DgData.CurrentRow.Tag, "JABATAN_PEG", "JB") = True Then
                DataJabatanPegawai()
            End If
        Else
            ' An existing file is opened by its stored name for changing.
            If FrmBerkas_Pegwai.CariUbah(Jab_DgData.CurrentRow.Cells(7).Value) = True Then
                DataJabatanPegawai()
            End If
        End If
        Me.TopMost = True
    End Sub

    ''' <summary>
    ''' Shows the attached file of the selected position, passing the file name (cell 7) and the
    ''' formatted update time (cell 9).
    ''' </summary>
    Private Sub ToolStripMenuItem8_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem8.Click
        If Jab_DgData.Rows.Count = 0 Then
            Exit Sub
        End If
        If Jab_DgData.CurrentRow.Selected = False Then
            Exit Sub
        End If
        Me.TopMost = False
        If Jab_DgData.CurrentRow.Cells(7).Value = "" Then
            MsgBox("Berkas belum diupload !", MsgBoxStyle.Information, "Pesan")
        Else
            ' FrmViewBerkas.Tampilkan receives the file name and the last-update text of the row.
            FrmViewBerkas.Tampilkan(Jab_DgData.CurrentRow.Cells(7).Value, Jab_DgData.CurrentRow.Cells(9).Value)
        End If
        Me.Cursor = Cursors.Default
        Me.TopMost = True
    End Sub
    ''' <summary>
    ''' Deletes the selected position and then its "JB"-prefixed file rows. The message and the
    ''' reload happen only when both deletes report success.
    ''' </summary>
    Private Sub ToolStripMenuItem11_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem11.Click
        If Jab_DgData.Rows.Count = 0 Then
            Exit Sub
        End If
        If Jab_DgData.CurrentRow.Selected = False Then
            Exit Sub
        End If
        If SS_003_Pendukung.Konfirmasi("hapus") = True Then
            ' The position row is removed first. If this fails, the file rows are not touched.
            If SS_001_Database.ExecuteNonQuery("delete from  si_jabatan_pegawai where aiu='" & Jab_DgData.CurrentRow.Tag & "'") = True Then
                ' If this second delete fails, the position row is already gone but the grid is
                ' not refreshed.
                If SS_001_Database.ExecuteNonQuery("delete from si_berkas_pegawai where id_pendukung='JB" & Jab_DgData.CurrentRow.Tag & "'") = True Then
                    MsgBox("Data jabatan pegawai berhasil dihapus!", MsgBoxStyle.Information, "Pesan")
                    DataJabatanPegawai()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the selected row into the edit fields through Jabatan_CariUbah, keyed by the row Tag.
    ''' </summary>
    Private Sub ToolStripMenuItem10_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem10.Click
        If Jab_DgData.Rows.Count = 0 Then
            Exit Sub
        End If
        If Jab_DgData.CurrentRow.Selected = False Then
            Exit Sub
        End If
        Jabatan_CariUbah(Jab_DgData.CurrentRow.Tag)
    End Sub
    ''' <summary>
    ''' Empties the diklat fields, sets the date to the server date, and puts Dik_Save back into
    ''' insert mode ("Simpan", Tag True).
    ''' </summary>
    Sub BersihDiklat()
        Dik_Nama_Diklat.Clear()
        ' The date defaults to the server's date rather than the local clock.
        Dik_Tgl_Dik.Value = SS_003_Pendukung.Tanggal_Server
        Dik_Nomor_Sertifikat.Clear()
        Dik_Lama_Diklat.Clear()
        Dik_Institusi.Clear()
        Dik_Keterangan.Clear()
        Dik_Nama_Diklat.Select()
        Dik_Save.Text = "Simpan"
        Dik_Save.Tag = True
    End Sub
    ''' <summary>
    ''' Loads one diklat record for editing. The aiu is kept in Dik_Nama_Diklat.Tag for the update's
    ''' where clause, and the save button is switched to "Ubah" mode.
    ''' </summary>
    Sub CariubahDiklat(ByVal AIU As String)
        BersihDiklat()
        ' The key is stored before the query, so it stays set even when the load fails.
        Dik_Nama_Diklat.Tag = AIU
        If SS_001_Database.SqlDaAdapter("select nama_diklat,	tgl_diklat,	no_sertifikat,	lama_diklat,	penyelanggara,	keterangan from  si_diklat_pegawai where aiu='" & AIU & "'", AIU) = True Then
            Dik_Nama_Diklat.Text = SS_001_Database.DtTable.Rows(0).Item("nama_diklat").ToString
            Dik_Tgl_Dik.Value = SS_001_Database.DtTable.Rows(0).Item("tgl_diklat").ToString
            Dik_Nomor_Sertifikat.Text = SS_001_Database.DtTable.Rows(0).Item("no_sertifikat").ToString
            Dik_Lama_Diklat.Text = SS_001_Database.DtTable.Rows(0).Item("lama_diklat").ToString
            Dik_Institusi.Text = SS_001_Database.DtTable.Rows(0).Item("penyelanggara").ToString
            Dik_Keterangan.Text = SS_001_Database.DtTable.Rows(0).Item("keterangan").ToString
        End If
        Dik_Nama_Diklat.Select()
        Dik_Save.Text = "Ubah"
        Dik_Save.Tag = False
    End Sub
    ''' <summary>
    ''' Saves the diklat fields. Both the name and the certificate number must be non-blank after
    ''' trimming. Tag True inserts for IDPEG, and Tag False updates the row keyed by
    ''' Dik_Nama_Diklat.Tag.
    ''' </summary>
    Private Sub Dik_Save_Click(sender As Object, e As EventArgs) Handles Dik_Save.Click
        If Dik_Nama_Diklat.Text.Trim = "" Then
            SS_003_Pendukung.PesanTidakBolehKosong("Nama diklat")
            Dik_Nama_Diklat.Select()
            Exit Sub
        End If
        ' A certificate made only of spaces counts as empty, so the checks stop here and nothing
        ' is written.
        If Dik_Nomor_Sertifikat.Text.Trim = "" Then
            SS_003_Pendukung.PesanTidakBolehKosong("No. sertifikat diklat")
            Dik_Nomor_Sertifikat.Select()
            Exit Sub
        End If
        If Dik_Save.Tag = True Then
            If SS_003_Pendukung.Konfirmasi("simpan") = True Then
                ' The column is spelled last_udpate, and the same spelling appears in the update
                ' and in ProgressDiklat_DoWork's select, so all three must agree. Texts are passed
                ' through KarakterInjection and dates through ReplaceTangganentry.
                If SS_001_Database.ExecuteNonQuery("insert into si_diklat_pegawai (	nama_diklat,	tgl_diklat,	no_sertifikat,	lama_diklat,	penyelanggara,	keterangan,	id_kepemilikan,id_opt,	last_udpate) values ('" &
                                                   SS_003_Pendukung.KarakterInjection(Dik_Nama_Diklat.Text) & "','" &
                                                   SS_003_Pendukung.ReplaceTangganentry(Dik_Tgl_Dik.Value) & "','" &
                                                   SS_003_Pendukung.KarakterInjection(Dik_Nomor_Sertifikat.Text) & "','" &
                                                   SS_003_Pendukung.KarakterInjection(Dik_Lama_Diklat.Text) & "','" &
                                                    SS_003_Pendukung.KarakterInjection(Dik_Institusi.Text) & "','" &
                                                    SS_003_Pendukung.KarakterInjection(Dik_Keterangan.Text) & "','" &
                                                    IDPEG & "','" &
                                                    SS_003_Pendukung.ID_User & "','" &
                                                    SS_003_Pendukung.ReplaceTangganentry(SS_003_Pendukung.Tanggal_Server) & "')") = True Then
                    MsgBox("Data diklat berhasil ditambahkan!", MsgBoxStyle.Information, "Pesan")
                    BersihDiklat()
                    DataDiklatPegawai()
                End If
            End If
        Else
            If SS_003_Pendukung.Konfirmasi("ubah") = True Then
                ' The update writes only to the record whose aiu CariubahDiklat stored, and it
                ' leaves id_kepemilikan unchanged.
                If SS_001_Database.ExecuteNonQuery("update si_diklat_pegawai set nama_diklat='" & SS_003_Pendukung.KarakterInjection(Dik_Nama_Diklat.Text) & "',	tgl_diklat='" &
                                                   SS_003_Pendukung.ReplaceTangganentry(Dik_Tgl_Dik.Value) & "',	no_sertifikat='" &
                                                   SS_003_Pendukung.KarakterInjection(Dik_Nomor_Sertifikat.Text) & "',	lama_diklat='" &
                                                   SS_003_Pendukung.KarakterInjection(Dik_Lama_Diklat.Text) & "',penyelanggara='" &
                                                    SS_003_Pendukung.KarakterInjection(Dik_Institusi.Text) & "',keterangan='" &
                                                   SS_003_Pendukung.KarakterInjection(Dik_Keterangan.Text) & "',id_opt='" &
                                                    SS_003_Pendukung.ID_User & "',last_udpate='" &
                                                    SS_003_Pendukung.ReplaceTangganentry(SS_003_Pendukung.Tanggal_Server) & "' where  aiu='" & Dik_Nama_Diklat.Tag & "'") = True Then
                    MsgBox("Data diklat berhasil diubah!", MsgBoxStyle.Information, "Pesan")
                    BersihDiklat()
                    DataDiklatPegawai()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Works like DataJabatanPegawai and uses the same STLoad flag. While any grid load is running,
    ''' this request is dropped.
    ''' </summary>
    Sub DataDiklatPegawai()
        If STLoad = 1 Then

        Else
            STLoad = 1
            Do While ProgressDiklat.IsBusy : Application.DoEvents() : Loop
            ProgressDiklat.WorkerReportsProgress = True
            ProgressDiklat.RunWorkerAsync()
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the diklat grid for IDPEG, marking rows that have no known operator in red.
    ''' </summary>
    Private Sub ProgressDiklat_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles ProgressDiklat.DoWork
        ' This is the same hand-off as in ProgressJabatan_DoWork: it waits for the window handle
        ' and reruns on the UI thread, so the grid code below runs there.
        If InvokeRequired OrElse Not IsHandleCreated Then Threading.SpinWait.SpinUntil(Function() IsHandleCreated) : Invoke(New System.ComponentModel.DoWorkEventHandler(AddressOf ProgressDiklat_DoWork), sender, e) : Exit Sub
        Dik_DgData.Cursor = Cursors.WaitCursor
        Dik_DgData.Rows.Clear()
        ' Files are matched on "DIK" plus aiu, and rows are ordered by aiu because this table is
        ' not sorted by a stored sequence number.
        If SS_001_Database.SqlDaAdapter("SELECT (SELECT si_berkas_pegawai.nama_file from si_berkas_pegawai WHERE si_berkas_pegawai.id_pendukung=CONCAT('DIK',si_diklat_pegawai.aiu) LIMIT 1) as berkas, (SELECT si_pengguna.nama from si_pengguna WHERE si_pengguna.aiu=si_diklat_pegawai.id_opt) as opt,nama_diklat,	tgl_diklat,	no_sertifikat,	lama_diklat,	penyelanggara,	keterangan,	id_kepemilikan,id_opt,	last_udpate,aiu from si_diklat_pegawai WHERE 		id_kepemilikan='" & IDPEG & "' order by aiu asc", "dik") = True Then
            For jab As Integer = 0 To ZALNONEX.SS_001_Database.DtTable.Rows.Count - 1
                ' The first cell is a running number (jab + 1), not a stored value, so the first
                ' row shows 1. Cell 7 is berkas and cell 9 is the formatted last_udpate, as in the
                ' position grid.
                Me.Dik_DgData.Rows.Add(jab + 1, _
                                       SS_001_Database.DtTable.Rows(jab).Item("nama_diklat").ToString, _
                                       SS_003_Pendukung.ReplaceTanggalReport(SS_001_Database.DtTable.Rows(jab).Item("tgl_diklat").ToString), _
                                       SS_001_Database.DtTable.Rows(jab).Item("no_sertifikat").ToString, _
                                       SS_001_Database.DtTable.Rows(jab).Item("lama_diklat").ToString, _
                                       SS_001_Database.DtTable.Rows(jab).Item("penyelanggara").ToString, _
                                       SS_001_Database.DtTable.Rows(jab).Item("keterangan").ToString, _
                                         SS_001_Database.DtTable.Rows(jab).Item("berkas").ToString, _
                                         SS_001_Database.DtTable.Rows(jab).Item("opt").ToString, _
                                       SS_003_Pendukung.ReplaceTanggalViewFULL(SS_001_Database.DtTable.Rows(jab).Item("last_udpate").ToString))
                Me.Dik_DgData.Rows(jab).Tag = SS_001_Database.DtTable.Rows(jab).Item("aiu").ToString
                Me.Dik_DgData.Rows(jab).ContextMenuStrip = KlikkananDiklat
                If SS_001_Database.DtTable.Rows(jab).Item("opt").ToString = "" Then
                    Dik_DgData.Rows(jab).DefaultCellStyle.BackColor = Color.Red
                    Dik_DgData.Rows(jab).DefaultCellStyle.ForeColor = Color.White
                End If
            Next
        End If
        ' The value 6 is written to NummberLoad for this grid before STLoad is released.
        NummberLoad = 6
        STLoad = 0
        Dik_DgData.Cursor = Cursors.Default
        On Error Resume Next
        Dik_DgData.CurrentRow.Selected = False
    End Sub
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        BersihDiklat()
        DataDiklatPegawai()
    End Sub
    ''' <summary>
    ''' Uploads or replaces the file of the selected diklat row, using the "DIK" prefix and
    ''' "DIKLAT_PEG". It reloads the grid on success.
    ''' </summary>
    Private Sub ToolStripMenuItem9_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem9.Click
        If Dik_DgData.Rows.Count = 0 Then
            Exit Sub
        End If
        If Dik_DgData.CurrentRow.Selected = False Then
            Exit Sub
        End If
        Me.TopMost = False
        If Dik_DgData.CurrentRow.Cells(7).Value = "" Then
            ' The label is "DIKLAT " plus the diklat name. The row Tag supplies the record key.
            If FrmBerkas_Pegwai.AddFile("DIKLAT " & Dik_DgData.CurrentRow.Cells(1).Value, IDPEG, Dik_DgData.CurrentRow.Tag, "DIKLAT_PEG", "DIK") = True Then
                DataDiklatPegawai()
            End If
        Else
            If FrmBerkas_Pegwai.CariUbah(Dik_DgData.CurrentRow.Cells(7).Value) = True Then
                DataDiklatPegawai()
            End If
        End If
        Me.TopMost = True
    End Sub

    ''' <summary>
    ''' Opens the attached diklat file. An empty cell 7 only shows a message.
    ''' </summary>
    Private Sub ToolStripMenuItem12_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem12.Click
        If Dik_DgData.Rows.Count = 0 Then
            Exit Sub
        End If
        If Dik_DgData.CurrentRow.Selected = False Then
            Exit Sub
        End If
        Me.TopMost = False
        If Dik_DgData.CurrentRow.Cells(7).Value = "" Then
            MsgBox("Berkas belum diupload !", MsgBoxStyle.Information, "Pesan")
        Else
            FrmViewBerkas.Tampilkan(Dik_DgData.CurrentRow.Cells(7).Value, Dik_DgData.CurrentRow.Cells(9).Value)
        End If
        Me.Cursor = Cursors.Default
        Me.TopMost = True
    End Sub

    ''' <summary>
    ''' Deletes the diklat row and then its "DIK" file rows. The grid reloads only if both deletes
    ''' succeed.
    ''' </summary>
    Private Sub ToolStripMenuItem14_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem14.Click
        If Dik_DgData.Rows.Count = 0 Then
            Exit Sub
        End If
        If Dik_DgData.CurrentRow.Selected = False Then
            Exit Sub
        End If
        If SS_003_Pendukung.Konfirmasi("hapus") = True Then
            If SS_001_Database.ExecuteNonQuery("delete from  si_diklat_pegawai where aiu='" & Dik_DgData.CurrentRow.Tag & "'") = True Then
                ' The file rows are removed only after the diklat row delete reports success.
                If SS_001_Database.ExecuteNonQuery("delete from si_berkas_pegawai where id_pendukung='DIK" & Dik_DgData.CurrentRow.Tag & "'") = True Then
                    MsgBox("Data diklat pegawai berhasil dihapus!", MsgBoxStyle.Information, "Pesan")
                    DataDiklatPegawai()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the selected diklat record into the edit fields through CariubahDiklat.
    ''' </summary>
    Private Sub ToolStripMenuItem13_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem13.Click
        If Dik_DgData.Rows.Count = 0 Then
            Exit Sub
        End If
        If Dik_DgData.CurrentRow.Selected = False Then
            Exit Sub
        End If
        CariubahDiklat(Dik_DgData.CurrentRow.Tag)
    End Sub
    ''' <summary>
    ''' Relabels the fields after the chosen type. Label124.Tag holds the base caption: with Tag "X"
    ''' and choice "Y", the label reads "X Y" and Label77 reads "Tanggal Y".
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Tubel_COmbo.SelectedIndexChanged
        Label124.Text = Label124.Tag & " " & Tubel_COmbo.Text
        Label77.Text = "Tanggal " & Tubel_COmbo.Text
        Tubel_NoSK.Select()
    End Sub
    ''' <summary>
    ''' Resets the Tubel fields to insert mode ("Simpan", Tag True). The start and end dates are
    ''' left as they are.
    ''' </summary>
    Sub BersihTubel()
        ' This requires the combo to have at least one item. If the index changes,
        ' SelectedIndexChanged runs and the labels are rebuilt.
        Tubel_COmbo.SelectedIndex = 0
        Tubel_NoSK.Clear()
        Tubel_No_SK_Penggunaan.Clear()
        Tubel_No_SK_Pembehentian.Clear()
        Tubel_Keterangan.Clear()
        Tubel_NoSK.Select()
        Tubel_Save.Text = "Simpan"
        Tubel_Save.Tag = True
    End Sub
    ''' <summary>
    ''' Loads one Tubel record for editing. The aiu is kept in Tubel_COmbo.Tag, and the save button
    ''' is switched to "Ubah" mode.
    ''' </summary>
    Sub TubelCariUbah(ByVal Aiu As String)
        BersihTubel()
        ' The key is stored on the combo before the query. Setting the combo Text afterwards may
        ' raise SelectedIndexChanged and relabel the fields.
        Tubel_COmbo.Tag = Aiu
        If SS_001_Database.SqlDaAdapter("select jenis_data,no_sk,no_sk_penggunaan,	no_sk_pemberhentian,tgl_awal,tgl_akhir,keterangan from si_tubel where aiu='" & Aiu & "'", Aiu) = True Then
            Tubel_COmbo.Text = SS_001_Database.DtTable.Rows(0).Item("jenis_data").ToString
            Tubel_NoSK.Text = SS_001_Database.DtTable.Rows(0).Item("no_sk").ToString
            Tubel_No_SK_Penggunaan.Text = SS_001_Database.DtTable.Rows(0).Item("no_sk_penggunaan").ToString
            Tubel_No_SK_Pembehentian.Text = SS_001_Database.DtTable.Rows(0).Item("no_sk_pemberhentian").ToString
            Tubel_Keterangan.Text = SS_001_Database.DtTable.Rows(0).Item("keterangan").ToString
            Tubel_Tgl_Awal.Value = SS_001_Database.DtTable.Rows(0).Item("tgl_awal").ToString
            Tubel_Tgl_Akhir.Value = SS_001_Database.DtTable.Rows(0).Item("tgl_akhir").ToString
            Tubel_NoSK.Select()
        End If
        ' As in Jabatan_CariUbah, update mode is set even when the load query fails.
        Tubel_Save.Text = "Ubah"
        Tubel_Save.Tag = False
    End Sub

    ''' <summary>
    ''' Clears the Tubel form and reloads its grid through DataTubelPegawai.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        BersihTubel()
        DataTubelPegawai()
    End Sub
End Class
