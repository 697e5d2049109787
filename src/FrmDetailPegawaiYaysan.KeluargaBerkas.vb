Imports System.Net
Imports System.IO
Partial Public Class FrmDetailPegawaiYaysan
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets the whole form to blank. It clears the identity fields and photo, empties every
    ''' record grid, resets each section's entry form, and refills DataGridView1 with the 'JL'
    ''' options.
    ''' </summary>
    Sub Bersih()
        TxtNamaLengkap.Clear()
        ' With CkSuami checked, the Tambah, Ubah and Hapus buttons act on spouse records instead
        ' of child records.
        CkPegawai.Checked = True
        TXTNIPP.Clear()
        TxtKAREPG.Clear()
        TxtNIDN.Clear()
        TxtKAREPG.Clear()
        TxtEmail.Clear()
        TxtKotaLahir.Clear()
        TxtNPWP.Clear()
        TxtAlamat.Clear()
        TxtNoTelpon.Clear()
        TxtBUP.Clear()
        TxtNamaLengkap.Select()
        Hapus_Gambar(Img)

        CkSuami.Checked = True
        DgBerkasPegawai.Rows.Clear()
        DgAnak.Rows.Clear()
        DgSUAMI_ISTRI.Rows.Clear()
        Gol_DgData.Rows.Clear()
        Jab_DgData.Rows.Clear()
        Dik_DgData.Rows.Clear()
        Tubel_DgData.Rows.Clear()
        Bersih_Pendidikan()
        BersihGolongan()
        Bersihjabatan()
        BersihDiklat()
        BersihTubel()
        BersihDataSerdos()

        DataGridView1.Rows.Clear()
        ClearDataIlmia()


        ' Each 'JL' value becomes one row with False in its first cell, and the value itself in
        ' its second cell and its Tag.
        If SqlDaAdapter("SELECT si_pendukung.values as dt FROM `si_pendukung` WHERE jenis='JL'", "NULL") = True Then

            For A = 0 To DtTable.Rows.Count - 1
                DataGridView1.Rows.Add(False, DtTable.Rows(A)("dt").ToString)
                DataGridView1.Rows(A).Tag = DtTable.Rows(A)("dt").ToString
            Next
        End If
        ' CurrentCell is Nothing when no rows were added; Resume Next lets the deselect fail
        ' without an exception being raised.
        On Error Resume Next
        DataGridView1.CurrentCell.Selected = False

        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub FrmDetailPegawai_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Stops the title-scrolling timer while the form closes.
        RunTEXT.Enabled = False
    End Sub

    Private Sub FrmDetailPegawai_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
    Private Sub FrmDetailPegawai_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TopMost = True

        PictureBox6.Image = Nothing
        BackgroundImage = My.Resources.resize_img
        RunTEXT.Enabled = True
        ' UCase makes the check case-insensitive, so PictureBox7 appears for "dosen" in any letter
        ' case.
        If UCase(HakAkses) = "DOSEN" Then
            PictureBox7.Visible = True
        Else
            PictureBox7.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' A right click on a record opens that row's own menu (KlikKananBaris).
    ''' </summary>
    Private Sub Grid_CellMouseDown(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) Handles Pen_DgData.CellMouseDown, Gol_DgData.CellMouseDown, Jab_DgData.CellMouseDown, Dik_DgData.CellMouseDown, Tubel_DgData.CellMouseDown, DgBerkasPegawai.CellMouseDown, DgSerdos.CellMouseDown, DgaryaIlmiah.CellMouseDown
        ' One shared handler serves eight grids and passes each right-click on a cell to
        ' KlikKananBaris.
        KlikKananBaris(sender, e)
    End Sub

    Private Sub ProgresLogo_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles ProgresLogo.DoWork
        ' Mono's X11 driver hangs when a worker thread touches controls: run on the form's, once its window is made (Mono makes it anew at each ShowDialog).
        If InvokeRequired OrElse Not IsHandleCreated Then Threading.SpinWait.SpinUntil(Function() IsHandleCreated) : Invoke(New System.ComponentModel.DoWorkEventHandler(AddressOf ProgresLogo_DoWork), sender, e) : Exit Sub
        Img.Cursor = Cursors.WaitCursor

        ' An empty file name clears the photo. Otherwise the image is downloaded from Domain plus
        ' "file_apps/" plus the name, and decoded into a Bitmap.
        If Nama_File_Gambar = "" Then
            Hapus_Gambar(Img)
        Else

            ' If the download or decoding fails, Resume Next skips the failed assignment, so the
            ' earlier image stays and the cursor is still reset.
            On Error Resume Next
            Img.Image = New Bitmap(New IO.MemoryStream(New Net.WebClient().DownloadData(Domain + "file_apps/" + Nama_File_Gambar)))
            Img.SizeMode = PictureBoxSizeMode.StretchImage

        End If
        Img.Cursor = Cursors.Default

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunTEXT.Tick
        ' Resume Next covers an empty title, where Len - 1 is -1 and Right raises an error.
        On Error Resume Next
        Dim mid, akhir As String
        mid = Microsoft.VisualBasic.Left(Me.Text, 1)
        akhir = Microsoft.VisualBasic.Right(Me.Text, Len(Me.Text) - 1)
        ' Each tick moves the first character of the title to its end, so "ABCD" becomes "BCDA".
        Me.Text = akhir & mid
    End Sub


    Private Sub ProgresIstri_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles ProgresSuami_Istri.DoWork
        If InvokeRequired OrElse Not IsHandleCreated Then Threading.SpinWait.SpinUntil(Function() IsHandleCreated) : Invoke(New System.ComponentModel.DoWorkEventHandler(AddressOf ProgresIstri_DoWork), sender, e) : Exit Sub

        ' Loads the spouse records first and then each spouse's children, holding the busy flag
        ' until both grids are filled.
        STLoad = 1
        GroupBox2.Cursor = Cursors.WaitCursor
        DgSUAMI_ISTRI.Rows.Clear()
        DgAnak.Rows.Clear()
        If SqlDaAdapter("select aiu,status_kel,	ck_nip,	nip,ket_cerai,	nama_lengkap,kota_lahir,tgl_lahir,	tgl_menikah,	st_tgl_cerai,	tgl_cerai,no_bpjs,no_telpon,(SELECT si_pengguna.nama from si_pengguna WHERE si_pengguna.aiu=si_suami_istri.id_opt) as opt from si_suami_istri where id_peg='" + IDPEG + "' order by aiu asc", "istri") = True Then
            For U = 0 To DtTable.Rows.Count - 1
                ' The first cell is a running number starting at 1, which the child rows reuse as
                ' their prefix. Cell 8 joins ket_cerai with the formatted tgl_cerai.
                DgSUAMI_ISTRI.Rows.Add(U + 1, DtTable.Rows(U)("status_kel").ToString, DtTable.Rows(U)("ck_nip").ToString, DtTable.Rows(U)("nip").ToString, DtTable.Rows(U)("nama_lengkap").ToString, DtTable.Rows(U)("kota_lahir").ToString, ReplaceTanggalReport(DtTable.Rows(U)("tgl_lahir").ToString), ReplaceTanggalReport(DtTable.Rows(U)("tgl_menikah").ToString), DtTable.Rows(U)("ket_cerai").ToString + ", " + ReplaceTanggalReport(DtTable.Rows(U)("tgl_cerai").ToString), DtTable.Rows(U)("no_bpjs").ToString, DtTable.Rows(U)("no_telpon").ToString, DtTable.Rows(U)("opt").ToString)
                DgSUAMI_ISTRI.Rows(U).Tag = DtTable.Rows(U)("aiu").ToString
                ' ck_nip is compared as text in any letter case. "TRUE" shows "PNS"; any other
                ' value shows "-" in both the status cell and the NIP cell.
                If UCase(DtTable.Rows(U)("ck_nip").ToString) = "TRUE" Then
                    DgSUAMI_ISTRI.Rows(U).Cells(2).Value = "PNS"
                Else
                    DgSUAMI_ISTRI.Rows(U).Cells(2).Value = "-"
                    DgSUAMI_ISTRI.Rows(U).Cells(3).Value = "-"
                End If
                ' When st_tgl_cerai is "FALSE", cell 8 is replaced by BLM in green. Otherwise the
                ' cerai text stays and is shown in red.
                If UCase(DtTable.Rows(U)("st_tgl_cerai").ToString) = "FALSE" Then
                    DgSUAMI_ISTRI.Rows(U).Cells(8).Value = BLM
                    DgSUAMI_ISTRI.Rows(U).Cells(8).Style.ForeColor = Color.Green
                Else
                    DgSUAMI_ISTRI.Rows(U).Cells(8).Style.ForeColor = Color.Red
                End If

                If DtTable.Rows(U)("opt").ToString = "" Then
                    DgSUAMI_ISTRI.Rows(U).DefaultCellStyle.BackColor = Color.Red
                    DgSUAMI_ISTRI.Rows(U).DefaultCellStyle.ForeColor = Color.White
                End If

            Next

            If DgSUAMI_ISTRI.Rows.Count = 0 Then
            Else
                ' The outer loop reads each spouse's aiu and number back from the grid rows, while
                ' each child query is read through DtTable. Each child query gets its own table
                ' name, "A" plus the spouse's aiu.
                For O = 0 To DgSUAMI_ISTRI.Rows.Count - 1
                    Tabel = "A" & DgSUAMI_ISTRI.Rows(O).Tag
                    If SqlDaAdapter("select aiu,ck_pns,	nama_lengkap,	kota_lahir,	tgl_lahir,	jekel,status_anak,status_pendidikan,pendikan_terakhir,	no_bpjs,	no_telpon,(SELECT si_pengguna.nama from si_pengguna WHERE si_pengguna.aiu=si_anak_peg.id_opt) as opt FROM si_anak_peg where si_anak_peg.id_ortu='" & DgSUAMI_ISTRI.Rows(O).Tag & "' ORDER BY aiu ASC ", Tabel) = True Then
                        For P = 0 To DtTable.Rows.Count - 1
                            ' A child's number is the spouse's number, a dot and its place in that
                            ' family, so the third child of spouse 2 shows as "2.3".
                            DgAnak.Rows.Add(DgSUAMI_ISTRI.Rows(O).Cells(0).Value & "." & (P + 1), DtTable.Rows(P)("nama_lengkap").ToString, DtTable.Rows(P)("ck_pns").ToString, DtTable.Rows(P)("kota_lahir").ToString, ReplaceTanggalReport(DtTable.Rows(P)("tgl_lahir").ToString), DtTable.Rows(P)("jekel").ToString, DtTable.Rows(P)("no_bpjs").ToString, DtTable.Rows(P)("status_anak").ToString, DtTable.Rows(P)("status_pendidikan").ToString, DtTable.Rows(P)("pendikan_terakhir").ToString, DtTable.Rows(P)("no_telpon").ToString, DtTable.Rows(P)("opt").ToString)
                            ' DgAnak gathers children from every spouse, so the new row is at
                            ' Rows.Count - 1 and not at index P.
                            DgAnak.Rows(DgAnak.Rows.Count - 1).Tag = DtTable.Rows(P)("aiu").ToString

                            If UCase(DtTable.Rows(P)("ck_pns").ToString) = "TRUE" Then
                                DgAnak.Rows(DgAnak.Rows.Count - 1).Cells(2).Value = "PNS"
                            Else
                                DgAnak.Rows(DgAnak.Rows.Count - 1).Cells(2).Value = "-"
                            End If

                            If DtTable.Rows(P)("opt").ToString = "" Then
                                DgAnak.Rows(DgAnak.Rows.Count - 1).DefaultCellStyle.BackColor = Color.Red
                                DgAnak.Rows(DgAnak.Rows.Count - 1).DefaultCellStyle.ForeColor = Color.White
                            End If

                        Next
                    End If
                Next
            End If
        End If
        GroupBox2.Cursor = Cursors.Default
        ' Setting NummberLoad to 1 makes the next timer step load the file list.
        NummberLoad = 1

        STLoad = 0
        ' Resume Next covers either grid having no current row.
        On Error Resume Next
        DgSUAMI_ISTRI.CurrentRow.Selected = False
        DgAnak.CurrentRow.Selected = False

    End Sub
    Sub CariDataSuami_istri()
        If STLoad = 1 Then
            Exit Sub
        End If
        STLoad = 1
        ' Waits for any earlier run of the worker before restarting it, because RunWorkerAsync
        ' throws while the worker is busy.
        Do While ProgresSuami_Istri.IsBusy : Application.DoEvents() : Loop
        ProgresSuami_Istri.WorkerReportsProgress = True
        ProgresSuami_Istri.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Unlike the other loaders, this one runs directly on the calling thread rather than through a
    ''' worker. It lists every file record owned by IDPEG.
    ''' </summary>
    Sub CariBerkasPegawai()
        If STLoad = 1 Then
            Exit Sub
        End If
        STLoad = 1
        Me.Cursor = Cursors.WaitCursor
        DgBerkasPegawai.Cursor = Cursors.WaitCursor
        DgBerkasPegawai.Rows.Clear()
        If SqlDaAdapter("select aiu,last_update,	nama_file,judul_file,`tanggal_entry`,(SELECT si_pengguna.nama from si_pengguna WHERE si_pengguna.aiu=si_berkas_pegawai.id_opt) as opt from si_berkas_pegawai where id_kepemilikan='" + IDPEG + "'", "cd") = True Then
            For U = 0 To DtTable.Rows.Count - 1
                DgBerkasPegawai.Rows.Add(U + 1, DtTable.Rows(U)("judul_file").ToString, DtTable.Rows(U)("nama_file").ToString, DtTable.Rows(U)("opt").ToString, ReplaceTanggalViewFULL(DtTable.Rows(U)("tanggal_entry").ToString))
                DgBerkasPegawai.Rows(U).Tag = DtTable.Rows(U)("aiu").ToString
                ' The Tag of cell 0 keeps the formatted last_update, which LihatBerkas passes to
                ' the viewer.
                DgBerkasPegawai.Rows(U).Cells(0).Tag = ReplaceTanggalViewFULL(DtTable.Rows(U)("last_update").ToString)
                DgBerkasPegawai.Rows(U).ContextMenuStrip = KlikkananLihatBeras
                If DtTable.Rows(U)("opt").ToString = "" Then
                    DgBerkasPegawai.Rows(U).DefaultCellStyle.BackColor = Color.Red
                    DgBerkasPegawai.Rows(U).DefaultCellStyle.ForeColor = Color.White
                End If
            Next

        End If
        ' Setting NummberLoad to 2 moves the sequence on to the pendidikan load.
        NummberLoad = 2
        STLoad = 0
        Me.Cursor = Cursors.Default
        DgBerkasPegawai.Cursor = Cursors.Default
        On Error Resume Next
        DgBerkasPegawai.CurrentRow.Selected = False
    End Sub

    Private Sub BtnTambah_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnTambah.Click
        ' A spouse is added for IDPEG. A child is added under the selected spouse, passing that
        ' spouse's aiu and name from cell 4; with no spouse selected, nothing happens.
        If CkSuami.Checked = True Then
            If FrmSuamiIstri.TambahData(IDPEG) = True Then
                CariDataSuami_istri()
            End If
        Else

            If DgSUAMI_ISTRI.Rows.Count = 0 Then

                Exit Sub
            End If
            If DgSUAMI_ISTRI.CurrentRow.Selected = False Then
                Exit Sub
            End If
            If FrmAnak.TambahData(DgSUAMI_ISTRI.CurrentRow.Tag, DgSUAMI_ISTRI.CurrentRow.Cells(4).Value) = True Then
                CariDataSuami_istri()
            End If
        End If

    End Sub

    Private Sub BtnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRefresh.Click
        CariDataSuami_istri()

    End Sub

    Private Sub BtnUbah_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUbah.Click


        ' Edits the selected spouse or child, depending on CkSuami, and reloads both grids after a
        ' successful save.
        If CkSuami.Checked = True Then
            If DgSUAMI_ISTRI.Rows.Count = 0 Then

                Exit Sub
            End If
            If DgSUAMI_ISTRI.CurrentRow.Selected = False Then
                Exit Sub
            End If
            If FrmSuamiIstri.UbahData(DgSUAMI_ISTRI.CurrentRow.Tag) = True Then
                CariDataSuami_istri()
            End If
        Else

            If DgAnak.Rows.Count = 0 Then

                Exit Sub
            End If
            If DgAnak.CurrentRow.Selected = False Then
                Exit Sub
            End If
            If FrmAnak.UbahData(DgAnak.CurrentRow.Tag) = True Then
                CariDataSuami_istri()
            End If

        End If
    End Sub

    Private Sub BtnHapus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnHapus.Click
        If CkSuami.Checked = True Then
            If DgSUAMI_ISTRI.Rows.Count = 0 Then

                Exit Sub
            End If
            If DgSUAMI_ISTRI.CurrentRow.Selected = False Then
                Exit Sub
            End If
            Me.TopMost = False
            ' The password check runs before the yes/no confirmation.
            If FrmKonfrmasiPassword.konfimasi = False Then
                Exit Sub
            End If
            Me.TopMost = True

            If Konfirmasi("hapus data " & DgSUAMI_ISTRI.CurrentRow.Cells(1).Value) = True Then
                ' Deleting a spouse also deletes every child whose id_ortu is that spouse's aiu.
                ' The children are deleted only if the spouse delete succeeds.
                If ExecuteNonQuery("delete from si_suami_istri where aiu='" & DgSUAMI_ISTRI.CurrentRow.Tag & "'") = True Then
                    If ExecuteNonQuery("delete from si_anak_peg where id_ortu='" & DgSUAMI_ISTRI.CurrentRow.Tag & "'") = True Then
                        MsgBox("Data berhasil dihapus!", MsgBoxStyle.Information, "Pesan")
                        CariDataSuami_istri()
                    End If
                End If
            End If
        Else

            If DgAnak.Rows.Count = 0 Then

                Exit Sub
            End If
            If DgAnak.CurrentRow.Selected = False Then
                Exit Sub
            End If
            Me.TopMost = False
            If FrmKonfrmasiPassword.konfimasi = False Then
                Exit Sub
            End If
            Me.TopMost = True

            If Konfirmasi("hapus anak") = True Then
                ' Deletes a single child record by its aiu.
                If ExecuteNonQuery("delete from si_anak_peg where aiu='" & DgAnak.CurrentRow.Tag & "'") = True Then
                    MsgBox("Data berhasil dihapus!", MsgBoxStyle.Information, "Pesan")
                    CariDataSuami_istri()
                End If
            End If
        End If
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Me.TopMost = False
        ' Adds a general file with no title, the marker "-1", the category "BERKAS_PEG" and the
        ' prefix "M". The list reloads when the dialog returns True.
        If FrmBerkas_Pegwai.AddFile("", IDPEG, "-1", "BERKAS_PEG", "M") = True Then
            CariBerkasPegawai()
        End If
        Me.TopMost = True
    End Sub

    Private Sub TimmerLoad_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimmerLoad.Tick
        ' The timer runs the section loads one after another. It waits while STLoad is set, then
        ' starts the load named by NummberLoad. Each loader shown here sets NummberLoad to the
        ' next step when it finishes: 0 spouses, 1 files, 2 pendidikan, and so on up to 8, karya
        ' ilmiah.
        If STLoad = 1 Then
            Exit Sub
        End If
        If NummberLoad = 0 Then
            CariDataSuami_istri()
        ElseIf NummberLoad = 1 Then
            ' The timer is stopped while the direct file load runs and is restarted afterwards.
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
        ElseIf NummberLoad = 7 Then
            DataSerdoos()
        ElseIf NummberLoad = 8 Then
            DataKaryaIlmia()
        End If
    End Sub

    Private Sub BerkasPegawai_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles ProgresBerkasPegawai.DoWork

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Reloads the file list.
        CariBerkasPegawai()
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        If DgBerkasPegawai.Rows.Count = 0 Then
            Exit Sub
        End If
        If DgBerkasPegawai.CurrentRow.Selected = False Then
            Exit Sub
        End If
        Me.TopMost = False
        ' Deleting a file asks for the password check and then a yes/no confirmation.
        If FrmKonfrmasiPassword.konfimasi = False Then
            Exit Sub
        End If
        Me.TopMost = True
        If Konfirmasi("hapus") = True Then
            If ExecuteNonQuery("delete from si_berkas_pegawai where aiu='" & DgBerkasPegawai.CurrentRow.Tag & "'") = True Then
                MsgBox("Data berkash berhasil dihapus!", MsgBoxStyle.Information, "Pesan")
                CariBerkasPegawai()
            End If
        End If
    End Sub

    Private Sub LihatBerkasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LihatBerkasToolStripMenuItem.Click
        If DgBerkasPegawai.Rows.Count = 0 Then
            Exit Sub
        End If
        If DgBerkasPegawai.CurrentRow.Selected = False Then
            Exit Sub
        End If
        Me.TopMost = False
        Me.Cursor = Cursors.WaitCursor
        ' Passes the file name (cell 2) and the last_update kept in the Tag of cell 0 to the
        ' viewer.
        FrmViewBerkas.Tampilkan(DgBerkasPegawai.CurrentRow.Cells(2).Value, DgBerkasPegawai.CurrentRow.Cells(0).Tag)
        Me.Cursor = Cursors.Default
        Me.TopMost = True
    End Sub
    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub
