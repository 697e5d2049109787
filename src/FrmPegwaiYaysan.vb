''' <summary>
''' A Windows Forms dialog that adds or edits one row of the si_pegawai table. TambahData opens it
''' empty, and CariUbah first loads a row by its aiu key. Both store the mode in Me.Tag (True for
''' insert, False for edit), which Button1_Click and Timer1_Tick read later. Bersih resets every
''' input and refills the combos and the checkbox grid, and saving joins the fields into one INSERT
''' or UPDATE string. Photos use shared module state: ProgresLogo downloads the stored image on
''' open, and ProgresUploadLogo uploads a chosen file after a save while Timer1 polls LDG to close
''' FrmLoading.
''' </summary>
Public Class FrmPegwaiYaysan
    ''' <summary>
    ''' JenisData goes into the title, the insert's jenis column, the result messages and the photo
    ''' prefix. UnitKerja is written only by the insert.
    ''' </summary>
    Private JenisData, UnitKerja, ID_post As String
    ''' <summary>
    ''' Unit is an Integer but is stored in a String field, so it reaches the INSERT as its decimal
    ''' text.
    ''' </summary>
    Public Sub TambahData(ByVal Jenis As String, ByVal Unit As Integer, ByVal NamaPTS As String)
        JenisData = Jenis
        UnitKerja = Unit
        FrmHome.Cursor = Cursors.WaitCursor
        Bersih()
        Me.Tag = True
        Me.Text = "Tambah Data Pegawai " + Jenis + " " + NamaPTS
        Me.Button1.Text = "&SIMPAN"
        ' ShowDialog blocks until the form closes, so the wait cursor on FrmHome is reset only
        ' after the user finishes.
        ShowDialog()
        FrmHome.Cursor = Cursors.Default
    End Sub
    Public Sub CariUbah(ByVal Id As String, ByVal Jenis As String, ByVal Unit As Integer, ByVal NamaPTS As String)
        JenisData = Jenis
        UnitKerja = Unit
        FrmHome.Cursor = Cursors.WaitCursor
        Bersih()
        Me.Tag = False
        Me.Text = "Ubah Data Pegawai " + Jenis + " " + NamaPTS
        Me.Button1.Text = "&UBAH"
        ' The Id is also kept in TxtNamaLengkap.Tag below, and Ubah uses that tag as the key in
        ' its WHERE clause.
        If SqlDaAdapter("select prodi,fakultas,pekerjaan_lain_lain,id_opt,keteragan,ck_gaji_pokok,ck_bup,gaji_pokok,golongan_aktif,	ket_nonaktif, jenis,nip,nama_lengakap	,st_peg,nidn_nidk,	nik_karpeg,jekel,	status_sosial,npwp,agama,ket_cuti,tgl_lahir,kota_lahir,alamat,no_telpon,	email,bup,bup_awal,bup_akhir,ck_kgb,kgb_yad,ck_pangkat,	pangkat_yad,	id_opt,	last_update,unit_kerja,	img from si_pegawai where aiu='" + KarakterInjection(Id) + "'", "tb") = True Then
            If DtTable.Rows.Count = 0 Then
                MsgBox("Maaf, data pegawai tidak kami temukan!", MsgBoxStyle.Information, "Pesan")
            Else
                TxtNamaLengkap.Text = DtTable.Rows(0).Item("nama_lengakap").ToString
                ID_post = DtTable.Rows(0).Item("id_opt").ToString
                Me.TxtNamaLengkap.Tag = Id
                Nama_File_Gambar = DtTable.Rows(0).Item("img").ToString
                Me.TxtCuti.Text = DtTable.Rows(0).Item("ket_cuti").ToString
                Me.TxtNIDN.Text = DtTable.Rows(0).Item("nidn_nidk").ToString
                Me.TXTNIPP.Text = DtTable.Rows(0).Item("nip").ToString
                Me.TxtKAREPG.Text = DtTable.Rows(0).Item("nik_karpeg").ToString
                Me.TxtEmail.Text = DtTable.Rows(0).Item("email").ToString
                Me.TxtKotaLahir.Text = DtTable.Rows(0).Item("kota_lahir").ToString
                Me.TxtNPWP.Text = DtTable.Rows(0).Item("npwp").ToString
                ' Setting DtTglLahir fires its ValueChanged handler, which recomputes the BUP
                ' dates. The stored bup_awal and bup_akhir are assigned later so that they
                ' override the computed ones.
                If Not IsDBNull(DtTable.Rows(0).Item("tgl_lahir")) Then Me.DtTglLahir.Value = DtTable.Rows(0).Item("tgl_lahir").ToString
                Me.TxtAlamat.Text = DtTable.Rows(0).Item("alamat").ToString
                Me.TxtNoTelpon.Text = DtTable.Rows(0).Item("no_telpon").ToString
                CekData(DtTable.Rows(0).Item("pekerjaan_lain_lain").ToString)
                ' Flags are saved as Boolean.ToString ("True"/"False"), so an upper-case compare
                ' against "TRUE" reads them back without regard to case.
                Me.DTKGBYAD.Checked = UCase(DtTable.Rows(0).Item("ck_kgb").ToString) = "TRUE"
                If Not IsDBNull(DtTable.Rows(0).Item("kgb_yad")) Then Me.DTKGBYAD.Value = DtTable.Rows(0).Item("kgb_yad").ToString
                Me.DTTglPAngkatYAD.Checked = UCase(DtTable.Rows(0).Item("ck_pangkat").ToString) = "TRUE"
                If Not IsDBNull(DtTable.Rows(0).Item("pangkat_yad")) Then Me.DTTglPAngkatYAD.Value = DtTable.Rows(0).Item("pangkat_yad").ToString
                Me.TxtKet.Text = DtTable.Rows(0).Item("keteragan").ToString
                ' This is set before the grade combos are filled because the CheckedChanged
                ' handler calls Cekvalue, which resets CbA and so clears CbB, CbC and the salary.
                Me.CkGajiPokok.Checked = UCase(DtTable.Rows(0).Item("ck_gaji_pokok").ToString) = "TRUE"

                If Me.CkGajiPokok.Checked = True Then
                    ' If golongan_aktif has no ".", InStr returns 0 and Strings.Left gets length
                    ' -1, which throws. Resume Next skips such lines and leaves those combos
                    ' unset.
                    On Error Resume Next
                    Me.CkGajiPokok.Tag = DtTable.Rows(0).Item("golongan_aktif").ToString
                    ' For example, golongan_aktif "3.b.12" gives CbA "3", CbB "b" (one character
                    ' after the first dot), CbC.Tag "b.12", and then CbC.Text "12" (the part after
                    ' the next dot).
                    Me.CbA.Text = Strings.Left(Me.CkGajiPokok.Tag, InStr(Me.CkGajiPokok.Tag, ".") - 1)
                    Me.CbB.Text = Mid(Me.CkGajiPokok.Tag, InStr(Me.CkGajiPokok.Tag, ".") + 1, 1) 'Guna Menggambil nilai
                    Me.CbC.Tag = Mid(Me.CkGajiPokok.Tag, InStr(Me.CkGajiPokok.Tag, ".") + 1, Len(Me.CkGajiPokok.Tag))
                    Me.CbC.Text = Mid(Me.CbC.Tag, InStr(Me.CbC.Tag, ".") + 1, Len(Me.CbC.Tag))
                    Me.TXtGajiPokok.Text = ValueMoney(DtTable.Rows(0).Item("gaji_pokok").ToString)

                End If

                Me.CbAgama.Text = DtTable.Rows(0).Item("agama").ToString
                Me.CbStatusSosial.Text = DtTable.Rows(0).Item("status_sosial").ToString
                Me.CmbJenisKelamin.Text = DtTable.Rows(0).Item("jekel").ToString
                Me.CkBUP.Checked = UCase(DtTable.Rows(0).Item("ck_bup").ToString) = "TRUE"
                Me.CbBUP.Text = DtTable.Rows(0).Item("bup").ToString
                ' The BUP date pickers show their checkbox state from CkBUP, the same as STBUP
                ' does when CkBUP is toggled.
                Me.DtBUPAwal.Checked = Me.CkBUP.Checked
                Me.DtBupAkhir.Checked = Me.CkBUP.Checked
                ' These come after tgl_lahir and bup, whose handlers rewrite both BUP dates, so
                ' the saved values are the ones that remain.
                If Not IsDBNull(DtTable.Rows(0).Item("bup_awal")) Then Me.DtBUPAwal.Value = DtTable.Rows(0).Item("bup_awal").ToString
                If Not IsDBNull(DtTable.Rows(0).Item("bup_akhir")) Then Me.DtBupAkhir.Value = DtTable.Rows(0).Item("bup_akhir").ToString
                Me.CmbFaultasLain.Text = DtTable.Rows(0).Item("fakultas").ToString
                Me.cmbProdi.Text = DtTable.Rows(0).Item("prodi").ToString
                ' The Tag is set before Checked because CkPegawai_CheckedChanged uses the Tag for
                ' the tooltip. The form is not yet visible, so no InputBox appears while loading.
                Me.CkPegawai.Tag = DtTable.Rows(0).Item("ket_nonaktif").ToString
                ' The stored "True"/"False" string is converted to Boolean implicitly. Any other
                ' text would throw here.
                Me.CkPegawai.Checked = DtTable.Rows(0).Item("st_peg").ToString

                ' RunWorkerAsync throws if the worker is still busy, so this loop pumps messages
                ' until a previous image load ends.
                Do While Me.ProgresLogo.IsBusy : Application.DoEvents() : Loop
                Me.ProgresLogo.WorkerReportsProgress = True
                ' The worker starts before ShowDialog, and its handler waits for the window handle
                ' that ShowDialog creates.
                Me.ProgresLogo.RunWorkerAsync()
                ShowDialog()
            End If
        End If
        FrmHome.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Parses the "#A#B" list that Button1_Click builds and ticks each grid row whose second cell
    ''' equals an item. It then recurses on the remaining text.
    ''' </summary>
    Sub CekData(ByVal VL As String)
        Dim Nilai As String

        ' Example: VL "#A#B" gives Nilai "A", ticks row A, removes "#A" and leaves "#B". The next
        ' call ticks B, leaves "", and the call after that stops because there is no "#".
        If InStr(VL, "#") > 0 Then
            Nilai = Mid(VL, InStr(VL, "#") + 1, Len(VL))
            If InStr(Nilai, "#") = 0 Then
                ' This is the last item: Mid from 1 over the full length keeps Nilai unchanged.
                Nilai = Mid(Nilai, 1, Len(Nilai))
            Else
                Nilai = Mid(Nilai, 1, InStr(Nilai, "#") - 1)
            End If

            ' Matches use the grid's display text, so a stored item with no matching JL row is
            ' silently not ticked.
            For N = 0 To DataGridView1.Rows.Count - 1
                If DataGridView1.Rows(N).Cells(1).Value = Nilai Then DataGridView1.Rows(N).Cells(0).Value = True
            Next
            Nilai = "#" + Nilai
            Nilai = Replace(VL, Nilai, "")
            ' VL already contained "#" to get here, so this recursion always runs once more. It
            ' ends when the reduced string holds no "#".
            If InStr(VL, "#") > 0 Then CekData(Nilai)
        End If

    End Sub
    Private Sub FrmPegawai_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub
    Private Sub FrmPegawai_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackgroundImage = My.Resources.resize_img
    End Sub
    ''' <summary>
    ''' Enables the BUP years combo and sets both BUP date pickers' checkboxes to the same state.
    ''' </summary>
    Public Sub STBUP(ByVal St As Boolean)
        Me.CbBUP.Enabled = St
        Me.DtBUPAwal.Checked = St
        Me.DtBupAkhir.Checked = St
    End Sub


    ''' <summary>
    ''' Resets the form to an empty record. It is called before each open and after each insert, so
    ''' the form can take the next entry.
    ''' </summary>
    Public Sub Bersih()
        TxtNamaLengkap.Clear()
        CkPegawai.Checked = True
        TXTNIPP.Clear()
        TxtKAREPG.Clear()
        TxtNIDN.Clear()
        Me.TxtKAREPG.Clear()
        Me.TxtEmail.Clear()
        Me.TxtKotaLahir.Clear()
        Me.TxtNPWP.Clear()
        ' The default birth date is 20 years before the server date. Its ValueChanged handler also
        ' reseeds the BUP dates.
        Me.DtTglLahir.Value = DateAdd(DateInterval.Year, -20, Tanggal_Server)
        Me.TxtAlamat.Clear()
        Me.TxtNoTelpon.Clear()
        Me.CkBUP.Checked = False
        Me.DtBUPAwal.Checked = True
        Me.DtBupAkhir.Checked = True
        Me.DTKGBYAD.Checked = False
        Me.DTTglPAngkatYAD.Checked = False
        Me.TXtGajiPokok.Text = 0
        Me.TxtKet.Text = ""
        Me.CkGajiPokok.Checked = False
        ' With the salary flag off, this disables the three grade combos and clears CbA.
        Cekvalue(Me.CkGajiPokok.Checked)
        ComboADD(Me.CbAgama, "AG")
        ComboADD(Me.CbBUP, "BP")
        ComboADD(Me.CbStatusSosial, "SS")
        ComboADD(Me.CmbJenisKelamin, "JK")
        ComboADD(Me.cmbProdi, "PR")
        ComboADD(Me.CmbFaultasLain, "FK")
        ' The grade lists are loaded only the first time, because AddGolongan returns at once once
        ' CmbGolongan has items.
        AddGolongan()
        Me.CbA.SelectedIndex = -1
        Me.CbB.Items.Clear()
        Me.CbC.Items.Clear()
        Me.TXtGajiPokok.Text = 0
        Me.TxtNamaLengkap.Select()
        Hapus_Gambar(Me.Img)
        Me.Img.ContextMenuStrip = Me.KlikKananIMG
        STBUP(Me.CkBUP.Checked)
        Me.DataGridView1.Rows.Clear()
        Me.cmbProdi.Text = ""
        Me.CmbFaultasLain.Text = ""

        ' Each si_pendukung value of type JL becomes an unticked grid row. The row tag keeps the
        ' same text.
        If SqlDaAdapter("SELECT si_pendukung.values as dt FROM `si_pendukung` WHERE jenis='JL'", "NULL") = True Then
            For n = 0 To DtTable.Rows.Count - 1
                Me.DataGridView1.Rows.Add(False, DtTable.Rows(n).Item("dt").ToString)
                Me.DataGridView1.Rows(n).Tag = DtTable.Rows(n).Item("dt").ToString
            Next
        End If
        ' If the grid has no rows, CurrentCell is Nothing and the next line would throw. Resume
        ' Next ignores that.
        On Error Resume Next
        Me.DataGridView1.CurrentCell.Selected = False
    End Sub
    ''' <summary>
    ''' CmbGolongan and CmbGaji are filled in parallel, so a grade's index in one is the index of
    ''' its nominal in the other.
    ''' </summary>
    Public Sub AddGolongan()
        If Me.CmbGolongan.Items.Count = 0 Then
            Me.CbA.Items.Clear()
            Me.CbB.Items.Clear()
            Me.CbC.Items.Clear()
            If (SqlDaAdapter("SELECT nominal,golongan FROM `si_gaji_pkok` ORDER by  golongan ASc", "gol")) = True Then
                For n = 0 To DtTable.Rows.Count - 1
                    Me.CmbGolongan.Tag = DtTable.Rows(n).Item("golongan").ToString
                    Me.CmbGolongan.Items.Add(Me.CmbGolongan.Tag)
                    Me.CmbGaji.Items.Add(DtTable.Rows(n).Item("nominal").ToString)
                    ' Only the first segment that differs from the last one added is put in CbA.
                    ' This removes duplicates because the query sorts by golongan, for example
                    ' "3.a.1","3.a.2","4.a.1" adds "3" and then "4".
                    If Me.CbA.Tag <> Strings.Left(Me.CmbGolongan.Tag, InStr(Me.CmbGolongan.Tag, ".") - 1) Then
                        Me.CbA.Tag = Strings.Left(Me.CmbGolongan.Tag, InStr(Me.CmbGolongan.Tag, ".") - 1)
                        Me.CbA.Items.Add(Me.CbA.Tag)
                    End If
                Next
            End If
        End If

    End Sub
    Private Sub DtTubelAwal_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        sender.Checked = Me.CkGajiPokok.Checked
    End Sub

    Private Sub HapusFotoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HapusFotoToolStripMenuItem.Click
        Hapus_Gambar(Me.Img)
    End Sub
    Private Sub CariFotoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CariFotoToolStripMenuItem.Click
        ' The file prefix is built from the employee type, for example "PEG." followed by the
        ' upper-cased JenisData.
        BUkaGambar(Me.Img, "PEG." + UCase(JenisData))
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Me.TxtNamaLengkap.Text.Trim = "" Then PesanTidakBolehKosong("Nama lengkap") : Me.TxtNamaLengkap.Select() : Exit Sub
        ' Collects the ticked grid rows as "#X#Y", which is the format CekData parses back when a
        ' record is loaded.
        Me.DataGridView1.Tag = ""
        For n = 0 To Me.DataGridView1.Rows.Count - 1
            ' The checkbox cell value is compared with the string "True", and VB converts a
            ' Boolean True to that string.
            If Me.DataGridView1.Rows(n).Cells(0).Value = "True" Then Me.DataGridView1.Tag = Me.DataGridView1.Tag & "#" & Me.DataGridView1.Rows(n).Cells(1).Value
        Next

        ' Me.Tag was set to True by TambahData and to False by CariUbah.
        If Me.Tag = True Then
            SImpan()
        Else
            Ubah()
        End If
    End Sub
    Sub SImpan()
        If Konfirmasi("simpan") = True Then
            ' Boolean flags are stored through ToString as "True"/"False", and the date pickers go
            ' through ReplaceTangganentry. The username column gets the NIDN text, and the
            ' password column gets PasswordAwal().
            If ExecuteNonQuery("INSERT into si_pegawai (jenis,nip,nama_lengakap	,st_peg,nidn_nidk,	nik_karpeg,jekel,	status_sosial,npwp,agama,ket_cuti,tgl_lahir,kota_lahir,alamat,no_telpon,	email,bup,bup_awal,bup_akhir,ck_kgb,kgb_yad,ck_pangkat,	pangkat_yad,id_opt,	last_update,unit_kerja,	img,ck_bup,ket_nonaktif,ck_gaji_pokok,golongan_aktif,gaji_pokok,keteragan,	username,	password,pekerjaan_lain_lain,fakultas,prodi) values ('" + JenisData + "','" + KarakterInjection(TxtNIDN.Text) + "','" + KarakterInjection(TxtNamaLengkap.Text) + "','" + CkPegawai.Checked.ToString + "','" + KarakterInjection(TxtNIDN.Text) + "','" + KarakterInjection(TxtKAREPG.Text) + "','" + KarakterInjection(CmbJenisKelamin.Text) + "','" + KarakterInjection(CbStatusSosial.Text) + "','" + KarakterInjection(TxtNPWP.Text) + "','" + KarakterInjection(CbAgama.Text) + "','" + KarakterInjection(TxtCuti.Text) + "','" + ReplaceTangganentry(DtTglLahir.Value) + "','" + KarakterInjection(TxtKotaLahir.Text) + "','" + KarakterInjection(TxtAlamat.Text) + "','" + KarakterInjection(TxtNoTelpon.Text) + "','" + KarakterInjection(TxtEmail.Text) + "','" + KarakterInjection(CbBUP.Text) + "','" + ReplaceTangganentry(Me.DtBUPAwal.Value) + "','" + ReplaceTangganentry(Me.DtBupAkhir.Value) + "','" + Me.DTKGBYAD.Checked.ToString + "','" + ReplaceTangganentry(Me.DTKGBYAD.Value) + "','" + Me.DTTglPAngkatYAD.Checked.ToString + "','" + ReplaceTangganentry(Me.DTTglPAngkatYAD.Value) + "','" + ID_User + "','" + ReplaceTangganentry(Tanggal_Server) + "','" + UnitKerja + "','" + Nama_File_Gambar + "','" + Me.CkBUP.Checked.ToString + "','" + KarakterInjection(Me.CkPegawai.Tag) + "','" + Me.CkGajiPokok.Checked.ToString + "','" + KarakterInjection(Me.CmbGolongan.Text) + "','" + CStr(ValueNumeric(Me.TXtGajiPokok.Text)) + "','" + KarakterInjection(Me.TxtKet.Text) + "','" + KarakterInjection(Me.TxtNIDN.Text) + "','" + PasswordAwal() + "','" + KarakterInjection(Me.DataGridView1.Tag) + "','" + KarakterInjection(Me.CmbFaultasLain.Text) + "','" + KarakterInjection(Me.cmbProdi.Text) + "')") = True Then
                ' A non-empty local path means a photo was chosen. Its name is already in the img
                ' column, so the upload comes after the row exists.
                If Lokasi_File_gambar <> "" Then

                    If MsgBox("Data pegawai " + JenisData + " berhasil ditambahkan, kami akan melanjutkan proses upload foto pegawai ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Konfirmasi") = MsgBoxResult.Yes Then

                        Do While Me.ProgresUploadLogo.IsBusy : Application.DoEvents() : Loop
                        Me.ProgresUploadLogo.WorkerReportsProgress = True
                        Me.ProgresUploadLogo.RunWorkerAsync()
                        ' Timer1 polls LDG while FrmLoading blocks as a modal dialog. The timer
                        ' closes it when the upload reports a result.
                        Timer1.Enabled = True
                        FrmLoading.ShowDialog()
                    End If
                Else
                    MsgBox("Data pegawai " + JenisData + " berhasil ditambahkan!", MsgBoxStyle.Information, "Pesan")

                End If

                ' The insert form stays open and is cleared for another entry. Ubah closes its
                ' form instead.
                Bersih()
            End If
        End If
    End Sub
    Sub Ubah()
        If Konfirmasi("update") = True Then

            ' The row is found by the aiu key that CariUbah stored in TxtNamaLengkap.Tag.
            If ExecuteNonQuery("update si_pegawai set prodi='" + KarakterInjection(Me.cmbProdi.Text) + "', fakultas='" + KarakterInjection(Me.CmbFaultasLain.Text) + "', pekerjaan_lain_lain='" + KarakterInjection(DataGridView1.Tag) + "',ck_gaji_pokok='" + Me.CkGajiPokok.Checked.ToString + "',golongan_aktif='" + KarakterInjection(Me.CmbGolongan.Text) + "',gaji_pokok='" + CStr(ValueNumeric(Me.TXtGajiPokok.Text)) + "',keteragan='" + KarakterInjection(Me.TxtKet.Text) + "',nip='" + KarakterInjection(Me.TXTNIPP.Text) + "',ket_nonaktif='" + KarakterInjection(Me.CkPegawai.Tag) + "',nama_lengakap='" + KarakterInjection(TxtNamaLengkap.Text) + "',st_peg='" + CkPegawai.Checked.ToString + "',nidn_nidk='" + KarakterInjection(TxtNIDN.Text) + "',nik_karpeg='" + KarakterInjection(TxtKAREPG.Text) + "',jekel='" + KarakterInjection(CmbJenisKelamin.Text) + "',status_sosial='" + KarakterInjection(CbStatusSosial.Text) + "',npwp='" + KarakterInjection(TxtNPWP.Text) + "',agama='" + KarakterInjection(CbAgama.Text) + "',ket_cuti='" + KarakterInjection(TxtCuti.Text) + "',tgl_lahir='" + ReplaceTangganentry(Me.DtTglLahir.Value) + "',kota_lahir='" + KarakterInjection(TxtKotaLahir.Text) + "',alamat='" + KarakterInjection(TxtAlamat.Text) + "',no_telpon='" + KarakterInjection(TxtNoTelpon.Text) + "',email='" + KarakterInjection(TxtEmail.Text) + "',bup='" + KarakterInjection(CbBUP.Text) + "',bup_awal='" + ReplaceTangganentry(Me.DtBUPAwal.Value) + "',bup_akhir='" + ReplaceTangganentry(Me.DtBupAkhir.Value) + "',ck_kgb='" + Me.DTKGBYAD.Checked.ToString + "',kgb_yad='" + ReplaceTangganentry(Me.DTKGBYAD.Value) + "',ck_pangkat='" + Me.DTTglPAngkatYAD.Checked.ToString + "',pangkat_yad='" + ReplaceTangganentry(Me.DTTglPAngkatYAD.Value) + "',last_update='" + ReplaceTangganentry(Tanggal_Server) + "',img='" + Nama_File_Gambar + "',ck_bup='" + Me.CkBUP.Checked.ToString + "' where aiu='" + KarakterInjection(Me.TxtNamaLengkap.Tag) + "'") = True Then

                If Lokasi_File_gambar <> "" Then
                    If MsgBox("Data pegawai " + JenisData + " berhasil diubah, kami akan melanjutkan proses upload foto pegawai ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Konfirmasi") = MsgBoxResult.Yes Then
                        Do While Me.ProgresUploadLogo.IsBusy : Application.DoEvents() : Loop
                        Me.ProgresUploadLogo.WorkerReportsProgress = True
                        Me.ProgresUploadLogo.RunWorkerAsync()
                        Timer1.Enabled = True
                        FrmLoading.ShowDialog()
                    End If
                Else
                    MsgBox("Data pegawai " + JenisData + " berhasil diubah!", MsgBoxStyle.Information, "Pesan")
                End If
                ' When an upload was started, FrmLoading.ShowDialog has already returned by this
                ' point, so closing here does not cut the upload dialog short.
                Me.Close()
            End If
        End If
    End Sub
    Private Sub ProgresUploadLogo_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles ProgresUploadLogo.DoWork
        ' Runs on a worker thread. Lokasi_File_gambar is the local source path, and
        ' Nama_File_Gambar is the name written to the img column.
        UploadFileApps(Lokasi_File_gambar, Nama_File_Gambar)
    End Sub

    Private Sub ProgresLogo_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles ProgresLogo.DoWork
        ' Mono's X11 driver hangs when a worker thread touches controls: run on the form's, once its window is made (Mono makes it anew at each ShowDialog).
        If InvokeRequired OrElse Not IsHandleCreated Then Threading.SpinWait.SpinUntil(Function() IsHandleCreated) : Invoke(New System.ComponentModel.DoWorkEventHandler(AddressOf ProgresLogo_DoWork), sender, e) : Exit Sub
        Me.Img.Cursor = Cursors.WaitCursor
        If Nama_File_Gambar = "" Then
            Hapus_Gambar(Me.Img)
        Else
            On Error Resume Next
            ' The image is fetched from Domain + "file_apps/" + the stored name. If the download
            ' or decode fails, Resume Next leaves the picture box as Bersih left it.
            Me.Img.Image = New System.Drawing.Bitmap(New IO.MemoryStream(New Net.WebClient().DownloadData(Domain + "file_apps/" + Nama_File_Gambar)))
            Me.Img.SizeMode = PictureBoxSizeMode.StretchImage
        End If
        Me.Img.Cursor = Cursors.Default
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' LDG 1 means success and 2 means failure. Any other value keeps the timer ticking until
        ' one of these arrives.
        If LDG = 1 Then
            Timer1.Enabled = False
            FrmLoading.Close()
            MsgBox("FIle " + Nama_File_Gambar + " berhasil di upload !", MsgBoxStyle.Information, "Pesan")
            ' In edit mode the form closes after the upload result. In insert mode it stays open
            ' and cleared.
            If Me.Tag = False Then Me.Close()
        ElseIf LDG = 2 Then
            Timer1.Enabled = False
            FrmLoading.Close()
            MsgBox("FIle " + Nama_File_Gambar + " gagal di upload, silahkan coba lagi !", MsgBoxStyle.Exclamation, "Pesan")
            If Me.Tag = False Then Me.Close()
        End If
    End Sub
    Sub SetBUP()
        ' The end date is the start date plus Val(CbBUP.Text) years. For example, "58" with a
        ' start in year Y gives year Y+58, and non-numeric text gives 0 years, so both dates are
        ' the same.
        Me.DtBupAkhir.Value = DateAdd(DateInterval.Year, Val(Me.CbBUP.Text), Me.DtBUPAwal.Value)
    End Sub
    Private Sub CbBUP_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbBUP.SelectedIndexChanged
        ' The BUP period starts at the birth date, so a new BUP value recomputes the end date from
        ' it.
        DtBUPAwal.Value = DtTglLahir.Value
        SetBUP()
    End Sub

    Private Sub DtBUPAwal_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DtBUPAwal.ValueChanged
        SetBUP()
    End Sub
    Private Sub DtTglLahir_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DtTglLahir.ValueChanged
        ' Changing this value fires DtBUPAwal_ValueChanged, which calls SetBUP again. The explicit
        ' call below gives the same result.
        DtBUPAwal.Value = DtTglLahir.Value
        SetBUP()
    End Sub
    Private Sub CkPegawai_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CkPegawai.CheckedChanged

        If Me.CkPegawai.Checked = False Then
            ' The prompt shows only while the form is visible, so Bersih and CariUbah can set the
            ' flag without asking. The previous reason is offered as the default.
            If Me.Visible Then Me.CkPegawai.Tag = InputBox("Silahkan tuliskan keterngan pegawai nonaktif ", "Status Nonaktif", Me.CkPegawai.Tag)
            Me.ToolTip1.SetToolTip(Me.CkPegawai, Me.CkPegawai.Tag)
        End If
    End Sub

    Private Sub TXtGajiPokok_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TXtGajiPokok.KeyPress
        ' Any key not listed in KarekterAngka is swallowed, so the salary box takes only those
        ' characters.
        If KarekterAngka.IndexOf(e.KeyChar) = -1 Then e.Handled = True

    End Sub

    Private Sub TextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.Click
        Me.TxtKet.Select()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Me.TxtKet.Select()
    End Sub

    Private Sub Label34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label34.Click
        Me.TxtKet.Select()
    End Sub

    Private Sub CmbGolongan_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbGolongan.SelectedIndexChanged
        ' The salary is read from CmbGaji at the same index as the chosen grade. This relies on
        ' the two lists being filled in parallel by AddGolongan.
        Me.TXtGajiPokok.Text = ValueMoney(Me.CmbGaji.Items.Item(Me.CmbGolongan.SelectedIndex))
    End Sub
    Private Sub CbA_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbA.SelectedIndexChanged
        ' Choosing a first segment clears the lower levels and the salary, so a stale grade cannot
        ' stay selected.
        Me.CbB.Items.Clear()
        Me.CbC.Items.Clear()
        Me.TXtGajiPokok.Text = 0
        ' CbA.Tag is reused here as "last second-segment letter added", which removes consecutive
        ' duplicates in the sorted list.
        Me.CbA.Tag = ""
        Me.CbA.Tag = ""
        For n = 0 To Me.CmbGolongan.Items.Count - 1
            Me.CmbGolongan.Tag = Me.CmbGolongan.Items.Item(n)
            ' For example, with items "3.a.1","3.a.2","3.b.1" and CbA "3", CbB gets "a" and then
            ' "b".
            If Me.CbA.Text = Strings.Left(Me.CmbGolongan.Tag, InStr(Me.CmbGolongan.Tag, ".") - 1) Then
                Me.CbB.Tag = Mid(Me.CmbGolongan.Tag, InStr(Me.CmbGolongan.Tag, ".") + 1, Len(Me.CmbGolongan.Tag))
                If Me.CbA.Tag <> Strings.Left(Me.CbB.Tag, 1) Then
                    Me.CbB.Items.Add(Strings.Left(Me.CbB.Tag, 1))
                    Me.CbA.Tag = Strings.Left(Me.CbB.Tag, 1)
                End If
            End If

        Next
    End Sub
    Private Sub CbB_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbB.SelectedIndexChanged
        Me.CbC.Items.Clear()
        ' CbC.Tag holds the prefix to match, for example "3.a". Each item's text up to one
        ' character past the first dot is compared with it.
        Me.CbC.Tag = Me.CbA.Text + "." + Me.CbB.Text
        Dim Passangers As New ArrayList

        For n = 0 To Me.CmbGolongan.Items.Count - 1
            Me.CmbGolongan.Tag = Me.CmbGolongan.Items.Item(n)
            Me.CbB.Tag = Strings.Left(Me.CmbGolongan.Tag, InStr(Me.CmbGolongan.Tag, ".") + 1)
            If Me.CbB.Tag = Me.CbC.Tag Then

                ' The third segment starts three characters after the first dot, which assumes a
                ' one-character second segment. For example, "3.a.12" gives "12".
                Me.CbB.Tag = Mid(Me.CmbGolongan.Tag, InStr(Me.CmbGolongan.Tag, ".") + 3, Len(Me.CmbGolongan.Tag))
                Me.CbC.Items.Add(Me.CbB.Tag)
            End If
        Next
    End Sub
    Private Sub CbC_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbC.SelectedIndexChanged
        Me.CbC.Tag = Me.CbA.Text + "." + Me.CbB.Text + "." + Me.CbC.Text
        ' The three parts rebuild the full grade, for example "3.a.12". Saving reads
        ' CmbGolongan.Text as golongan_aktif.
        Me.CmbGolongan.Text = Me.CbC.Tag

    End Sub
    Sub Cekvalue(ByVal Sta As Boolean)
        Me.CbA.Enabled = Sta
        Me.CbB.Enabled = Sta
        Me.CbC.Enabled = Sta
        ' Clearing CbA's selection fires its handler when a grade was selected, which empties CbB,
        ' CbC and the salary.
        Me.CbA.SelectedIndex = -1
    End Sub
    Private Sub CkGajiPokok_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CkGajiPokok.CheckedChanged
        Cekvalue(Me.CkGajiPokok.Checked)
    End Sub

    Private Sub CkBUP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CkBUP.CheckedChanged
        STBUP(Me.CkBUP.Checked)
    End Sub
    Private Sub TXTNIPP_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXTNIPP.TextChanged
        ' The text turns green only at exactly 18 characters. It is colored, not blocked, so other
        ' lengths can still be saved.
        If Len(TXTNIPP.Text) <> 18 Then
            TXTNIPP.ForeColor = Color.Red
        Else
            TXTNIPP.ForeColor = Color.Green
        End If
    End Sub


End Class
