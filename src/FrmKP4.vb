''' <summary>
''' Builds a KP4 entry for one employee and saves it as a new si_kp4 row with status KOREKSI, plus
''' one si_kp4_detail row per family member chosen. BuatKP4 is the entry point: it clears the form,
''' fills it from the employee master record, then overlays the most recent approved KP4 if one
''' exists. It then loads the spouse and child list into CbData and four parallel combo boxes, and
''' opens the form modally. The user picks family members, who are copied into DgSUAMI_ISTRI; saving
''' writes the header first and then the detail rows keyed to the header's aiu. Every query reads
''' its result from the shared DtTable, which each SqlDaAdapter call overwrites, so each result must
''' be read before the next query runs.
''' </summary>
Public Class FrmKP4
    ''' <summary>
    ''' Key of the si_kp4 row just inserted by btn_simpan_Click, written as id_relasi on every
    ''' detail row.
    ''' </summary>
    Dim ID_AIU As Integer
    ''' <summary>
    ''' Aiu is the employee key; it is kept in Tag so the save handler can use it as id_peg after
    ''' the dialog closes. Both reset routines run first so values from a previous employee do not
    ''' carry over.
    ''' </summary>
    Sub BuatKP4(ByVal Aiu As String)
        FrmHome.Cursor = Cursors.WaitCursor
        bersih()
        Clear()
        Tag = Aiu
        Text = "Tambah Data KP4"
        ' Only active employees (st_peg='True') match. Golongan, jabatan and pendidikan each come
        ' from the row with the highest aiu for that employee. home_base falls back to a fixed
        ' name when unit_kerja matches no si_perguruan_tinggi row.
        If SqlDaAdapter("select nip,agama,si_pegawai.jekel,si_pegawai.tgl_lahir,si_pegawai.kota_lahir,agama,alamat, nama_lengakap,(SELECT si_golongan_pegawai.golongan FROM si_golongan_pegawai WHERE si_golongan_pegawai.id_kepemilikan=si_pegawai.aiu ORDER by aiu DESC limit 1) as gol,(SELECT si_jabatan_pegawai.jabatan from si_jabatan_pegawai WHERE si_jabatan_pegawai.id_kepemilikan=si_pegawai.aiu ORDER by aiu DESC limit 1) as jabatan,(SELECT si_pendidikan_pegawai.pendidikan from si_pendidikan_pegawai WHERE si_pendidikan_pegawai.id_kepemilikan=si_pegawai.aiu order by aiu DESC LIMIT 1) as pendidikan,gaji_pokok,(SELECT si_pengguna.nama FROM si_pengguna WHERE si_pengguna.aiu=si_pegawai.id_opt) as opt,IFNULL((SELECT si_perguruan_tinggi.nama FROM si_perguruan_tinggi WHERE si_perguruan_tinggi.aiu=si_pegawai.unit_kerja),'Torlalio-I') as home_base from si_pegawai  WHERE st_peg='True' and aiu='" & Aiu & "'", Aiu) = True Then

            If DtTable.Rows.Count = 0 Then
                MsgBox("Data tidak ditemukan!", MsgBoxStyle.Information, "Pesan")
            Else

                txt_nama_kp4.Text = DtTable.Rows(0)("nama_lengakap").ToString
                txt_nip_kp4.Text = DtTable.Rows(0)("nip").ToString
                txt_gol_kp4.Text = DtTable.Rows(0)("gol").ToString
                txt_jab_kp4.Text = DtTable.Rows(0)("jabatan").ToString
                txt_unit_kp4.Text = DtTable.Rows(0)("home_base").ToString
                ' Joins birthplace and formatted birth date, giving "<city>/ <date>".
                txt_ttl_kp4.Text = DtTable.Rows(0)("kota_lahir").ToString & "/ " & ReplaceTanggalReport(DtTable.Rows(0)("tgl_lahir").ToString)
                txt_jenkel_kp4.Text = DtTable.Rows(0)("jekel").ToString
                txt_alamat_kp4.Text = DtTable.Rows(0)("alamat").ToString
                txt_agama_kp4.Text = DtTable.Rows(0)("agama").ToString
                txt_gapok_kp4.Text = ValueMoney(DtTable.Rows(0)("gaji_pokok").ToString)
                txt_status_peg_kp4.Select()
                ' This query replaces DtTable, so every master field has to be read before this
                ' point. When an approved KP4 exists, its status, position, rank, unit and extra
                ' service values override the master values. When none exists, the master values
                ' stay.
                If SqlDaAdapter("SELECT 			pensiun,penghasilan,pekerjaan_lain,masa_kerja_tambahan_bulan,masa_kerja_tambahan_tahun,unit_kerja,pangkat_gol,fungsional,status_peg,	jabatan_struktural FROM `si_kp4` WHERE id_peg='" & Aiu & "' AND STATUS='DISETUJUI' order by aiu desc limit 1", "kp") = True Then
                    If DtTable.Rows.Count <> 0 Then
                        txt_status_peg_kp4.Text = DtTable.Rows(0)("status_peg").ToString
                        txt_jab_kp4.Text = DtTable.Rows(0)("jabatan_struktural").ToString
                        txt_fungsional_kp4.Text = DtTable.Rows(0)("fungsional").ToString
                        txt_gol_kp4.Text = DtTable.Rows(0)("pangkat_gol").ToString
                        txt_unit_kp4.Text = DtTable.Rows(0)("unit_kerja").ToString
                        txt_maskertam_thn_kp4.Text = DtTable.Rows(0)("masa_kerja_tambahan_tahun").ToString
                        txt_maskertam_bln_kp4.Text = DtTable.Rows(0)("masa_kerja_tambahan_bulan").ToString
                        txt_pekerjaan_lain_kp4.Text = DtTable.Rows(0)("pekerjaan_lain").ToString
                        txt_hasil_kp4.Text = DtTable.Rows(0)("penghasilan").ToString
                        txt_pensiun_kp4.Text = DtTable.Rows(0)("pensiun").ToString
                    End If
                End If
                ' Family data must be loaded before ShowDialog, which blocks until the form
                ' closes. The cursor is reset only after that.
                CariKeluarga(Aiu)
                ShowDialog()
                FrmHome.Cursor = Cursors.Default
            End If
        End If
    End Sub
    ''' <summary>
    ''' Centers the headers of grid columns 0 to 5, so the grid needs at least six columns.
    ''' </summary>
    Private Sub FrmKP4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BackgroundImage = My.Resources.resize_img
        For pass2 As Integer = 0 To 5 Step 1
            DgSUAMI_ISTRI.Columns(pass2).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Next pass2
    End Sub
    ''' <summary>
    ''' Combines current spouses (st_tgl_cerai='False') with children whose parent spouse row
    ''' belongs to this employee. Column names come from the first SELECT, so child rows put '-' in
    ''' tgl_menikah and pendikan_terakhir in ck_nip. The five combo boxes are filled in step, so
    ''' index i means the same person in each one, and CbData_SelectedIndexChanged relies on that.
    ''' </summary>
    Sub CariKeluarga(aiu As String)
        CbData.Items.Clear()
        ComboBox1.Items.Clear()
        ComboBox2.Items.Clear()
        ComboBox3.Items.Clear()
        ComboBox4.Items.Clear()
        Dim pass As Integer

        If SqlDaAdapter("SELECT nama_lengkap,tgl_lahir,status_kel,DATE_FORMAT(tgl_menikah,'%d %b %Y')as tgl_menikah,ck_nip FROM `si_suami_istri` WHERE st_tgl_cerai='False' and si_suami_istri.id_peg='" & aiu & "' union ALL SELECT si_anak_peg.nama_lengkap,tgl_lahir,	status_anak,'-',	pendikan_terakhir from si_anak_peg WHERE  (SELECT si_suami_istri.id_peg from si_suami_istri WHERE si_suami_istri.aiu=si_anak_peg.id_ortu)='" & aiu & "'", aiu) = True Then
            For pass = 0 To DtTable.Rows.Count - 1 Step 1
                CbData.Items.Add(DtTable.Rows(pass).Item("nama_lengkap").ToString)
                ComboBox1.Items.Add(ReplaceTanggalReport(DtTable.Rows(pass).Item("tgl_lahir").ToString))
                ComboBox2.Items.Add(DtTable.Rows(pass).Item("status_kel").ToString)
                ComboBox3.Items.Add(DtTable.Rows(pass).Item("tgl_menikah").ToString)
                ' Maps "False" to "-" and "True" to "PNS". Any other value, such as a child's
                ' education, is shown as it is.
                If DtTable.Rows(pass).Item("ck_nip").ToString = "False" Then
                    ComboBox4.Items.Add("-")
                ElseIf DtTable.Rows(pass).Item("ck_nip").ToString = "True" Then
                    ComboBox4.Items.Add("PNS")
                Else
                    ComboBox4.Items.Add(DtTable.Rows(pass).Item("ck_nip").ToString)
                End If
            Next pass
        End If
    End Sub
    ''' <summary>
    ''' Resets the header fields and empties the family grid. Setting the text boxes fires their
    ''' TextChanged handlers, so money fields get formatted and service totals get recomputed.
    ''' </summary>
    Sub bersih()
        txt_nama_kp4.Clear()
        txt_nip_kp4.Clear()
        txt_ttl_kp4.Clear()
        txt_jenkel_kp4.Clear()
        txt_agama_kp4.Clear()
        txt_status_peg_kp4.Clear()
        txt_jab_kp4.Clear()
        txt_fungsional_kp4.Clear()
        txt_gol_kp4.Clear()
        txt_unit_kp4.Clear()
        txt_gapok_kp4.Clear()
        txt_alamat_kp4.Clear()
        txt_pekerjaan_lain_kp4.Clear()
        ' The Integer 0 becomes the text "0".
        txt_hasil_kp4.Text = 0
        txt_pensiun_kp4.Text = 0
        TxtNama.Clear()
        txt_masker_tahun_kp4.Text = "00"
        txt_masker_bulan_kp4.Text = "00"
        txt_maskertam_thn_kp4.Text = "00"
        txt_maskertam_bln_kp4.Text = "00"
        DgSUAMI_ISTRI.Rows.Clear()
    End Sub
    ''' <summary>
    ''' Saves after confirmation in three steps: insert the header, look up its aiu, then insert
    ''' each grid row as a detail. The loop stops at the first failed detail insert and leaves the
    ''' form open, and rows already written stay in the tables.
    ''' </summary>
    Private Sub btn_simpan_Click(sender As Object, e As EventArgs) Handles btn_simpan.Click
        If Konfirmasi("simpan") = True Then
            Cursor = Cursors.WaitCursor
            If ExecuteNonQuery("insert into si_kp4 (id_peg,gapok,unit_kerja,	last_update,tgl_entry,status,	id_opt,status_peg,jabatan_struktural,fungsional,pangkat_gol,masa_kerja_awal_tahun,masa_kerja_awal_bulan,masa_kerja_tambahan_tahun,masa_kerja_tambahan_bulan,pekerjaan_lain,penghasilan,pensiun) values ('" & Tag & "','" & ValueNumeric(txt_gapok_kp4.Text) & "', '" & KarakterInjection(txt_unit_kp4.Text) & "','" & ReplaceTangganentry(Tanggal_Server) & "','" & ReplaceTangganentry(Tanggal_Server) & "','" & "KOREKSI" & "','" & ID_User & "','" & KarakterInjection(txt_status_peg_kp4.Text) & "','" & KarakterInjection(txt_jab_kp4.Text) & "','" & KarakterInjection(txt_fungsional_kp4.Text) & "','" & KarakterInjection(txt_gol_kp4.Text) & "','" & KarakterInjection(txt_masker_tahun_kp4.Text) & "','" & KarakterInjection(txt_masker_bulan_kp4.Text) & "','" & KarakterInjection(txt_maskertam_thn_kp4.Text) & "','" & KarakterInjection(txt_maskertam_bln_kp4.Text) & "','" & KarakterInjection(txt_pekerjaan_lain_kp4.Text) & "','" & ValueNumeric(txt_hasil_kp4.Text) & "','" & ValueNumeric(txt_pensiun_kp4.Text) & "')") = True Then
                ' Takes the newest si_kp4 row for this employee and operator as the row just
                ' inserted.
                If SqlDaAdapter("SELECT aiu FROM `si_kp4` WHERE id_peg='" & KarakterInjection(Tag) & "' AND id_opt='" & KarakterInjection(ID_User) & "' ORDER by aiu DESC  limit 1", "ID") = True Then
                    ID_AIU = DtTable.Rows(0).Item("aiu").ToString
                    ' Cell 0 holds the running number and is not stored; cells 1 to 5 are name,
                    ' birth date, marriage date, occupation and family status.
                    For pass As Integer = 0 To DgSUAMI_ISTRI.Rows.Count - 1 Step 1
                        If ExecuteNonQuery("insert into  si_kp4_detail (id_relasi,nama_keluarga,	tgl_lahir,tgl_menikah,pekeraan,	status_kel) values ('" & ID_AIU & "','" & KarakterInjection(DgSUAMI_ISTRI.Rows(pass).Cells(1).Value) & "','" & KarakterInjection(DgSUAMI_ISTRI.Rows(pass).Cells(2).Value) & "','" & KarakterInjection(DgSUAMI_ISTRI.Rows(pass).Cells(3).Value) & "','" & KarakterInjection(DgSUAMI_ISTRI.Rows(pass).Cells(4).Value) & "','" & KarakterInjection(DgSUAMI_ISTRI.Rows(pass).Cells(5).Value) & "') ") = False Then Cursor = Cursors.Default : Exit Sub
                    Next pass

                    MsgBox("Data berhasil disimpan!", MsgBoxStyle.Information, "Pesan")
                End If
                ' The form closes once the header insert succeeds, whether or not the aiu lookup
                ' returned rows.
                Cursor = Cursors.Default
                Close()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Any key not found in KarekterAngka is swallowed. One handler covers the four service fields
    ''' and both money fields.
    ''' </summary>
    Private Sub txt_masker_tahun_kp4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_masker_tahun_kp4.KeyPress, txt_masker_bulan_kp4.KeyPress, txt_maskertam_thn_kp4.KeyPress, txt_maskertam_bln_kp4.KeyPress, txt_pensiun_kp4.KeyPress, txt_hasil_kp4.KeyPress
        If KarekterAngka.IndexOf(e.KeyChar) = -1 Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Total years equal initial years plus extra years. For example, "05" and "03" give 8, which
    ''' the padding handler then shows as "08".
    ''' </summary>
    Private Sub txt_masker_tahun_kp4_TextChanged(sender As Object, e As EventArgs) Handles txt_maskertam_thn_kp4.TextChanged, txt_masker_tahun_kp4.TextChanged
        txt_maskersel_thn_kp4.Text = Val(txt_masker_tahun_kp4.Text) + Val(txt_maskertam_thn_kp4.Text)
    End Sub
    ''' <summary>
    ''' Reformats the pensiun or penghasilan value as money on each change, then moves the caret to
    ''' the end so typing continues after the last digit.
    ''' </summary>
    Private Sub txt_hasil_kp4_TextChanged(sender As Object, e As EventArgs) Handles txt_pensiun_kp4.TextChanged, txt_hasil_kp4.TextChanged
        sender.text = ValueMoney(sender.text)
        SendKeys.Send("{END}")
        sender.SelectionStart = Len(sender.text)
    End Sub
    ''' <summary>
    ''' Pads a single digit with a leading zero. The assignment fires this handler again, but at
    ''' length 2 it makes no further change.
    ''' </summary>
    Private Sub txt_maskersel_thn_kp4_TextChanged(sender As Object, e As EventArgs) Handles txt_maskersel_thn_kp4.TextChanged, txt_maskersel_bln_kp4.TextChanged
        If Len(sender.text) = 1 Then
            sender.text = "0" & sender.text
        End If
    End Sub
    ''' <summary>
    ''' Months are summed with no carry into years, so 8 and 7 give 15.
    ''' </summary>
    Private Sub txt_maskertam_bln_kp4_TextChanged(sender As Object, e As EventArgs) Handles txt_masker_bulan_kp4.TextChanged, txt_maskertam_bln_kp4.TextChanged
        txt_maskersel_bln_kp4.Text = Val(txt_maskertam_bln_kp4.Text) + Val(txt_masker_bulan_kp4.Text)
    End Sub

    ''' <summary>
    ''' Clears only the single-member entry fields, not the grid.
    ''' </summary>
    Sub Clear()
        TxtNama.Clear()
        TxtTglLahir.Clear()
        TxtStatusKeluarga.Clear()
        TxtTglMenikah.Clear()
        TxtPekerjaan.Clear()
    End Sub
    ''' <summary>
    ''' Setting SelectedIndex to -1 after an add raises this event, so the guard stops it from
    ''' indexing the parallel combo boxes at -1.
    ''' </summary>
    Private Sub CbData_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CbData.SelectedIndexChanged
        If CbData.SelectedIndex = -1 Then Exit Sub
        Clear()
        TxtNama.Text = CbData.Text
        TxtTglLahir.Text = ComboBox1.Items.Item(CbData.SelectedIndex)
        TxtStatusKeluarga.Text = ComboBox2.Items.Item(CbData.SelectedIndex)
        TxtTglMenikah.Text = ComboBox3.Items.Item(CbData.SelectedIndex)
        TxtPekerjaan.Text = ComboBox4.Items.Item(CbData.SelectedIndex)
    End Sub

    ''' <summary>
    ''' Rejects an empty name and any name already in cell 1, using exact text comparison. A new row
    ''' is numbered Count + 1, so after removals the numbers can repeat.
    ''' </summary>
    Private Sub btn_add_kp4_Click(sender As Object, e As EventArgs) Handles btn_add_kp4.Click
        If TxtNama.Text.Trim = "" Then
            PesanTidakBolehKosong("Date keluarga")
            CbData.Select()
            Exit Sub
        Else
            For pass As Integer = 0 To DgSUAMI_ISTRI.Rows.Count - 1 Step 1
                If DgSUAMI_ISTRI.Rows(pass).Cells(1).Value = TxtNama.Text Then
                    MsgBox(TxtNama.Text & " telah terdaftar dilist keluarga!", MsgBoxStyle.Exclamation, "Pesan")
                    Exit Sub
                End If
            Next pass
            DgSUAMI_ISTRI.Rows.Add(DgSUAMI_ISTRI.Rows.Count + 1, TxtNama.Text, TxtTglLahir.Text, TxtTglMenikah.Text, TxtPekerjaan.Text, TxtStatusKeluarga.Text)
            Clear()
            DGSelect(DgSUAMI_ISTRI)
            ' Clears the selection so the same person is not offered for a second add.
            CbData.SelectedIndex = -1
        End If
    End Sub

    Private Sub DgSUAMI_ISTRI_RowsRemoved(sender As Object, e As DataGridViewRowsRemovedEventArgs) Handles DgSUAMI_ISTRI.RowsRemoved
        DGSelect(DgSUAMI_ISTRI)
    End Sub
    Private Sub btn_btl_Click(sender As Object, e As EventArgs) Handles btn_btl.Click
        Close()
    End Sub
    ''' <summary>
    ''' Same money formatting and caret handling as for penghasilan and pensiun, applied to the base
    ''' salary.
    ''' </summary>
    Private Sub txt_gapok_kp4_TextChanged(sender As Object, e As EventArgs) Handles txt_gapok_kp4.TextChanged
        sender.text = ValueMoney(sender.text)
        SendKeys.Send("{END}")
        sender.SelectionStart = Len(sender.text)
    End Sub
End Class
