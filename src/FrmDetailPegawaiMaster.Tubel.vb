Partial Public Class FrmDetailPegawaiMaster
    Inherits System.Windows.Forms.Form

    'CLICK SAVE '==================================================================  

    Private Sub Tubel_Save_Click(sender As Object, e As EventArgs) Handles Tubel_Save.Click
        Dim KondisiJudulDua2 As Boolean

        ' A No SK that is empty or only spaces stops the save: the message is built from
        ' Label124's caption and focus goes back to the field, so neither query runs.
        If Tubel_NoSK.Text.Trim = "" Then
            PesanTidakBolehKosong(Label124.Text)
            Tubel_NoSK.Select()
        Else

            '###########SIMPAN BARU
            If Tubel_Save.Tag = True Then

                ' Tubel_Save.Tag picks the branch. True inserts a new record, and anything else
                ' updates an existing one. Both branches continue only when Konfirmasi returns
                ' True.
                KondisiJudulDua2 = Konfirmasi("simpan")
                If KondisiJudulDua2 = True Then
                    Dim KondisiUpdate As Boolean
                    ' The new row is owned by IDPEG, with ID_User as operator and Tanggal_Server
                    ' as last_update. jenis_data comes from the combo text, but DataTubelPegawai
                    ' lists only 'Tubel' and 'Izin Belajar', so any other text is stored and never
                    ' shown in the grid.
                    KondisiUpdate = ExecuteNonQuery("insert into si_tubel (jenis_data,no_sk,no_sk_penggunaan,	no_sk_pemberhentian,tgl_awal,tgl_akhir,keterangan,id_kepemilikan,	id_opt,	last_update) values ('" & KarakterInjection(Tubel_COmbo.Text) & "','" & KarakterInjection(Tubel_NoSK.Text) & "','" & KarakterInjection(Tubel_No_SK_Penggunaan.Text) & "','" & KarakterInjection(Tubel_No_SK_Pembehentian.Text) & "','" & ReplaceTangganentry(Tubel_Tgl_Awal.Value) & "','" & ReplaceTangganentry(Tubel_Tgl_Akhir.Value) & "','" & KarakterInjection(Tubel_Keterangan.Text) & "','" & IDPEG & "','" & ID_User & "','" & ReplaceTangganentry(Tanggal_Server) & "')")


                    ' On failure the inputs stay as typed so the user can retry. On success the
                    ' grid is reloaded and the inputs are cleared.
                    If KondisiUpdate = True Then
                        MsgBox("Data " & Tubel_COmbo.Text & " pegawai berhasil ditamnbahkan!", vbInformation, "Pesan")
                        DataTubelPegawai()
                        BersihTubel()

                    End If

                End If
            Else
                '###########UBAH
                KondisiJudulDua2 = Konfirmasi("ubah")
                If KondisiJudulDua2 = True Then
                    Dim KondisiUpdate As Boolean
                    ' The row to change is found by comparing aiu with Tubel_COmbo.Tag.
                    ' id_kepemilikan is not in the SET list, so a record never moves to another
                    ' employee here.
                    KondisiUpdate = ExecuteNonQuery("update si_tubel  set 	jenis_data='" & KarakterInjection(Tubel_COmbo.Text) & "',no_sk='" & KarakterInjection(Tubel_NoSK.Text) & "',	no_sk_penggunaan='" & KarakterInjection(Tubel_No_SK_Penggunaan.Text) & "',no_sk_pemberhentian='" & KarakterInjection(Tubel_No_SK_Pembehentian.Text) & "',	tgl_awal='" & ReplaceTangganentry(Tubel_Tgl_Awal.Value) & "',tgl_akhir='" & ReplaceTangganentry(Tubel_Tgl_Akhir.Value) & "',	keterangan='" & KarakterInjection(Tubel_Keterangan.Text) & "',	id_opt='" & ID_User & "',last_update='" & ReplaceTangganentry(Tanggal_Server) & "' where aiu='" & Tubel_COmbo.Tag & "'")

                    If KondisiUpdate = True Then
                        MsgBox("Data " & Tubel_COmbo.Text & " pegawai berhasil diubah!", vbInformation, "Pesan")
                        DataTubelPegawai()
                        BersihTubel()
                    End If
                End If

            End If

        End If

    End Sub


    ''' <summary>
    ''' STLoad works as a re-entry guard. It is 1 while a load runs, and the end of
    ''' ProgresTubel_DoWork resets it to 0, so a second call made during a load simply returns.
    ''' </summary>
    Public Sub DataTubelPegawai()

        If STLoad = 1 Then Exit Sub

        STLoad = 1

        ' RunWorkerAsync throws if the worker is still busy, so this loop pumps messages until the
        ' previous run has finished.
        Do While ProgresTubel.IsBusy : Application.DoEvents() : Loop
        ProgresTubel.WorkerReportsProgress = True
        ProgresTubel.RunWorkerAsync()
    End Sub

    Private Sub ProgresTubel_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles ProgresTubel.DoWork
        ' Mono's X11 driver hangs when a worker thread touches controls: run on the form's, once its window is made (Mono makes it anew at each ShowDialog).
        If InvokeRequired OrElse Not IsHandleCreated Then Threading.SpinWait.SpinUntil(Function() IsHandleCreated) : Invoke(New System.ComponentModel.DoWorkEventHandler(AddressOf ProgresTubel_DoWork), sender, e) : Exit Sub
        Tubel_DgData.Cursor = Cursors.WaitCursor
        ' The grid is cleared once, before both queries, so it shows only this load's rows. A
        ' query that fails leaves its section empty.
        Tubel_DgData.Rows.Clear()
        ' berkas is the first file in si_berkas_pegawai whose id_pendukung is "TB" followed by
        ' this aiu. The upload and delete handlers below use the same "TB" prefix. opt is the
        ' operator's name, looked up from id_opt.
        If SqlDaAdapter("SELECT aiu,jenis_data,no_sk,no_sk_penggunaan,	no_sk_pemberhentian,tgl_awal,tgl_akhir,keterangan,id_kepemilikan,	id_opt,	last_update,(SELECT si_berkas_pegawai.nama_file from si_berkas_pegawai WHERE si_berkas_pegawai.id_pendukung=CONCAT('TB',si_tubel.aiu) LIMIT 1) as berkas, (SELECT si_pengguna.nama from si_pengguna WHERE si_pengguna.aiu=si_tubel.id_opt) as opt  from si_tubel WHERE 	id_kepemilikan='" & IDPEG & "' and jenis_data='Tubel' order by aiu asc", "tubel") Then
            For i = 0 To DtTable.Rows.Count - 1
                ' Cell order matters to the menu handlers: 1 is the type, 2 is no_sk, 7 is berkas
                ' and 9 is last_update. Numbering restarts for each query, so the third Tubel row
                ' is labelled "T.3".
                Tubel_DgData.Rows.Add("T." & i + 1, UCase(DtTable.Rows(i).Item("jenis_data").ToString), DtTable.Rows(i).Item("no_sk").ToString, ReplaceTanggalReport(DtTable.Rows(i).Item("tgl_awal").ToString) & " s/d " & ReplaceTanggalReport(DtTable.Rows(i).Item("tgl_akhir").ToString), DtTable.Rows(i).Item("no_sk_penggunaan").ToString, DtTable.Rows(i).Item("no_sk_pemberhentian").ToString, DtTable.Rows(i).Item("keterangan").ToString, DtTable.Rows(i).Item("berkas").ToString, DtTable.Rows(i).Item("opt").ToString, ReplaceTanggalViewFULL(DtTable.Rows(i).Item("last_update").ToString))
                ' The row Tag keeps the record's aiu, which the edit, delete and upload handlers
                ' use as the key.
                Tubel_DgData.Rows(Tubel_DgData.Rows.Count - 1).Tag = DtTable.Rows(i).Item("aiu").ToString
                Tubel_DgData.Rows(Tubel_DgData.Rows.Count - 1).ContextMenuStrip = KlikKananTubel

                ' An empty opt means id_opt matched no si_pengguna name, and such rows are painted
                ' red with white text.
                If DtTable.Rows(i).Item("opt").ToString = "" Then
                    Tubel_DgData.Rows(Tubel_DgData.Rows.Count - 1).DefaultCellStyle.BackColor = Color.Red
                    Tubel_DgData.Rows(Tubel_DgData.Rows.Count - 1).DefaultCellStyle.ForeColor = Color.White
                End If
            Next

        End If

        ' This is the same load for 'Izin Belajar' records. Their rows are appended after the
        ' Tubel rows with an "I." prefix, counting again from 1.
        If SqlDaAdapter("SELECT aiu,jenis_data,no_sk,no_sk_penggunaan,	no_sk_pemberhentian,tgl_awal,tgl_akhir,keterangan,id_kepemilikan,	id_opt,	last_update,(SELECT si_berkas_pegawai.nama_file from si_berkas_pegawai WHERE si_berkas_pegawai.id_pendukung=CONCAT('TB',si_tubel.aiu) LIMIT 1) as berkas, (SELECT si_pengguna.nama from si_pengguna WHERE si_pengguna.aiu=si_tubel.id_opt) as opt  from si_tubel WHERE 	id_kepemilikan='" & IDPEG & "' and jenis_data='Izin Belajar' order by aiu asc", "Izin") Then
            For i = 0 To DtTable.Rows.Count - 1
                Tubel_DgData.Rows.Add("I." & i + 1, UCase(DtTable.Rows(i).Item("jenis_data").ToString), DtTable.Rows(i).Item("no_sk").ToString, ReplaceTanggalReport(DtTable.Rows(i).Item("tgl_awal").ToString) & " s/d " & ReplaceTanggalReport(DtTable.Rows(i).Item("tgl_akhir").ToString), DtTable.Rows(i).Item("no_sk_penggunaan").ToString, DtTable.Rows(i).Item("no_sk_pemberhentian").ToString, DtTable.Rows(i).Item("keterangan").ToString, DtTable.Rows(i).Item("berkas").ToString, DtTable.Rows(i).Item("opt").ToString, ReplaceTanggalViewFULL(DtTable.Rows(i).Item("last_update").ToString))
                Tubel_DgData.Rows(Tubel_DgData.Rows.Count - 1).Tag = DtTable.Rows(i).Item("aiu").ToString
                Tubel_DgData.Rows(Tubel_DgData.Rows.Count - 1).ContextMenuStrip = KlikKananTubel
                If DtTable.Rows(i).Item("opt").ToString = "" Then
                    Tubel_DgData.Rows(Tubel_DgData.Rows.Count - 1).DefaultCellStyle.BackColor = Color.Red
                    Tubel_DgData.Rows(Tubel_DgData.Rows.Count - 1).DefaultCellStyle.ForeColor = Color.White
                End If
            Next

        End If
        ' NummberLoad is left at 7 with the timer off, and Label16_Click displays both values.
        NummberLoad = 7
        STLoad = 0
        Tubel_DgData.Cursor = Cursors.Default
        TimmerLoad.Enabled = False

        ' CurrentRow is Nothing when the grid is empty, and the error is then ignored. Clearing
        ' the selection means the menu handlers do nothing until the user picks a row.
        On Error Resume Next
        Tubel_DgData.CurrentRow.Selected = False

    End Sub

    Private Sub ToolStripMenuItem15_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem15.Click
        If Tubel_DgData.Rows.Count = 0 Then Exit Sub
        ' The Tubel menu handlers act only on a row that is both current and selected.
        If Tubel_DgData.CurrentRow.Selected = False Then Exit Sub

        Dim KondisiBerkas As Boolean
        ' TopMost is dropped so the file dialogs can appear above this form. It is set to True
        ' afterwards.
        TopMost = False
        ' An empty cell 7 means no file is attached yet. A new one is added using the type and No
        ' SK as title, the row's aiu, and "TB" as prefix. Otherwise the existing file name is
        ' passed on for replacement, and either way the grid reloads only when the call returns
        ' True.
        If Tubel_DgData.CurrentRow.Cells(7).Value = "" Then
            KondisiBerkas = FrmBerkas_Pegwai.AddFile(Tubel_DgData.CurrentRow.Cells(1).Value & " " & Tubel_DgData.CurrentRow.Cells(2).Value, IDPEG, Tubel_DgData.CurrentRow.Tag, Tubel_DgData.CurrentRow.Cells(1).Value & "_PEG", "TB")
            If KondisiBerkas = True Then DataTubelPegawai()
        Else
            KondisiBerkas = FrmBerkas_Pegwai.CariUbah(Tubel_DgData.CurrentRow.Cells(7).Value)
            If KondisiBerkas = True Then DataTubelPegawai()
        End If

        TopMost = True
    End Sub

    Private Sub ToolStripMenuItem16_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem16.Click
        If Tubel_DgData.Rows.Count = 0 Then Exit Sub
        If Tubel_DgData.CurrentRow.Selected = False Then Exit Sub
        TopMost = False
        If Tubel_DgData.CurrentRow.Cells(7).Value = "" Then
            MsgBox("Berkas belum diupload !", vbInformation, "Pesan")
        Else
            ' The file name in cell 7 and the last_update text in cell 9 are passed to the viewer.
            FrmViewBerkas.Tampilkan(Tubel_DgData.CurrentRow.Cells(7).Value, Tubel_DgData.CurrentRow.Cells(9).Value)
        End If
        Me.Cursor = Cursors.Default
        TopMost = True
    End Sub

    Private Sub ToolStripMenuItem18_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem18.Click
        If Tubel_DgData.Rows.Count = 0 Then Exit Sub
        If Tubel_DgData.CurrentRow.Selected = False Then Exit Sub


        If Konfirmasi("hapus") = True Then
            ' The record is deleted first, then its files by "TB" plus the same aiu. The message
            ' and reload need both deletes to succeed, and the message reads the row before the
            ' reload clears the grid.
            If ExecuteNonQuery("delete from  si_tubel where aiu='" & Tubel_DgData.CurrentRow.Tag & "'") = True Then
                If ExecuteNonQuery("delete from si_berkas_pegawai where id_pendukung='TB" & Tubel_DgData.CurrentRow.Tag & "'") = True Then
                    MsgBox("Data " & Tubel_DgData.CurrentRow.Cells(1).Value & " pegawai berhasil dihapus!", vbInformation, "Pesan")
                    DataTubelPegawai()
                End If
            End If

        End If
    End Sub

    Private Sub ToolStripMenuItem17_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem17.Click

        If Tubel_DgData.Rows.Count = 0 Then Exit Sub
        If Tubel_DgData.CurrentRow.Selected = False Then Exit Sub
        ' The selected row's aiu is passed to TubelCariUbah.
        TubelCariUbah(Tubel_DgData.CurrentRow.Tag)

    End Sub

    Private Sub Label16_Click(sender As Object, e As EventArgs) Handles Label16.Click
        MsgBox(TimmerLoad.Enabled)

        MsgBox(NummberLoad)
    End Sub

    Private Sub SETNOURUTToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SETNOURUTToolStripMenuItem.Click

        If Gol_DgData.Rows.Count = 0 Then Exit Sub
        If Gol_DgData.CurrentRow.Selected = False Then Exit Sub

        Dim NoUrut As String
        TopMost = False
        ' The prompt defaults to the text in the row's first cell.
        NoUrut = InputBox("Silahkan tentukan no urut data : ", "No. urut data", Gol_DgData.CurrentRow.Cells(0).Value)

        If Konfirmasi("ubah no urut") = True Then
            Dim Kondisi As Boolean
            Me.Cursor = Cursors.WaitCursor
            ' Val keeps only the leading number, so "12a" stores 12 and an empty or cancelled
            ' entry stores 0. The grid is not reloaded, which is why the message asks the user to
            ' press cancel.
            Kondisi = ExecuteNonQuery("update si_golongan_pegawai set  no_urut='" & Val(NoUrut) & "' where aiu='" & Gol_DgData.CurrentRow.Tag & "'")
            If Kondisi = True Then
                MsgBox("Nomor urut golongan pegawai berhasil dibuat, silahkan klik batal untuk memperbahauri data!", vbInformation, "Pesan")

            End If
            Me.Cursor = Cursors.Default
        End If
        TopMost = True
    End Sub

    Private Sub ToolStripMenuItem19_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem19.Click

        If Jab_DgData.Rows.Count = 0 Then Exit Sub
        If Jab_DgData.CurrentRow.Selected = False Then Exit Sub

        Dim NoUrut As String
        TopMost = False
        ' The prompt defaults to the text in the row's first cell.
        NoUrut = InputBox("Silahkan tentukan no urut data : ", "No. urut data", Jab_DgData.CurrentRow.Cells(0).Value)

        If Konfirmasi("ubah no urut") = True Then
            Dim Kondisi As Boolean
            Me.Cursor = Cursors.WaitCursor
            ' Val gives 0 for non-numeric text, just as in the golongan handler, and the grid is
            ' not reloaded here either.
            Kondisi = ExecuteNonQuery("update si_jabatan_pegawai set  no_urut='" & Val(NoUrut) & "' where aiu='" & Jab_DgData.CurrentRow.Tag & "'")
            If Kondisi = True Then
                MsgBox("Nomor urut jabatan pegawai berhasil dibuat, silahkan klik batal untuk memperbahauri data!", vbInformation, "Pesan")

            End If
            Me.Cursor = Cursors.Default
        End If
        TopMost = True
    End Sub

    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        ' The block32 icon marks the state where the form is not topmost.
        If Me.TopMost = True Then
            Me.TopMost = False
            PictureBox6.Image = My.Resources.block32
        Else
            Me.TopMost = True
            PictureBox6.Image = Nothing
        End If

    End Sub

    Private Sub PictureBox7_Click(sender As Object, e As EventArgs) Handles PictureBox7.Click
        Me.Cursor = Cursors.WaitCursor
        ' TopMost is dropped while the update form is open, then set back to True.
        TopMost = False
        FrmPegawai_update.CariUbah(IDPEG, Jenis, Unit, Homebase)
        TopMost = True
        Me.Cursor = Cursors.Default
    End Sub
End Class
