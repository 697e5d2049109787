Partial Public Class FrmDetailPegawaiYaysan
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts the certificate form into update mode before loading. The aiu is kept in
    ''' TxtNoSertifikatSerdos.Tag, which the save handler uses as the update key. The tanggal text
    ''' is converted implicitly when assigned to the date picker.
    ''' </summary>
    Sub CariUbahserdos(ByVal IdUbah As String)
        BtnSerdos.Text = " &Ubah"
        BtnSerdos.Tag = False
        If SqlDaAdapter("select * from si_serdos where aiu='" & IdUbah & "'", "NULL") = True Then
            TxtNoSertifikatSerdos.Text = DtTable.Rows(0).Item("no_sertifikat").ToString
            TxtNoSertifikatSerdos.Tag = IdUbah
            TxtBidangIlmuSerdos.Text = DtTable.Rows(0).Item("bidang_ilmu").ToString
            TxttanggalSerdos.Value = DtTable.Rows(0).Item("tanggal").ToString
        End If
    End Sub
    '=============================================S E R D O S ===============================================
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSerdos.Click
        Dim PY As Boolean
        ' A BtnSerdos.Tag of True means insert mode, and any other value means update mode. No
        ' field is checked for blanks before saving.
        If BtnSerdos.Tag = True Then
            PY = Konfirmasi("simpan")
            If PY = True Then
                Dim Berhasil As Boolean
                ' The certificate is tied to the current employee through IDPEG. Its date is
                ' written through ReplaceTangganentry.
                Berhasil = ExecuteNonQuery("insert into si_serdos (no_sertifikat,	bidang_ilmu,tanggal,	id_kepemilikan) values ('" & _
                                           KarakterInjection(TxtNoSertifikatSerdos.Text) & "','" & _
                                           KarakterInjection(TxtBidangIlmuSerdos.Text) & "','" & _
                                           ReplaceTangganentry(TxttanggalSerdos.Value) & "','" & _
                                           IDPEG & "') ")
                If Berhasil = True Then
                    MsgBox("Data berhasil di simpan!", MsgBoxStyle.Information, "Pesan")
                    Call BersihDataSerdos()
                    Call DataSerdoos()
                End If
            End If
        Else
            Dim Berhasil As Boolean
            PY = Konfirmasi("ubah")
            If PY = True Then
                ' The update changes only the number, field of study and date, and keeps the
                ' owner. It targets the aiu stored by CariUbahserdos.
                Berhasil = ExecuteNonQuery("update si_serdos set  no_sertifikat='" & KarakterInjection(TxtNoSertifikatSerdos.Text) & "',bidang_ilmu='" & KarakterInjection(TxtBidangIlmuSerdos.Text) & "',tanggal='" & ReplaceTangganentry(TxttanggalSerdos.Value) & _
                                           "' where aiu ='" & TxtNoSertifikatSerdos.Tag & "'")
                If Berhasil = True Then
                    MsgBox("Data berhasil di ubah!", MsgBoxStyle.Information, "Pesan")
                    Call BersihDataSerdos()
                    Call DataSerdoos()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Fills the certificate grid for IDPEG on the UI thread. Each row's Tag gets the aiu, which
    ''' the edit and delete menu items use.
    ''' </summary>
    Private Sub Serdos_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles Serdos.DoWork
        ' Mono's X11 driver hangs when a worker thread touches controls: run on the form's, once its window is made (Mono makes it anew at each ShowDialog).
        If InvokeRequired OrElse Not IsHandleCreated Then Threading.SpinWait.SpinUntil(Function() IsHandleCreated) : Invoke(New System.ComponentModel.DoWorkEventHandler(AddressOf Serdos_DoWork), sender, e) : Exit Sub

        If SqlDaAdapter("SELECT * FROM `si_serdos` WHERE `id_kepemilikan`='" & IDPEG & "' ORDER by aiu ASC", "NULL") = True Then
            ' The grid is cleared only after a successful query. If the query fails, the previous
            ' rows stay visible.
            DgSerdos.Rows.Clear()
            For i As Integer = 0 To DtTable.Rows.Count - 1
                ' The columns are the running number (i = 0 shows 1), the certificate number, the
                ' date formatted by ReplaceTanggalView, and the field of study.
                DgSerdos.Rows.Add(i + 1, DtTable.Rows(i).Item("no_sertifikat").ToString, _
                                  ReplaceTanggalView(DtTable.Rows(i).Item("tanggal").ToString), _
                                  DtTable.Rows(i).Item("bidang_ilmu").ToString)
                DgSerdos.Rows(i).ContextMenuStrip = KlikKananSerdos
                DgSerdos.Rows(i).Tag = DtTable.Rows(i).Item("aiu").ToString
            Next
        End If
        ' After this loader, NummberLoad is 8, STLoad is released for the next loader, and
        ' TimmerLoad is switched on.
        NummberLoad = 8
        STLoad = 0
        TimmerLoad.Enabled = True
        ' Resume Next covers the empty grid, where CurrentRow is Nothing.
        On Error Resume Next
        DgSerdos.CurrentRow.Selected = False
    End Sub
    ''' <summary>
    ''' Deletes the selected certificate by its row Tag once confirmed, then clears the form and
    ''' reloads the grid.
    ''' </summary>
    Private Sub ToolStripMenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem23.Click
        If DgSerdos.Rows.Count = 0 Then Exit Sub
        If DgSerdos.CurrentRow.Selected = False Then Exit Sub
        Dim PY As Boolean
        PY = Konfirmasi("hapus")
        If PY = True Then
            If ExecuteNonQuery("delete from  si_serdos where aiu='" & DgSerdos.CurrentRow.Tag & "'") = True Then
                MsgBox("Data serdos berhasil dihapus!", MsgBoxStyle.Information, "Pesan")
                Call BersihDataSerdos()
                Call DataSerdoos()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Loads the selected certificate into the form for editing, keyed on the row Tag.
    ''' </summary>
    Private Sub ToolStripMenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem22.Click
        If DgSerdos.Rows.Count = 0 Then Exit Sub
        If DgSerdos.CurrentRow.Selected = False Then Exit Sub
        Call CariUbahserdos(DgSerdos.CurrentRow.Tag)
    End Sub
    '==========karya=iliah====================
    Sub ClearDataIlmia()
        ' The type list is emptied first. Setting the kind index to -1 and then 0 raises
        ' SelectedIndexChanged even when 0 was already selected, so the type list, labels and
        ' enabled fields are rebuilt for the first kind.
        Me.CmbTipeData.Items.Clear()
        Me.CmbJenisData.SelectedIndex = -1
        Me.CmbJenisData.SelectedIndex = 0
        Me.TxtNamaJurnal.Clear()
        Me.TxtJudulArtikel.Clear()
        Me.TxtISBN.Clear()
        Me.TxtVolume.Clear()
        Me.TxtEdisi.Clear()
        Me.CmbBulan.SelectedIndex = -1
        ' The year defaults to the server year, not the local clock.
        Me.CmbTahun.Text = Tanggal_Server.Year
        Me.TxtLokasi.Clear()
        Me.TxtUrl.Clear()
        Me.CmbJenisData.Select()
        Me.Button5.Text = "Simpan"
        ' An empty Button5.Tag is the insert-mode marker. In update mode it holds the aiu instead.
        Me.Button5.Tag = ""
    End Sub
    ''' <summary>
    ''' Sets up the form for the chosen kind. JURNAL enables month, year and location but disables
    ''' the date. SEMINAR enables the date and disables month, year and location. BUKU clears and
    ''' disables article title and volume and relabels the fields Edisi and Penerbit. Any other text
    ''' only empties the type list.
    ''' </summary>
    Private Sub CmbJenisData_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbJenisData.SelectedIndexChanged
        Me.CmbTipeData.Items.Clear()
        If Me.CmbJenisData.Text = "JURNAL" Then
            Me.CmbTipeData.Items.Add("INTERNATIONAL BEREPUTASI")
            Me.CmbTipeData.Items.Add("INTERNATIONAL")
            Me.CmbTipeData.Items.Add("NASIONAL TERAKREDITASI")
            Me.CmbTipeData.Items.Add("NASIONAL TIDAK TERAKREDITASI")
            Me.A1.Text = "Nama Jurnal"
            Me.TxtJudulArtikel.Enabled = True
            Me.TxtVolume.Enabled = True
            Me.A2.Text = "No. Edisi"
            Me.A3.Text = "Lokasi Penyelenggara"
            Me.CmbBulan.Enabled = True
            Me.CmbTahun.Enabled = True
            Me.TxtLokasi.Enabled = True
            Me.TxtPengelenggara.Enabled = False
        ElseIf Me.CmbJenisData.Text = "SEMINAR" Then
            Me.CmbTipeData.Items.Add("PROSIDING INTERNATIONAL")
            Me.CmbTipeData.Items.Add("PROSIDING NASIONAL")
            Me.A1.Text = "Nama Seminar"
            Me.TxtJudulArtikel.Enabled = True
            Me.TxtVolume.Enabled = True
            Me.A2.Text = "No. Edisi"
            Me.A3.Text = "Lokasi Penyelenggara"
            Me.TxtLokasi.Enabled = False
            Me.CmbBulan.Enabled = False
            Me.CmbTahun.Enabled = False
            Me.TxtPengelenggara.Enabled = True
        ElseIf Me.CmbJenisData.Text = "BUKU" Then
            Me.CmbTipeData.Items.Add("BUKU REFERENSI")
            Me.CmbTipeData.Items.Add("BUKU MONOGRAF")
            Me.A1.Text = "Judul Buku"
            Me.TxtJudulArtikel.Enabled = False
            Me.TxtJudulArtikel.Text = ""
            Me.TxtVolume.Enabled = False
            Me.TxtVolume.Text = ""
            Me.A2.Text = "Edisi"
            Me.A3.Text = "Penerbit"
            Me.TxtLokasi.Enabled = True
            Me.CmbBulan.Enabled = False
            Me.CmbTahun.Enabled = False
            Me.TxtPengelenggara.Enabled = True
        End If
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim Py As Boolean
        ' An empty Tag inserts a new record. Any other value updates the row whose aiu it holds.
        If Me.Button5.Tag = "" Then
            Py = Konfirmasi("Simpan")
            If Py = True Then
                ' Every column is written, including fields the current kind disables. For BUKU
                ' the article title and volume go in empty, and the date picker value is stored
                ' whatever the kind.
                Dim Berhasil As Boolean = ExecuteNonQuery("insert into tb_karya_ilmiah (jenis_data,tipe_data,judul_jurnal,judul_artikel,	isbn,volume,no_edisi,	bulan,	tahun,tanggal_penyelanggara,lokasi," & _
                                                          "	url,id_kepemilikan) values ('" & _
                                                          KarakterInjection(Me.CmbJenisData.Text) & "','" & _
                                                          KarakterInjection(Me.CmbTipeData.Text) & "','" & _
                                                          KarakterInjection(Me.TxtNamaJurnal.Text) & "','" & _
                                                          KarakterInjection(Me.TxtJudulArtikel.Text) & "','" & _
                                                          KarakterInjection(Me.TxtISBN.Text) & "','" & _
                                                          KarakterInjection(Me.TxtVolume.Text) & "','" & _
                                                          KarakterInjection(Me.TxtEdisi.Text) & "','" & _
                                                          KarakterInjection(Me.CmbBulan.Text) & "','" & _
                                                          KarakterInjection(Me.CmbTahun.Text) & "','" & _
                                                          ReplaceTangganentry(Me.TxtPengelenggara.Value) & "','" & _
                                                          KarakterInjection(Me.TxtLokasi.Text) & "','" & _
                                                          KarakterInjection(Me.TxtUrl.Text) & "','" & _
                                                          IDPEG & "')")
                If Berhasil = True Then
                    MsgBox("Data berhasil disimpan!", MsgBoxStyle.Information, "Pesan")
                    Call ClearDataIlmia()
                    Call DataKaryaIlmia()
                End If
            End If
        Else
            Dim Berhasil As Boolean
            Py = Konfirmasi("Ubah")
            If Py = True Then
                ' The update rewrites every field but not the owner. It is keyed on the aiu stored
                ' in Button5.Tag by CariDataUbahkaryailmia.
                Berhasil = ExecuteNonQuery("Update tb_karya_ilmiah set jenis_data='" & KarakterInjection(Me.CmbJenisData.Text) & "',tipe_data='" & KarakterInjection(Me.CmbTipeData.Text) & "',judul_jurnal='" & _
                                           KarakterInjection(Me.TxtNamaJurnal.Text) & "',judul_artikel='" & KarakterInjection(Me.TxtJudulArtikel.Text) & "',isbn='" & KarakterInjection(Me.TxtISBN.Text) & "'," & _
                                           "volume='" & KarakterInjection(Me.TxtVolume.Text) & "',no_edisi='" & KarakterInjection(Me.TxtEdisi.Text) & "',	bulan='" & KarakterInjection(Me.CmbBulan.Text) & "',tahun='" & KarakterInjection(Me.CmbTahun.Text) & _
                                           "',tanggal_penyelanggara='" & ReplaceTangganentry(Me.TxtPengelenggara.Value) & "',lokasi='" & KarakterInjection(Me.TxtLokasi.Text) & "',url='" & KarakterInjection(Me.TxtUrl.Text) & "' where aiu='" & Me.Button5.Tag & "'")
                If Berhasil = True Then
                    MsgBox("Data berhasil diubah!", MsgBoxStyle.Information, "Pesan")
                    Call ClearDataIlmia()
                    Call DataKaryaIlmia()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Loads one record for editing. An empty result leaves the form and its insert mode unchanged.
    ''' </summary>
    Sub CariDataUbahkaryailmia(ByVal Id As String)
        If SqlDaAdapter("SELECT * FROM tb_karya_ilmiah WHERE aiu='" & Id & "'", "NULL") = True Then
            If DtTable.Rows.Count = 0 Then Exit Sub
            ' The kind is set first because a matching kind raises SelectedIndexChanged, which
            ' rebuilds the type list. Setting the type before this would be overwritten when the
            ' list is cleared.
            Me.CmbJenisData.Text = DtTable.Rows(0).Item("jenis_data").ToString
            Me.CmbTipeData.Text = DtTable.Rows(0).Item("tipe_data").ToString
            Me.TxtNamaJurnal.Text = DtTable.Rows(0).Item("judul_jurnal").ToString
            Me.TxtJudulArtikel.Text = DtTable.Rows(0).Item("judul_artikel").ToString
            Me.TxtISBN.Text = DtTable.Rows(0).Item("isbn").ToString
            Me.TxtVolume.Text = DtTable.Rows(0).Item("volume").ToString
            Me.TxtEdisi.Text = DtTable.Rows(0).Item("no_edisi").ToString
            Me.CmbBulan.Text = DtTable.Rows(0).Item("bulan").ToString
            Me.CmbTahun.Text = DtTable.Rows(0).Item("tahun").ToString
            Me.TxtPengelenggara.Value = DtTable.Rows(0).Item("tanggal_penyelanggara").ToString
            Me.TxtLokasi.Text = DtTable.Rows(0).Item("lokasi").ToString
            Me.TxtUrl.Text = DtTable.Rows(0).Item("url").ToString
            ' Only a found record switches Button5 to update mode with its aiu as the Tag.
            Me.Button5.Text = "Ubah"
            Me.Button5.Tag = Id
        End If
    End Sub
    Private Sub KaryaIlmiah_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles KaryaIlmiah.DoWork
        ' On the worker thread this waits until the window handle exists, then runs the same
        ' handler on the UI thread with the same arguments and returns. The nested call passes
        ' this test and falls through to the body.
        If InvokeRequired OrElse Not IsHandleCreated Then Threading.SpinWait.SpinUntil(Function() IsHandleCreated) : Invoke(New System.ComponentModel.DoWorkEventHandler(AddressOf KaryaIlmiah_DoWork), sender, e) : Exit Sub

        If SqlDaAdapter("SELECT * FROM tb_karya_ilmiah WHERE id_kepemilikan='" & IDPEG & "' ORDER by aiu ASC", "NULL") = True Then
            DgaryaIlmiah.Rows.Clear()
            For i As Integer = 0 To DtTable.Rows.Count - 1
                ' The last column joins month and year. For example, "MEI" and "2020" become "MEI
                ' - 2020".
                DgaryaIlmiah.Rows.Add(i + 1, DtTable.Rows(i).Item("jenis_data").ToString, DtTable.Rows(i).Item("tipe_data").ToString, _
                                      DtTable.Rows(i).Item("judul_jurnal").ToString, DtTable.Rows(i).Item("judul_artikel").ToString, _
                                      DtTable.Rows(i).Item("isbn").ToString, _
                                      DtTable.Rows(i).Item("volume").ToString, DtTable.Rows(i).Item("no_edisi").ToString, _
                                      DtTable.Rows(i).Item("bulan").ToString & " - " & DtTable.Rows(i).Item("tahun").ToString)
                ' With no month, the joined text would be " - 2020", so the whole cell is blanked
                ' instead, dropping the year too.
                If DtTable.Rows(i).Item("bulan").ToString = "" Then
                    DgaryaIlmiah.Rows(i).Cells(8).Value = ""
                End If
                DgaryaIlmiah.Rows(i).Tag = DtTable.Rows(i).Item("aiu").ToString
                DgaryaIlmiah.Rows(i).ContextMenuStrip = KlikKanankaryaIlmiah
            Next
        End If
        ' After this loader, NummberLoad is 9, STLoad is released, and TimmerLoad is switched off.
        NummberLoad = 9
        STLoad = 0
        TimmerLoad.Enabled = False
        On Error Resume Next
        DgaryaIlmiah.CurrentRow.Selected = False
    End Sub
    ''' <summary>
    ''' Deletes the selected record by its row Tag and reloads the grid. Unlike the certificate
    ''' delete, it leaves the entry form as it is.
    ''' </summary>
    Private Sub ToolStripMenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem21.Click
        If DgaryaIlmiah.Rows.Count = 0 Then Exit Sub
        If DgaryaIlmiah.CurrentRow.Selected = False Then Exit Sub
        Dim PY As Boolean
        PY = Konfirmasi("hapus")
        If PY = True Then
            If ExecuteNonQuery("delete from  tb_karya_ilmiah where aiu='" & DgaryaIlmiah.CurrentRow.Tag & "'") = True Then
                MsgBox("Data  berhasil dihapus!", MsgBoxStyle.Information, "Pesan")
                Call DataKaryaIlmia()
            End If
        End If
    End Sub
    ''' <summary>
    ''' The wait cursor on the grid covers the lookup done by CariDataUbahkaryailmia, which runs on
    ''' the UI thread.
    ''' </summary>
    Private Sub ToolStripMenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem20.Click
        If DgaryaIlmiah.Rows.Count = 0 Then Exit Sub
        If DgaryaIlmiah.CurrentRow.Selected = False Then Exit Sub
        DgaryaIlmiah.Cursor = Cursors.WaitCursor
        Call CariDataUbahkaryailmia(DgaryaIlmiah.CurrentRow.Tag)
        DgaryaIlmiah.Cursor = Cursors.Default
    End Sub
End Class
