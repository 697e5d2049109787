''' <summary>
''' A modal dialog adds or edits one child record of an employee in si_anak_peg. Callers use
''' TambahData to open it blank for a new child of a given parent id, or UbahData to load an
''' existing row by its aiu key. Both methods reset the fields with Bersih, set Me.Tag to pick
''' insert or update mode, show the form modally and return whether Button1_Click saved.
''' Button1_Click checks two required fields, asks for confirmation and builds the SQL from the
''' controls. While the dialog is open, FrmDetailPegawaiMaster shows a wait cursor, and the parent
''' name shown here is taken from that form.
''' </summary>
Public Class FrmAnak

    ''' <summary>
    ''' Parent id written as id_ortu on insert. Only TambahData sets it, converting its string
    ''' argument to Integer, so that argument must be numeric.
    ''' </summary>
    Private Peg As Integer
    ''' <summary>
    ''' Result flag returned to the caller. It is reset to False on every open and set True only
    ''' after a successful insert or update.
    ''' </summary>
    Private StAksi As Boolean

    Public Function TambahData(ByVal IdPega As String, ByVal Status As String) As Boolean
        StAksi = False
        Peg = IdPega
        FrmDetailPegawaiMaster.Cursor = Cursors.WaitCursor
        Call Bersih()
        ' Joins the master form's employee name with the other parent's name passed in Status,
        ' using " dan " between them.
        TxtAnakDari.Text = FrmDetailPegawaiMaster.TxtNamaLengkap.Text & " dan " & Status
        ' True sends Button1_Click down the insert branch.
        Me.Tag = True
        Me.Text = "Tambah Data Anak"
        ' ShowDialog blocks until the form closes, so the StAksi returned next reflects whether a
        ' save happened.
        Me.ShowDialog()
        FrmDetailPegawaiMaster.Cursor = Cursors.Default
        Return StAksi
    End Function

    Public Function UbahData(ByVal AIU As String) As Boolean
        StAksi = False
        FrmDetailPegawaiMaster.Cursor = Cursors.WaitCursor
        Call Bersih()
        Me.Tag = False
        ' The subquery looks up the other parent's name in si_suami_istri through id_ortu.
        ' SqlDaAdapter fills the shared DtTable. If the query fails, the form is not shown and
        ' False is returned.
        If SqlDaAdapter("select (SELECT si_suami_istri.nama_lengkap from si_suami_istri WHERE si_suami_istri.aiu=si_anak_peg.id_ortu) as ortu,	ck_pns,	nama_lengkap,	kota_lahir,	tgl_lahir,	jekel,status_anak,status_pendidikan,pendikan_terakhir,	no_bpjs,	no_telpon FROM si_anak_peg where aiu ='" & KarakterInjection(AIU) & "'", "td") = True Then
            ' If no row matches the key, only a message appears and the dialog never opens.
            If DtTable.Rows.Count = 0 Then
                MsgBox("Maaf data anak tidak kami temukan!", MsgBoxStyle.Exclamation, "Pesan")
            Else
                ' ck_pns was stored as the text of a Boolean ("True"/"False"), and VB converts it
                ' back when assigning Checked.
                CkPNS.Checked = DtTable.Rows(0).Item("ck_pns").ToString()
                TxtNamaLengkap.Text = DtTable.Rows(0).Item("nama_lengkap").ToString()
                ' The row key is kept on the name box's Tag, and the update's where clause reads
                ' it from there.
                TxtNamaLengkap.Tag = AIU
                TxtAnakDari.Text = FrmDetailPegawaiMaster.TxtNamaLengkap.Text & " dan " & DtTable.Rows(0).Item("ortu").ToString()
                TxtKotaLahir.Text = DtTable.Rows(0).Item("kota_lahir").ToString()
                DtTglLahir.Value = DtTable.Rows(0).Item("tgl_lahir").ToString()
                CbJekel.Text = DtTable.Rows(0).Item("jekel").ToString()
                CbStatusAnak.Text = DtTable.Rows(0).Item("status_anak").ToString()
                CbStatusPendidiakan.Text = DtTable.Rows(0).Item("status_pendidikan").ToString()
                CBPendidiakanterakhir.Text = DtTable.Rows(0).Item("pendikan_terakhir").ToString()
                TxtNoBPJS.Text = DtTable.Rows(0).Item("no_bpjs").ToString()
                TxtNoTelpon.Text = DtTable.Rows(0).Item("no_telpon").ToString()
                Me.Text = "Ubah Data Anak"
                Me.ShowDialog()
            End If
        End If
        FrmDetailPegawaiMaster.Cursor = Cursors.Default
        Return StAksi
    End Function

    Private Sub FrmSuamiIstri_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape closes the dialog without saving, so StAksi stays False.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub FrmSuamiIstri_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.TopMost = True
        Me.BackgroundImage = My.Resources.resize_img
    End Sub

    Public Sub Bersih()

        TxtAnakDari.Clear()
        CkPNS.Checked = False
        TxtKotaLahir.Clear()
        DtTglLahir.Value = "1992-09-09"
        ' ComboADD refills both lists, so each open starts with fresh items.
        ComboADD(CBPendidiakanterakhir, "PD")
        ComboADD(CbJekel, "JK")
        ' When this changes the index, the handler below runs and disables the last-education
        ' list.
        CbStatusAnak.SelectedIndex = 0
        CbStatusPendidiakan.SelectedIndex = 0
        TxtNamaLengkap.Clear()
        TxtNoBPJS.Clear()
        TxtNoTelpon.Clear()
        TxtAnakDari.Select()
        TxtNamaLengkap.Select()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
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
                ' Peg links the child to its parent. ID_User and Tanggal_Server record who changed
                ' the row and when. Text goes through KarakterInjection, and dates go through
                ' ReplaceTangganentry.
                If ExecuteNonQuery("insert into si_anak_peg (id_ortu,	ck_pns,	nama_lengkap,	kota_lahir,	tgl_lahir,	jekel,status_anak,status_pendidikan,pendikan_terakhir,	no_bpjs,	no_telpon,	id_opt,	last_update) values ('" & Peg & "','" & CkPNS.Checked.ToString() & "','" & KarakterInjection(TxtNamaLengkap.Text) & "','" & KarakterInjection(TxtKotaLahir.Text) & "','" & ReplaceTangganentry(DtTglLahir.Value) & "','" & KarakterInjection(CbJekel.Text) & "','" & CbStatusAnak.Text & "','" & CbStatusPendidiakan.Text & "','" & KarakterInjection(CBPendidiakanterakhir.Text) & "','" & KarakterInjection(TxtNoBPJS.Text) & "','" & KarakterInjection(TxtNoTelpon.Text) & "','" & ID_User & "','" & ReplaceTangganentry(Tanggal_Server) & "' )") = True Then
                    MsgBox("Data anak dari " & TxtAnakDari.Text & " telah ditambahkan !", 64, "Pesan")
                    ' If the save fails, the form stays open and StAksi stays False.
                    StAksi = True
                    Me.Close()
                End If
            End If
        Else
            If Konfirmasi("ubah") = True Then
                If ExecuteNonQuery("update si_anak_peg set ck_pns='" & CkPNS.Checked.ToString() & "',nama_lengkap='" & KarakterInjection(TxtNamaLengkap.Text) & "',kota_lahir='" & KarakterInjection(TxtKotaLahir.Text) & "',tgl_lahir='" & ReplaceTangganentry(DtTglLahir.Value) & "',jekel='" & KarakterInjection(CbJekel.Text) & "',status_anak='" & CbStatusAnak.Text & "',status_pendidikan='" & CbStatusPendidiakan.Text & "',pendikan_terakhir='" & KarakterInjection(CBPendidiakanterakhir.Text) & "',no_bpjs='" & KarakterInjection(TxtNoBPJS.Text) & "',no_telpon='" & KarakterInjection(TxtNoTelpon.Text) & "',id_opt='" & ID_User & "',last_update='" & ReplaceTangganentry(Tanggal_Server) & "' where aiu='" & KarakterInjection(TxtNamaLengkap.Tag) & "'") = True Then
                    MsgBox("Data anak dari " & TxtAnakDari.Text & " telah diubah!", 64, "Pesan")
                    StAksi = True
                    Me.Close()
                End If
            End If
        End If

    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbStatusPendidiakan.SelectedIndexChanged
        ToolTip1.SetToolTip(CbStatusPendidiakan, CbStatusPendidiakan.Text)
        ' Education statuses at index 0 or 1 make the last-education field inapplicable. Clearing
        ' its selection means an empty value is saved for pendikan_terakhir.
        If CbStatusPendidiakan.SelectedIndex = 0 Or CbStatusPendidiakan.SelectedIndex = 1 Then
            CBPendidiakanterakhir.Enabled = False
            CBPendidiakanterakhir.SelectedIndex = -1
        Else
            CBPendidiakanterakhir.Enabled = True
        End If

    End Sub
End Class
