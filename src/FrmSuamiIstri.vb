''' <summary>
''' Adds or edits a spouse record in si_suami_istri through a modal dialog opened from
''' FrmDetailPegawaiMaster. A caller uses TambahData with an employee id or UbahData with a record
''' key, and each one resets the inputs with Bersih, sets Me.Tag to choose insert (True) or update
''' (False), shows the dialog and returns StAksi. Button1_Click validates the input, builds the
''' insert or update statement from the controls, sets StAksi only when the write succeeds, and
''' closes. The two radio buttons pick the separation reason kept in StBeribisah, and they are
''' enabled only while the separation date is checked.
''' </summary>
Public Class FrmSuamiIstri
    ''' <summary>
    ''' Employee id saved with each inserted record; the string passed to TambahData is converted
    ''' implicitly when assigned here.
    ''' </summary>
    Dim Peg As Integer
    ''' <summary>
    ''' Result returned to the caller after ShowDialog; it is reset to False on each open and set
    ''' True only after a successful insert or update.
    ''' </summary>
    Dim StAksi As Boolean
    ''' <summary>
    ''' Separation reason written to ket_cerai, kept in step with the radio buttons by
    ''' CekTanggal_berpisah: "Cerai" for RadioButton1, otherwise "Meninggal".
    ''' </summary>
    Dim StBeribisah As String
    Public Function TambahData(ByVal IdPega As String) As Boolean
        StAksi = False
        Peg = IdPega
        FrmDetailPegawaiMaster.Cursor = Cursors.WaitCursor
        Bersih()
        Me.Tag = True
        Me.Text = "Tambah Data Suami/Istri An. " & FrmDetailPegawaiMaster.TxtNamaLengkap.Text
        ' ShowDialog blocks until the dialog closes, so the StAksi returned below already shows
        ' whether Button1_Click saved.
        Me.ShowDialog()
        FrmDetailPegawaiMaster.Cursor = Cursors.Default
        Return StAksi
    End Function
    Public Function UbahData(ByVal AIU As String) As Boolean
        StAksi = False
        FrmDetailPegawaiMaster.Cursor = Cursors.WaitCursor
        Bersih()
        Me.Tag = False
        If (SqlDaAdapter("select status_kel,	ket_cerai,ck_nip,	nip,	nama_lengkap,kota_lahir,tgl_lahir,	tgl_menikah,	st_tgl_cerai,	tgl_cerai,no_bpjs,no_telpon from si_suami_istri where aiu ='" & AIU & "'", "td") = True) Then
            ' Nothing compares as zero for an Integer, so this branch means the key matched no
            ' row; the dialog is then never shown and False is returned.
            If DtTable.Rows.Count = Nothing Then
                MsgBox("Maaf data suami/istri tidak kami temukan!", MsgBoxStyle.Exclamation, "Pesan")
            Else
                CmbStatus.Text = DtTable.Rows(0).Item("status_kel").ToString
                ' The stored "True"/"False" text, written by the save through Checked.ToString, is
                ' converted back to Boolean here.
                CkPNS.Checked = DtTable.Rows(0).Item("ck_nip").ToString
                TxtNamaLengkap.Text = DtTable.Rows(0).Item("nama_lengkap").ToString
                ' The record key is kept in the name box's Tag, and the update's where clause
                ' reads it back from there.
                TxtNamaLengkap.Tag = AIU
                TxtNIP.Text = DtTable.Rows(0).Item("nip").ToString
                TxtKotaLahir.Text = DtTable.Rows(0).Item("kota_lahir").ToString
                DtTglLahir.Value = DtTable.Rows(0).Item("tgl_lahir").ToString
                DtTglMenikah.Value = DtTable.Rows(0).Item("tgl_menikah").ToString

                DtTglCerai.Value = DtTable.Rows(0).Item("tgl_cerai").ToString
                DtTglCerai.Checked = DtTable.Rows(0).Item("st_tgl_cerai").ToString
                TxtNoBPJS.Text = DtTable.Rows(0).Item("no_bpjs").ToString
                TxtNoTelpon.Text = DtTable.Rows(0).Item("no_telpon").ToString
                ' Checking either button raises CheckedChanged, which sets StBeribisah and the
                ' date label to match the loaded reason.
                If DtTable.Rows(0).Item("ket_cerai").ToString = "Cerai" Then
                    RadioButton1.Checked = True
                Else
                    RadioButton2.Checked = True
                End If
                Me.Text = "Ubah Data Suami/Istri An. " & FrmDetailPegawaiMaster.TxtNamaLengkap.Text
                Me.ShowDialog()
            End If
        End If
        FrmDetailPegawaiMaster.Cursor = Cursors.Default
        Return StAksi
    End Function
    Private Sub FrmSuamiIstri_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
    Private Sub FrmSuamiIstri_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TopMost = True
        Me.BackgroundImage = My.Resources.resize_img
    End Sub
    Public Sub Bersih()
        ' Nothing converts to 0 here, so the first status item is selected.
        CmbStatus.SelectedIndex = Nothing
        TxtNIP.Clear()
        CkPNS.Checked = True
        TxtKotaLahir.Clear()
        DtTglLahir.Value = "1992-09-09"
        DtTglMenikah.Value = Tanggal_Server
        DtTglCerai.Checked = False
        ' Called directly so the reason buttons are disabled at once, matching the unchecked date.
        Cekberpisah(DtTglCerai.Checked)
        TxtNoBPJS.Clear()
        TxtNoTelpon.Clear()
        TxtNamaLengkap.Clear()

        TxtNIP.Select()
        RadioButton1.Checked = True
        ' Called explicitly because if RadioButton1 was already checked, no CheckedChanged fires;
        ' on a first open StBeribisah would otherwise stay Nothing.
        CekTanggal_berpisah()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Closing without saving leaves StAksi False for the caller.
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only the name and birth city are required; the other fields may be saved empty.
        If TxtNamaLengkap.Text.Trim = "" Then
            PesanTidakBolehKosong("Nama lengkap")
            TxtNamaLengkap.Select()
            Exit Sub
        End If
        If TxtKotaLahir.Text.Trim = "" Then
            PesanTidakBolehKosong("Kota lahir")
            TxtKotaLahir.Select()
            Exit Sub
        End If

        ' Tag is True after TambahData and False after UbahData.
        If Me.Tag = True Then
            If Konfirmasi("simpan") = True Then
                ' If the write does not return True, the form stays open and StAksi stays False.
                If SS_001_Database.ExecuteNonQuery("insert into si_suami_istri " & _
                                      "(id_peg,status_kel,	ck_nip,	nip,	nama_lengkap,kota_lahir,tgl_lahir,	tgl_menikah,	st_tgl_cerai,	tgl_cerai,no_bpjs,no_telpon,id_opt,	last_upadate,ket_cerai) " & _
                                      "values " & _
                                      "('" & Peg & "','" & CmbStatus.Text & "','" & CkPNS.Checked.ToString & "','" & KarakterInjection(TxtNIP.Text) & "','" & KarakterInjection(TxtNamaLengkap.Text) & "','" & KarakterInjection(TxtKotaLahir.Text) & "','" & ReplaceTangganentry(DtTglLahir.Value) & "','" & ReplaceTangganentry(DtTglMenikah.Value) & "','" & DtTglCerai.Checked.ToString & "','" & ReplaceTangganentry(DtTglCerai.Value) & "','" & KarakterInjection(TxtNoBPJS.Text) & "','" & KarakterInjection(TxtNoTelpon.Text) & "','" & ID_User & "','" & ReplaceTangganentry(Tanggal_Server) & "','" & StBeribisah & "')") = True Then
                    MsgBox("Data " & CmbStatus.Text & " telah ditambahkan !", MsgBoxStyle.Information, "Pesan")
                    StAksi = True
                    Me.Close()
                End If
            End If
        Else
            If Konfirmasi("ubah") = True Then
                If SS_001_Database.ExecuteNonQuery("update si_suami_istri set status_kel='" & CmbStatus.Text & "',ket_cerai='" & StBeribisah & "',ck_nip='" & CkPNS.Checked.ToString & "',nip='" & KarakterInjection(TxtNIP.Text) & "',nama_lengkap='" & KarakterInjection(TxtNamaLengkap.Text) & "',kota_lahir='" & KarakterInjection(TxtKotaLahir.Text) & "',tgl_lahir='" & ReplaceTangganentry(DtTglLahir.Value) & "',tgl_menikah='" & ReplaceTangganentry(DtTglMenikah.Value) & "',st_tgl_cerai='" & DtTglCerai.Checked.ToString & "',tgl_cerai='" & ReplaceTangganentry(DtTglCerai.Value) & "',no_bpjs='" & KarakterInjection(TxtNoBPJS.Text) & "',no_telpon='" & KarakterInjection(TxtNoTelpon.Text) & "',id_opt='" & ID_User & "',last_upadate='" & ReplaceTangganentry(Tanggal_Server) & "' where aiu='" & TxtNamaLengkap.Tag & "'") = True Then
                    MsgBox("Data " & CmbStatus.Text & " telah diubah !", MsgBoxStyle.Information, "Pesan")
                    StAksi = True
                    Me.Close()
                End If
            End If

        End If
    End Sub

    Sub CekTanggal_berpisah()
        If RadioButton1.Checked = True Then
            Label13.Text = "Tanggal" & vbNewLine & "Cerai"
            StBeribisah = "Cerai"
        Else
            StBeribisah = "Meninggal"
            Label13.Text = "Tanggal" & vbNewLine & "Meninggal"
        End If
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged, RadioButton1.CheckedChanged
        CekTanggal_berpisah()
    End Sub

    ''' <summary>
    ''' Reads Checked again on each value change, so the reason buttons follow the separation date's
    ''' state.
    ''' </summary>
    Private Sub DtTglCerai_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DtTglCerai.ValueChanged
        Cekberpisah(DtTglCerai.Checked)
    End Sub
    ''' <summary>
    ''' St is the separation date's checked state, so the reason can only be changed while a date is
    ''' set.
    ''' </summary>
    Sub Cekberpisah(ByVal St As Boolean)
        RadioButton1.Enabled = St
        RadioButton2.Enabled = St
    End Sub

End Class
