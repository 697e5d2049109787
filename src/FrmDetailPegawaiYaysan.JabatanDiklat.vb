Partial Public Class FrmDetailPegawaiYaysan
    Inherits System.Windows.Forms.Form

    '=======================================================================================
    '========================GOLONGAN PEGAWAI=============================================== 
    '=======================================================================================
    Private Sub ProgressGolonganPegawai_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles ProgressGolonganPegawai.DoWork
        ' Mono's X11 driver hangs when a worker thread touches controls: run on the form's, once its window is made (Mono makes it anew at each ShowDialog).
        If InvokeRequired OrElse Not IsHandleCreated Then Threading.SpinWait.SpinUntil(Function() IsHandleCreated) : Invoke(New System.ComponentModel.DoWorkEventHandler(AddressOf ProgressGolonganPegawai_DoWork), sender, e) : Exit Sub
        ' After the re-invoke above, this body runs on the form's thread, so it can change the
        ' grid directly; the wait cursor shows for the whole query and fill.
        Gol_DgData.Cursor = Cursors.WaitCursor
        ' The grid is emptied first so that each reload replaces the rows instead of adding to
        ' them. Because the grid starts empty, each new row's index equals the loop index i, which
        ' the Rows(i) lines below rely on.
        Gol_DgData.Rows.Clear()
        ' Loads every golongan record whose id_kepemilikan is the current IDPEG, sorted by
        ' no_urut. One subquery adds the first file whose id_pendukung is "GL" followed by the
        ' record's aiu, and another adds the operator's name. When SqlDaAdapter returns False, the
        ' grid stays empty and the loading flags are still reset below.
        If SqlDaAdapter("SELECT no_urut,(SELECT si_berkas_pegawai.nama_file from si_berkas_pegawai WHERE si_berkas_pegawai.id_pendukung=CONCAT('GL',si_golongan_pegawai.aiu) LIMIT 1) as berkas, (SELECT si_pengguna.nama from si_pengguna WHERE si_pengguna.aiu=si_golongan_pegawai.id_opt) as opt,aiu,golongan,tgl_sk , 	no_sk, 	masa_kerja_tahun , 	masa_kerja_bulan, 	tmt_golongan , 	tmt_bkn ,no_bkn, 	nama_penandatangan,id_kepemilikan,cpns , 	id_opt ,last_update FROM `si_golongan_pegawai` WHERE id_kepemilikan='" & IDPEG & "' order by no_urut asc", "gol") = True Then
            ' The upper bound is Count - 1, so an empty result runs no iterations.
            For i As Integer = 0 To SS_001_Database.DtTable.Rows.Count - 1 Step +1
                ' The argument order sets the cell indexes the menu handlers use: cell 1 is
                ' golongan, cell 10 is the file name and cell 12 is the formatted last_update. The
                ' two masa kerja columns are joined into one text, so 5 and 3 show as "5 Tahun 3
                ' Bulan".
                Gol_DgData.Rows.Add(DtTable.Rows(i).Item("no_urut").ToString, DtTable.Rows(i).Item("golongan").ToString, DtTable.Rows(i).Item("cpns").ToString, ReplaceTanggalReport(DtTable.Rows(i).Item("tgl_sk").ToString), DtTable.Rows(i).Item("no_sk").ToString, DtTable.Rows(i).Item("masa_kerja_tahun").ToString & " Tahun " & DtTable.Rows(i).Item("masa_kerja_bulan").ToString & " Bulan", ReplaceTanggalReport(DtTable.Rows(i).Item("tmt_golongan").ToString), DtTable.Rows(i).Item("no_bkn").ToString, ReplaceTanggalReport(DtTable.Rows(i).Item("tmt_bkn").ToString), DtTable.Rows(i).Item("nama_penandatangan").ToString, DtTable.Rows(i).Item("berkas").ToString, DtTable.Rows(i).Item("opt").ToString, ReplaceTanggalViewFULL(DtTable.Rows(i).Item("last_update").ToString))
                ' The row Tag keeps the record's aiu, which is the key for the CPNS update, the
                ' delete, the file link and Gol_CariUbah.
                Gol_DgData.Rows(i).Tag = DtTable.Rows(i).Item("aiu").ToString
                Gol_DgData.Rows(i).ContextMenuStrip = KlikKananGolongan
                ' The raw cpns value is replaced by display text: 0 shows as "-" and any other
                ' value shows as "YA". The CPNS menu action sets this flag to 1 on the selected
                ' record after setting it to 0 on all of the employee's records.
                If DtTable.Rows(i).Item("cpns").ToString = 0 Then
                    Gol_DgData.Rows(i).Cells(2).Value = "-"
                Else
                    Gol_DgData.Rows(i).Cells(2).Value = "YA"
                End If


                ' When the operator subquery finds no name, opt is empty and the row is painted
                ' red with white text.
                If DtTable.Rows(i).Item("opt").ToString = "" Then
                    Gol_DgData.Rows(i).DefaultCellStyle.BackColor = Color.Red
                    Gol_DgData.Rows(i).DefaultCellStyle.ForeColor = Color.White

                End If
            Next i
        End If
        ' Setting NummberLoad to 4 tells TimmerLoad_Tick that the golongan step is done, so the
        ' jabatan load runs next. Setting STLoad back to 0 releases the shared busy flag, so that
        ' load is allowed to start.
        NummberLoad = 4
        STLoad = 0
        Gol_DgData.Cursor = Cursors.Default
        ' When the grid has no rows, CurrentRow is Nothing; Resume Next lets the deselect fail
        ' without an exception being raised.
        On Error Resume Next
        ' Clearing the selection disables every context-menu handler until the user picks a row,
        ' because each handler exits unless CurrentRow.Selected is True.
        Gol_DgData.CurrentRow.Selected = False
    End Sub

    ''' <summary>
    ''' Attaches a file to the selected golongan record, or opens its existing file.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem2.Click
        If Gol_DgData.Rows.Count = 0 Then Exit Sub
        If Gol_DgData.CurrentRow.Selected = False Then Exit Sub
        ' TopMost is turned off so the file dialog can appear above this form, and it is turned
        ' back on after the dialog closes.
        TopMost = False
        ' Cell 10 holds the file name found by the load query. When it is empty, AddFile receives
        ' the "GL" prefix and the row's aiu, which are the same key the load query's CONCAT('GL',
        ' aiu) looks for. When it is not empty, CariUbah opens the file by its name.
        If Gol_DgData.CurrentRow.Cells(10).Value = "" Then
            Dim Vlevel As Boolean
            Vlevel = FrmBerkas_Pegwai.AddFile("GOLONGAN " & Gol_DgData.CurrentRow.Cells(1).Value, IDPEG, Gol_DgData.CurrentRow.Tag, "GOLONGAN_PEG", "GL")
            If Vlevel = True Then
                ' The grid reloads only when the dialog returns True, so that the file column
                ' shows the change.
                DataGlonganPegawai()
            End If
        Else
            Dim Vlevel As Boolean
            Vlevel = FrmBerkas_Pegwai.CariUbah(Gol_DgData.CurrentRow.Cells(10).Value)
            If Vlevel = True Then
                DataGlonganPegawai()
            End If
        End If
        TopMost = True

    End Sub
    ''' <summary>
    ''' Shows the attached file, passing the file name (cell 10) and the formatted last_update (cell
    ''' 12).
    ''' </summary>
    Private Sub ToolStripMenuItem3_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem3.Click
        If Gol_DgData.Rows.Count = 0 Then Exit Sub
        If Gol_DgData.CurrentRow.Selected = False Then Exit Sub
        TopMost = False
        If Gol_DgData.CurrentRow.Cells(10).Value = "" Then
            MsgBox("Berkas belum diupload !", MsgBoxStyle.Information, "Pesan")
        Else
            FrmViewBerkas.Tampilkan(Gol_DgData.CurrentRow.Cells(10).Value, Gol_DgData.CurrentRow.Cells(12).Value)
        End If
        Me.Cursor = Cursors.Default
        TopMost = True
    End Sub
    ''' <summary>
    ''' Marks the selected record as the employee's CPNS record.
    ''' </summary>
    Private Sub ToolStripMenuItem4_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem4.Click
        If Gol_DgData.Rows.Count = 0 Then Exit Sub
        If Gol_DgData.CurrentRow.Selected = False Then Exit Sub
        Dim vlevel As Boolean
        vlevel = SS_003_Pendukung.Konfirmasi("SET CPNS")
        If vlevel = True Then
            ' This update first sets cpns to 0 on all of this employee's golongan records, and the
            ' next one sets the selected record to 1. Run in this order, the selected record is
            ' the only one marked. The grid reloads only when both updates report success.
            vlevel = ExecuteNonQuery("update si_golongan_pegawai set cpns=0 where id_kepemilikan='" & IDPEG & "'")
            If vlevel = True Then
                vlevel = ExecuteNonQuery("update si_golongan_pegawai set cpns=1 where aiu='" & Gol_DgData.CurrentRow.Tag & "'")
                If vlevel = True Then
                    MsgBox("CPNS berhasil ditentukan!", MsgBoxStyle.Information, "Pesan")
                    DataGlonganPegawai()
                End If
            End If
        End If


    End Sub
    Private Sub ToolStripMenuItem6_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem6.Click
        If Gol_DgData.Rows.Count = 0 Then Exit Sub
        If Gol_DgData.CurrentRow.Selected = False Then Exit Sub
        Dim vlevel As Boolean
        vlevel = SS_003_Pendukung.Konfirmasi("hapus")
        If vlevel = True Then
            ' The golongan record is deleted first. Its linked file records, keyed by "GL" plus
            ' the same aiu, are deleted only if that first delete succeeds.
            vlevel = ExecuteNonQuery("delete from si_golongan_pegawai where aiu='" & Gol_DgData.CurrentRow.Tag & "'")
            If vlevel = True Then
                vlevel = ExecuteNonQuery("delete from si_berkas_pegawai where id_pendukung='GL" & Gol_DgData.CurrentRow.Tag & "'")
                If vlevel = True Then
                    MsgBox("Data golongan pegawai berhasil dihapus!", MsgBoxStyle.Information, "Pesan")
                    DataGlonganPegawai()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the selected record into the golongan entry fields, using its aiu, so it can be
    ''' edited.
    ''' </summary>
    Private Sub ToolStripMenuItem5_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem5.Click
        If Gol_DgData.Rows.Count = 0 Then Exit Sub
        If Gol_DgData.CurrentRow.Selected = False Then Exit Sub
        Gol_CariUbah(Gol_DgData.CurrentRow.Tag)
    End Sub

    '=======================================================================================
    '========================DATA JABATAN PEGAWAI=============================================== 
    '=======================================================================================
    Sub Bersihjabatan()
        ' Puts the jabatan entry form back into add mode. The combo is refilled through ComboADD
        ' with "JY", both dates are set to the server date, and the text fields are cleared.
        ComboADD(Jab_jabatan, "JY")
        TMT_JABATAN.Value = Tanggal_Server
        Jab_KUM.Text = ""
        Jab_Tgl_SK.Value = Tanggal_Server
        Jab_Nomor_SK.Text = ""
        Jab_Tandatangan_SK.Text = ""
        Jab_Save.Text = "Simpan"
        ' Jab_Save.Tag is the mode flag that Jab_Save_Click reads. True inserts a new record;
        ' False updates the record whose aiu is stored in Jab_jabatan.Tag.
        Jab_Save.Tag = True

    End Sub
    Sub Jabatan_CariUbah(ByVal Aiu As String)

        ' The form is cleared first so that no values from an earlier record remain. The aiu is
        ' then saved in Jab_jabatan.Tag, which the update's WHERE clause reads.
        Bersihjabatan()
        Jab_jabatan.Tag = Aiu
        ' The aiu also serves as the table-name argument of SqlDaAdapter. Only the first returned
        ' row is read.
        If SqlDaAdapter("select jabatan,tmt_jabatan,kum,tgl_sk,no_sk,	nama_penandatangan  from si_jabatan_pegawai where aiu='" & Aiu & "' ", Aiu) = True Then
            Jab_jabatan.Text = DtTable.Rows(0).Item("jabatan").ToString
            ' A string is assigned to the DateTimePicker, so the stored text must convert
            ' implicitly to a Date.
            TMT_JABATAN.Value = DtTable.Rows(0).Item("tmt_jabatan").ToString
            Jab_KUM.Text = DtTable.Rows(0).Item("kum").ToString
            Jab_Tgl_SK.Value = DtTable.Rows(0).Item("tgl_sk").ToString
            Jab_Nomor_SK.Text = DtTable.Rows(0).Item("no_sk").ToString
            Jab_Tandatangan_SK.Text = DtTable.Rows(0).Item("nama_penandatangan").ToString
        End If
        ' The form switches to edit mode whether or not the query returned a row.
        Jab_Save.Text = "Ubah"
        Jab_Save.Tag = False
    End Sub
    Private Sub Jab_Save_Click(sender As System.Object, e As System.EventArgs) Handles Jab_Save.Click
        ' Jabatan is the only required field; the other fields may be saved empty.
        If Jab_jabatan.Text = "" Then
            PesanTidakBolehKosong("Jabatan")
            Jab_jabatan.Select()
            Exit Sub
        End If
        Dim Pesan As Boolean
        If Jab_Save.Tag = True Then
            Pesan = Konfirmasi("simpan")
            If Pesan = True Then
                ' The insert passes each text field through KarakterInjection and each date
                ' through ReplaceTangganentry. It sets the owner to IDPEG, the operator to ID_User
                ' and last_update to the server date. After a successful insert, the form returns
                ' to add mode and the grid reloads.
                Pesan = ExecuteNonQuery("insert into si_jabatan_pegawai (jabatan,tmt_jabatan,kum,tgl_sk,no_sk,	nama_penandatangan,	id_kepemilikan,id_opt,last_update) values ('" & KarakterInjection(Jab_jabatan.Text) & "','" & ReplaceTangganentry(TMT_JABATAN.Value) & "','" & KarakterInjection(Jab_KUM.Text) & "','" & ReplaceTangganentry(Jab_Tgl_SK.Value) & "','" & KarakterInjection(Jab_Nomor_SK.Text) & "','" & KarakterInjection(Jab_Tandatangan_SK.Text) & "','" & IDPEG & "','" & ID_User & "','" & ReplaceTangganentry(Tanggal_Server) & "')")
                If Pesan = True Then
                    MsgBox("Jabatan berhasil ditambahkan !", MsgBoxStyle.Information, "Pesan")
                    Bersihjabatan()
                    DataJabatanPegawai()
                End If
            End If
        Else
            Pesan = Konfirmasi("ubah")
            If Pesan = True Then
                ' The update rewrites every field of the record whose aiu is in Jab_jabatan.Tag,
                ' and sets the operator and last_update again.
                Pesan = ExecuteNonQuery("update si_jabatan_pegawai set jabatan='" & KarakterInjection(Jab_jabatan.Text) & "',tmt_jabatan='" & ReplaceTangganentry(TMT_JABATAN.Value) & "',kum='" & KarakterInjection(Jab_KUM.Text) & "',	tgl_sk='" & ReplaceTangganentry(Jab_Tgl_SK.Value) & "',no_sk='" & KarakterInjection(Jab_Nomor_SK.Text) & "',	nama_penandatangan='" & KarakterInjection(Jab_Tandatangan_SK.Text) & "',	id_opt='" & ID_User & "',last_update='" & ReplaceTangganentry(Tanggal_Server) & "' where aiu ='" & Jab_jabatan.Tag & "'")
                If Pesan = True Then
                    MsgBox("Jabatan berhasil diubah !", MsgBoxStyle.Information, "Pesan")
                    Bersihjabatan()
                    DataJabatanPegawai()
                End If
            End If
        End If
    End Sub
    Public Sub DataJabatanPegawai()
        ' STLoad is a single busy flag shared by every loader on this form. If another load is
        ' running, this call returns and nothing is loaded.
        If STLoad = 1 Then Exit Sub
        STLoad = 1
        ' RunWorkerAsync throws InvalidOperationException while the worker is busy, so this loop
        ' waits for a previous run to finish while keeping the UI responsive. STLoad goes back to
        ' 0 at the end of DoWork.
        Do While ProgressJabatan.IsBusy : Application.DoEvents() : Loop
        ProgressJabatan.WorkerReportsProgress = True
        ProgressJabatan.RunWorkerAsync()
    End Sub
    Private Sub ProgressJabatan_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles ProgressJabatan.DoWork
        If InvokeRequired OrElse Not IsHandleCreated Then Threading.SpinWait.SpinUntil(Function() IsHandleCreated) : Invoke(New System.ComponentModel.DoWorkEventHandler(AddressOf ProgressJabatan_DoWork), sender, e) : Exit Sub
        Jab_DgData.Cursor = Cursors.WaitCursor
        Jab_DgData.Rows.Clear()
        ' This query has the same shape as the golongan query, but the file link uses the "JB"
        ' prefix.
        If SqlDaAdapter("SELECT no_urut,(SELECT si_berkas_pegawai.nama_file from si_berkas_pegawai WHERE si_berkas_pegawai.id_pendukung=CONCAT('JB',si_jabatan_pegawai.aiu) LIMIT 1) as berkas, (SELECT si_pengguna.nama from si_pengguna WHERE si_pengguna.aiu=si_jabatan_pegawai.id_opt) as opt,aiu,jabatan,	tmt_jabatan,kum,tgl_sk,no_sk,	nama_penandatangan,	id_kepemilikan,id_opt,last_update FROM si_jabatan_pegawai WHERE 	id_kepemilikan='" & IDPEG & "' order by no_urut asc", "jab") = True Then
            For i As Integer = 0 To SS_001_Database.DtTable.Rows.Count - 1 Step +1
                ' The argument order sets the cell indexes used below: cell 1 is jabatan, cell 7
                ' is the file name and cell 9 is the formatted last_update.
                Jab_DgData.Rows.Add(DtTable.Rows(i).Item("no_urut").ToString, DtTable.Rows(i).Item("jabatan").ToString, ReplaceTanggalReport(DtTable.Rows(i).Item("tmt_jabatan").ToString), DtTable.Rows(i).Item("kum").ToString, ReplaceTanggalReport(DtTable.Rows(i).Item("tgl_sk").ToString), DtTable.Rows(i).Item("no_sk").ToString, DtTable.Rows(i).Item("nama_penandatangan").ToString, DtTable.Rows(i).Item("berkas").ToString, DtTable.Rows(i).Item("opt").ToString, ReplaceTanggalViewFULL(DtTable.Rows(i).Item("last_update").ToString))
                Jab_DgData.Rows(i).Tag = DtTable.Rows(i).Item("aiu").ToString
                Jab_DgData.Rows(i).ContextMenuStrip = KlikKananJabatan
                If DtTable.Rows(i).Item("opt").ToString = "" Then
                    Jab_DgData.Rows(i).DefaultCellStyle.BackColor = Color.Red
                    Jab_DgData.Rows(i).DefaultCellStyle.ForeColor = Color.White

                End If
            Next i
        End If
        ' Setting NummberLoad to 5 moves the timer's sequence on to the diklat load.
        NummberLoad = 5
        STLoad = 0
        Jab_DgData.Cursor = Cursors.Default
        On Error Resume Next
        Jab_DgData.CurrentRow.Selected = False
    End Sub


    ''' <summary>
    ''' Clears the jabatan entry form and reloads the grid. If another load is running, the reload
    ''' is skipped.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Bersihjabatan()
        DataJabatanPegawai()

    End Sub
    Private Sub ToolStripMenuItem7_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem7.Click
        If Jab_DgData.Rows.Count = 0 Then Exit Sub
        If Jab_DgData.CurrentRow.Selected = False Then Exit Sub
        TopMost = False
        ' Cell 7 holds the file name. An empty value sends the "JB" prefix and the row's aiu to
        ' AddFile.
        If Jab_DgData.CurrentRow.Cells(7).Value = "" Then
            Dim Vlevel As Boolean
            Vlevel = FrmBerkas_Pegwai.AddFile("JABATAN " & Jab_DgData.CurrentRow.Cells(1).Value, IDPEG, Jab_DgData.CurrentRow.Tag, "JABATAN_PEG", "JB")
            If Vlevel = True Then
                DataJabatanPegawai()
            End If
        Else

            Dim Vlevel As Boolean
            Vlevel = FrmBerkas_Pegwai.CariUbah(Jab_DgData.CurrentRow.Cells(7).Value)
            If Vlevel = True Then
                DataJabatanPegawai()
            End If
        End If
        TopMost = True
    End Sub
    Private Sub ToolStripMenuItem8_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem8.Click
        If Jab_DgData.Rows.Count = 0 Then Exit Sub
        If Jab_DgData.CurrentRow.Selected = False Then Exit Sub
        TopMost = False
        If Jab_DgData.CurrentRow.Cells(7).Value = "" Then
            MsgBox("Berkas belum diupload !", MsgBoxStyle.Information, "Pesan")
        Else
            ' Passes the file name (cell 7) and the formatted last_update (cell 9) to the viewer.
            FrmViewBerkas.Tampilkan(Jab_DgData.CurrentRow.Cells(7).Value, Jab_DgData.CurrentRow.Cells(9).Value)
        End If
        Me.Cursor = Cursors.Default
        TopMost = True
    End Sub

    Private Sub ToolStripMenuItem11_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem11.Click
        If Jab_DgData.Rows.Count = 0 Then Exit Sub
        If Jab_DgData.CurrentRow.Selected = False Then Exit Sub
        Dim vlevel As Boolean
        vlevel = SS_003_Pendukung.Konfirmasi("hapus")
        If vlevel = True Then
            ' The jabatan record is deleted first. Its "JB"-keyed file records are deleted only if
            ' that delete succeeds.
            vlevel = ExecuteNonQuery("delete from  si_jabatan_pegawai where aiu='" & Jab_DgData.CurrentRow.Tag & "'")
            If vlevel = True Then
                vlevel = ExecuteNonQuery("delete from si_berkas_pegawai where id_pendukung='JB" & Jab_DgData.CurrentRow.Tag & "'")
                If vlevel = True Then
                    MsgBox("Data jabatan pegawai berhasil dihapus!", MsgBoxStyle.Information, "Pesan")
                    DataJabatanPegawai()
                End If
            End If
        End If
    End Sub

    Private Sub ToolStripMenuItem10_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem10.Click
        If Jab_DgData.Rows.Count = 0 Then Exit Sub
        If Jab_DgData.CurrentRow.Selected = False Then Exit Sub
        ' Loads the selected record into the jabatan entry fields so it can be edited.
        Jabatan_CariUbah(Jab_DgData.CurrentRow.Tag)
    End Sub
    '=======================================================================================
    '========================DATA DIKLAT PEGAWAI=============================================== 
    '=======================================================================================
    Sub BersihDiklat()
        ' Puts the diklat entry form back into add mode and moves focus to the name field.
        Dik_Nama_Diklat.Clear()
        Dik_Tgl_Dik.Value = Tanggal_Server
        Dik_Nomor_Sertifikat.Clear()
        Dik_Lama_Diklat.Clear()
        Dik_Institusi.Clear()
        Dik_Keterangan.Clear()
        Dik_Nama_Diklat.Select()
        Dik_Save.Text = "Simpan"
        Dik_Save.Tag = True
    End Sub
    Sub CariubahDiklat(ByVal AIU As String)
        BersihDiklat()
        ' The aiu is saved in Dik_Nama_Diklat.Tag, which the update's WHERE clause reads.
        Dik_Nama_Diklat.Tag = AIU
        If SqlDaAdapter("select nama_diklat,	tgl_diklat,	no_sertifikat,	lama_diklat,	penyelanggara,	keterangan from  si_diklat_pegawai where aiu='" & AIU & "'", AIU) = True Then
            Dik_Nama_Diklat.Text = DtTable.Rows(0).Item("nama_diklat").ToString
            Dik_Tgl_Dik.Value = DtTable.Rows(0).Item("tgl_diklat").ToString
            Dik_Nomor_Sertifikat.Text = DtTable.Rows(0).Item("no_sertifikat").ToString
            Dik_Lama_Diklat.Text = DtTable.Rows(0).Item("lama_diklat").ToString
            Dik_Institusi.Text = DtTable.Rows(0).Item("penyelanggara").ToString
            Dik_Keterangan.Text = DtTable.Rows(0).Item("keterangan").ToString
        End If
        ' Just as in the jabatan form, edit mode is set even when the query returned no row.
        Dik_Nama_Diklat.Select()
        Dik_Save.Text = "Ubah"
        Dik_Save.Tag = False
    End Sub
    Private Sub Dik_Save_Click(sender As System.Object, e As System.EventArgs) Handles Dik_Save.Click
        ' Because of Trim, a value made only of spaces counts as empty. The name is checked before
        ' the certificate number, and the first missing field gets focus.
        If Dik_Nama_Diklat.Text.Trim = "" Then
            PesanTidakBolehKosong("Nama diklat")
            Dik_Nama_Diklat.Select()
            Exit Sub
        End If
        If Dik_Nomor_Sertifikat.Text.Trim = "" Then
            PesanTidakBolehKosong("No. sertifikat diklat")
            Dik_Nomor_Sertifikat.Select()
            Exit Sub
        End If
        Dim Pesan As Boolean
        If Dik_Save.Tag = True Then
            Pesan = Konfirmasi("simpan")
            If Pesan = True Then
                ' The insert names its date column last_udpate, exactly as written here, and the
                ' update below uses the same name.
                Pesan = ExecuteNonQuery("insert into si_diklat_pegawai (	nama_diklat,	tgl_diklat,	no_sertifikat,	lama_diklat,	penyelanggara,	keterangan,	id_kepemilikan,id_opt,	last_udpate) values ('" & KarakterInjection(Dik_Nama_Diklat.Text) & "','" & ReplaceTangganentry(Dik_Tgl_Dik.Value) & "','" & KarakterInjection(Dik_Nomor_Sertifikat.Text) & "','" & KarakterInjection(Dik_Lama_Diklat.Text) & "','" & KarakterInjection(Dik_Institusi.Text) & "','" & KarakterInjection(Dik_Keterangan.Text) & "','" & IDPEG & "','" & ID_User & "','" & ReplaceTangganentry(Tanggal_Server) & "')")
                If Pesan = True Then
                    MsgBox("Data diklat berhasil ditambahkan!", MsgBoxStyle.Information, "Pesan")
                    BersihDiklat()
                    DataDiklatPegawai()
                End If
            End If
        Else
            Pesan = Konfirmasi("ubah")
            If Pesan = True Then
                ' Updates the record whose aiu is in Dik_Nama_Diklat.Tag, then clears the form and
                ' reloads the grid.
                Pesan = ExecuteNonQuery("update si_diklat_pegawai set nama_diklat='" & KarakterInjection(Dik_Nama_Diklat.Text) & "',	tgl_diklat='" & ReplaceTangganentry(Dik_Tgl_Dik.Value) & "',	no_sertifikat='" & KarakterInjection(Dik_Nomor_Sertifikat.Text) & "',	lama_diklat='" & KarakterInjection(Dik_Lama_Diklat.Text) & "',penyelanggara='" & KarakterInjection(Dik_Institusi.Text) & "',keterangan='" & KarakterInjection(Dik_Keterangan.Text) & "',id_opt='" & ID_User & "',last_udpate='" & ReplaceTangganentry(Tanggal_Server) & "' where  aiu='" & Dik_Nama_Diklat.Tag & "'")
                If Pesan = True Then
                    MsgBox("Data diklat berhasil diubah!", MsgBoxStyle.Information, "Pesan")
                    BersihDiklat()
                    DataDiklatPegawai()
                End If
            End If
        End If
    End Sub
    Public Sub DataDiklatPegawai()
        ' Uses the same guard as DataJabatanPegawai: it returns if another load holds STLoad,
        ' otherwise it waits for the worker to be idle and starts it.
        If STLoad = 1 Then Exit Sub
        STLoad = 1
        Do While ProgressDiklat.IsBusy : Application.DoEvents() : Loop
        ProgressDiklat.WorkerReportsProgress = True
        ProgressDiklat.RunWorkerAsync()
    End Sub

End Class
