Partial Public Class FrmDetailPegawaiMaster
    Inherits System.Windows.Forms.Form

    '++++++++++++++++++++++++++++ SUAMI / ISTRI DAN ANAK++++++++++++++++++++++++++++++++++++++++++++++++++++
    Private Sub ProgresIstri_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles ProgresSuami_Istri.DoWork
        ' Mono's X11 driver hangs when a worker thread touches controls: run on the form's, once its window is made (Mono makes it anew at each ShowDialog).
        If InvokeRequired OrElse Not IsHandleCreated Then Threading.SpinWait.SpinUntil(Function() IsHandleCreated) : Invoke(New System.ComponentModel.DoWorkEventHandler(AddressOf ProgresIstri_DoWork), sender, e) : Exit Sub
        ' From here the handler runs on the UI thread. It rebuilds DgSUAMI_ISTRI from
        ' si_suami_istri and then DgAnak from si_anak_peg for the employee in IDPEG. When it
        ' finishes it hands the timer chain on to the file list by setting NummberLoad to 1.
        ' STLoad stays 1 until the end, so every loader that checks it returns at once while this
        ' one runs.
        STLoad = 1
        GroupBox2.Cursor = Cursors.WaitCursor
        ' Both grids are emptied first. The code below addresses DgSUAMI_ISTRI by Rows(i), and
        ' DgAnak numbers its rows from the DgSUAMI_ISTRI running number, so leftover rows would
        ' put those indexes and numbers out of step.
        DgSUAMI_ISTRI.Rows.Clear()
        DgAnak.Rows.Clear()

        ' The query returns one row per si_suami_istri record of IDPEG, lowest aiu first. opt is
        ' the si_pengguna name whose aiu equals id_opt, and it comes back empty when no user
        ' matches. When the call returns True, the rows are read from DtTable.
        If SS_001_Database.SqlDaAdapter("select aiu,status_kel,	ck_nip,	nip,ket_cerai,	nama_lengkap,kota_lahir,tgl_lahir,	tgl_menikah,	st_tgl_cerai,	tgl_cerai,no_bpjs,no_telpon,(SELECT si_pengguna.nama from si_pengguna WHERE si_pengguna.aiu=si_suami_istri.id_opt) as opt from si_suami_istri where id_peg='" & IDPEG & "' order by aiu asc", "istri") = True Then

            For i As Integer = 0 To SS_001_Database.DtTable.Rows.Count - 1
                Dim Hitung_Anak As Integer = 0
                ' Cell layout: 0 running number (i + 1), 1 status_kel, 2 ck_nip, 3 nip, 4
                ' nama_lengkap, 5 kota_lahir, 6 tgl_lahir, 7 tgl_menikah, 8 ket_cerai joined to
                ' tgl_cerai, 9 no_bpjs, 10 no_telpon, 11 opt. CDate needs tgl_lahir, tgl_menikah
                ' and tgl_cerai to hold parseable dates; an empty value raises an error and stops
                ' the load.
                DgSUAMI_ISTRI.Rows.Add(i + 1, DtTable.Rows(i).Item("status_kel").ToString, DtTable.Rows(i).Item("ck_nip").ToString,
                DtTable.Rows(i).Item("nip").ToString, DtTable.Rows(i).Item("nama_lengkap").ToString, DtTable.Rows(i).Item("kota_lahir").ToString, ReplaceTanggalReport(CDate(DtTable.Rows(i).Item("tgl_lahir").ToString)),
                ReplaceTanggalReport(CDate(DtTable.Rows(i).Item("tgl_menikah").ToString)), DtTable.Rows(i).Item("ket_cerai").ToString & ", " & SS_003_Pendukung.ReplaceTanggalReport(CDate(DtTable.Rows(i).Item("tgl_cerai").ToString)), DtTable.Rows(i).Item("no_bpjs").ToString, DtTable.Rows(i).Item("no_telpon").ToString, DtTable.Rows(i).Item("opt").ToString)

                ' The row Tag keeps the aiu key. The si_anak_peg lookup, the edit and delete
                ' buttons and FrmAnak.TambahData all take it from here. Rows(i) is the row just
                ' added, because the grid was cleared and rows are added in the same order as i.
                DgSUAMI_ISTRI.Rows(i).Tag = DtTable.Rows(i).Item("aiu").ToString
                ' The flag is compared as text after UCase, so "True", "TRUE" and "true" all show
                ' PNS. Any other value blanks both cell 2 and the nip in cell 3.
                If UCase(DtTable.Rows(i).Item("ck_nip").ToString) = "TRUE" Then
                    DgSUAMI_ISTRI.Rows(i).Cells(2).Value = "PNS"
                Else
                    DgSUAMI_ISTRI.Rows(i).Cells(2).Value = "-"
                    DgSUAMI_ISTRI.Rows(i).Cells(3).Value = "-"
                End If

                ' When st_tgl_cerai is FALSE, the ket_cerai and date text built above is replaced
                ' by SS_003_Pendukung.BLM in green. For any other value the built text stays and
                ' is shown in red.
                If UCase(DtTable.Rows(i).Item("st_tgl_cerai").ToString) = "FALSE" Then
                    DgSUAMI_ISTRI.Rows(i).Cells(8).Value = SS_003_Pendukung.BLM
                    DgSUAMI_ISTRI.Rows(i).Cells(8).Style.ForeColor = Color.Green
                Else
                    DgSUAMI_ISTRI.Rows(i).Cells(8).Style.ForeColor = Color.Red

                End If

                ' An empty opt, from a null id_opt or a key with no matching user, paints the
                ' whole row red with white text. Every grid in these files uses the same marking.
                If DtTable.Rows(i).Item("opt").ToString = "" Then
                    DgSUAMI_ISTRI.Rows(i).DefaultCellStyle.BackColor = Color.Red
                    DgSUAMI_ISTRI.Rows(i).DefaultCellStyle.ForeColor = Color.White
                End If

            Next
            '+++++++++++++++++++ANAK

            ' *************  saat ini perancangan file istri dan suami adalah mienbahkan / mengganti fileid dengan ulang dari A1 dan seterusnya, jadi pencarian anak menipakai A & ewntiry adalah A1, A2, dst
            If DgSUAMI_ISTRI.Rows.Count <> 0 Then
                ' All DgSUAMI_ISTRI rows exist before the first si_anak_peg query runs. From here
                ' each query leaves its own result in DtTable, so the parent key and number are
                ' read from the grid, not from DtTable.
                For i As Integer = 0 To DgSUAMI_ISTRI.Rows.Count - 1

                    ' The result name is "A" followed by the parent row key, so key 12 gives
                    ' "A12".
                    SS_004_Fungtion_Data.Tabel = "A" & DgSUAMI_ISTRI.Rows(i).Tag
                    ' si_anak_peg rows belong to a DgSUAMI_ISTRI row through id_ortu, which holds
                    ' that row's aiu.
                    If SS_001_Database.SqlDaAdapter("select aiu,ck_pns,	nama_lengkap,	kota_lahir,	tgl_lahir,	jekel,status_anak,status_pendidikan,pendikan_terakhir,	no_bpjs,	no_telpon,(SELECT si_pengguna.nama from si_pengguna WHERE si_pengguna.aiu=si_anak_peg.id_opt) as opt" &
                                " FROM si_anak_peg where si_anak_peg.id_ortu='" & DgSUAMI_ISTRI.Rows(i).Tag & "' ORDER BY aiu ASC ", SS_004_Fungtion_Data.Tabel) = True Then

                        For ia As Integer = 0 To DtTable.Rows.Count - 1
                            ' Each DgAnak number joins the parent's running number with the
                            ' child's position, so the third match under the second parent row is
                            ' "2.3". Columns: nama_lengkap, ck_pns, kota_lahir, tgl_lahir, jekel,
                            ' no_bpjs, status_anak, status_pendidikan, pendikan_terakhir,
                            ' no_telpon, opt. tgl_lahir must parse as a date.
                            DgAnak.Rows.Add(DgSUAMI_ISTRI.Rows(i).Cells(0).Value & "." & ia + 1, DtTable.Rows(ia).Item("nama_lengkap").ToString,
                      DtTable.Rows(ia).Item("ck_pns").ToString, DtTable.Rows(ia).Item("kota_lahir").ToString,
                      ReplaceTanggalReport(CDate(DtTable.Rows(ia).Item("tgl_lahir").ToString)), DtTable.Rows(ia).Item("jekel").ToString, DtTable.Rows(ia).Item("no_bpjs").ToString,
                             DtTable.Rows(ia).Item("status_anak").ToString, DtTable.Rows(ia).Item("status_pendidikan").ToString, DtTable.Rows(ia).Item("pendikan_terakhir").ToString, DtTable.Rows(ia).Item("no_telpon").ToString, DtTable.Rows(ia).Item("opt").ToString)

                            ' Rows.Count - 1 addresses the row just added. DgAnak collects the
                            ' rows of every parent, and ia restarts at zero for each parent.
                            DgAnak.Rows(DgAnak.Rows.Count - 1).Tag = DtTable.Rows(ia).Item("aiu").ToString

                            ' This uses the same case-insensitive TRUE test as DgSUAMI_ISTRI;
                            ' DgAnak has no nip column to blank.
                            If UCase(DtTable.Rows(ia).Item("ck_pns").ToString) = "TRUE" Then
                                DgAnak.Rows(DgAnak.Rows.Count - 1).Cells(2).Value = "PNS"
                            Else
                                DgAnak.Rows(DgAnak.Rows.Count - 1).Cells(2).Value = "-"
                            End If
                            If DtTable.Rows(ia).Item("opt").ToString = "" Then
                                DgAnak.Rows(DgAnak.Rows.Count - 1).DefaultCellStyle.BackColor = Color.Red
                                DgAnak.Rows(DgAnak.Rows.Count - 1).DefaultCellStyle.ForeColor = Color.White
                            End If

                        Next
                    End If
                Next
            End If
        End If
        GroupBox2.Cursor = Cursors.Default
        ' NummberLoad = 1 tells TimmerLoad_Tick to load the file list next. It is also set after a
        ' manual refresh, so if the timer is still enabled the chain steps on from the file list
        ' again.
        NummberLoad = 1
        ' STLoad is released only after both grids are complete, so no other loader can start in
        ' between.
        STLoad = 0
        ' CurrentRow is Nothing on an empty grid, and On Error Resume Next lets the two deselect
        ' lines pass in that case. Clearing the selection matters because the buttons act only on
        ' a row the user has selected again.
        On Error Resume Next
        DgSUAMI_ISTRI.CurrentRow.Selected = False
        DgAnak.CurrentRow.Selected = False


    End Sub
    ''' <summary>
    ''' Starts the background reload of both grids. While any loader holds STLoad the call does
    ''' nothing, so a refresh during another load is dropped, not queued.
    ''' </summary>
    Sub CariDataSuami_istri()
        If STLoad = 1 Then Exit Sub
        STLoad = 1
        ' Pumps messages until the worker's previous run has finished, since RunWorkerAsync raises
        ' an error while the worker is busy.
        Do While ProgresSuami_Istri.IsBusy : Application.DoEvents() : Loop
        ProgresSuami_Istri.WorkerReportsProgress = True
        ProgresSuami_Istri.RunWorkerAsync()
    End Sub
    ''' <summary>
    ''' Reloads DgBerkasPegawai directly on the UI thread, without a BackgroundWorker. It uses the
    ''' same STLoad guard as the other loaders and returns at once if another load is running.
    ''' </summary>
    Sub CariBerkasPegawai()
        If STLoad = 1 Then Exit Sub
        STLoad = 1
        Cursor = Cursors.WaitCursor
        DgBerkasPegawai.Cursor = Cursors.WaitCursor
        DgBerkasPegawai.Rows.Clear()


        ' Files belong to the employee through id_kepemilikan. There is no ORDER BY, so rows come
        ' in whatever order the database returns them.
        If SS_001_Database.SqlDaAdapter("select aiu,last_update,	nama_file,judul_file,`tanggal_entry`,(SELECT si_pengguna.nama from si_pengguna WHERE si_pengguna.aiu=si_berkas_pegawai.id_opt) as opt from si_berkas_pegawai where id_kepemilikan='" & IDPEG & "'", "cd") = True Then

            For i As Integer = 0 To SS_001_Database.DtTable.Rows.Count - 1
                ' Columns: 0 running number, 1 judul_file, 2 nama_file, 3 opt, 4 tanggal_entry
                ' with time. Both tanggal_entry and last_update must parse with CDate.
                DgBerkasPegawai.Rows.Add(i + 1, SS_001_Database.DtTable.Rows(i).Item("judul_file").ToString, SS_001_Database.DtTable.Rows(i).Item("nama_file").ToString, SS_001_Database.DtTable.Rows(i).Item("opt").ToString, ReplaceTanggalViewFULL(CDate(SS_001_Database.DtTable.Rows(i).Item("tanggal_entry").ToString)))

                DgBerkasPegawai.Rows(i).Tag = SS_001_Database.DtTable.Rows(i).Item("aiu").ToString 'fileid
                ' The formatted last_update is kept on the first cell's Tag, not in a column.
                ' LihatBerkasToolStripMenuItem_Click passes it to FrmViewBerkas.Tampilkan along
                ' with the file name from cell 2.
                DgBerkasPegawai.Rows(i).Cells(0).Tag = SS_003_Pendukung.ReplaceTanggalViewFULL(CDate(SS_001_Database.DtTable.Rows(i).Item("last_update").ToString)) ' last edit
                DgBerkasPegawai.Rows(i).ContextMenuStrip = KlikkananLihatBeras
                If SS_001_Database.DtTable.Rows(i).Item("opt").ToString = "" Then
                    DgBerkasPegawai.Rows(i).DefaultCellStyle.BackColor = Color.Red
                    DgBerkasPegawai.Rows(i).DefaultCellStyle.ForeColor = Color.White
                End If
            Next
        End If
        ' NummberLoad = 2 makes the timer run DataPendidikan on its next tick.
        NummberLoad = 2
        STLoad = 0
        Cursor = Cursors.Default
        DgBerkasPegawai.Cursor = Cursors.Default
        ' Lets the deselect pass when the grid is empty and CurrentRow is Nothing.
        On Error Resume Next
        DgBerkasPegawai.CurrentRow.Selected = False
    End Sub
    Private Sub BtnTambah_Click(sender As Object, e As EventArgs) Handles BtnTambah.Click
        ' With CkSuami checked, FrmSuamiIstri adds a record for IDPEG. Otherwise FrmAnak adds one
        ' under the selected DgSUAMI_ISTRI row, receiving its key and the nama_lengkap in cell 4.
        ' Only a True result, meaning something was saved, triggers the reload.
        If CkSuami.Checked = True Then
            Dim cari As Boolean = FrmSuamiIstri.TambahData(IDPEG)
            If cari = True Then CariDataSuami_istri()
        Else
            If DgSUAMI_ISTRI.Rows.Count = 0 Then Exit Sub
            ' A current row that is not selected counts as no choice, because every reload clears
            ' the selection.
            If DgSUAMI_ISTRI.CurrentRow.Selected = False Then Exit Sub
            Dim cari As Boolean = FrmAnak.TambahData(DgSUAMI_ISTRI.CurrentRow.Tag, DgSUAMI_ISTRI.CurrentRow.Cells(4).Value)
            If cari = True Then CariDataSuami_istri()
        End If
    End Sub

    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        CariDataSuami_istri()
    End Sub

    Private Sub BtnUbah_Click(sender As Object, e As EventArgs) Handles BtnUbah.Click
        ' CkSuami chooses the grid: a DgSUAMI_ISTRI key goes to FrmSuamiIstri.UbahData, otherwise
        ' a DgAnak key goes to FrmAnak.UbahData.
        If CkSuami.Checked = True Then
            If DgSUAMI_ISTRI.Rows.Count = 0 Then Exit Sub
            If DgSUAMI_ISTRI.CurrentRow.Selected = False Then Exit Sub
            Dim cari As Boolean = FrmSuamiIstri.UbahData(DgSUAMI_ISTRI.CurrentRow.Tag)
            If cari = True Then CariDataSuami_istri()
        Else

            If DgAnak.Rows.Count = 0 Then Exit Sub
            If DgAnak.CurrentRow.Selected = False Then Exit Sub
            Dim cari As Boolean = FrmAnak.UbahData(DgAnak.CurrentRow.Tag)
            If cari = True Then CariDataSuami_istri()
        End If
    End Sub

    Private Sub BtnHapus_Click(sender As Object, e As EventArgs) Handles BtnHapus.Click
        If CkSuami.Checked = True Then
            If DgSUAMI_ISTRI.Rows.Count = 0 Then Exit Sub
            If DgSUAMI_ISTRI.CurrentRow.Selected = False Then Exit Sub
            ' TopMost is switched off while the password dialog is open so this form does not
            ' cover it. It is switched back on after a correct password.
            TopMost = False
            If FrmKonfrmasiPassword.konfimasi = False Then Exit Sub
            TopMost = True
            If SS_003_Pendukung.Konfirmasi("hapus data " & DgSUAMI_ISTRI.CurrentRow.Cells(1).Value) = True Then
                ' The si_suami_istri row is deleted first and its si_anak_peg rows, found by
                ' id_ortu, second. The second delete runs only when the first returns True, and
                ' the message and reload only when both do.
                If SS_001_Database.ExecuteNonQuery("delete from si_suami_istri where aiu='" & DgSUAMI_ISTRI.CurrentRow.Tag & "'") = True Then
                    If SS_001_Database.ExecuteNonQuery("delete from si_anak_peg where id_ortu='" & DgSUAMI_ISTRI.CurrentRow.Tag & "'") = True Then
                        MsgBox("Data berhasil dihapus!", vbInformation, "Pesan")
                        CariDataSuami_istri()
                    End If
                End If
            End If
        Else

            If DgAnak.Rows.Count = 0 Then Exit Sub
            If DgAnak.CurrentRow.Selected = False Then Exit Sub
            TopMost = False
            If FrmKonfrmasiPassword.konfimasi = False Then Exit Sub
            TopMost = True
            ' A DgAnak delete removes just that si_anak_peg row by its own aiu.
            If SS_003_Pendukung.Konfirmasi("hapus anak") = True Then
                If SS_001_Database.ExecuteNonQuery("delete from si_anak_peg where aiu='" & DgAnak.CurrentRow.Tag & "'") = True Then
                    MsgBox("Data berhasil dihapus!", vbInformation, "Pesan")
                    CariDataSuami_istri()
                End If
            End If
        End If
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        TopMost = False
        ' Opens FrmBerkas_Pegwai.AddFile with an empty title, IDPEG, "-1" and the codes
        ' "BERKAS_PEG" and "M". TopMost is lowered so the dialog can come to the front, and the
        ' list reloads only when the dialog returns True.
        If FrmBerkas_Pegwai.AddFile("", IDPEG, "-1", "BERKAS_PEG", "M") = True Then CariBerkasPegawai()
        TopMost = True
    End Sub

    ''' <summary>
    ''' Each tick runs one loading step chosen by NummberLoad: 0 family grids, 1 files, 2
    ''' DataPendidikan, 3 DataGlonganPegawai, 4 DataJabatanPegawai, 5 DataDiklatPegawai, 6
    ''' DataTubelPegawai. The loaders here set it to 1, 2, 3 and 4 as they finish, and a tick while
    ''' STLoad is 1 waits for the running load. Any value outside 0 to 6 makes a tick do nothing.
    ''' </summary>
    Private Sub TimmerLoad_Tick(sender As Object, e As EventArgs) Handles TimmerLoad.Tick
        'JIKA PROSES DATA SUDAH DIKERJAKAN MAKA TIDAK DI PROSES LAGI DAN LANJUT PROSES SELANJUTNYA
        If STLoad = 1 Then Exit Sub 'jika proses belum selesai maka tidak lanjut
        If NummberLoad = 0 Then
            CariDataSuami_istri()
        ElseIf NummberLoad = 1 Then
            ' CariBerkasPegawai is the only step that runs synchronously on the UI thread, so the
            ' timer is stopped around it and started again afterwards.
            TimmerLoad.Enabled = False
            CariBerkasPegawai()
            TimmerLoad.Enabled = True
        ElseIf NummberLoad = 2 Then

            DataPendidikan()
        ElseIf NummberLoad = 3 Then

            DataGlonganPegawai()
        ElseIf NummberLoad = 4 Then

            DataJabatanPegawai()
        ElseIf NummberLoad = 5 Then

            DataDiklatPegawai()
        ElseIf NummberLoad = 6 Then

            DataTubelPegawai()
        End If

    End Sub


    Private Sub BerkasPegawai_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles ProgresBerkasPegawai.DoWork


    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        CariBerkasPegawai()
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        ' Deletes the selected si_berkas_pegawai row after the password and a confirmation. The
        ' list reloads only if the delete returns True.
        If DgBerkasPegawai.Rows.Count = 0 Then Exit Sub
        If DgBerkasPegawai.CurrentRow.Selected = False Then Exit Sub
        TopMost = False
        If FrmKonfrmasiPassword.konfimasi = False Then Exit Sub
        TopMost = True
        If SS_003_Pendukung.Konfirmasi("hapus") = True Then
            If SS_001_Database.ExecuteNonQuery("delete from si_berkas_pegawai where aiu='" & DgBerkasPegawai.CurrentRow.Tag & "'") = True Then
                MsgBox("Data berkash berhasil dihapus!", vbInformation, "Pesan")
                CariBerkasPegawai()
            End If

        End If

    End Sub

    Private Sub LihatBerkasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LihatBerkasToolStripMenuItem.Click
        If DgBerkasPegawai.Rows.Count = 0 Then Exit Sub
        If DgBerkasPegawai.CurrentRow.Selected = False Then Exit Sub
        TopMost = False
        Cursor = Cursors.WaitCursor
        ' Cell 2 holds the stored file name, and the first cell's Tag holds the last_update text
        ' set by CariBerkasPegawai.
        FrmViewBerkas.Tampilkan(DgBerkasPegawai.CurrentRow.Cells(2).Value, DgBerkasPegawai.CurrentRow.Cells(0).Tag)
        Cursor = Cursors.Default
        TopMost = True
    End Sub

    Private Sub TabPage1_Click(sender As Object, e As EventArgs) Handles TabPage1.Click

    End Sub

    '++++++++++++++++++++++++++++++++++ PENDIDIKAN ++++++++++++++++++++++++++++++++++++++++++++++++++++++++

    Sub Bersih_Pendidikan()
        ' Resets the pendidikan form to insert mode. Pen_save.Tag True makes Pen_save_Click
        ' insert; False makes it update the row whose key is on Pen_Pendidiksan.Tag. ComboADD
        ' refills Pen_Pendidiksan with the "PD" code, and the graduation date starts at
        ' Tanggal_Server.
        Pen_Fakultas.Clear()
        ComboADD(Pen_Pendidiksan, "PD")
        Pen_Tanggal_Lulus.Value = Tanggal_Server
        Pen_Gelar_Belakang.Clear()
        Pen_Gelar_deapn.Clear()
        Pen_JudulPenulisanIlmia.Clear()

        Pen_Nama_Penandatangan.Clear()
        Pen_Nama_Sekolah.Clear()

        Pen_No_Ijazah.Clear()
        Pen_Prodi.Clear()
        Pen_save.Text = "&Simpan"
        Pen_save.Tag = True
        Pen_No_Ijazah.Select()

    End Sub
    Sub Pen_Cariubah(ID As String)
        Bersih_Pendidikan()
        ' Clears the form, then loads one si_pendidikan_pegawai row by key into a result named by
        ' the key itself. Only on success is the key stored on Pen_Pendidiksan.Tag and the form
        ' switched to update mode, so a failed lookup leaves it in insert mode.
        If SS_001_Database.SqlDaAdapter("SELECT aiu,pendidikan,tgl_lulus,no_ijazah,prodi,fakultas,nama_sekolah,judul_penulisan_ilmia,gelar_depan,gelar_belakang,nama_penandatangan_ijazah, last_update FROM `si_pendidikan_pegawai` where aiu='" & ID & "'", ID) = True Then
            Pen_Pendidiksan.Tag = ID
            Pen_Pendidiksan.Text = DtTable.Rows(0).Item("pendidikan").ToString
            Pen_Fakultas.Text = DtTable.Rows(0).Item("fakultas").ToString

            ' tgl_lulus must parse with CDate, or the load stops here with the form half filled.
            Pen_Tanggal_Lulus.Value = CDate(DtTable.Rows(0).Item("tgl_lulus").ToString)
            Pen_Gelar_Belakang.Text = DtTable.Rows(0).Item("gelar_belakang").ToString
            Pen_Gelar_deapn.Text = DtTable.Rows(0).Item("gelar_depan").ToString
            Pen_JudulPenulisanIlmia.Text = DtTable.Rows(0).Item("judul_penulisan_ilmia").ToString

            Pen_Nama_Penandatangan.Text = DtTable.Rows(0).Item("nama_penandatangan_ijazah").ToString
            Pen_Nama_Sekolah.Text = DtTable.Rows(0).Item("nama_sekolah").ToString

            Pen_No_Ijazah.Text = DtTable.Rows(0).Item("no_ijazah").ToString
            Pen_Prodi.Text = DtTable.Rows(0).Item("prodi").ToString

            Pen_save.Text = "&Ubah"
            Pen_save.Tag = False
        End If
    End Sub

    Private Sub Pen_save_Click(sender As Object, e As EventArgs) Handles Pen_save.Click
        ' The checks run in order and stop at the first empty required field, which receives the
        ' focus: pendidikan, no_ijazah, nama_sekolah, then the signer. Prodi, fakultas, the thesis
        ' title and both gelar fields may stay empty.
        If Pen_Pendidiksan.Text.Trim = "" Then
            PesanTidakBolehKosong("Pendidikan")
            Pen_Pendidiksan.Select() : Exit Sub
        End If
        If Pen_No_Ijazah.Text.Trim = "" Then
            PesanTidakBolehKosong("No. Ijazah")
            Pen_No_Ijazah.Select() : Exit Sub
        End If
        If Pen_Nama_Sekolah.Text.Trim = "" Then
            PesanTidakBolehKosong("Nama sekolah")

            Pen_Nama_Sekolah.Select() : Exit Sub
        End If
        If Pen_Nama_Penandatangan.Text.Trim = "" Then
            PesanTidakBolehKosong("Penandatangan Ijazah")
            Pen_Nama_Penandatangan.Select() : Exit Sub
        End If
        If Pen_save.Tag = True Then
            If Konfirmasi("simpan") = True Then
                Cursor = Cursors.WaitCursor

                ' Text passes through KarakterInjection and dates through ReplaceTangganentry
                ' before going into the SQL. The row is owned by IDPEG and stamped with ID_User
                ' and Tanggal_Server; cpns is not in the column list.
                If SS_001_Database.ExecuteNonQuery("insert into  si_pendidikan_pegawai (pendidikan,	tgl_lulus,	no_ijazah,prodi,fakultas,	nama_sekolah,	judul_penulisan_ilmia,gelar_depan,	gelar_belakang,	nama_penandatangan_ijazah,id_kepemilikan,id_opt,last_update) values ('" & KarakterInjection(Pen_Pendidiksan.Text) & "','" & ReplaceTangganentry(Pen_Tanggal_Lulus.Value) & "','" & KarakterInjection(Pen_No_Ijazah.Text) & "','" & KarakterInjection(Pen_Prodi.Text) & "','" & KarakterInjection(Pen_Fakultas.Text) & "','" & KarakterInjection(Pen_Nama_Sekolah.Text) & "','" & KarakterInjection(Pen_JudulPenulisanIlmia.Text) & "','" & KarakterInjection(Pen_Gelar_deapn.Text) & "','" & KarakterInjection(Pen_Gelar_Belakang.Text) & "','" & KarakterInjection(Pen_Nama_Penandatangan.Text) & "','" & IDPEG & "','" & ID_User & "','" & ReplaceTangganentry(Tanggal_Server) & "' )") = True Then
                    MsgBox("Data pendidikan berhasil ditambahkan!", vbInformation, "Pesan")
                    Bersih_Pendidikan()
                    DataPendidikan()
                End If

                Cursor = Cursors.Default
            End If
        Else

            If Konfirmasi("ubah") = True Then
                Cursor = Cursors.WaitCursor
                ' The update targets the key that Pen_Cariubah stored on Pen_Pendidiksan.Tag and
                ' restamps id_opt and last_update. cpns is left as it was.
                If SS_001_Database.ExecuteNonQuery("update si_pendidikan_pegawai set  pendidikan='" & KarakterInjection(Pen_Pendidiksan.Text) & "',tgl_lulus='" & ReplaceTangganentry(Pen_Tanggal_Lulus.Value) & "',no_ijazah='" & KarakterInjection(Pen_No_Ijazah.Text) & "',	prodi='" & KarakterInjection(Pen_Prodi.Text) & "',	fakultas='" & KarakterInjection(Pen_Fakultas.Text) & "',nama_sekolah='" & KarakterInjection(Pen_Nama_Sekolah.Text) & "',judul_penulisan_ilmia='" & KarakterInjection(Pen_JudulPenulisanIlmia.Text) & "',gelar_depan='" & KarakterInjection(Pen_Gelar_deapn.Text) & "',gelar_belakang='" & KarakterInjection(Pen_Gelar_Belakang.Text) & "',	nama_penandatangan_ijazah='" & KarakterInjection(Pen_Nama_Penandatangan.Text) & "',	id_opt='" & ID_User & "',	last_update='" & ReplaceTangganentry(Tanggal_Server) & "' where aiu='" & Pen_Pendidiksan.Tag & "'") = True Then
                    MsgBox("Data pendidikan berhasil diubah!", vbInformation, "Pesan")
                    Bersih_Pendidikan()
                    DataPendidikan()

                End If

                Cursor = Cursors.Default
            End If
        End If
    End Sub
    ''' <summary>
    ''' Starts the background reload of Pen_DgData. Like the other starters it is silently dropped
    ''' while STLoad is 1, for instance while the timer's family load is still running.
    ''' </summary>
    Public Sub DataPendidikan()
        If STLoad = 1 Then Exit Sub
        STLoad = 1
        Do While ProgresPendidikanPegawai.IsBusy : Application.DoEvents() : Loop
        ProgresPendidikanPegawai.WorkerReportsProgress = True
        ProgresPendidikanPegawai.RunWorkerAsync()
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Puts the form back in insert mode and reloads the grid.
        Bersih_Pendidikan()
        DataPendidikan()
    End Sub
End Class