#Region "Pendidikan"
    Sub Bersih_Pendidikan()


        ' Puts the pendidikan entry form into add mode. The "&" in the button text turns S into
        ' its access key.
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
    Sub Pen_Cariubah(ByVal ID As String)
        Bersih_Pendidikan()
        ' Unlike the jabatan and diklat forms, this one stores the aiu and switches to edit mode
        ' only when the query returns a row. Otherwise the form stays cleared, in add mode.
        If SqlDaAdapter("SELECT aiu,pendidikan,tgl_lulus,no_ijazah,prodi,fakultas,nama_sekolah,judul_penulisan_ilmia,gelar_depan,gelar_belakang,nama_penandatangan_ijazah, last_update FROM `si_pendidikan_pegawai` where aiu='" + ID + "'", ID) = True Then
            Pen_Pendidiksan.Tag = ID
            Pen_Pendidiksan.Text = DtTable.Rows(0)("pendidikan").ToString
            Pen_Fakultas.Text = DtTable.Rows(0)("fakultas").ToString
            Pen_Tanggal_Lulus.Value = DtTable.Rows(0)("tgl_lulus").ToString
            Pen_Gelar_Belakang.Text = DtTable.Rows(0)("gelar_belakang").ToString
            Pen_Gelar_deapn.Text = DtTable.Rows(0)("gelar_depan").ToString
            Pen_JudulPenulisanIlmia.Text = DtTable.Rows(0)("judul_penulisan_ilmia").ToString
            Pen_Nama_Penandatangan.Text = DtTable.Rows(0)("nama_penandatangan_ijazah").ToString
            Pen_Nama_Sekolah.Text = DtTable.Rows(0)("nama_sekolah").ToString
            Pen_No_Ijazah.Text = DtTable.Rows(0)("no_ijazah").ToString
            Pen_Prodi.Text = DtTable.Rows(0)("prodi").ToString
            Pen_save.Text = "&Ubah"
            Pen_save.Tag = False

        End If

    End Sub
#End Region

End Class
