Partial Public Class FrmDetailPegawaiMaster
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This background handler is started by DataPendidikan. It moves itself to the UI thread,
    ''' fills Pen_DgData with IDPEG's si_pendidikan_pegawai rows, and at the end sets NummberLoad to
    ''' 3 and releases STLoad.
    ''' </summary>
    Private Sub ProgresPendidikanPegawai_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles ProgresPendidikanPegawai.DoWork
        ' Mono's X11 driver hangs when a worker thread touches controls: run on the form's, once its window is made (Mono makes it anew at each ShowDialog).
        If InvokeRequired OrElse Not IsHandleCreated Then Threading.SpinWait.SpinUntil(Function() IsHandleCreated) : Invoke(New System.ComponentModel.DoWorkEventHandler(AddressOf ProgresPendidikanPegawai_DoWork), sender, e) : Exit Sub
        Me.Cursor = Windows.Forms.Cursors.WaitCursor
        Pen_DgData.Cursor = Cursors.WaitCursor
        Pen_DgData.Rows.Clear()
        ' Besides the row fields, the query fetches opt and one attached nama_file whose
        ' id_pendukung is "PD" plus the row key, so key 15 matches "PD15". Uploads attach files
        ' with the same "PD" code, and deletes remove files by it. LIMIT 1 shows a single file
        ' even if several match.
        If (SqlDaAdapter("SELECT aiu,pendidikan,cpns,tgl_lulus,no_ijazah,prodi,fakultas,nama_sekolah,judul_penulisan_ilmia,gelar_depan,gelar_belakang,nama_penandatangan_ijazah, last_update,(SELECT si_pengguna.nama from si_pengguna where si_pengguna.aiu=si_pendidikan_pegawai.id_opt) as opt,(SELECT si_berkas_pegawai.nama_file from si_berkas_pegawai WHERE si_berkas_pegawai.id_pendukung=CONCAT('PD',si_pendidikan_pegawai.aiu) LIMIT 1) as berkas FROM `si_pendidikan_pegawai`   WHERE id_kepemilikan='" + IDPEG + "' order by aiu asc", "pen") = True) Then
            For i As Integer = 0 To DtTable.Rows.Count - 1
                With Pen_DgData.Rows
                    ' Columns: 0 running number, 1 pendidikan, 2 cpns, 3 tgl_lulus, 4 no_ijazah, 5
                    ' prodi, 6 fakultas, 7 nama_sekolah, 8 judul_penulisan_ilmia, 9 gelar_depan,
                    ' 10 gelar_belakang, 11 signer, 12 berkas, 13 opt, 14 last_update. The menu
                    ' handlers read cells 1, 12 and 14 by position. tgl_lulus and last_update must
                    ' parse as dates.
                    .Add((i + 1),
                         DtTable.Rows(i).Item("pendidikan").ToString,
                         DtTable.Rows(i).Item("cpns").ToString,
                         ReplaceTanggalReport(CDate(DtTable.Rows(i).Item("tgl_lulus").ToString)),
                         DtTable.Rows(i).Item("no_ijazah").ToString,
                         DtTable.Rows(i).Item("prodi").ToString,
                         DtTable.Rows(i).Item("fakultas").ToString,
                         DtTable.Rows(i).Item("nama_sekolah").ToString,
                         DtTable.Rows(i).Item("judul_penulisan_ilmia").ToString,
                         DtTable.Rows(i).Item("gelar_depan").ToString,
                         DtTable.Rows(i).Item("gelar_belakang").ToString,
                         DtTable.Rows(i).Item("nama_penandatangan_ijazah").ToString,
                         DtTable.Rows(i).Item("berkas").ToString,
                         DtTable.Rows(i).Item("opt").ToString,
                         ReplaceTanggalViewFULL(CDate(DtTable.Rows(i).Item("last_update").ToString)))

                    ' The row Tag holds the aiu used by the edit, upload, CPNS and delete
                    ' handlers.
                    Pen_DgData.Rows(i).Tag = DtTable.Rows(i).Item("aiu").ToString

                    Pen_DgData.Rows(i).ContextMenuStrip = KlikKananpendidikan
                    ' The text is compared numerically with 0, so "0" shows "-" and any other
                    ' number shows "YA". The value must be numeric for the comparison to succeed.
                    If DtTable.Rows(i).Item("cpns").ToString = 0 Then
                        Pen_DgData.Rows(i).Cells(2).Value = "-"
                    Else
                        Pen_DgData.Rows(i).Cells(2).Value = "YA"
                    End If
                    If DtTable.Rows(i).Item("opt").ToString = "" Then
                        Pen_DgData.Rows(i).DefaultCellStyle.BackColor = Color.Red
                        Pen_DgData.Rows(i).DefaultCellStyle.ForeColor = Color.White
                    End If

                End With
            Next
        End If
        ' NummberLoad = 3 sends the timer on to DataGlonganPegawai.
        NummberLoad = 3
        STLoad = 0
        Me.Cursor = Windows.Forms.Cursors.Default
        Pen_DgData.Cursor = Cursors.Default
        ' Lets the deselect pass when the grid is empty and CurrentRow is Nothing.
        On Error Resume Next
        Pen_DgData.CurrentRow.Selected = False
    End Sub
    Private Sub ToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ' On an empty grid the handler does nothing; otherwise a selected row is required.
        If Pen_DgData.Rows.Count = 0 Then

        ElseIf Pen_DgData.CurrentRow.Selected = False Then
            Exit Sub
        Else
            TopMost = False
            ' An empty cell 12 means no file matched "PD" plus the key. Otherwise the file name
            ' and the last_update text in cell 14 go to the viewer.
            If Pen_DgData.CurrentRow.Cells(12).Value = "" Then
                MsgBox("Berkas belum diupload !", MsgBoxStyle.Information, "Pesan")
            Else
                FrmViewBerkas.Tampilkan(Pen_DgData.CurrentRow.Cells(12).Value, Pen_DgData.CurrentRow.Cells(14).Value)

            End If
            Me.Cursor = Windows.Forms.Cursors.Default
            TopMost = True
        End If

    End Sub

    Private Sub UploadBerkasToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles UploadBerkasToolStripMenuItem.Click
        If Pen_DgData.Rows.Count = 0 Then

        ElseIf Pen_DgData.CurrentRow.Selected = False Then
            Exit Sub
        Else
            Dim A As Boolean

            TopMost = False

            ' With no attached file, a new one is added, titled "IJAZAH " plus cell 1 and linked
            ' by the row key with the code "PD". With a file present, that file is edited by its
            ' stored name. The grid reloads only when the dialog returns True.
            If Pen_DgData.CurrentRow.Cells(12).Value = "" Then
                A = FrmBerkas_Pegwai.AddFile("IJAZAH " & Pen_DgData.CurrentRow.Cells(1).Value, IDPEG, Pen_DgData.CurrentRow.Tag, "IJAZAH_PEG", "PD")
                If A = True Then
                    DataPendidikan()
                End If
            Else
                A = FrmBerkas_Pegwai.CariUbah(Pen_DgData.CurrentRow.Cells(12).Value)
                If A = True Then
                    DataPendidikan()
                End If
            End If
            TopMost = True
        End If

    End Sub

    Private Sub SetCPNSToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles SetCPNSToolStripMenuItem.Click
        If Pen_DgData.Rows.Count = 0 Then

        ElseIf Pen_DgData.CurrentRow.Selected = False Then
            Exit Sub
        Else
            ' First every si_pendidikan_pegawai row of IDPEG gets cpns 0, then the selected row
            ' gets 1, so at most one row carries the flag. If the second update fails, none does.
            If Konfirmasi("SET CPNS") = True Then
                If ExecuteNonQuery("update si_pendidikan_pegawai set cpns=0 where id_kepemilikan='" & IDPEG & "'") Then
                    If ExecuteNonQuery("update si_pendidikan_pegawai set cpns=1 where aiu='" & Pen_DgData.CurrentRow.Tag & "'") Then
                        MsgBox("CPNS berhasil ditentukan!", MsgBoxStyle.Information, "Pesan")
                        DataPendidikan()
                    End If

                End If
            End If
        End If
    End Sub

    Private Sub HapusDataToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles HapusDataToolStripMenuItem.Click
        If Pen_DgData.Rows.Count = 0 Then

        ElseIf Pen_DgData.CurrentRow.Selected = False Then
            Exit Sub
        Else
            If Konfirmasi("hapus") = True Then

                ' The si_pendidikan_pegawai row goes first, then every si_berkas_pegawai row whose
                ' id_pendukung is "PD" plus its key. The message and reload need both deletes to
                ' succeed.
                If ExecuteNonQuery("delete from si_pendidikan_pegawai where aiu='" & Pen_DgData.CurrentRow.Tag & "'") = True Then
                    If ExecuteNonQuery("delete from si_berkas_pegawai where id_pendukung='PD" & Pen_DgData.CurrentRow.Tag & "'") Then
                        MsgBox("Data pendidiakan berhasil dihapus!", MsgBoxStyle.Information, "Pesan")
                        DataPendidikan()
                    End If

                End If

            End If
        End If
    End Sub

    Private Sub UbahDataToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles UbahDataToolStripMenuItem.Click
        If Pen_DgData.Rows.Count = 0 Then

        ElseIf Pen_DgData.CurrentRow.Selected = False Then
            Exit Sub
        Else
            ' Loads the selected row into the form in update mode.
            Pen_Cariubah(Pen_DgData.CurrentRow.Tag)
        End If

    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As System.EventArgs) Handles PictureBox4.Click
        If DgBerkasPegawai.Rows.Count = 0 Then

        ElseIf DgBerkasPegawai.CurrentRow.Selected = False Then
            Exit Sub
        Else
            TopMost = False
            ' Edits the DgBerkasPegawai file by the stored name in cell 2 and reloads that grid
            ' when the dialog returns True.
            Dim A As Boolean = FrmBerkas_Pegwai.CariUbah(DgBerkasPegawai.CurrentRow.Cells(2).Value)
            If A = True Then
                CariBerkasPegawai()
            End If

            TopMost = True
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As System.EventArgs) Handles Button1.Click
        ' Clears the golongan form and reloads Gol_DgData.
        BersihGolongan()
        DataGlonganPegawai()
    End Sub
    Sub BersihGolongan()
        ' Resets the golongan form to insert mode; Gol_Save.Tag True inserts, False updates the
        ' key on Gol_Golongan.Tag. Masa kerja years and months start at "00", and the three date
        ' pickers keep their current values.
        ComboADD(Gol_Golongan, "GL")
        Gol_Nomor_SK.Clear()
        Gol_Masa_Kerja_Tahun.Text = "00"
        Gol_Masa_Kerja_Bulan.Text = "00"
        Gol_Nomor_BKN.Clear()
        Gol_Tandatangan_SK.Clear()
        Gol_Nomor_SK.Select()
        Gol_Save.Tag = True
        Gol_Save.Text = "Simpan"
    End Sub
    Sub Gol_CariUbah(ByVal Aiu As String)
        BersihGolongan()
        ' The key is stored before the query runs, and update mode is set after it whether or not
        ' a row came back.
        Gol_Golongan.Tag = Aiu
        Gol_Golongan.Cursor = Cursors.WaitCursor
        ' The result is named by the key. When found, the single row fills the fields and the
        ' three dates, each of which must parse with CDate.
        If SqlDaAdapter("select  	golongan,tgl_sk , 	no_sk, 	masa_kerja_tahun , 	masa_kerja_bulan, 	tmt_golongan , 	tmt_bkn ,no_bkn, 	nama_penandatangan from si_golongan_pegawai where aiu='" & Aiu & "'", Aiu) Then
            Gol_Golongan.Text = DtTable.Rows(0).Item("golongan").ToString
            Gol_Nomor_SK.Text = DtTable.Rows(0).Item("no_sk").ToString
            Gol_Masa_Kerja_Tahun.Text = DtTable.Rows(0).Item("masa_kerja_tahun").ToString
            Gol_Masa_Kerja_Bulan.Text = DtTable.Rows(0).Item("masa_kerja_bulan").ToString
            Gol_Nomor_BKN.Text = DtTable.Rows(0).Item("no_bkn").ToString
            Gol_Tandatangan_SK.Text = DtTable.Rows(0).Item("nama_penandatangan").ToString

            Gol_Tanggal_SK.Value = CDate(DtTable.Rows(0).Item("tgl_sk").ToString)
            Gol_Tanggal_BKN.Value = CDate(DtTable.Rows(0).Item("tmt_bkn").ToString)
            Gol_TMT_Golongan.Value = CDate(DtTable.Rows(0).Item("tmt_golongan").ToString)
        End If
        Gol_Golongan.Cursor = Cursors.Default
        Gol_Save.Tag = False
        Gol_Save.Text = "Ubah"

    End Sub
    Sub proses()
        ' Only golongan and no_sk are required. Golongan is tested untrimmed, while no_sk is
        ' trimmed.
        If Gol_Golongan.Text = "" Then
            PesanTidakBolehKosong("Golongan")
            Gol_Golongan.Select()
            Exit Sub
        End If
        If Gol_Nomor_SK.Text.Trim = "" Then
            PesanTidakBolehKosong("No. SK")
            Gol_Nomor_SK.Select()
            Exit Sub
        End If
        If Gol_Save.Tag = True Then
            If Konfirmasi("Simpan") = True Then

                ' New rows are stored with cpns '0', owned by IDPEG and stamped with ID_User and
                ' Tanggal_Server. The masa kerja values are stored as the text typed.
                If ExecuteNonQuery("insert into si_golongan_pegawai  ( 	golongan,tgl_sk , 	no_sk, 	masa_kerja_tahun , 	masa_kerja_bulan, 	tmt_golongan , 	tmt_bkn ,no_bkn, 	nama_penandatangan,id_kepemilikan,cpns , 	id_opt ,last_update) values ('" & KarakterInjection(Gol_Golongan.Text) & "','" & ReplaceTangganentry(Gol_Tanggal_SK.Value) & "','" & KarakterInjection(Gol_Nomor_SK.Text) & _
                                   "','" & KarakterInjection(Gol_Masa_Kerja_Tahun.Text) & "','" & KarakterInjection(Gol_Masa_Kerja_Bulan.Text) & "','" & ReplaceTangganentry(Gol_TMT_Golongan.Value) & _
                                   "','" & ReplaceTangganentry(Gol_Tanggal_BKN.Value) & "','" & KarakterInjection(Gol_Nomor_BKN.Text) & _
                                   "','" & KarakterInjection(Gol_Tandatangan_SK.Text) & "','" & IDPEG & "','0','" & ID_User & "','" & ReplaceTangganentry(Tanggal_Server) & "')") Then
                    MsgBox("Data golongan berhasil ditambahkan!", MsgBoxStyle.Information, "Pesan")
                    BersihGolongan()
                    DataGlonganPegawai()
                End If

            End If
        Else

            If Konfirmasi("ubah") = True Then

                ' Rewrites every form field for the key on Gol_Golongan.Tag and restamps id_opt
                ' and last_update. cpns and no_urut are not touched.
                If ExecuteNonQuery("update si_golongan_pegawai set   	golongan='" & KarakterInjection(Gol_Golongan.Text) & "',tgl_sk='" & ReplaceTangganentry(Gol_Tanggal_SK.Value) & "',no_sk='" & KarakterInjection(Gol_Nomor_SK.Text) & "',masa_kerja_tahun='" & KarakterInjection(Gol_Masa_Kerja_Tahun.Text) & "',masa_kerja_bulan='" & KarakterInjection(Gol_Masa_Kerja_Bulan.Text) & "',tmt_golongan='" & ReplaceTangganentry(Gol_TMT_Golongan.Value) & _
                                 "',	tmt_bkn='" & ReplaceTangganentry(Gol_Tanggal_BKN.Value) & "',	no_bkn='" & KarakterInjection(Gol_Nomor_BKN.Text) & _
                                 "',	nama_penandatangan	='" & KarakterInjection(Gol_Tandatangan_SK.Text) & "',	id_opt='" & ID_User & "',last_update='" & ReplaceTangganentry(Tanggal_Server) & "' where aiu ='" & Gol_Golongan.Tag & "'") Then
                    MsgBox("Data golongan berhasil diubah!", MsgBoxStyle.Information, "Pesan")
                    BersihGolongan()
                    DataGlonganPegawai()
                End If

            End If
        End If

    End Sub
    Private Sub Gol_Masa_Kerja_Tahun_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Gol_Masa_Kerja_Bulan.KeyPress, Gol_Masa_Kerja_Tahun.KeyPress
        ' Any key whose character is not in KarekterAngka is swallowed, in both the years and
        ' months boxes.
        If KarekterAngka.IndexOf(e.KeyChar) = -1 Then e.Handled = True
    End Sub

    Private Sub Gol_Golongan_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Gol_Golongan.SelectedIndexChanged
        Gol_Nomor_SK.Select()
    End Sub

    Private Sub TextBox8_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox8.TextChanged
        ' Anything typed into TextBox8 moves the focus to Gol_Masa_Kerja_Tahun and is cleared, so
        ' the box never keeps text.
        Gol_Masa_Kerja_Tahun.Select()
        sender.text = ""
    End Sub

    Private Sub Gol_Save_Click(sender As System.Object, e As System.EventArgs) Handles Gol_Save.Click
        proses()
    End Sub

    Sub DataGlonganPegawai()
        ' The empty branch makes the call do nothing while another load holds STLoad.
        If STLoad = 1 Then

        Else
            STLoad = 1

            ' Pumps messages until the previous run has finished before RunWorkerAsync is called
            ' again.
            Do While ProgressGolonganPegawai.IsBusy : Application.DoEvents() : Loop

            ProgressGolonganPegawai.WorkerReportsProgress = True
            ProgressGolonganPegawai.RunWorkerAsync()

        End If
    End Sub
    Private Sub ProgressGolonganPegawai_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles ProgressGolonganPegawai.DoWork
        ' Waits for the form's window, re-invokes this handler through Invoke so the rest runs on
        ' the UI thread, then returns.
        If InvokeRequired OrElse Not IsHandleCreated Then Threading.SpinWait.SpinUntil(Function() IsHandleCreated) : Invoke(New System.ComponentModel.DoWorkEventHandler(AddressOf ProgressGolonganPegawai_DoWork), sender, e) : Exit Sub
        Gol_DgData.Cursor = Cursors.WaitCursor
        Gol_DgData.Rows.Clear()

        ' Rows are ordered and numbered by no_urut, not by position. Files are found through
        ' id_pendukung "GL" plus the row key, and opt is fetched the same way as in the other
        ' grids.
        If SqlDaAdapter("SELECT no_urut,(SELECT si_berkas_pegawai.nama_file from si_berkas_pegawai WHERE si_berkas_pegawai.id_pendukung=CONCAT('GL',si_golongan_pegawai.aiu) LIMIT 1) as berkas, (SELECT si_pengguna.nama from si_pengguna WHERE si_pengguna.aiu=si_golongan_pegawai.id_opt) as opt,aiu,golongan,tgl_sk , 	no_sk, 	masa_kerja_tahun , 	masa_kerja_bulan, 	tmt_golongan , 	tmt_bkn ,no_bkn, 	nama_penandatangan,id_kepemilikan,cpns , 	id_opt ,last_update FROM `si_golongan_pegawai` WHERE id_kepemilikan='" & IDPEG & "' order by no_urut asc", "gol") Then
            For i As Integer = 0 To DtTable.Rows.Count - 1
                With Gol_DgData.Rows
                    ' Columns: 0 no_urut, 1 golongan, 2 cpns, 3 tgl_sk, 4 no_sk, 5 masa kerja, 6
                    ' tmt_golongan, 7 no_bkn, 8 tmt_bkn, 9 signer, 10 berkas, 11 opt, 12
                    ' last_update. Masa kerja joins years and months, so "05" and "03" give "05
                    ' Tahun 03 Bulan". The menu handlers read cells 1, 10 and 12 by position.
                    .Add(DtTable.Rows(i).Item("no_urut").ToString,
                         DtTable.Rows(i).Item("golongan").ToString,
                        DtTable.Rows(i).Item("cpns").ToString,
                         ReplaceTanggalReport(CDate(DtTable.Rows(i).Item("tgl_sk").ToString)),
                         DtTable.Rows(i).Item("no_sk").ToString,
                         DtTable.Rows(i).Item("masa_kerja_tahun").ToString & " Tahun " & DtTable.Rows(i).Item("masa_kerja_bulan").ToString & " Bulan",
                         ReplaceTanggalReport(CDate(DtTable.Rows(i).Item("tmt_golongan").ToString)),
                         DtTable.Rows(i).Item("no_bkn").ToString,
                         ReplaceTanggalReport(CDate(DtTable.Rows(i).Item("tmt_bkn").ToString)),
                         DtTable.Rows(i).Item("nama_penandatangan").ToString,
                         DtTable.Rows(i).Item("berkas").ToString,
                         DtTable.Rows(i).Item("opt").ToString,
                         ReplaceTanggalViewFULL(CDate(DtTable.Rows(i).Item("last_update").ToString)))

                    Gol_DgData.Rows(i).Tag = DtTable.Rows(i).Item("aiu").ToString

                    Gol_DgData.Rows(i).ContextMenuStrip = KlikKananGolongan
                    ' This is the same numeric test as Pen_DgData: 0 shows "-", anything else
                    ' shows "YA".
                    If DtTable.Rows(i).Item("cpns").ToString = 0 Then
                        Gol_DgData.Rows(i).Cells(2).Value = "-"
                    Else
                        Gol_DgData.Rows(i).Cells(2).Value = "YA"
                    End If
                    If DtTable.Rows(i).Item("opt").ToString = "" Then
                        Gol_DgData.Rows(i).DefaultCellStyle.BackColor = Color.Red
                        Gol_DgData.Rows(i).DefaultCellStyle.ForeColor = Color.White
                    End If

                End With
            Next
        End If
        ' NummberLoad = 4 sends the timer on to DataJabatanPegawai.
        NummberLoad = 4
        STLoad = 0
        Gol_DgData.Cursor = Cursors.Default
        On Error Resume Next
        Gol_DgData.CurrentRow.Selected = False
    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem2.Click
        If Gol_DgData.Rows.Count = 0 Then

        ElseIf Gol_DgData.CurrentRow.Selected = False Then
            Exit Sub
        Else
            Dim A As Boolean

            TopMost = False

            ' With no file under "GL" plus the key, a new one titled "GOLONGAN " plus cell 1 is
            ' added. Otherwise the existing file is edited by name. The grid reloads only when the
            ' dialog returns True.
            If Gol_DgData.CurrentRow.Cells(10).Value = "" Then

                A = FrmBerkas_Pegwai.AddFile("GOLONGAN " & Gol_DgData.CurrentRow.Cells(1).Value, IDPEG, Gol_DgData.CurrentRow.Tag, "GOLONGAN_PEG", "GL")
                If A = True Then
                    DataGlonganPegawai()
                End If
            Else
                A = FrmBerkas_Pegwai.CariUbah(Gol_DgData.CurrentRow.Cells(10).Value)
                If A = True Then
                    DataGlonganPegawai()
                End If
            End If
            TopMost = True
        End If
    End Sub

    Private Sub ToolStripMenuItem3_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem3.Click
        If Gol_DgData.Rows.Count = 0 Then

        ElseIf Gol_DgData.CurrentRow.Selected = False Then
            Exit Sub
        Else
            TopMost = False

            ' Cell 10 holds the file name, and cell 12 holds the last_update text handed to the
            ' viewer.
            If Gol_DgData.CurrentRow.Cells(10).Value = "" Then
                MsgBox("Berkas belum diupload !", MsgBoxStyle.Information, "Pesan")
            Else
                FrmViewBerkas.Tampilkan(Gol_DgData.CurrentRow.Cells(10).Value, Gol_DgData.CurrentRow.Cells(12).Value)
            End If
            Me.Cursor = Windows.Forms.Cursors.Default
            TopMost = True
        End If
    End Sub

    Private Sub ToolStripMenuItem4_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem4.Click
        If Gol_DgData.Rows.Count = 0 Then

        ElseIf Gol_DgData.CurrentRow.Selected = False Then
            Exit Sub
        Else
            ' This is the same two-step marking as for pendidikan: all of IDPEG's
            ' si_golongan_pegawai rows go to 0, then the selected row goes to 1.
            If Konfirmasi("SET CPNS") = True Then
                If ExecuteNonQuery("update si_golongan_pegawai set cpns=0 where id_kepemilikan='" & IDPEG & "'") Then
                    If ExecuteNonQuery("update si_golongan_pegawai set cpns=1 where aiu='" & Gol_DgData.CurrentRow.Tag & "'") Then
                        MsgBox("CPNS berhasil ditentukan!", MsgBoxStyle.Information, "Pesan")
                        DataGlonganPegawai()
                    End If

                End If

            End If
        End If
    End Sub

    Private Sub ToolStripMenuItem6_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem6.Click
        If Gol_DgData.Rows.Count = 0 Then

        ElseIf Gol_DgData.CurrentRow.Selected = False Then
            Exit Sub
        Else
            If Konfirmasi("hapus") = True Then

                ' Deletes the si_golongan_pegawai row and then its files under "GL" plus the key.
                ' The message and reload require both deletes to succeed.
                If ExecuteNonQuery("delete from si_golongan_pegawai where aiu='" & Gol_DgData.CurrentRow.Tag & "'") = True Then
                    If ExecuteNonQuery("delete from si_berkas_pegawai where id_pendukung='GL" & Gol_DgData.CurrentRow.Tag & "'") Then
                        MsgBox("Data golongan pegawai berhasil dihapus!", MsgBoxStyle.Information, "Pesan")
                        DataGlonganPegawai()
                    End If

                End If

            End If
        End If
    End Sub

    Private Sub ToolStripMenuItem5_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem5.Click
        If Gol_DgData.Rows.Count = 0 Then

        ElseIf Gol_DgData.CurrentRow.Selected = False Then
            Exit Sub
        Else
            ' Loads the selected row into the golongan form in update mode.
            Gol_CariUbah(Gol_DgData.CurrentRow.Tag)
        End If
    End Sub


    Sub Bersihjabatan()
        ' Resets the jabatan form to insert mode with the "JB" combo list, both dates at
        ' Tanggal_Server and the text fields empty.
        ComboADD(Jab_jabatan, "JB")
        TMT_JABATAN.Value = Tanggal_Server
        Jab_KUM.Text = ""
        Jab_Tgl_SK.Value = Tanggal_Server
        Jab_Nomor_SK.Text = ""
        Jab_Tandatangan_SK.Text = ""
        Jab_Save.Text = "Simpan"
        Jab_Save.Tag = True
    End Sub
End Class
