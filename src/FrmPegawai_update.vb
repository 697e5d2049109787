''' <summary>
''' Lets the user add, edit or correct one employee record, working against a live table and a
''' pending-change table (si_pegawai_update). Each of the three public entry points resets the form
''' with Bersih, sets the window title and Button1's caption, and blocks on ShowDialog; the two that
''' edit first load a row into the controls. Form.Tag holds the save mode: True sends Button1 to
''' SImpan, which inserts a pending row, and False sends it to Ubah, which updates the table named
''' in NamaTabel. The fields JenisData, UnitKerja, ID_post and NamaTabel carry the caller's context
''' from the entry point to those save methods. The grade code is split on its dots across three
''' cascading combo boxes, and the photo is downloaded and uploaded on background workers, with
''' Timer1 polling LDG for the upload result.
''' </summary>
Public Class FrmPegawai_update
    ''' <summary>
    ''' Appears in the title and message text, is written to the jenis column by SImpan, and builds
    ''' the photo tag, e.g. "abc" gives "PEG.ABC".
    ''' </summary>
    Dim JenisData As String
    ''' <summary>
    ''' Assigned from an Integer parameter, so 5 is stored as "5"; only SImpan writes it, into
    ''' unit_kerja.
    ''' </summary>
    Dim UnitKerja As String
    ''' <summary>
    ''' Written to id_opt by Ubah. CariUbah takes it from the loaded row, while CariUbah_Koreksi
    ''' replaces it with the current user.
    ''' </summary>
    Dim ID_post As String
    ''' <summary>
    ''' Table that Ubah updates. Only CariUbah and CariUbah_Koreksi set it; TambahData leaves the
    ''' previous value in place but routes saving to SImpan.
    ''' </summary>
    Dim NamaTabel As String

    ''' <summary>
    ''' Clears the form and opens it in insert mode. FrmHome keeps the wait cursor until the user
    ''' closes the dialog, because ShowDialog blocks.
    ''' </summary>
    Public Sub TambahData(ByVal Jenis As String, ByVal Unit As Integer, ByVal NamaPTS As String)
        JenisData = Jenis
        UnitKerja = Unit
        FrmHome.Cursor = Cursors.WaitCursor
        Bersih()
        Me.Tag = True
        Me.Text = "Tambah Data Pegawai " & Jenis & " " & NamaPTS
        Button1.Text = "&SIMPAN"
        Me.ShowDialog()
        FrmHome.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Looks first for a pending row for Id. With none, it loads from si_pegawai and saving submits
    ''' a new pending row (Tag True, caption AJUKAN). With one, it loads that row and saving updates
    ''' it in place (Tag False).
    ''' </summary>
    Public Sub CariUbah(ByVal Id As String, ByVal Jenis As String, ByVal Unit As Integer, ByVal NamaPTS As String)
        JenisData = Jenis
        UnitKerja = Unit
        FrmHome.Cursor = Cursors.WaitCursor
        Bersih()
        Me.Tag = False
        Me.Text = "Ubah Data Pegawai " & Jenis & " " & NamaPTS
        Button1.Text = "&UBAH"

        ' This query only chooses the source table. DtTable is read right after each SqlDaAdapter
        ' call, so the count here belongs to this query and is replaced by the next one.
        If SqlDaAdapter("SELECT * FROM `si_pegawai_update` where aiu='" & Id & "'", "DS") = True Then
            ' From here to the end of the method, a runtime error skips to the next statement. A
            ' stored value that will not convert (a date or a boolean text) therefore leaves that
            ' control as Bersih left it.
            On Error Resume Next
            If DtTable.Rows.Count = 0 Then
                NamaTabel = "si_pegawai"
                Button1.Text = "&AJUKAN"
                Me.Tag = True
            Else
                NamaTabel = "si_pegawai_update"
                Button1.Text = "UBAH"
                Me.Tag = False
            End If
        End If



        If SqlDaAdapter("select id_opt,keteragan,ck_gaji_pokok,ck_bup,gaji_pokok,golongan_aktif,	ket_nonaktif, jenis,nip,nama_lengakap	,st_peg,nidn_nidk,	nik_karpeg,jekel,	status_sosial,npwp,agama,ket_cuti,tgl_lahir,kota_lahir,alamat,no_telpon,	email,bup,bup_awal,bup_akhir,ck_kgb,kgb_yad,ck_pangkat,	pangkat_yad,	id_opt,	last_update,unit_kerja,	img from " & NamaTabel & " where aiu='" & Id & "'", "tb") = True Then
            If DtTable.Rows.Count = 0 Then
                MsgBox("Maaf, data pegawai tidak kami temukan!", MsgBoxStyle.Information, "Pesan")
                Exit Sub
            End If
            TxtNamaLengkap.Text = DtTable.Rows(0).Item("nama_lengakap").ToString
            ID_post = DtTable.Rows(0).Item("id_opt").ToString
            ' The record key lives in this Tag: Ubah matches aiu against it, and SImpan writes it
            ' as the new row's aiu.
            TxtNamaLengkap.Tag = Id
            ' Nama_File_Gambar is shared with ProgresLogo_DoWork (download), both save methods
            ' (img column) and the upload worker.
            Nama_File_Gambar = DtTable.Rows(0).Item("img").ToString
            TxtCuti.Text = DtTable.Rows(0).Item("ket_cuti").ToString
            TXTNIPP.Text = DtTable.Rows(0).Item("nip").ToString
            TxtKAREPG.Text = DtTable.Rows(0).Item("nik_karpeg").ToString
            TxtNIDN.Text = DtTable.Rows(0).Item("nidn_nidk").ToString
            TxtKAREPG.Text = DtTable.Rows(0).Item("nik_karpeg").ToString
            TxtEmail.Text = DtTable.Rows(0).Item("email").ToString
            TxtKotaLahir.Text = DtTable.Rows(0).Item("kota_lahir").ToString
            TxtNPWP.Text = DtTable.Rows(0).Item("npwp").ToString
            ' Setting the birth date fires DtTglLahir_ValueChanged, which moves DtBUPAwal and
            ' recomputes DtBupAkhir; the stored BUP dates loaded further down then overwrite both.
            DtTglLahir.Value = DtTable.Rows(0).Item("tgl_lahir").ToString

            TxtAlamat.Text = DtTable.Rows(0).Item("alamat").ToString
            TxtNoTelpon.Text = DtTable.Rows(0).Item("no_telpon").ToString
            ' Checked is set from text the save methods wrote with Checked.ToString, so "True"
            ' converts back to True.
            DTKGBYAD.Checked = DtTable.Rows(0).Item("ck_kgb").ToString
            DTKGBYAD.Value = DtTable.Rows(0).Item("kgb_yad").ToString
            DTTglPAngkatYAD.Checked = DtTable.Rows(0).Item("ck_pangkat").ToString
            DTTglPAngkatYAD.Value = DtTable.Rows(0).Item("pangkat_yad").ToString

            TxtKet.Text = DtTable.Rows(0).Item("keteragan").ToString
            CmbGolongan.Tag = DtTable.Rows(0).Item("golongan_aktif").ToString

            ' A True value fires CkGajiPokok_CheckedChanged, which enables CbA, CbB and CbC and
            ' clears CbA's selection before they are filled below.
            CkGajiPokok.Checked = DtTable.Rows(0).Item("ck_gaji_pokok").ToString
            If CkGajiPokok.Checked = True Then
                On Error Resume Next
                CkGajiPokok.Tag = DtTable.Rows(0).Item("golongan_aktif").ToString

                ' Worked trace with Tag "3.b.07": the dot is at position 2, so CbA gets "3" and
                ' CbB gets "b". CbC.Tag becomes "b.07" and CbC.Text becomes "07".
                CbA.Text = Strings.Left(CkGajiPokok.Tag, InStr(CkGajiPokok.Tag, ".") - 1)
                CbB.Text = Mid(CkGajiPokok.Tag, InStr(CkGajiPokok.Tag, ".") + 1, 1)
                CbC.Tag = Mid(CkGajiPokok.Tag, InStr(CkGajiPokok.Tag, ".") + 1, Len(CkGajiPokok.Tag))
                CbC.Text = Mid(CbC.Tag, InStr(CbC.Tag, ".") + 1, Len(CbC.Tag))
                ' The amount is shown through ValueMoney; the save methods turn it back with
                ' ValueNumeric.
                TXtGajiPokok.Text = ValueMoney(DtTable.Rows(0).Item("gaji_pokok").ToString)
            End If

            CbAgama.Text = DtTable.Rows(0).Item("agama").ToString

            CkBUP.Checked = DtTable.Rows(0).Item("ck_bup").ToString
            CbBUP.Text = DtTable.Rows(0).Item("bup").ToString
            CbStatusSosial.Text = DtTable.Rows(0).Item("status_sosial").ToString
            CmbJenisKelamin.Text = DtTable.Rows(0).Item("jekel").ToString


            ' Setting CkBUP.Checked above already ran STBUP through its handler; these lines
            ' repeat the same state explicitly.
            DtBUPAwal.Checked = CkBUP.Checked
            DtBupAkhir.Checked = CkBUP.Checked
            ' The change event here runs SetBUP and computes an end date, but the next line
            ' replaces it with the stored bup_akhir, so the stored value wins.
            DtBUPAwal.Value = DtTable.Rows(0).Item("bup_awal").ToString
            DtBupAkhir.Value = DtTable.Rows(0).Item("bup_akhir").ToString
            ' The note is set before Checked. When st_peg is False the CheckedChanged handler then
            ' shows this note as the tooltip, and since the form is not yet visible it skips the
            ' InputBox.
            CkPegawai.Tag = DtTable.Rows(0).Item("ket_nonaktif").ToString
            CkPegawai.Checked = DtTable.Rows(0).Item("st_peg").ToString
            ' RunWorkerAsync throws if the worker is still busy, so this waits for an earlier
            ' download while DoEvents keeps messages flowing.
            Do While ProgresLogo.IsBusy : Application.DoEvents() : Loop
            ProgresLogo.WorkerReportsProgress = True
            ' Started before ShowDialog; the photo appears once the dialog's window exists.
            ProgresLogo.RunWorkerAsync()

            Me.ShowDialog()
        End If
        FrmHome.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Always loads the pending row but saves into si_pegawai through Ubah. Because the caption is
    ''' KOREKSI, Ubah then deletes the pending row. JenisData and UnitKerja keep whatever an earlier
    ''' call set.
    ''' </summary>
    Public Sub CariUbah_Koreksi(ByVal Id As String)
        FrmHome.Cursor = Cursors.WaitCursor
        Bersih()
        Me.Text = "Koreksi Data Pegawai"
        NamaTabel = "si_pegawai"
        Button1.Text = "KOREKSI"
        Me.Tag = False
        If SqlDaAdapter("select id_opt,keteragan,ck_gaji_pokok,ck_bup,gaji_pokok,golongan_aktif,	ket_nonaktif, jenis,nip,nama_lengakap	,st_peg,nidn_nidk,	nik_karpeg,jekel,	status_sosial,npwp,agama,ket_cuti,tgl_lahir,kota_lahir,alamat,no_telpon,	email,bup,bup_awal,bup_akhir,ck_kgb,kgb_yad,ck_pangkat,	pangkat_yad,	id_opt,	last_update,unit_kerja,	img from si_pegawai_update where aiu='" & Id & "'", "tb") = True Then
            If DtTable.Rows.Count = 0 Then
                MsgBox("Maaf, data pegawai tidak kami temukan!", MsgBoxStyle.Information, "Pesan")
                Exit Sub
            End If
            TxtNamaLengkap.Text = DtTable.Rows(0).Item("nama_lengakap").ToString
            ID_post = DtTable.Rows(0).Item("id_opt").ToString
            TxtNamaLengkap.Tag = Id
            Nama_File_Gambar = DtTable.Rows(0).Item("img").ToString
            TxtCuti.Text = DtTable.Rows(0).Item("ket_cuti").ToString
            TXTNIPP.Text = DtTable.Rows(0).Item("nip").ToString
            TxtKAREPG.Text = DtTable.Rows(0).Item("nik_karpeg").ToString
            TxtNIDN.Text = DtTable.Rows(0).Item("nidn_nidk").ToString
            TxtKAREPG.Text = DtTable.Rows(0).Item("nik_karpeg").ToString
            TxtEmail.Text = DtTable.Rows(0).Item("email").ToString
            TxtKotaLahir.Text = DtTable.Rows(0).Item("kota_lahir").ToString
            TxtNPWP.Text = DtTable.Rows(0).Item("npwp").ToString
            DtTglLahir.Value = DtTable.Rows(0).Item("tgl_lahir").ToString

            TxtAlamat.Text = DtTable.Rows(0).Item("alamat").ToString
            TxtNoTelpon.Text = DtTable.Rows(0).Item("no_telpon").ToString
            DTKGBYAD.Checked = DtTable.Rows(0).Item("ck_kgb").ToString
            DTKGBYAD.Value = DtTable.Rows(0).Item("kgb_yad").ToString
            DTTglPAngkatYAD.Checked = DtTable.Rows(0).Item("ck_pangkat").ToString
            DTTglPAngkatYAD.Value = DtTable.Rows(0).Item("pangkat_yad").ToString

            TxtKet.Text = DtTable.Rows(0).Item("keteragan").ToString
            CmbGolongan.Tag = DtTable.Rows(0).Item("golongan_aktif").ToString

            CkGajiPokok.Checked = DtTable.Rows(0).Item("ck_gaji_pokok").ToString
            If CkGajiPokok.Checked = True Then
                ' Unlike CariUbah, error skipping starts only here, so a conversion failure in the
                ' assignments above raises an error.
                On Error Resume Next
                CkGajiPokok.Tag = DtTable.Rows(0).Item("golongan_aktif").ToString

                CbA.Text = Strings.Left(CkGajiPokok.Tag, InStr(CkGajiPokok.Tag, ".") - 1)
                CbB.Text = Mid(CkGajiPokok.Tag, InStr(CkGajiPokok.Tag, ".") + 1, 1)
                CbC.Tag = Mid(CkGajiPokok.Tag, InStr(CkGajiPokok.Tag, ".") + 1, Len(CkGajiPokok.Tag))
                CbC.Text = Mid(CbC.Tag, InStr(CbC.Tag, ".") + 1, Len(CbC.Tag))
                TXtGajiPokok.Text = ValueMoney(DtTable.Rows(0).Item("gaji_pokok").ToString)
            End If

            CbAgama.Text = DtTable.Rows(0).Item("agama").ToString

            CkBUP.Checked = DtTable.Rows(0).Item("ck_bup").ToString
            CbBUP.Text = DtTable.Rows(0).Item("bup").ToString
            CbStatusSosial.Text = DtTable.Rows(0).Item("status_sosial").ToString
            CmbJenisKelamin.Text = DtTable.Rows(0).Item("jekel").ToString


            DtBUPAwal.Checked = CkBUP.Checked
            DtBupAkhir.Checked = CkBUP.Checked
            DtBUPAwal.Value = DtTable.Rows(0).Item("bup_awal").ToString
            DtBupAkhir.Value = DtTable.Rows(0).Item("bup_akhir").ToString
            CkPegawai.Tag = DtTable.Rows(0).Item("ket_nonaktif").ToString
            CkPegawai.Checked = DtTable.Rows(0).Item("st_peg").ToString
            ' The id_opt that Ubah writes becomes the correcting user, not the one who submitted
            ' the change.
            ID_post = ID_User
            Do While ProgresLogo.IsBusy : Application.DoEvents() : Loop
            ProgresLogo.WorkerReportsProgress = True
            ProgresLogo.RunWorkerAsync()

            Me.ShowDialog()
        End If
        FrmHome.Cursor = Cursors.Default
    End Sub

    Private Sub FrmPegawai_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub FrmPegawai_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackgroundImage = My.Resources.resize_img
    End Sub

    ''' <summary>
    ''' Keeps the BUP combo and both BUP pickers' check boxes in step with a single flag.
    ''' </summary>
    Sub STBUP(ByVal St As Boolean)
        CbBUP.Enabled = St
        DtBUPAwal.Checked = St
        DtBupAkhir.Checked = St
    End Sub

    ''' <summary>
    ''' Resets every input to its default for a new record. The birth date defaults to 20 years
    ''' before Tanggal_Server, and through its change handler that also resets the BUP start and end
    ''' dates.
    ''' </summary>
    Sub Bersih()
        TxtNamaLengkap.Clear()
        TxtNamaLengkap.Tag = Nothing
        CkPegawai.Checked = True
        TXTNIPP.Clear()
        TxtKAREPG.Clear()
        TxtNIDN.Clear()
        TxtKAREPG.Clear()
        TxtEmail.Clear()
        TxtKotaLahir.Clear()
        TxtNPWP.Clear()
        DtTglLahir.Value = DateAdd(DateInterval.Year, -20, Tanggal_Server)
        TxtAlamat.Clear()
        TxtNoTelpon.Clear()
        CkBUP.Checked = False
        DtBUPAwal.Checked = True
        DtBupAkhir.Checked = True
        DTKGBYAD.Checked = False
        DTTglPAngkatYAD.Checked = False
        TXtGajiPokok.Text = "0"
        TxtKet.Text = ""
        CkGajiPokok.Checked = False
        ' Setting Checked to a value it already holds raises no event, so Cekvalue is called
        ' directly to make sure the grade combos end up disabled.
        Cekvalue(CkGajiPokok.Checked)

        ComboADD(CbAgama, "AG")
        ComboADD(CbBUP, "BP")
        ComboADD(CbStatusSosial, "SS")
        ComboADD(CmbJenisKelamin, "JK")

        ' AddGolongan queries only while CmbGolongan is empty, so the grade list loads once per
        ' form instance and later resets reuse it.
        AddGolongan()


        ' CbA keeps its items, because AddGolongan will not refill them; only the selection and
        ' the dependent lists are cleared.
        CbA.SelectedIndex = -1
        CbB.Items.Clear()
        CbC.Items.Clear()
        TXtGajiPokok.Text = 0

        TxtNamaLengkap.Select()
        Hapus_Gambar(Img)
        Img.ContextMenuStrip = KlikKananIMG

        STBUP(CkBUP.Checked)

    End Sub

    ''' <summary>
    ''' Fills CmbGolongan with grade codes and CmbGaji with their amounts in the same order, so
    ''' index i in one matches index i in the other. CbA gets each distinct prefix before the first
    ''' dot.
    ''' </summary>
    Sub AddGolongan()
        If CmbGolongan.Items.Count = 0 Then
            CbA.Items.Clear()
            CbB.Items.Clear()
            CbC.Items.Clear()
            If SqlDaAdapter("SELECT nominal,golongan FROM `si_gaji_pkok` ORDER by  golongan ASc", "gol") = True Then
                For a As Integer = 0 To DtTable.Rows.Count - 1
                    CmbGolongan.Tag = DtTable.Rows(a).Item("golongan").ToString
                    CmbGolongan.Items.Add(CmbGolongan.Tag)
                    CmbGaji.Items.Add(DtTable.Rows(a).Item("nominal").ToString)
                    ' Duplicates are detected only against the previous prefix, so this depends on
                    ' ORDER BY golongan keeping equal prefixes together. For example, "3.a.01",
                    ' "3.b.02" and "4.a.01" give CbA "3" and "4".
                    If CbA.Tag <> Strings.Left(CmbGolongan.Tag, InStr(CmbGolongan.Tag, ".") - 1) Then
                        CbA.Tag = Strings.Left(CmbGolongan.Tag, InStr(CmbGolongan.Tag, ".") - 1)
                        CbA.Items.Add(CbA.Tag)
                    End If
                Next
            End If
        End If

    End Sub

    Private Sub DtTubelAwal_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        sender.Checked = CkGajiPokok.Checked
    End Sub

    Private Sub HapusFotoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HapusFotoToolStripMenuItem.Click
        Hapus_Gambar(Img)
    End Sub

    Private Sub CariFotoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CariFotoToolStripMenuItem.Click
        BUkaGambar(Img, "PEG." & UCase(JenisData))
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' A save needs a non-empty name and a NIP of exactly 18 characters (length only, not digits);
    ''' the mode stored in Me.Tag then picks insert or update.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TxtNamaLengkap.Text.Trim = "" Then
            PesanTidakBolehKosong("Nama lengkap")
            TxtNamaLengkap.Select()
            Exit Sub
        ElseIf Len(TXTNIPP.Text) <> 18 Then
            PesanTidakBolehKosong("NIP")
            TXTNIPP.Select()
            Exit Sub
        End If

        If Me.Tag = True Then
            SImpan()
        Else
            Ubah()
        End If
    End Sub

    ''' <summary>
    ''' Submits the form as a new pending row. Besides the shown fields, it sets username to the NIP
    ''' text and password to a fixed literal, then optionally uploads the chosen photo.
    ''' </summary>
    Sub SImpan()
        If Konfirmasi("ajukan perubahan data") = True Then

            If ExecuteNonQuery("INSERT into si_pegawai_update (aiu,jenis,nip,nama_lengakap	,st_peg,nidn_nidk,	nik_karpeg,jekel,	status_sosial,npwp,agama,ket_cuti,tgl_lahir,kota_lahir,alamat,no_telpon,	email,bup,bup_awal,bup_akhir,ck_kgb,kgb_yad,ck_pangkat,	pangkat_yad,id_opt,	last_update,unit_kerja,	img,ck_bup,ket_nonaktif,ck_gaji_pokok,golongan_aktif,gaji_pokok,keteragan,	username,	password) values ('" & TxtNamaLengkap.Tag & "','" & JenisData & "','" & KarakterInjection(TXTNIPP.Text) & "','" & KarakterInjection(TxtNamaLengkap.Text) & "','" & CkPegawai.Checked.ToString & "','" & KarakterInjection(TxtNIDN.Text) & "','" & KarakterInjection(TxtKAREPG.Text) & "','" & KarakterInjection(CmbJenisKelamin.Text) & "','" & KarakterInjection(CbStatusSosial.Text) & "','" & KarakterInjection(TxtNPWP.Text) & "','" & KarakterInjection(CbAgama.Text) & "','" & KarakterInjection(TxtCuti.Text) & "','" & ReplaceTangganentry(DtTglLahir.Value) & "','" & KarakterInjection(TxtKotaLahir.Text) & "','" & KarakterInjection(TxtAlamat.Text) & "','" & KarakterInjection(TxtNoTelpon.Text) & "','" & KarakterInjection(TxtEmail.Text) & "','" & KarakterInjection(CbBUP.Text) & "','" & ReplaceTangganentry(DtBUPAwal.Value) & "','" & ReplaceTangganentry(DtBupAkhir.Value) & "','" & DTKGBYAD.Checked.ToString & "','" & ReplaceTangganentry(DTKGBYAD.Value) & "','" & DTTglPAngkatYAD.Checked.ToString & "','" & ReplaceTangganentry(DTTglPAngkatYAD.Value) & "','" & ID_User & "','" & ReplaceTangganentry(Tanggal_Server) & "','" & UnitKerja & "','" & Nama_File_Gambar & "','" & CkBUP.Checked.ToString & "','" & KarakterInjection(CkPegawai.Tag) & "','" & CkGajiPokok.Checked.ToString & "','" & KarakterInjection(CmbGolongan.Text) & "','" & ValueNumeric(TXtGajiPokok.Text) & "','" & KarakterInjection(TxtKet.Text) & "','" & KarakterInjection(TXTNIPP.Text) & "','123456')") Then

                ' A non-empty local path means a new photo was picked. FrmLoading.ShowDialog
                ' blocks until Timer1_Tick sees the upload finish and closes it.
                If Lokasi_File_gambar <> "" Then
                    If MsgBox("Perubahan data pegawai " & JenisData & " berhasil diajukan, kami akan melanjutkan proses upload foto pegawai ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Konfirmasi") = MsgBoxResult.Yes Then
                        Do While ProgresUploadLogo.IsBusy : Application.DoEvents() : Loop
                        ProgresUploadLogo.WorkerReportsProgress = True
                        ProgresUploadLogo.RunWorkerAsync()
                        Timer1.Enabled = True
                        FrmLoading.ShowDialog()
                    End If
                Else
                    MsgBox("Perubahan data pegawai " & JenisData & " berhasil diajukan!", MsgBoxStyle.Information, "Pesan")
                End If

                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Updates the row in NamaTabel whose aiu equals TxtNamaLengkap.Tag, and asks for confirmation
    ''' using the button caption. It leaves jenis, unit_kerja, username and password unchanged.
    ''' </summary>
    Sub Ubah()

        If Konfirmasi(Button1.Text) = True Then

            If ExecuteNonQuery("update " & NamaTabel & " set ck_gaji_pokok='" & CkGajiPokok.Checked & "',golongan_aktif='" & KarakterInjection(CmbGolongan.Text) & "',gaji_pokok='" & ValueNumeric(TXtGajiPokok.Text) & "',keteragan='" & KarakterInjection(TxtKet.Text) & "',nip='" & KarakterInjection(TXTNIPP.Text) & "',ket_nonaktif='" & KarakterInjection(CkPegawai.Tag) & "',nama_lengakap='" & KarakterInjection(TxtNamaLengkap.Text) & "',st_peg='" & CkPegawai.Checked.ToString & "',nidn_nidk='" & KarakterInjection(TxtNIDN.Text) & "',nik_karpeg='" & KarakterInjection(TxtKAREPG.Text) & "',jekel='" & KarakterInjection(CmbJenisKelamin.Text) & "',status_sosial='" & KarakterInjection(CbStatusSosial.Text) & "',npwp='" & KarakterInjection(TxtNPWP.Text) & "',agama='" & KarakterInjection(CbAgama.Text) & "',ket_cuti='" & KarakterInjection(TxtCuti.Text) & "',tgl_lahir='" & ReplaceTangganentry(DtTglLahir.Value) & "',kota_lahir='" & KarakterInjection(TxtKotaLahir.Text) & "',alamat='" & KarakterInjection(TxtAlamat.Text) & "',no_telpon='" & KarakterInjection(TxtNoTelpon.Text) & "',email='" & KarakterInjection(TxtEmail.Text) & "',bup='" & KarakterInjection(CbBUP.Text) & "',bup_awal='" & ReplaceTangganentry(DtBUPAwal.Value) & "',bup_akhir='" & ReplaceTangganentry(DtBupAkhir.Value) & "',ck_kgb='" & DTKGBYAD.Checked.ToString & "',kgb_yad='" & ReplaceTangganentry(DTKGBYAD.Value) & "',ck_pangkat='" & DTTglPAngkatYAD.Checked.ToString & "',pangkat_yad='" & ReplaceTangganentry(DTTglPAngkatYAD.Value) & "',id_opt='" & ID_post & "',last_update='" & ReplaceTangganentry(Tanggal_Server) & "',img='" & Nama_File_Gambar & "',ck_bup='" & CkBUP.Checked.ToString & "' where aiu='" & TxtNamaLengkap.Tag & "'") Then

                If Lokasi_File_gambar <> "" Then
                    If MsgBox("Data pegawai " & JenisData & " berhasil diubah, kami akan melanjutkan proses upload foto pegawai ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Konfirmasi") = MsgBoxResult.Yes Then
                        Do While ProgresUploadLogo.IsBusy : Application.DoEvents() : Loop
                        ProgresUploadLogo.WorkerReportsProgress = True
                        ProgresUploadLogo.RunWorkerAsync()
                        Timer1.Enabled = True
                        FrmLoading.ShowDialog()
                    End If
                Else
                    MsgBox("Data pegawai " & JenisData & " berhasil diubah!", MsgBoxStyle.Information, "Pesan")
                End If

                ' Only correction mode sets this caption; CariUbah's captions "&AJUKAN" and "UBAH"
                ' never match it. The pending row is removed only after the update has succeeded.
                If Button1.Text = "KOREKSI" Then
                    ExecuteNonQuery("delete from si_pegawai_update where aiu ='" & TxtNamaLengkap.Tag & "'")
                End If
                Me.Close()

            End If

        End If
    End Sub

    ''' <summary>
    ''' Runs the upload off the UI thread; Timer1_Tick reads LDG to learn how it ended.
    ''' </summary>
    Private Sub ProgresUploadLogo_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles ProgresUploadLogo.DoWork
        UploadFileApps(Lokasi_File_gambar, Nama_File_Gambar)
    End Sub

    Private Sub ProgresLogo_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles ProgresLogo.DoWork
        ' Mono's X11 driver hangs when a worker thread touches controls: run on the form's, once its window is made (Mono makes it anew at each ShowDialog).
        If InvokeRequired OrElse Not IsHandleCreated Then Threading.SpinWait.SpinUntil(Function() IsHandleCreated) : Invoke(New System.ComponentModel.DoWorkEventHandler(AddressOf ProgresLogo_DoWork), sender, e) : Exit Sub
        Img.Cursor = Cursors.WaitCursor
        ' With no file name the picture is cleared. Otherwise a failed download or decode leaves
        ' the current image in place, because errors are skipped.
        If Nama_File_Gambar = "" Then
            Hapus_Gambar(Img)
        Else
            On Error Resume Next
            ' The image is fetched from Domain followed by "file_apps/" and the stored file name,
            ' then decoded from memory.
            Img.Image = New Bitmap(New IO.MemoryStream(New System.Net.WebClient().DownloadData(Domain & "file_apps/" & Nama_File_Gambar)))
            Img.SizeMode = PictureBoxSizeMode.StretchImage
        End If
        Img.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Polls LDG: 1 reports success and 2 reports failure, while any other value keeps the timer
    ''' running. Closing FrmLoading releases the ShowDialog in SImpan or Ubah. Only in update mode
    ''' does this handler also close the form.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If LDG = 1 Then
            Timer1.Enabled = False
            FrmLoading.Close()
            MsgBox("FIle " & Nama_File_Gambar & " berhasil di upload !", MsgBoxStyle.Information, "Pesan")
            If Me.Tag = False Then
                Me.Close()
            End If
        ElseIf LDG = 2 Then
            Timer1.Enabled = False
            FrmLoading.Close()
            MsgBox("FIle " & Nama_File_Gambar & " gagal di upload, silahkan coba lagi !", MsgBoxStyle.Exclamation, "Pesan")
            If Me.Tag = False Then
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' End date = start date + Val(CbBUP.Text) years. Val reads leading digits, so "58" or "58 x"
    ''' adds 58 years and non-numeric text adds 0.
    ''' </summary>
    Sub SetBUP()
        DtBupAkhir.Value = DateAdd(DateInterval.Year, Val(CbBUP.Text), DtBUPAwal.Value)
    End Sub

    ''' <summary>
    ''' Choosing an age restarts the count from the birth date. The explicit SetBUP covers the case
    ''' where the start date is unchanged and so raises no ValueChanged.
    ''' </summary>
    Private Sub CbBUP_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbBUP.SelectedIndexChanged
        DtBUPAwal.Value = DtTglLahir.Value
        SetBUP()
    End Sub

    Private Sub DtBUPAwal_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DtBUPAwal.ValueChanged
        SetBUP()
    End Sub

    Private Sub DtTglLahir_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DtTglLahir.ValueChanged
        DtBUPAwal.Value = DtTglLahir.Value
        SetBUP()
    End Sub


    ''' <summary>
    ''' Unchecking asks for a non-active note, offering the previous note as the default, and only
    ''' while the form is visible; during loading the stored note is used as is.
    ''' </summary>
    Private Sub CkPegawai_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CkPegawai.CheckedChanged
        If CkPegawai.Checked = False Then
            If Visible Then CkPegawai.Tag = InputBox("Silahkan tuliskan keterngan pegawai nonaktif ", "Status Nonaktif", CkPegawai.Tag)
            ToolTip1.SetToolTip(CkPegawai, CkPegawai.Tag)
        End If
    End Sub

    ''' <summary>
    ''' Only characters listed in KarekterAngka get through; any other key press is discarded.
    ''' </summary>
    Private Sub TXtGajiPokok_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TXtGajiPokok.KeyPress
        If KarekterAngka.IndexOf(e.KeyChar) = -1 Then e.Handled = True
    End Sub

    ''' <summary>
    ''' These three handlers just move focus to TxtKet.
    ''' </summary>
    Private Sub TextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.Click
        TxtKet.Select()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        TxtKet.Select()
    End Sub

    Private Sub Label34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label34.Click
        TxtKet.Select()
    End Sub

    ''' <summary>
    ''' Relies on AddGolongan's parallel order, so the selected grade's index picks its amount in
    ''' CmbGaji.
    ''' </summary>
    Private Sub CmbGolongan_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbGolongan.SelectedIndexChanged
        TXtGajiPokok.Text = ValueMoney(CmbGaji.Items(CmbGolongan.SelectedIndex))
    End Sub

    ''' <summary>
    ''' Rebuilds CbB with the distinct one-character segments after the chosen prefix, using CbA.Tag
    ''' as a scratch "last added" value. From "3.a.01", "3.a.02" and "3.b.01" with "3" selected, CbB
    ''' gets "a" and "b".
    ''' </summary>
    Private Sub CbA_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbA.SelectedIndexChanged
        CbB.Items.Clear()
        CbC.Items.Clear()
        TXtGajiPokok.Text = 0
        CbA.Tag = ""
        CbA.Tag = ""
        For i As Integer = 0 To CmbGolongan.Items.Count - 1
            CmbGolongan.Tag = CmbGolongan.Items(i)
            If CbA.Text = Strings.Left(CmbGolongan.Tag, InStr(CmbGolongan.Tag, ".") - 1) Then
                CbB.Tag = Mid(CmbGolongan.Tag, InStr(CmbGolongan.Tag, ".") + 1, Len(CmbGolongan.Tag))
                If CbA.Tag <> Strings.Left(CbB.Tag, 1) Then
                    CbB.Items.Add(Strings.Left(CbB.Tag, 1))
                    CbA.Tag = Strings.Left(CbB.Tag, 1)
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Lists the final segments for the chosen pair. For "3.a.01" the dot is at 2, so Left(…, 3) =
    ''' "3.a" matches and Mid from position 5 adds "01" to CbC.
    ''' </summary>
    Private Sub CbB_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbB.SelectedIndexChanged
        CbC.Items.Clear()
        CbC.Tag = CbA.Text & "." & CbB.Text
        Dim TempBC As New ArrayList
        For i As Integer = 0 To CmbGolongan.Items.Count - 1
            CmbGolongan.Tag = CmbGolongan.Items(i)
            CbB.Tag = Strings.Left(CmbGolongan.Tag, InStr(CmbGolongan.Tag, ".") + 1)
            If CbB.Tag = CbC.Tag Then
                CbB.Tag = Mid(CmbGolongan.Tag, InStr(CmbGolongan.Tag, ".") + 3, Len(CmbGolongan.Tag))
                CbC.Items.Add(CbB.Tag)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Rejoins the three parts into the full code in CmbGolongan.Text, which is what both save
    ''' methods store as golongan_aktif.
    ''' </summary>
    Private Sub CbC_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbC.SelectedIndexChanged
        CbC.Tag = CbA.Text & "." & CbB.Text & "." & CbC.Text
        CmbGolongan.Text = CbC.Tag
    End Sub

    ''' <summary>
    ''' Clearing CbA's selection runs CbA's handler when the selection changes, which empties CbB
    ''' and CbC and zeroes the salary.
    ''' </summary>
    Sub Cekvalue(ByVal Sta As Boolean)
        CbA.Enabled = Sta
        CbB.Enabled = Sta
        CbC.Enabled = Sta
        CbA.SelectedIndex = -1
    End Sub
    Private Sub CkGajiPokok_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CkGajiPokok.CheckedChanged
        Cekvalue(CkGajiPokok.Checked)
    End Sub

    Private Sub CkBUP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CkBUP.CheckedChanged
        STBUP(CkBUP.Checked)
    End Sub

    ''' <summary>
    ''' Colours the NIP with the same 18-character rule that Button1_Click enforces.
    ''' </summary>
    Private Sub TXTNIPP_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXTNIPP.TextChanged
        If Len(TXTNIPP.Text) <> 18 Then
            TXTNIPP.ForeColor = Color.Red
        Else
            TXTNIPP.ForeColor = Color.Green
        End If
    End Sub
End Class
