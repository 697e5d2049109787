' Loads one employee row from si_pegawai by its id into this form's fields and then shows the form
' modally. Detail clears the form, runs the query through SqlDaAdapter and reads the shared
' DtTable it fills. It copies each column into a control and passes the '#'-separated
' pekerjaan_lain_lain list to CekData, which ticks matching grid rows. It then starts the
' ProgresLogo worker and TimmerLoad, and uses BlokTOmbol to enable or disable the editing controls
' from the ST flag before ShowDialog blocks until the form closes.
Imports System.Data.OleDb
Imports System.ComponentModel
Imports System.Data
Partial Public Class FrmDetailPegawaiYaysan
    Inherits System.Windows.Forms.Form

    Public Sub Detail(ByVal Id As Integer, ByVal ST As Boolean)
        ' The wait cursor on FrmHome is reset only after ShowDialog returns, or straight away when
        ' the query fails or finds no row.
        FrmHome.Cursor = Cursors.WaitCursor
        Bersih()
        ' home_base comes from a subquery on si_perguruan_tinggi matching unit_kerja, and IFNULL
        ' supplies a fixed label when no row matches.
        If SqlDaAdapter("select 	prodi,fakultas,pekerjaan_lain_lain,unit_kerja,jenis,golongan_aktif,gaji_pokok,ck_gaji_pokok,keteragan,ck_bup,IFNULL((SELECT si_perguruan_tinggi.nama FROM si_perguruan_tinggi WHERE si_perguruan_tinggi.aiu=si_pegawai.unit_kerja),'Torlalio-I') as home_base,jenis,nip,nama_lengakap	,st_peg,nidn_nidk,	nik_karpeg,jekel,	status_sosial,npwp,agama,ket_cuti,tgl_lahir,kota_lahir,alamat,no_telpon,	email,bup,bup_awal,bup_akhir,ck_kgb,kgb_yad,ck_pangkat,	pangkat_yad,	id_opt,	last_update,unit_kerja,	img from si_pegawai where aiu='" & Id & "'", "tb") = True Then
            If DtTable.Rows.Count = 0 Then
                MsgBox("Maaf, data pegawai honorer tidak kami temukan!", MsgBoxStyle.Information, "Pesan")
            Else
                ' Homebase, Jenis and Unit are fields other members of the form can read after
                ' loading.
                Homebase = DtTable.Rows(0).Item("home_base").ToString
                Jenis = DtTable.Rows(0).Item("jenis").ToString
                Unit = DtTable.Rows(0).Item("unit_kerja").ToString
                Me.Tag = My.Application.Info.Title & " | Detail Pegawai | " & " Unit Kerja : " & Homebase & " | "
                Me.Text = Me.Tag
                TxtNamaLengkap.Text = DtTable.Rows(0).Item("nama_lengakap").ToString
                IDPEG = Id
                TextBox1.Text = DtTable.Rows(0).Item("ket_cuti").ToString
                Nama_File_Gambar = DtTable.Rows(0).Item("img").ToString
                ' CBool accepts only a string it can parse as a Boolean, so st_peg must hold a
                ' value such as "True" or "False", or this line throws.
                CkPegawai.Checked = CBool(DtTable.Rows(0).Item("st_peg").ToString)
                TXTNIPP.Text = DtTable.Rows(0).Item("nip").ToString
                TxtKAREPG.Text = DtTable.Rows(0).Item("nik_karpeg").ToString
                TxtNIDN.Text = DtTable.Rows(0).Item("nip").ToString
                TxtKAREPG.Text = DtTable.Rows(0).Item("nik_karpeg").ToString
                TxtEmail.Text = DtTable.Rows(0).Item("email").ToString
                TxtKotaLahir.Text = DtTable.Rows(0).Item("kota_lahir").ToString
                TxtNPWP.Text = DtTable.Rows(0).Item("npwp").ToString
                ' CDate throws on an empty or unparseable tgl_lahir; the same applies to every
                ' date column read below.
                TxtTglLahir.Text = ReplaceTanggalViewDD(CDate(DtTable.Rows(0).Item("tgl_lahir").ToString))
                TxtAlamat.Text = DtTable.Rows(0).Item("alamat").ToString
                TxtNoTelpon.Text = DtTable.Rows(0).Item("no_telpon").ToString
                TxtCuti.Text = DtTable.Rows(0).Item("prodi").ToString
                TxtKet.Text = DtTable.Rows(0).Item("keteragan").ToString
                TxtFakultas.Text = DtTable.Rows(0).Item("fakultas").ToString
                CekData(DtTable.Rows(0).Item("pekerjaan_lain_lain").ToString)
                If DtTable.Rows(0).Item("ck_kgb").ToString = "False" Then
                    TxtKGBYAd.Text = BLM
                    TxtKGBYAd.ForeColor = Color.Red
                Else
                    ' Shows a two-year window ending on kgb_yad. A due date on a given day in year
                    ' N is shown as that day in year N-2 "s/d" that day in year N.
                    TxtKGBYAd.Text = ReplaceTanggalReport(DateAdd(DateInterval.Year, -2, CDate(DtTable.Rows(0).Item("kgb_yad").ToString))) & " s/d " & ReplaceTanggalReport(CDate(DtTable.Rows(0).Item("kgb_yad").ToString))
                    TxtKGBYAd.ForeColor = Color.Black
                End If
                If DtTable.Rows(0).Item("ck_gaji_pokok").ToString = "False" Then
                    TxtGaji.Text = BLM
                    TxtGaji.ForeColor = Color.Red
                Else
                    TxtGaji.Text = DtTable.Rows(0).Item("golongan_aktif").ToString & ", Rp. " & ValueMoney(DtTable.Rows(0).Item("gaji_pokok").ToString)
                    TxtGaji.ForeColor = Color.Black
                End If
                If DtTable.Rows(0).Item("ck_pangkat").ToString = "False" Then
                    TxtpangkatYAD.Text = BLM
                    TxtpangkatYAD.ForeColor = Color.Red
                Else
                    TxtpangkatYAD.Text = ReplaceTanggalViewDD(CDate(DtTable.Rows(0).Item("pangkat_yad").ToString))
                    TxtpangkatYAD.ForeColor = Color.Black
                End If
                ' Unlike the exact "False" tests above, this comparison ignores case, so "false"
                ' also counts as unset.
                If UCase(DtTable.Rows(0).Item("ck_bup").ToString) = UCase("FALSE") Then
                    TxtBUP.Text = BLM
                    TxtBUP.ForeColor = Color.Red
                Else
                    TxtBUP.Text = DtTable.Rows(0).Item("bup").ToString & ", " & ReplaceTanggalReport(CDate(DtTable.Rows(0).Item("bup_awal").ToString)) & " s/d " & ReplaceTanggalReport(CDate(DtTable.Rows(0).Item("bup_akhir").ToString))
                    TxtBUP.ForeColor = Color.Black
                End If
                TxtAgama.Text = DtTable.Rows(0).Item("agama").ToString
                TxtstatusSosial.Text = DtTable.Rows(0).Item("status_sosial").ToString
                TxtJeniskelamin.Text = DtTable.Rows(0).Item("jekel").ToString
                ' RunWorkerAsync throws if the worker is still busy from an earlier load, so this
                ' waits for it while DoEvents keeps the UI responsive.
                Do While ProgresLogo.IsBusy : Application.DoEvents() : Loop
                ProgresLogo.WorkerReportsProgress = True
                ProgresLogo.RunWorkerAsync()
                Img.Select()
                NummberLoad = 0
                STLoad = 0
                TimmerLoad.Enabled = True
                BlokTOmbol(ST)
                ' The form is modal, so Detail does not return until the user closes it.
                Me.ShowDialog()
            End If
        End If
        FrmHome.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Reads "#"-separated values and ticks column 0 for each grid row whose column 1 equals one of
    ''' them. For "#A#B", V becomes "A" and row A is ticked. Removing "#A" leaves "#B", and the
    ''' recursive call ticks B and leaves "", which ends the recursion. Any text before the first
    ''' '#' is ignored.
    ''' </summary>
    Sub CekData(ByVal VL As String)
        If InStr(VL, "#") > 0 Then
            Dim V As String = Mid(VL, InStr(VL, "#") + 1, Len(VL))
            If InStr(V, "#") = 0 Then
                V = Mid(V, 1, Len(V))
            Else
                V = Mid(V, 1, InStr(V, "#") - 1)
            End If
            For A As Integer = 0 To DataGridView1.Rows.Count - 1
                If DataGridView1.Rows(A).Cells(1).Value = V Then DataGridView1.Rows(A).Cells(0).Value = True
            Next
            V = "#" & V
            ' Replace removes every occurrence of "#" & V, so a value listed twice is handled
            ' once.
            Dim dd As String = Replace(VL, V, "")
            If InStr(VL, "#") > 0 Then
                CekData(dd)
            End If
        End If
    End Sub
    ''' <summary>
    ''' One flag enables or disables every editing button and menu item together, so a read-only
    ''' call turns them all off at once.
    ''' </summary>
    Sub BlokTOmbol(ByVal STA As Boolean)
        Block32_Tombol(PictureBox2, STA)
        Block32_Tombol(PictureBox3, STA)
        Block32_Tombol(PictureBox4, STA)
        Block32_Tombol(BtnTambah, STA)
        Block32_Tombol(BtnUbah, STA)
        Block32_Tombol(BtnHapus, STA)
        Pen_save.Enabled = STA
        Gol_Save.Enabled = STA
        Jab_Save.Enabled = STA
        Dik_Save.Enabled = STA
        Tubel_Save.Enabled = STA
        UploadBerkasToolStripMenuItem.Enabled = STA
        SetCPNSToolStripMenuItem.Enabled = STA
        SETNOURUTToolStripMenuItem.Enabled = STA
        ToolStripMenuItem19.Enabled = STA
        UbahDataToolStripMenuItem.Enabled = STA
        HapusDataToolStripMenuItem.Enabled = STA
        ToolStripMenuItem2.Enabled = STA
        ToolStripMenuItem4.Enabled = STA
        ToolStripMenuItem6.Enabled = STA
        ToolStripMenuItem7.Enabled = STA
        ToolStripMenuItem10.Enabled = STA
        ToolStripMenuItem11.Enabled = STA
        ToolStripMenuItem15.Enabled = STA
        ToolStripMenuItem17.Enabled = STA
        ToolStripMenuItem18.Enabled = STA
        ToolStripMenuItem5.Enabled = STA
        ToolStripMenuItem6.Enabled = STA
        ToolStripMenuItem13.Enabled = STA
        ToolStripMenuItem14.Enabled = STA
        ToolStripMenuItem9.Enabled = STA
    End Sub
End Class
