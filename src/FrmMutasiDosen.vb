Imports System.Net, System.IO
Imports System.Data.OleDb
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Drawing.Printing

Imports System.Net.Security
Imports System.Security.Cryptography.X509Certificates

Public Class FrmMutasiDosen
    ''' <summary>
    ''' JenisData and UnitKerja keep the arguments of the last CariUbah call. ID_post holds the aiu
    ''' of the loaded employee row, and the update in Button1_Click targets that row.
    ''' </summary>
    Dim JenisData, UnitKerja, ID_post As String
    ''' <summary>
    ''' Clears the form, loads one si_pegawai row by aiu into the controls, starts the photo
    ''' download in the background, then shows the form modally. The wait cursor on FrmHome stays
    ''' until the dialog closes, because ShowDialog blocks.
    ''' </summary>
    Sub CariUbah(ByVal Id As String, ByVal Jenis As String, ByVal Unit As Integer, ByVal NamaPTS As String)
        JenisData = Jenis
        UnitKerja = Unit
        FrmHome.Cursor = Cursors.WaitCursor

        Call Bersih()

        Me.Tag = False
        Me.Text = "Data Pegawai " & Jenis & " " & NamaPTS

        ' The result is read from DtTable after SqlDaAdapter returns True. Only the first matching
        ' row is used.
        If SqlDaAdapter("select aiu,id_opt,keteragan,ck_gaji_pokok,ck_bup,gaji_pokok,golongan_aktif,	ket_nonaktif, jenis,nip,nama_lengakap	,st_peg,nidn_nidk,	nik_karpeg,jekel,	status_sosial,npwp,agama,ket_cuti,tgl_lahir,kota_lahir,alamat,no_telpon,	email,bup,bup_awal,bup_akhir,ck_kgb,kgb_yad,ck_pangkat,	pangkat_yad,	id_opt,	last_update,unit_kerja,	img from si_pegawai where aiu='" & Id & "'", "tb") = True Then
            If DtTable.Rows.Count = 0 Then
                MsgBox("Maaf, data pegawai tidak kami temukan!", vbOKOnly + vbInformation, "Pesan")
            Else
                TxtNamaLengkap.Text = DtTable.Rows(0).Item("nama_lengakap").ToString
                ID_post = DtTable.Rows(0).Item("aiu").ToString
                TxtNamaLengkap.Tag = Id

                ' ProgresLogo_DoWork reads this file name. An empty name means the picture is
                ' cleared instead of downloaded.
                Nama_File_Gambar = DtTable.Rows(0).Item("img").ToString


                TXTNIPP.Text = DtTable.Rows(0).Item("nip").ToString
                TxtKAREPG.Text = DtTable.Rows(0).Item("nik_karpeg").ToString
                TxtNIDN.Text = DtTable.Rows(0).Item("nidn_nidk").ToString
                TxtKAREPG.Text = DtTable.Rows(0).Item("nik_karpeg").ToString
                ComboBox1.Text = Jenis

                CbStatusSosial.Text = DtTable.Rows(0).Item("status_sosial").ToString
                CmbJenisKelamin.Text = DtTable.Rows(0).Item("jekel").ToString

                CkPegawai.Tag = DtTable.Rows(0).Item("ket_nonaktif").ToString
                ' The st_peg text is converted implicitly to Boolean, so the stored value must be
                ' text VB can convert, such as "True" or "1". Anything else raises an exception.
                CkPegawai.Checked = DtTable.Rows(0).Item("st_peg").ToString

                ' RunWorkerAsync throws if the worker is still busy from an earlier call. The loop
                ' waits for that run to end and uses DoEvents to keep processing messages
                ' meanwhile.
                Do While ProgresLogo.IsBusy : Application.DoEvents() : Loop
                ProgresLogo.WorkerReportsProgress = True
                ProgresLogo.RunWorkerAsync()

                TxtKodePTS.Select()
                Me.ShowDialog()
            End If
        End If
        FrmHome.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Resets every input and refills the two combos through ComboADD. It also removes the photo
    ''' and empties the selected PTS, so no values from the previous employee remain.
    ''' </summary>
    Sub Bersih()
        TxtNamaLengkap.Clear()
        CkPegawai.Checked = True
        TXTNIPP.Clear()
        TxtKAREPG.Clear()
        TxtNIDN.Clear()
        TxtKAREPG.Clear()
        Call ComboADD(CbStatusSosial, "SS")
        Call ComboADD(CmbJenisKelamin, "JK")


        TxtNamaLengkap.Select()

        Call Hapus_Gambar(Img)
        Call berishPTS()
    End Sub

    Private Sub ProgresLogo_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles ProgresLogo.DoWork
        ' Mono's X11 driver hangs when a worker thread touches controls: run on the form's, once its window is made (Mono makes it anew at each ShowDialog).
        If InvokeRequired OrElse Not IsHandleCreated Then Threading.SpinWait.SpinUntil(Function() IsHandleCreated) : Invoke(New System.ComponentModel.DoWorkEventHandler(AddressOf ProgresLogo_DoWork), sender, e) : Exit Sub
        Img.Cursor = Cursors.WaitCursor

        If Nama_File_Gambar = "" Then
            Call Hapus_Gambar(Img)
        Else
            ' A failed download or image decode raises no error. Execution simply continues with
            ' the following lines.
            On Error Resume Next
            ' The photo URL is Domain followed by "file_apps/" and the stored file name.
            Dim urlAddress As String = Domain & "file_apps/" & Nama_File_Gambar
            Dim img_str As New Bitmap(New System.IO.MemoryStream(New WebClient().DownloadData(urlAddress)))

            Img.Image = img_str
            Img.SizeMode = PictureBoxSizeMode.StretchImage
        End If

        Img.Cursor = Cursors.Default

    End Sub

    Private Sub FrmMutasiDosen_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        BackgroundImage = My.Resources.resize_img
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub TxtKodePTS_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtKodePTS.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter triggers the PTS lookup, and the typed code goes through KarakterInjection
            ' first.
            CariDataPTS(KarakterInjection(TxtKodePTS.Text))
        End If
    End Sub

    Sub berishPTS()
        TxtNamaPTS.Text = ""
        TxtKodePTS.Text = ""
        TxtKodePTS.Tag = ""
    End Sub

    ''' <summary>
    ''' On a match, the PTS name and code are displayed and its aiu is kept in TxtKodePTS.Tag, which
    ''' later becomes unit_kerja. With no match, the earlier selection stays unchanged.
    ''' </summary>
    Sub CariDataPTS(ByVal AIU As String)
        Me.Cursor = Cursors.WaitCursor
        If SqlDaAdapter("select * from si_perguruan_tinggi where kode_pts='" & AIU & "'", "ds") = True Then
            If DtTable.Rows.Count = 0 Then
                MsgBox("Ddata PTS tidak ditemukan!", vbOKOnly + vbInformation, "Pesan")
            Else
                Call berishPTS()
                TxtNamaPTS.Text = DtTable.Rows(0).Item("nama").ToString
                TxtKodePTS.Text = DtTable.Rows(0).Item("kode_pts").ToString
                TxtKodePTS.Tag = DtTable.Rows(0).Item("aiu").ToString
            End If
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub TxtKodePTS_TextChanged(sender As System.Object, e As System.EventArgs) Handles TxtKodePTS.TextChanged
    End Sub

    ''' <summary>
    ''' An empty TxtKodePTS.Tag (no PTS chosen) gives "Struktural"; any chosen PTS gives "DPK". The
    ''' result is used only in the success message.
    ''' </summary>
    Function jenis() As String
        If TxtKodePTS.Tag = "" Then
            jenis = "Struktural"
        Else
            jenis = "DPK"
        End If
    End Function

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        ' The update runs only after Konfirmasi returns True. It writes the chosen PTS aiu and the
        ' ComboBox1 text to the row in ID_post, which may be an empty unit_kerja if no PTS was
        ' picked. The form closes only when ExecuteNonQuery succeeds.
        If Konfirmasi("pindah home base") = True Then
            If ExecuteNonQuery("update si_pegawai set unit_kerja='" & TxtKodePTS.Tag & "',jenis='" & ComboBox1.Text & "' where aiu='" & ID_post & "'") = True Then
                MsgBox("Proses pindah home base " & jenis() & " telah dilakukan dengan baik !", vbOKOnly + vbInformation, "Pesan")
                Me.Close()
            End If
        End If
    End Sub
End Class
