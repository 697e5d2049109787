' Loads one employee row from si_pegawai into this detail form and shows the form modally. Detail
' first calls Bersih so that nothing from an earlier record is left, then fills the text boxes
' with formatted values. It starts the ProgresLogo worker to fetch the photo and sets which
' editing controls are enabled through BlokTOmbol. The photo is downloaded from Domain plus
' "file_apps/" plus the stored file name and decoded on the form's thread. The completion handler
' then shows the photo or clears it. While the form is open, RunTEXT scrolls the window title one
' character per tick, and FormClosing stops it.
Imports System.IO

Partial Public Class FrmDetailPegawaiMaster
    Inherits System.Windows.Forms.Form

    Sub Detail(ByVal Id As Integer, ByVal ST As Boolean)
        FrmHome.Cursor = Cursors.WaitCursor

        Bersih()
        ' home_base is the si_perguruan_tinggi name whose aiu equals the employee's unit_kerja;
        ' IFNULL falls back to 'Unit-Pusat' when no such row exists. When the call returns True,
        ' the code reads the result from DtTable.
        If SS_001_Database.SqlDaAdapter("select 	unit_kerja,jenis,golongan_aktif,gaji_pokok,ck_gaji_pokok,keteragan,ck_bup,IFNULL((SELECT si_perguruan_tinggi.nama FROM si_perguruan_tinggi WHERE si_perguruan_tinggi.aiu=si_pegawai.unit_kerja),'Unit-Pusat') as home_base,jenis,nip,nama_lengakap	,st_peg,nidn_nidk,	nik_karpeg,jekel,	status_sosial,npwp,agama,ket_cuti,tgl_lahir,kota_lahir,alamat,no_telpon,	email,bup,bup_awal,bup_akhir,ck_kgb,kgb_yad,ck_pangkat,	pangkat_yad,	id_opt,	last_update,unit_kerja,	img from si_pegawai where aiu='" & Id & "'", "tb") = True Then

            If DtTable.Rows.Count = 0 Then
                MsgBox("Maaf, data pegawai honorer tidak kami temukan!", MsgBoxStyle.Information, "Pesan")
            Else
                ' These three values go into form-level fields as well as the title, so they
                ' outlive the DtTable contents.
                Homebase = DtTable.Rows(0).Item("home_base").ToString
                Jenis = DtTable.Rows(0).Item("jenis").ToString
                Unit = DtTable.Rows(0).Item("unit_kerja").ToString

                ' Tag keeps the unrotated title, because RunTEXT only rewrites Text; the trailing
                ' " | " separates the end of the title from its start while it scrolls.
                Me.Tag = My.Application.Info.Title & " | Detail Pegawai |  Unit Kerja : " & Homebase & " | "
                Text = Me.Tag
                TxtNamaLengkap.Text = DtTable.Rows(0).Item("nama_lengakap").ToString
                IDPEG = Id
                TxtCuti.Text = DtTable.Rows(0).Item("ket_cuti").ToString
                Nama_File_Gambar = DtTable.Rows(0).Item("img").ToString
                ' Assigning the string to a Boolean relies on VB's implicit conversion, which
                ' accepts "True"/"False" text.
                CkPegawai.Checked = DtTable.Rows(0).Item("st_peg").ToString

                TXTNIPP.Text = DtTable.Rows(0).Item("nip").ToString
                TxtKAREPG.Text = DtTable.Rows(0).Item("nik_karpeg").ToString
                TxtNIDN.Text = DtTable.Rows(0).Item("nidn_nidk").ToString
                TxtKAREPG.Text = DtTable.Rows(0).Item("nik_karpeg").ToString
                TxtEmail.Text = DtTable.Rows(0).Item("email").ToString
                TxtKotaLahir.Text = DtTable.Rows(0).Item("kota_lahir").ToString
                TxtNPWP.Text = DtTable.Rows(0).Item("npwp").ToString
                ' CDate parses the value's string form under the current culture before it is
                ' reformatted.
                TxtTglLahir.Text = ReplaceTanggalViewDD(CDate(DtTable.Rows(0).Item("tgl_lahir").ToString))

                TxtAlamat.Text = DtTable.Rows(0).Item("alamat").ToString
                TxtNoTelpon.Text = DtTable.Rows(0).Item("no_telpon").ToString
                TxtCuti.Text = DtTable.Rows(0).Item("ket_cuti").ToString
                TxtKet.Text = DtTable.Rows(0).Item("keteragan").ToString

                ' Each ck_ flag is compared as text, so only the exact string "False" shows the
                ' BLM marker in red. Any other value, including an empty one, takes the date
                ' branch.
                If DtTable.Rows(0).Item("ck_kgb").ToString = "False" Then
                    TxtKGBYAd.Text = BLM
                    TxtKGBYAd.ForeColor = Color.Red
                Else
                    ' The period is shown as two years ending at kgb_yad: for kgb_yad on 1 April
                    ' of year Y, the text reads 1 April of Y-2 s/d 1 April of Y.
                    TxtKGBYAd.Text = ReplaceTanggalReport(DateAdd(DateInterval.Year, -2, CDate(DtTable.Rows(0).Item("kgb_yad").ToString))) & " s/d " & ReplaceTanggalReport(CDate(DtTable.Rows(0).Item("kgb_yad").ToString))
                    TxtKGBYAd.ForeColor = Color.Black
                End If

                If DtTable.Rows(0).Item("ck_gaji_pokok").ToString = "False" Then
                    TxtGaji.Text = BLM
                    TxtGaji.ForeColor = Color.Red
                Else
                    ' Shows the grade and the basic salary together, for example
                    ' "<golongan_aktif>, Rp. <gaji_pokok>", with the amount formatted by
                    ' ValueMoney.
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


                ' Unlike the three checks above, this one ignores case, so "false" also counts as
                ' unset.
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


                ' RunWorkerAsync raises InvalidOperationException while a previous run is still
                ' busy. DoEvents keeps messages pumping so that run's completion, which is raised
                ' on this thread, can finish.
                Do While ProgresLogo.IsBusy : Application.DoEvents() : Loop

                ProgresLogo.WorkerReportsProgress = True
                Img.Cursor = Cursors.WaitCursor
                ProgresLogo.RunWorkerAsync()

                Img.Select()
                ' Both counters start at zero each time the load timer is switched on.
                NummberLoad = 0
                STLoad = 0
                TimmerLoad.Enabled = True

                BlokTOmbol(ST)
                ' ShowDialog blocks here until the form closes; worker completion and timer ticks
                ' still run inside its message loop.
                ShowDialog()

            End If
        End If
        FrmHome.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' STA = True enables and False disables every listed control: picture boxes and buttons go
    ''' through Block32_Tombol, and menu items get Enabled set directly.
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
    ''' <summary>
    ''' Resets every field, grid and history section before a record is loaded. CkPegawai and
    ''' CkSuami return to checked, and the window is maximized.
    ''' </summary>
    Sub Bersih()
        TxtNamaLengkap.Clear()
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

        'Riwayat
        Gol_DgData.Rows.Clear()
        Jab_DgData.Rows.Clear()
        Dik_DgData.Rows.Clear()
        Tubel_DgData.Rows.Clear()


        Bersih_Pendidikan()
        BersihGolongan()
        Bersihjabatan()
        BersihDiklat()
        BersihTubel()

        WindowState = FormWindowState.Maximized
    End Sub
    ''' <summary>
    ''' Stops the title scroll; Load switches it on again, so each showing starts it afresh.
    ''' </summary>
    Private Sub FrmDetailPegawai_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        RunTEXT.Enabled = False
    End Sub
    Private Sub FrmDetailPegawai_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Close()
        End If
    End Sub
    ''' <summary>
    ''' TopMost keeps the detail form above other windows. PictureBox7 is shown only when HakAkses
    ''' equals "DOSEN", compared without case.
    ''' </summary>
    Private Sub FrmDetailPegawai_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TopMost = True
        PictureBox6.Image = Nothing
        BackgroundImage = My.Resources.resize_img
        RunTEXT.Enabled = True
        If UCase(HakAkses) = "DOSEN" Then
            PictureBox7.Visible = True
        Else
            PictureBox7.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' A right click on a record opens that row's own menu (KlikKananBaris).
    ''' </summary>
    Private Sub Grid_CellMouseDown(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) Handles Pen_DgData.CellMouseDown, Gol_DgData.CellMouseDown, Jab_DgData.CellMouseDown, Dik_DgData.CellMouseDown, Tubel_DgData.CellMouseDown, DgBerkasPegawai.CellMouseDown
        KlikKananBaris(sender, e)
    End Sub

    Private Sub ProgresLogo_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles ProgresLogo.DoWork
        ' Mono's X11 driver hangs when a worker thread touches controls: run on the form's, once its window is made (Mono makes it anew at each ShowDialog).
        If InvokeRequired OrElse Not IsHandleCreated Then Threading.SpinWait.SpinUntil(Function() IsHandleCreated) : Invoke(New System.ComponentModel.DoWorkEventHandler(AddressOf ProgresLogo_DoWork), sender, e) : Exit Sub
        ' With no file name, a Nothing result makes the completion handler clear the photo.
        If Nama_File_Gambar = "" Then
            e.Result = Nothing
        Else
            ' If the download or the image decode fails, the rest is skipped and no image is
            ' handed on, so the photo is cleared when the worker completes.
            On Error Resume Next
            Dim urlAddress As String = Domain & "file_apps/" & Nama_File_Gambar
            Dim webClient As System.Net.WebClient = New System.Net.WebClient
            Dim imageBte As Byte() = webClient.DownloadData(urlAddress)
            webClient.Dispose()
            Dim ms As IO.MemoryStream = New MemoryStream(imageBte)
            ' The MemoryStream is left open, because a Bitmap built from a stream needs that
            ' stream for its whole lifetime.
            e.Result = New Bitmap(ms)
        End If
    End Sub

    Private Sub ProgresLogo_Selesai(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles ProgresLogo.RunWorkerCompleted
        ' Error is tested first, and AndAlso skips the Result read, because reading Result after a
        ' failed run throws instead of returning a value.
        If e.Error Is Nothing AndAlso e.Result IsNot Nothing Then
            Img.Image = CType(e.Result, Image)
            Img.SizeMode = PictureBoxSizeMode.StretchImage
        Else
            Hapus_Gambar(Img)
        End If
        Img.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Each tick moves the title's first character to its end, so "AB | " becomes "B | A"; On Error
    ''' Resume Next skips any string error.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunTEXT.Tick
        On Error Resume Next
        Dim f As String = Microsoft.VisualBasic.Left(Text, 1)
        Dim z As String = Microsoft.VisualBasic.Right(Text, Len(Text) - 1)
        Text = z & f
    End Sub
End Class
