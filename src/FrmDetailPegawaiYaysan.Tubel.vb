Imports System.Data.OleDb
Imports System.ComponentModel



Partial Public Class FrmDetailPegawaiYaysan
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the training grid with the si_diklat_pegawai records of employee IDPEG. The re-invoke
    ''' below moves the work to the UI thread, so the worker thread only waits. It finishes by
    ''' setting NummberLoad to 6 and clearing STLoad, which lets the next guarded loader run.
    ''' </summary>
    Private Sub ProgressDiklat_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles ProgressDiklat.DoWork
        ' Mono's X11 driver hangs when a worker thread touches controls: run on the form's, once its window is made (Mono makes it anew at each ShowDialog).
        If InvokeRequired OrElse Not IsHandleCreated Then Threading.SpinWait.SpinUntil(Function() IsHandleCreated) : Invoke(New System.ComponentModel.DoWorkEventHandler(AddressOf ProgressDiklat_DoWork), sender, e) : Exit Sub

        Dik_DgData.Cursor = Cursors.WaitCursor
        ' The grid is emptied before the loop, so a reload replaces the rows instead of adding to
        ' them, and Rows(a) below lines up with DtTable row a.
        Dik_DgData.Rows.Clear()
        ' berkas is the first si_berkas_pegawai file whose id_pendukung is "DIK" followed by this
        ' record's aiu, which is the same key the delete handler removes and the prefix passed to
        ' AddFile. opt is the operator's name and comes out empty when id_opt matches no
        ' si_pengguna row. Ordering by aiu numbers the rows in insert order. The result lands in
        ' the shared DtTable.
        If SqlDaAdapter("SELECT (SELECT si_berkas_pegawai.nama_file from si_berkas_pegawai WHERE si_berkas_pegawai.id_pendukung=CONCAT('DIK',si_diklat_pegawai.aiu) LIMIT 1) as berkas, (SELECT si_pengguna.nama from si_pengguna WHERE si_pengguna.aiu=si_diklat_pegawai.id_opt) as opt,nama_diklat,	tgl_diklat,	no_sertifikat,	lama_diklat,	penyelanggara,	keterangan,	id_kepemilikan,id_opt,	last_udpate,aiu from si_diklat_pegawai WHERE 		id_kepemilikan='" & IDPEG & "' order by aiu asc", "dik") = True Then

            For a = 0 To DtTable.Rows.Count - 1
                ' Column layout that the menu handlers depend on: 0 is the running number (a + 1),
                ' 1 is the training name, 7 is the attached file name and 9 is the formatted last
                ' update. tgl_diklat and last_udpate must parse with CDate.
                Dik_DgData.Rows.Add(a + 1, DtTable.Rows(a).Item("nama_diklat").ToString, ReplaceTanggalReport(CDate(DtTable.Rows(a).Item("tgl_diklat").ToString)), DtTable.Rows(a).Item("no_sertifikat").ToString, DtTable.Rows(a).Item("lama_diklat").ToString, DtTable.Rows(a).Item("penyelanggara").ToString, DtTable.Rows(a).Item("keterangan").ToString, DtTable.Rows(a).Item("berkas").ToString, DtTable.Rows(a).Item("opt").ToString, ReplaceTanggalViewFULL(CDate(DtTable.Rows(a).Item("last_udpate").ToString)))
                ' The row Tag keeps the record's aiu, and the edit, delete and attach handlers use
                ' it as the record key.
                Dik_DgData.Rows(a).Tag = DtTable.Rows(a).Item("aiu").ToString
                ' The context menu is set per row, so right-clicking the empty grid area shows no
                ' menu.
                Dik_DgData.Rows(a).ContextMenuStrip = KlikkananDiklat
                ' A record whose operator has no matching user shows in white on red.
                If DtTable.Rows(a).Item("opt").ToString = "" Then
                    Dik_DgData.Rows(a).DefaultCellStyle.BackColor = Color.Red
                    Dik_DgData.Rows(a).DefaultCellStyle.ForeColor = Color.White
                End If
            Next
        End If
        ' The tubel load sets 7 here instead, and Label16 shows this value.
        NummberLoad = 6
        STLoad = 0
        Dik_DgData.Cursor = Cursors.Default

        ' On an empty grid CurrentRow is Nothing, and Resume Next skips the failing line. Clearing
        ' the selection means the menu handlers, which exit when CurrentRow is not selected, only
        ' act after the user has clicked a row.
        On Error Resume Next
        Dik_DgData.CurrentRow.Selected = False

    End Sub

    ''' <summary>
    ''' Resets the training entry and reloads the grid, the same pattern Button8 uses for the tubel
    ''' section.
    ''' </summary>
    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        BersihDiklat()
        DataDiklatPegawai()
    End Sub

    ''' <summary>
    ''' Attaches a file to the selected training record, or replaces the one it has. An empty column
    ''' 7 means no file yet, so AddFile gets the title "DIKLAT &lt;name&gt;", the owner IDPEG, the
    ''' row's aiu, the category "DIKLAT_PEG" and the key prefix "DIK". Otherwise CariUbah opens the
    ''' existing file. The grid reloads only when the dialog returns True.
    ''' </summary>
    Private Sub ToolStripMenuItem9_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem9.Click
        ' Both guards stop the handler on an empty grid or when no row has been clicked since the
        ' last load.
        If Dik_DgData.Rows.Count = 0 Then Exit Sub
        If Dik_DgData.CurrentRow.Selected = False Then Exit Sub

        ' TopMost is dropped so the file dialog is not hidden behind this form, and it is restored
        ' once the dialog returns.
        TopMost = False
        Dim statistik As Boolean
        If Dik_DgData.CurrentRow.Cells(7).Value = "" Then
            statistik = FrmBerkas_Pegwai.AddFile("DIKLAT " & Dik_DgData.CurrentRow.Cells(1).Value, IDPEG, Dik_DgData.CurrentRow.Tag, "DIKLAT_PEG", "DIK")
            If statistik = True Then
                DataDiklatPegawai()
            End If
        Else
            statistik = FrmBerkas_Pegwai.CariUbah(Dik_DgData.CurrentRow.Cells(7).Value)
            If statistik = True Then
                DataDiklatPegawai()
            End If
        End If


        TopMost = True
    End Sub

    ''' <summary>
    ''' Shows the attached file of the selected record, passing the file name from column 7 and the
    ''' last-update text from column 9.
    ''' </summary>
    Private Sub ToolStripMenuItem12_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem12.Click
        If Dik_DgData.Rows.Count = 0 Then Exit Sub
        If Dik_DgData.CurrentRow.Selected = False Then Exit Sub

        TopMost = False
        If Dik_DgData.CurrentRow.Cells(7).Value = "" Then
            MsgBox("Berkas belum diupload !", MsgBoxStyle.Information, "Pesan")
        Else
            FrmViewBerkas.Tampilkan(Dik_DgData.CurrentRow.Cells(7).Value, Dik_DgData.CurrentRow.Cells(9).Value)

        End If

        Cursor = Cursors.Default
        TopMost = True
    End Sub

    ''' <summary>
    ''' Deletes the training record and then its file rows, which have id_pendukung "DIK" followed
    ''' by the aiu. The message and the reload run only when both deletes succeed.
    ''' </summary>
    Private Sub ToolStripMenuItem14_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem14.Click
        If Dik_DgData.Rows.Count = 0 Then Exit Sub
        If Dik_DgData.CurrentRow.Selected = False Then Exit Sub

        If Konfirmasi("hapus") = True Then
            If ExecuteNonQuery("delete from  si_diklat_pegawai where aiu='" & Dik_DgData.CurrentRow.Tag & "'") = True Then
                If ExecuteNonQuery("delete from si_berkas_pegawai where id_pendukung='DIK" & Dik_DgData.CurrentRow.Tag & "'") = True Then
                    MsgBox("Data diklat pegawai berhasil dihapus!", MsgBoxStyle.Information, "Pesan")
                    DataDiklatPegawai()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the selected record for editing, keyed by the aiu held in the row Tag.
    ''' </summary>
    Private Sub ToolStripMenuItem13_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem13.Click
        If Dik_DgData.Rows.Count = 0 Then Exit Sub
        If Dik_DgData.CurrentRow.Selected = False Then Exit Sub
        CariubahDiklat(Dik_DgData.CurrentRow.Tag)
    End Sub

    ''' <summary>
    ''' Label124 keeps its base text in its Tag, so each change rebuilds the label from that base
    ''' instead of adding to it. For example, a Tag of "No SK" with the combo text "X" gives "No SK
    ''' X".
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Tubel_COmbo.SelectedIndexChanged
        Label124.Text = Label124.Tag & " " & Tubel_COmbo.Text
        Label77.Text = "Tanggal " & Tubel_COmbo.Text
        Tubel_NoSK.Select()
    End Sub
    ''' <summary>
    ''' Puts the tubel entry back into insert mode: a Tag of True on Tubel_Save selects the insert
    ''' branch of Tubel_Save_Click. Setting SelectedIndex to 0 needs at least one combo item, and
    ''' when the index changes it refreshes the labels through ComboBox1_SelectedIndexChanged. The
    ''' two date pickers keep their values.
    ''' </summary>
    Sub BersihTubel()
        Tubel_COmbo.SelectedIndex = 0
        Tubel_NoSK.Clear()
        Tubel_No_SK_Penggunaan.Clear()
        Tubel_No_SK_Pembehentian.Clear()
        Tubel_Keterangan.Clear()
        Tubel_NoSK.Select()
        Tubel_Save.Text = "Simpan"
        bidang.Clear()
        pts_panitia.Clear()
        jenjang.Clear()
        Tubel_Save.Tag = True
    End Sub
    ''' <summary>
    ''' Fills the tubel fields from one si_tubel record and switches the form to edit mode. The aiu
    ''' is stored in Tubel_COmbo.Tag, and the update statement in Tubel_Save_Click uses it as its
    ''' key.
    ''' </summary>
    Sub TubelCariUbah(ByVal Aiu As String)
        BersihTubel()
        Tubel_COmbo.Tag = Aiu
        If SqlDaAdapter("select pts_panitia,bidang,jenjang,jenis_data,no_sk,no_sk_penggunaan,	no_sk_pemberhentian,tgl_awal,tgl_akhir,keterangan from si_tubel where aiu='" & Aiu & "'", Aiu) = True Then
            ' Only the first row is read, because aiu picks out one record. Assigning Text selects
            ' a matching combo item, which refreshes the labels.
            Tubel_COmbo.Text = DtTable.Rows(0).Item("jenis_data").ToString
            Tubel_NoSK.Text = DtTable.Rows(0).Item("no_sk").ToString
            Tubel_No_SK_Penggunaan.Text = DtTable.Rows(0).Item("no_sk_penggunaan").ToString
            Tubel_No_SK_Pembehentian.Text = DtTable.Rows(0).Item("no_sk_pemberhentian").ToString
            Tubel_Keterangan.Text = DtTable.Rows(0).Item("keterangan").ToString
            ' Both dates are parsed with CDate from the stored text.
            Tubel_Tgl_Awal.Value = CDate(DtTable.Rows(0).Item("tgl_awal").ToString)
            Tubel_Tgl_Akhir.Value = CDate(DtTable.Rows(0).Item("tgl_akhir").ToString)
            pts_panitia.Text = DtTable.Rows(0).Item("pts_panitia").ToString
            jenjang.Text = DtTable.Rows(0).Item("jenjang").ToString
            bidang.Text = DtTable.Rows(0).Item("bidang").ToString

            Tubel_NoSK.Select()
        End If
        Tubel_Save.Text = "Ubah"
        Tubel_Save.Tag = False

    End Sub
    ''' <summary>
    ''' Resets the tubel entry and reloads its grid.
    ''' </summary>
    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        BersihTubel()
        DataTubelPegawai()
    End Sub

    ''' <summary>
    ''' Only No SK is required. The mode comes from Tubel_Save.Tag: True inserts a row owned by
    ''' IDPEG, and False updates the row whose aiu is in Tubel_COmbo.Tag. Both statements stamp
    ''' ID_User and the server time. After a save the grid is reloaded and then cleared back to
    ''' insert mode.
    ''' </summary>
    Private Sub Tubel_Save_Click(sender As System.Object, e As System.EventArgs) Handles Tubel_Save.Click
        If Tubel_NoSK.Text.Trim = "" Then
            PesanTidakBolehKosong(Label124.Text)
            Tubel_NoSK.Select()

        Else
            ' Tag is an Object holding the Boolean set by BersihTubel or TubelCariUbah.
            If Tubel_Save.Tag = True Then
                '====================================================================================================MODE SIMPAN
                If Konfirmasi("simpan") = True Then
                    If ExecuteNonQuery("insert into si_tubel (jenis_data,no_sk,no_sk_penggunaan,	no_sk_pemberhentian,tgl_awal,tgl_akhir,keterangan,id_kepemilikan,	id_opt,	last_update,pts_panitia,jenjang,bidang) values ('" & KarakterInjection(Tubel_COmbo.Text) & "','" & _
                                       KarakterInjection(Tubel_NoSK.Text) & "','" & KarakterInjection(Tubel_No_SK_Penggunaan.Text) & "','" & KarakterInjection(Tubel_No_SK_Pembehentian.Text) & "','" & ReplaceTangganentry(Tubel_Tgl_Awal.Value) & "','" & _
                                       ReplaceTangganentry(Tubel_Tgl_Akhir.Value) & "','" & KarakterInjection(Tubel_Keterangan.Text) & "','" & IDPEG & "','" & ID_User & "','" & ReplaceTangganentry(Tanggal_Server) & "','" & KarakterInjection(pts_panitia.Text) & _
                                       "','" & KarakterInjection(jenjang.Text) & "','" & KarakterInjection(bidang.Text) & "')") = True Then
                        MsgBox("Data " & Tubel_COmbo.Text & " pegawai berhasil ditamnbahkan!", MsgBoxStyle.Information, "Pesan")
                        DataTubelPegawai()
                        BersihTubel()
                    End If

                End If
                '============================================================================================================END SIMPAN
            Else
                '====================================================================================================MODE UBAH
                If Konfirmasi("ubah") = True Then
                    If ExecuteNonQuery("update si_tubel  set pts_panitia='" & KarakterInjection(pts_panitia.Text) & "',jenjang='" & KarakterInjection(jenjang.Text) & "',bidang='" & KarakterInjection(bidang.Text) & "', 	jenis_data='" & KarakterInjection(Tubel_COmbo.Text) & "',no_sk='" & KarakterInjection(Tubel_NoSK.Text) & "',	no_sk_penggunaan='" & KarakterInjection(Tubel_No_SK_Penggunaan.Text) & _
                                       "',no_sk_pemberhentian='" & KarakterInjection(Tubel_No_SK_Pembehentian.Text) & "',	tgl_awal='" & ReplaceTangganentry(Tubel_Tgl_Awal.Value) & "',tgl_akhir='" & ReplaceTangganentry(Tubel_Tgl_Akhir.Value) & "',	keterangan='" & KarakterInjection(Tubel_Keterangan.Text) & "',	id_opt='" & ID_User & "',last_update='" & ReplaceTangganentry(Tanggal_Server) & _
                                       "' where aiu='" & Tubel_COmbo.Tag & "'") = True Then
                        MsgBox("Data " & Tubel_COmbo.Text & " pegawai berhasil diubah!", MsgBoxStyle.Information, "Pesan")
                        DataTubelPegawai()
                        BersihTubel()
                    End If
                End If
                '============================================================================================================END UBAH
            End If


        End If
    End Sub
    ''' <summary>
    ''' STLoad is a single flag shared with DataSerdoos, DataKaryaIlmia and the training loader.
    ''' While any load is running, this call returns at once and nothing is queued. The DoEvents
    ''' loop keeps the UI responsive until the worker is free.
    ''' </summary>
    Sub DataTubelPegawai()
        If STLoad = 1 Then Exit Sub
        STLoad = 1
        Do While ProgresTubel.IsBusy : Application.DoEvents() : Loop
        ProgresTubel.WorkerReportsProgress = True
        ProgresTubel.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Fills the tubel grid the same way the training loader does, with three differences: Resume
    ''' Next is on from the start, each row is addressed as the last grid row, and at the end
    ''' TimmerLoad is enabled and NummberLoad is set to 7.
    ''' </summary>
    Private Sub ProgresTubel_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles ProgresTubel.DoWork
        If InvokeRequired OrElse Not IsHandleCreated Then Threading.SpinWait.SpinUntil(Function() IsHandleCreated) : Invoke(New System.ComponentModel.DoWorkEventHandler(AddressOf ProgresTubel_DoWork), sender, e) : Exit Sub
        On Error Resume Next
        Tubel_DgData.Cursor = Cursors.WaitCursor
        Tubel_DgData.Rows.Clear()
        ' The "TB" prefix in the berkas lookup matches the key prefix passed to AddFile and the
        ' one used in the delete statement.
        If SqlDaAdapter("SELECT pts_panitia,jenjang,bidang,aiu,jenis_data,no_sk,no_sk_penggunaan,	no_sk_pemberhentian,tgl_awal,tgl_akhir,keterangan,id_kepemilikan,	id_opt,	last_update," & _
                                          "(SELECT si_berkas_pegawai.nama_file from si_berkas_pegawai WHERE si_berkas_pegawai.id_pendukung=CONCAT('TB',si_tubel.aiu) LIMIT 1) as berkas, " & _
               "(SELECT si_pengguna.nama from si_pengguna WHERE si_pengguna.aiu=si_tubel.id_opt) as opt  from si_tubel WHERE 	id_kepemilikan='" & IDPEG & "' order by aiu asc", "tubel") = True Then
            For a = 0 To DtTable.Rows.Count - 1
                ' Column layout: 0 is the number, 1 is the uppercased kind, 2 is the SK number, 3
                ' is "start s/d end", 7 is the file name, 11 is the operator and 12 is the last
                ' update. The menu handlers read columns 1, 2, 7 and 12.
                Tubel_DgData.Rows.Add(a + 1, UCase(DtTable.Rows(a).Item("jenis_data").ToString), DtTable.Rows(a).Item("no_sk").ToString, ReplaceTanggalReport(CDate(DtTable.Rows(a).Item("tgl_awal").ToString)) & " s/d " & ReplaceTanggalReport(CDate(DtTable.Rows(a).Item("tgl_akhir").ToString)), DtTable.Rows(a).Item("no_sk_penggunaan").ToString, DtTable.Rows(a).Item("no_sk_pemberhentian").ToString, DtTable.Rows(a).Item("keterangan").ToString, DtTable.Rows(a).Item("berkas").ToString, DtTable.Rows(a).Item("pts_panitia").ToString, DtTable.Rows(a).Item("jenjang").ToString, DtTable.Rows(a).Item("bidang").ToString, DtTable.Rows(a).Item("opt").ToString, ReplaceTanggalViewFULL(CDate(DtTable.Rows(a).Item("last_update").ToString)))
                ' Rows.Count - 1 tags the row that was just added, not the DtTable index.
                Tubel_DgData.Rows(Tubel_DgData.Rows.Count - 1).Tag = DtTable.Rows(a).Item("aiu").ToString
                Tubel_DgData.Rows(Tubel_DgData.Rows.Count - 1).ContextMenuStrip = KlikKananTubel

                If DtTable.Rows(a).Item("opt").ToString = "" Then
                    Tubel_DgData.Rows(Tubel_DgData.Rows.Count - 1).DefaultCellStyle.BackColor = Color.Red
                    Tubel_DgData.Rows(Tubel_DgData.Rows.Count - 1).DefaultCellStyle.ForeColor = Color.White
                End If
            Next
        End If
        NummberLoad = 7
        STLoad = 0
        Tubel_DgData.Cursor = Cursors.Default
        TimmerLoad.Enabled = True

        On Error Resume Next
        Tubel_DgData.CurrentRow.Selected = False
    End Sub

    ''' <summary>
    ''' Attaches or opens the file of the selected tubel record. The title is the kind plus the SK
    ''' number, and the category is the uppercased kind from column 1 followed by "_PEG". The key
    ''' prefix is "TB".
    ''' </summary>
    Private Sub ToolStripMenuItem15_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem15.Click
        If Tubel_DgData.Rows.Count = 0 Then Exit Sub
        If Tubel_DgData.CurrentRow.Selected = False Then Exit Sub
        TopMost = False
        Dim statistik As Boolean
        If Tubel_DgData.CurrentRow.Cells(7).Value = "" Then

            statistik = FrmBerkas_Pegwai.AddFile(Tubel_DgData.CurrentRow.Cells(1).Value & " " & Tubel_DgData.CurrentRow.Cells(2).Value, IDPEG, Tubel_DgData.CurrentRow.Tag, Tubel_DgData.CurrentRow.Cells(1).Value & "_PEG", "TB")
            If statistik = True Then
                DataTubelPegawai()
            End If
        Else
            statistik = FrmBerkas_Pegwai.CariUbah(Tubel_DgData.CurrentRow.Cells(7).Value)
            If statistik = True Then
                DataTubelPegawai()
            End If
        End If

        TopMost = True
    End Sub

    ''' <summary>
    ''' Column 12 holds the formatted last update shown with the file.
    ''' </summary>
    Private Sub ToolStripMenuItem16_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem16.Click
        If Tubel_DgData.Rows.Count = 0 Then Exit Sub
        If Tubel_DgData.CurrentRow.Selected = False Then Exit Sub
        TopMost = False
        If Tubel_DgData.CurrentRow.Cells(7).Value = "" Then
            MsgBox("Berkas belum diupload !", MsgBoxStyle.Information, "Pesan")
        Else
            FrmViewBerkas.Tampilkan(Tubel_DgData.CurrentRow.Cells(7).Value, Tubel_DgData.CurrentRow.Cells(12).Value)

        End If

        Cursor = Cursors.Default
        TopMost = True
    End Sub

    ''' <summary>
    ''' The success message reads column 1 after both deletes but before the reload, so it still
    ''' shows the deleted record's kind.
    ''' </summary>
    Private Sub ToolStripMenuItem18_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem18.Click
        If Tubel_DgData.Rows.Count = 0 Then Exit Sub
        If Tubel_DgData.CurrentRow.Selected = False Then Exit Sub

        If Konfirmasi("hapus") = True Then
            If ExecuteNonQuery("delete from  si_tubel where aiu='" & Tubel_DgData.CurrentRow.Tag & "'") = True Then
                If ExecuteNonQuery("delete from si_berkas_pegawai where id_pendukung='TB" & Tubel_DgData.CurrentRow.Tag & "'") = True Then
                    MsgBox("Data " & Tubel_DgData.CurrentRow.Cells(1).Value & " pegawai berhasil dihapus!", MsgBoxStyle.Information, "Pesan")
                    DataTubelPegawai()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the selected tubel record into the entry fields for editing.
    ''' </summary>
    Private Sub ToolStripMenuItem17_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem17.Click
        If Tubel_DgData.Rows.Count = 0 Then Exit Sub
        If Tubel_DgData.CurrentRow.Selected = False Then Exit Sub

        TubelCariUbah(Tubel_DgData.CurrentRow.Tag)
    End Sub

    ''' <summary>
    ''' Shows the loader state: whether TimmerLoad is enabled, then the last NummberLoad value.
    ''' </summary>
    Private Sub Label16_Click(sender As System.Object, e As System.EventArgs) Handles Label16.Click
        MsgBox(TimmerLoad.Enabled)
        MsgBox(NummberLoad)
    End Sub

    ''' <summary>
    ''' Sets no_urut for the selected golongan row, offering column 0 as the default. Val turns the
    ''' reply into a number, so text that is not numeric, or an empty reply from a cancelled prompt,
    ''' is saved as 0 once confirmed. The grid is not reloaded here, and the message asks the user
    ''' to refresh.
    ''' </summary>
    Private Sub SETNOURUTToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SETNOURUTToolStripMenuItem.Click
        If Gol_DgData.Rows.Count = 0 Then Exit Sub
        If Gol_DgData.CurrentRow.Selected = False Then Exit Sub

        Dim xnxnx As String
        TopMost = False
        xnxnx = InputBox("Silahkan tentukan no urut data : ", "No. urut data", Gol_DgData.CurrentRow.Cells(0).Value)

        If Konfirmasi("ubah no urut") = True Then
            Cursor = Cursors.WaitCursor
            If ExecuteNonQuery("update si_golongan_pegawai set  no_urut='" & Val(xnxnx) & "' where aiu='" & Gol_DgData.CurrentRow.Tag & "'") = True Then
                MsgBox("Nomor urut golongan pegawai berhasil dibuat, silahkan klik batal untuk memperbahauri data!", MsgBoxStyle.Information, "Pesan")
            End If
            Cursor = Cursors.Default
        End If
        TopMost = True
    End Sub

    ''' <summary>
    ''' Does the same as the golongan handler for si_jabatan_pegawai.
    ''' </summary>
    Private Sub ToolStripMenuItem19_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem19.Click


        If Jab_DgData.Rows.Count = 0 Then Exit Sub
        If Jab_DgData.CurrentRow.Selected = False Then Exit Sub

        Dim xnxnx As String
        TopMost = False
        xnxnx = InputBox("Silahkan tentukan no urut data : ", "No. urut data", Jab_DgData.CurrentRow.Cells(0).Value)

        If Konfirmasi("ubah no urut") = True Then
            Cursor = Cursors.WaitCursor
            If ExecuteNonQuery("update si_jabatan_pegawai set  no_urut='" & Val(xnxnx) & "' where aiu='" & Jab_DgData.CurrentRow.Tag & "'") = True Then
                MsgBox("Nomor urut jabatan pegawai berhasil dibuat, silahkan klik batal untuk memperbahauri data!", MsgBoxStyle.Information, "Pesan")
            End If
            Cursor = Cursors.Default
        End If
        TopMost = True
    End Sub

    ''' <summary>
    ''' Toggles TopMost. The block32 image shows while the form is not top-most.
    ''' </summary>
    Private Sub PictureBox6_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox6.Click
        If TopMost = True Then
            TopMost = False

            PictureBox6.Image = My.Resources.block32
        Else
            TopMost = True

            PictureBox6.Image = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Opens the employee's master record through FrmPegwaiYaysan, passing IDPEG, Jenis, Unit and
    ''' Homebase. This form is not reloaded afterwards.
    ''' </summary>
    Private Sub PictureBox7_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox7.Click
        Cursor = Cursors.WaitCursor
        TopMost = False
        FrmPegwaiYaysan.CariUbah(IDPEG, Jenis, Unit, Homebase)
        TopMost = True
        Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' Puts the serdos entry back into insert mode: a Tag of True on BtnSerdos, empty fields and
    ''' the date set to the server date.
    ''' </summary>
    Sub BersihDataSerdos()
        BtnSerdos.Text = " &Simpan"
        BtnSerdos.Tag = True

        TxtNoSertifikatSerdos.Clear()
        TxtBidangIlmuSerdos.Clear()
        TxttanggalSerdos.Value = Tanggal_Server
        TxtNoSertifikatSerdos.Select()

    End Sub

    ''' <summary>
    ''' Uses the same shared STLoad guard and busy wait as DataTubelPegawai, here for the Serdos
    ''' worker.
    ''' </summary>
    Public Sub DataSerdoos()
        If STLoad = 1 Then Exit Sub
        STLoad = 1
        Do While Serdos.IsBusy : Application.DoEvents() : Loop
        Serdos.WorkerReportsProgress = True
        Serdos.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Uses the same guard pattern for the KaryaIlmiah worker.
    ''' </summary>
    Public Sub DataKaryaIlmia()
        If STLoad = 1 Then Exit Sub
        STLoad = 1
        Do While KaryaIlmiah.IsBusy : Application.DoEvents() : Loop
        KaryaIlmiah.WorkerReportsProgress = True
        KaryaIlmiah.RunWorkerAsync()
    End Sub


End Class
