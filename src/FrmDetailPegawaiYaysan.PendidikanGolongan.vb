Partial Public Class FrmDetailPegawaiYaysan
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each required field is checked in turn: Pendidikan, No. Ijazah, Nama sekolah, then
    ''' Penandatangan. The first blank one (after trimming) gets a message and the focus, and the
    ''' save stops there. Prodi, Fakultas, the thesis title and both degree fields may stay empty.
    ''' </summary>
    Private Sub Pen_save_Click(sender As Object, e As EventArgs) Handles Pen_save.Click
        If Pen_Pendidiksan.Text.Trim() = "" Then
            PesanTidakBolehKosong("Pendidikan") : Pen_Pendidiksan.Select() : Exit Sub
        End If
        If Pen_No_Ijazah.Text.Trim() = "" Then
            PesanTidakBolehKosong("No. Ijazah") : Pen_No_Ijazah.Select() : Exit Sub
        End If
        If Pen_Nama_Sekolah.Text.Trim() = "" Then
            PesanTidakBolehKosong("Nama sekolah") : Pen_Nama_Sekolah.Select() : Exit Sub
        End If
        If Pen_Nama_Penandatangan.Text.Trim() = "" Then
            PesanTidakBolehKosong("Penandatangan Ijazah") : Pen_Nama_Penandatangan.Select() : Exit Sub
        End If
        ' A Tag of True means insert mode. Any other value means update mode, and the row to
        ' update is the aiu held in Pen_Pendidiksan.Tag.
        If Pen_save.Tag = True Then
            If Konfirmasi("simpan") = True Then
                Cursor = Cursors.WaitCursor
                ' The new row is tied to the current employee through IDPEG and stamped with
                ' ID_User and the server time. Each free-text field goes through KarakterInjection
                ' before it is concatenated. The cpns column is not set here; it is changed only
                ' from the context menu.
                If ExecuteNonQuery("insert into " & _
                                                  " si_pendidikan_pegawai (" & _
                                                  "pendidikan,	tgl_lulus,	no_ijazah," & _
                                                  "prodi,fakultas,	nama_sekolah,	" & _
                                                  "judul_penulisan_ilmia,gelar_depan,	gelar_belakang,	" & _
                                                  "nama_penandatangan_ijazah,id_kepemilikan,id_opt,last_update" & _
                                                  ") " & _
                                                  "values " & _
                                                  "('" & KarakterInjection(Pen_Pendidiksan.Text) & "','" & ReplaceTangganentry(Pen_Tanggal_Lulus.Value) & "','" & KarakterInjection(Pen_No_Ijazah.Text) & "','" & KarakterInjection(Pen_Prodi.Text) & "','" & KarakterInjection(Pen_Fakultas.Text) & "'," & _
                                                  "'" & KarakterInjection(Pen_Nama_Sekolah.Text) & "','" & KarakterInjection(Pen_JudulPenulisanIlmia.Text) & "','" & KarakterInjection(Pen_Gelar_deapn.Text) & "','" & KarakterInjection(Pen_Gelar_Belakang.Text) & "','" & KarakterInjection(Pen_Nama_Penandatangan.Text) & "'," & _
                                                  "'" & IDPEG & "','" & ID_User & "','" & ReplaceTangganentry(Tanggal_Server) & "' )") = True Then
                    MsgBox("Data pendidikan berhasil ditambahkan!", vbInformation, "Pesan")
                    ' The form is cleared and the grid reloaded only when the statement reports
                    ' success. On failure the entered values stay in place so they can be
                    ' corrected.
                    Bersih_Pendidikan()
                    DataPendidikan()
                End If
                ' The cursor is restored whether or not the insert succeeded. It is only set to
                ' waiting once the user has confirmed.
                Cursor = Cursors.Default
            End If
        Else
            If Konfirmasi("ubah") = True Then
                Cursor = Cursors.WaitCursor
                ' The update leaves id_kepemilikan and cpns untouched. It rewrites only the detail
                ' fields, the operator and the last_update time.
                If ExecuteNonQuery("update si_pendidikan_pegawai set  pendidikan='" & KarakterInjection(Pen_Pendidiksan.Text) & "',tgl_lulus='" & ReplaceTangganentry(Pen_Tanggal_Lulus.Value) & "'," & _
                                                  "no_ijazah='" & KarakterInjection(Pen_No_Ijazah.Text) & "',	prodi='" & KarakterInjection(Pen_Prodi.Text) & "',	fakultas='" & KarakterInjection(Pen_Fakultas.Text) & "'," & _
                                                  "nama_sekolah='" & KarakterInjection(Pen_Nama_Sekolah.Text) & "',judul_penulisan_ilmia='" & KarakterInjection(Pen_JudulPenulisanIlmia.Text) & "'," _
                                                  & "gelar_depan='" & KarakterInjection(Pen_Gelar_deapn.Text) & "',gelar_belakang='" & KarakterInjection(Pen_Gelar_Belakang.Text) & "',	nama_penandatangan_ijazah='" & KarakterInjection(Pen_Nama_Penandatangan.Text) & "',	" & _
                                                  "id_opt='" & ID_User & "',	last_update='" & ReplaceTangganentry(Tanggal_Server) & "' where aiu='" & Pen_Pendidiksan.Tag & "'") = True Then
                    MsgBox("Data pendidikan berhasil diubah!", vbInformation, "Pesan")
                    Bersih_Pendidikan()
                    DataPendidikan()
                End If
                Cursor = Cursors.Default
            End If
        End If
    End Sub
    ''' <summary>
    ''' STLoad is a load flag shared with the other grid loaders. While it is 1, a new request is
    ''' dropped, not queued. The worker's DoWork sets it back to 0 when it finishes.
    ''' </summary>
    Sub DataPendidikan()
        If STLoad = 1 Then Exit Sub
        STLoad = 1
        ' RunWorkerAsync throws if the worker is still running. This loop pumps messages until the
        ' previous run has ended.
        Do While ProgresPendidikanPegawai.IsBusy : Application.DoEvents() : Loop
        ProgresPendidikanPegawai.WorkerReportsProgress = True
        ProgresPendidikanPegawai.RunWorkerAsync()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Bersih_Pendidikan()
        DataPendidikan()
    End Sub
    ''' <summary>
    ''' Runs on the UI thread and rebuilds the education grid for IDPEG from DtTable, which
    ''' SqlDaAdapter fills. The query also fetches the operator's name and the first attached file
    ''' whose id_pendukung is 'PD' followed by the row's aiu.
    ''' </summary>
    Private Sub ProgresPendidikanPegawai_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles ProgresPendidikanPegawai.DoWork
        ' Mono's X11 driver hangs when a worker thread touches controls: run on the form's, once its window is made (Mono makes it anew at each ShowDialog).
        If InvokeRequired OrElse Not IsHandleCreated Then Threading.SpinWait.SpinUntil(Function() IsHandleCreated) : Invoke(New System.ComponentModel.DoWorkEventHandler(AddressOf ProgresPendidikanPegawai_DoWork), sender, e) : Exit Sub
        Cursor = Cursors.WaitCursor
        Pen_DgData.Cursor = Cursors.WaitCursor
        ' Rows are cleared before the query. If it fails, the grid stays empty, not stale.
        Pen_DgData.Rows.Clear()
        If SqlDaAdapter("SELECT aiu,pendidikan,cpns,tgl_lulus,no_ijazah,prodi,fakultas,nama_sekolah,judul_penulisan_ilmia,gelar_depan,gelar_belakang,nama_penandatangan_ijazah, last_update,(SELECT si_pengguna.nama from si_pengguna where si_pengguna.aiu=si_pendidikan_pegawai.id_opt) as opt,(SELECT si_berkas_pegawai.nama_file from si_berkas_pegawai WHERE si_berkas_pegawai.id_pendukung=CONCAT('PD',si_pendidikan_pegawai.aiu) LIMIT 1) as berkas " & _
        "FROM `si_pendidikan_pegawai`   WHERE id_kepemilikan='" & IDPEG & "' order by aiu asc", "pen") = True Then
            For Baris = 0 To DtTable.Rows.Count - 1
                ' Column order matters to the menu handlers. Column 0 is a running number (Baris 0
                ' shows 1), 2 is cpns, 12 is the file name, 13 is the operator and 14 is the
                ' formatted last_update.
                Pen_DgData.Rows.Add(Baris + 1, DtTable.Rows(Baris)("pendidikan").ToString, DtTable.Rows(Baris)("cpns").ToString, ReplaceTanggalReport(CDate(DtTable.Rows(Baris)("tgl_lulus").ToString)), DtTable.Rows(Baris)("no_ijazah").ToString, DtTable.Rows(Baris)("prodi").ToString, DtTable.Rows(Baris)("fakultas").ToString, DtTable.Rows(Baris)("nama_sekolah").ToString, DtTable.Rows(Baris)("judul_penulisan_ilmia").ToString, DtTable.Rows(Baris)("gelar_depan").ToString, DtTable.Rows(Baris)("gelar_belakang").ToString, DtTable.Rows(Baris)("nama_penandatangan_ijazah").ToString, DtTable.Rows(Baris)("berkas").ToString, DtTable.Rows(Baris)("opt").ToString, ReplaceTanggalViewFULL(CDate(DtTable.Rows(Baris)("last_update").ToString)))
                ' The row Tag keeps the database aiu. Edit, delete, CPNS and upload all key on
                ' this Tag.
                Pen_DgData.Rows(Baris).Tag = DtTable.Rows(Baris)("aiu").ToString
                Pen_DgData.Rows(Baris).ContextMenuStrip = KlikKananpendidikan
                ' A cpns value of 0 shows "-", and any other number shows "YA". For example, 1
                ' becomes "YA".
                If CDbl(DtTable.Rows(Baris)("cpns").ToString) = 0 Then
                    Pen_DgData.Rows(Baris).Cells(2).Value = "-"
                Else
                    Pen_DgData.Rows(Baris).Cells(2).Value = "YA"
                End If

                ' An empty operator name means no si_pengguna row matched id_opt. Such rows are
                ' painted red with white text.
                If (DtTable.Rows(Baris)("opt").ToString) = "" Then
                    Pen_DgData.Rows(Baris).DefaultCellStyle.BackColor = Color.Red
                    Pen_DgData.Rows(Baris).DefaultCellStyle.ForeColor = Color.White
                End If


            Next
        End If

        NummberLoad = 3
        ' Clearing STLoad here is what lets the next DataPendidikan, or any other loader that
        ' checks the flag, start again.
        STLoad = 0
        Cursor = Cursors.Default
        Pen_DgData.Cursor = Cursors.Default
        ' With an empty grid, CurrentRow is Nothing and the next line would raise an error. Resume
        ' Next skips it.
        On Error Resume Next
        Pen_DgData.CurrentRow.Selected = False
    End Sub

    ''' <summary>
    ''' Opens the attached file of the selected row, using column 12 for the file name and column 14
    ''' for the last_update text. Only a row that is actually selected is acted on.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        If Pen_DgData.Rows.Count = 0 Then Exit Sub
        If Not Pen_DgData.CurrentRow.Selected Then Exit Sub
        ' TopMost is dropped while the viewer or message is shown and restored afterwards, so they
        ' are not hidden behind this form.
        TopMost = False
        If Pen_DgData.CurrentRow.Cells(12).Value = "" Then
            MsgBox("Berkas belum diupload !", vbInformation, "Pesan")
        Else
            FrmViewBerkas.Tampilkan(Pen_DgData.CurrentRow.Cells(12).Value, Pen_DgData.CurrentRow.Cells(14).Value)
        End If
        Cursor = Cursors.Default
        TopMost = True
    End Sub

    Private Sub UploadBerkasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UploadBerkasToolStripMenuItem.Click
        If Pen_DgData.Rows.Count = 0 Then Exit Sub
        If Not Pen_DgData.CurrentRow.Selected Then Exit Sub
        TopMost = False
        ' An empty column 12 means no file is linked, so a new one is added. Otherwise the
        ' existing file record is edited.
        If Pen_DgData.CurrentRow.Cells(12).Value = "" Then
            ' The "PD" prefix plus the row aiu is the id_pendukung that the grid query and the
            ' delete handler look up. For example, aiu 17 links as PD17.
            If FrmBerkas_Pegwai.AddFile("IJAZAH " & Pen_DgData.CurrentRow.Cells(1).Value, IDPEG, Pen_DgData.CurrentRow.Tag, "IJAZAH_PEG", "PD") = True Then
                DataPendidikan()
            End If
        Else

            If FrmBerkas_Pegwai.CariUbah(Pen_DgData.CurrentRow.Cells(12).Value) = True Then
                DataPendidikan()
            End If
        End If
        TopMost = True
    End Sub

    ''' <summary>
    ''' Marks one education row as the CPNS one in two statements. All of this employee's rows are
    ''' set to 0, then the selected row is set to 1. If the second statement fails, no row is
    ''' marked.
    ''' </summary>
    Private Sub SetCPNSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SetCPNSToolStripMenuItem.Click
        If Pen_DgData.Rows.Count = 0 Then Exit Sub
        If Not Pen_DgData.CurrentRow.Selected Then Exit Sub
        If Konfirmasi("SET CPNS") = True Then
            If ExecuteNonQuery("update si_pendidikan_pegawai set cpns=0 where id_kepemilikan='" & IDPEG & "'") = True Then
                If ExecuteNonQuery("update si_pendidikan_pegawai set cpns=1 where aiu='" & Pen_DgData.CurrentRow.Tag & "'") = True Then
                    MsgBox("CPNS berhasil ditentukan!", vbInformation, "Pesan")
                    DataPendidikan()
                End If
            End If
        End If
    End Sub

    Private Sub HapusDataToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HapusDataToolStripMenuItem.Click
        If Pen_DgData.Rows.Count = 0 Then Exit Sub
        If Not Pen_DgData.CurrentRow.Selected Then Exit Sub
        If Konfirmasi("hapus") = True Then
            ' The education row is removed first, then every file record whose id_pendukung is
            ' 'PD' plus the same aiu. The success message and refresh need both deletes to report
            ' success.
            If ExecuteNonQuery("delete from si_pendidikan_pegawai where aiu='" & Pen_DgData.CurrentRow.Tag & "'") = True Then
                If ExecuteNonQuery("delete from si_berkas_pegawai where id_pendukung='PD" & Pen_DgData.CurrentRow.Tag & "'") = True Then
                    MsgBox("Data pendidiakan berhasil dihapus!", vbInformation, "Pesan")
                    DataPendidikan()
                End If
            End If
        End If
    End Sub

    Private Sub UbahDataToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UbahDataToolStripMenuItem.Click
        If Pen_DgData.Rows.Count = 0 Then Exit Sub
        If Not Pen_DgData.CurrentRow.Selected Then Exit Sub
        Pen_Cariubah(Pen_DgData.CurrentRow.Tag)
    End Sub

    ''' <summary>
    ''' Edits the selected entry of the employee file grid, keyed on column 2, and reloads that grid
    ''' when the edit form returns True.
    ''' </summary>
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        If DgBerkasPegawai.Rows.Count = 0 Then Exit Sub
        If Not DgBerkasPegawai.CurrentRow.Selected Then Exit Sub
        TopMost = False
        If FrmBerkas_Pegwai.CariUbah(DgBerkasPegawai.CurrentRow.Cells(2).Value) = True Then
            CariBerkasPegawai()
        End If
        TopMost = True
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        BersihGolongan()
        DataGlonganPegawai()
    End Sub
    ''' <summary>
    ''' Resets the rank form to insert mode. The Golongan combo is refilled through ComboADD with
    ''' "GL", and both service-length fields start at "00".
    ''' </summary>
    Sub BersihGolongan()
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
    ''' <summary>
    ''' Clears the form first, then stores the aiu in Gol_Golongan.Tag, which proses uses as the
    ''' update key. The button switches to update mode even when the lookup fails.
    ''' </summary>
    Sub Gol_CariUbah(ByVal Aiu As String)
        BersihGolongan()
        Gol_Golongan.Tag = Aiu
        Gol_Golongan.Cursor = Cursors.WaitCursor
        If SqlDaAdapter("select " & _
                            " 	golongan,tgl_sk ," & _
                            " 	no_sk," & _
                            " 	masa_kerja_tahun ," & _
                            " 	masa_kerja_bulan," & _
                            " 	tmt_golongan ," & _
                            " 	tmt_bkn ,no_bkn," & _
                            " 	nama_penandatangan from si_golongan_pegawai where aiu='" & Aiu & "'", Aiu) = True Then
            ' Only Rows(0) is read, on the assumption that a successful lookup by aiu returns at
            ' least one row. The three date columns are parsed with CDate from their string form.
            Gol_Golongan.Text = DtTable.Rows(0)("golongan").ToString
            Gol_Nomor_SK.Text = DtTable.Rows(0)("no_sk").ToString
            Gol_Masa_Kerja_Tahun.Text = DtTable.Rows(0)("masa_kerja_tahun").ToString
            Gol_Masa_Kerja_Bulan.Text = DtTable.Rows(0)("masa_kerja_bulan").ToString
            Gol_Nomor_BKN.Text = DtTable.Rows(0)("no_bkn").ToString
            Gol_Tandatangan_SK.Text = DtTable.Rows(0)("nama_penandatangan").ToString
            Gol_Tanggal_SK.Value = CDate(DtTable.Rows(0)("tgl_sk").ToString)
            Gol_Tanggal_BKN.Value = CDate(DtTable.Rows(0)("tmt_bkn").ToString)
            Gol_TMT_Golongan.Value = CDate(DtTable.Rows(0)("tmt_golongan").ToString)
        End If
        Gol_Golongan.Cursor = Cursors.Default
        Gol_Save.Tag = False
        Gol_Save.Text = "Ubah"
    End Sub
    ''' <summary>
    ''' Saves the rank form. Golongan is checked without trimming and No. SK with trimming.
    ''' Gol_Save.Tag chooses between insert (True) and an update keyed on Gol_Golongan.Tag.
    ''' </summary>
    Sub proses()
        If Gol_Golongan.Text = "" Then
            PesanTidakBolehKosong("Golongan") : Gol_Golongan.Select() : Exit Sub
        End If
        If Gol_Nomor_SK.Text.Trim() = "" Then
            PesanTidakBolehKosong("No. SK") : Gol_Nomor_SK.Select() : Exit Sub
        End If
        If Gol_Save.Tag = True Then
            If Konfirmasi("Simpan") = True Then
                ' A new rank row always starts with cpns '0' and is owned by IDPEG. The service
                ' years and months are stored as the text typed.
                If ExecuteNonQuery("insert into si_golongan_pegawai " & _
                            " (" & _
                            " 	golongan,tgl_sk ," & _
                            " 	no_sk," & _
                            " 	masa_kerja_tahun ," & _
                            " 	masa_kerja_bulan," & _
                            " 	tmt_golongan ," & _
                            " 	tmt_bkn ,no_bkn," & _
                            " 	nama_penandatangan,id_kepemilikan,cpns ," & _
                            " 	id_opt ,last_update) values ('" & KarakterInjection(Gol_Golongan.Text) & "','" & ReplaceTangganentry(Gol_Tanggal_SK.Value) & "','" & KarakterInjection(Gol_Nomor_SK.Text) & "','" & KarakterInjection(Gol_Masa_Kerja_Tahun.Text) & "','" & _
                                                     KarakterInjection(Gol_Masa_Kerja_Bulan.Text) & "','" & ReplaceTangganentry(Gol_TMT_Golongan.Value) & "','" & ReplaceTangganentry(Gol_Tanggal_BKN.Value) & "','" & KarakterInjection(Gol_Nomor_BKN.Text) & "','" & KarakterInjection(Gol_Tandatangan_SK.Text) & "','" & IDPEG & _
                                                     "','0','" & ID_User & "','" & ReplaceTangganentry(Tanggal_Server) & "')") = True Then
                    MsgBox("Data golongan berhasil ditambahkan!", vbInformation, "Pesan")
                    BersihGolongan()
                    DataGlonganPegawai()
                End If
            End If
        Else
            If Konfirmasi("ubah") = True Then
                If ExecuteNonQuery("update si_golongan_pegawai set " & _
                            "  	golongan='" & KarakterInjection(Gol_Golongan.Text) & "',tgl_sk='" & ReplaceTangganentry(Gol_Tanggal_SK.Value) & "'," & _
                            "no_sk='" & KarakterInjection(Gol_Nomor_SK.Text) & "',masa_kerja_tahun='" & KarakterInjection(Gol_Masa_Kerja_Tahun.Text) & "'," & _
                            "masa_kerja_bulan='" & KarakterInjection(Gol_Masa_Kerja_Bulan.Text) & "'," & _
                            "tmt_golongan='" & ReplaceTangganentry(Gol_TMT_Golongan.Value) & "',	" & _
                            "tmt_bkn='" & ReplaceTangganentry(Gol_Tanggal_BKN.Value) & "',	" & _
                            "no_bkn='" & KarakterInjection(Gol_Nomor_BKN.Text) & "',	" & _
                            "nama_penandatangan	='" & KarakterInjection(Gol_Tandatangan_SK.Text) & "',	" & _
                            "id_opt='" & ID_User & "',last_update='" & ReplaceTangganentry(Tanggal_Server) & "' where aiu ='" & Gol_Golongan.Tag & "'") = True Then
                    MsgBox("Data golongan berhasil diubah!", vbInformation, "Pesan")
                    BersihGolongan()
                    DataGlonganPegawai()
                End If
            End If

        End If
    End Sub

    Private Sub Gol_Masa_Kerja_Tahun_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Gol_Masa_Kerja_Tahun.KeyPress, Gol_Masa_Kerja_Bulan.KeyPress
        ' Any character not found in KarekterAngka is swallowed. This keeps both service-length
        ' boxes to the characters that list allows.
        If KarekterAngka.IndexOf(e.KeyChar) = -1 Then e.Handled = True
    End Sub

    Private Sub Gol_Golongan_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Gol_Golongan.SelectedIndexChanged
        Gol_Nomor_SK.Select()
    End Sub

    ''' <summary>
    ''' Whatever is typed here moves the focus to the service-years box and is then wiped. Clearing
    ''' the text raises TextChanged once more, and that second pass finds the box already empty.
    ''' </summary>
    Private Sub TextBox8_TextChanged(sender As Object, e As EventArgs) Handles TextBox8.TextChanged
        Gol_Masa_Kerja_Tahun.Select()
        sender.text = ""
    End Sub

    Private Sub Gol_Save_Click(sender As Object, e As EventArgs) Handles Gol_Save.Click
        proses()
    End Sub

    ''' <summary>
    ''' Same guarded start as DataPendidikan, but for the rank worker. It shares the STLoad flag, so
    ''' a rank reload is dropped while another grid is still loading.
    ''' </summary>
    Sub DataGlonganPegawai()
        If STLoad = 1 Then Exit Sub
        STLoad = 1
        Do While ProgressGolonganPegawai.IsBusy : Application.DoEvents() : Loop
        ProgressGolonganPegawai.WorkerReportsProgress = True
        ProgressGolonganPegawai.RunWorkerAsync()
    End Sub

End Class
