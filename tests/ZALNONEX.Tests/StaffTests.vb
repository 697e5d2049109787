Imports ZALNONEX

''' <summary>
''' Drives the staff screens from the SUPER USER home through the three kinds' lists, add forms,
''' detail tabs, mutation, KP4, validation and a lecturer's change request. The shared helpers queue
''' message and file answers and register form handlers before the click that opens the form. They
''' also wait on the detail form's loading state before touching its grids.
''' </summary>
Public Class StaffTests

    ''' <summary>
    ''' A small PNG to pick as a photo.
    ''' </summary>
    Private Shared Function BuatFoto() As String
        ' Every call overwrites the same temp file with an 8×8 PNG that has one red pixel at
        ' (1,1); callers compare its size against loaded images or its bytes against downloads.
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "staf_uji.png")
        Using b As New Drawing.Bitmap(8, 8)
            b.SetPixel(1, 1, Drawing.Color.Red)
            b.Save(path, Drawing.Imaging.ImageFormat.Png)
        End Using
        Return path
    End Function

    ''' <summary>
    ''' Searches f and all of its children for the name and casts the first match to T; a missing
    ''' name fails on the (0) index, and a control of another type fails the cast.
    ''' </summary>
    Private Shared Function K(Of T As Control)(ByVal f As Control, ByVal nama As String) As T
        Return DirectCast(f.Controls.Find(nama, True)(0), T)
    End Function

    ''' <summary>
    ''' Double-clicks the list's row of this staff member, which opens the detail.
    ''' </summary>
    Private Shared Sub Rinci(ByVal md As FrmMasterData, ByVal nama As String)
        Dim r = Pilih(md.DgData, nama)
        ' OnCellDoubleClick is protected, so reflection raises it on the grid for column 1 of the
        ' picked row, just as a real double-click on that cell would.
        GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(md.DgData, New Object() {New DataGridViewCellEventArgs(1, r.Index)})
    End Sub

    ''' <summary>
    ''' Adds a staff member from the list behind tile through the kind's form (FrmPegawai or
    ''' FrmPegwaiYaysan), with a photo when foto is given.
    ''' </summary>
    Private Shared Sub Tambah(ByVal tile As Control, ByVal form As String, ByVal nama As String, ByVal nip As String, ByVal foto As String)
        ' The first sub opens the list through the tile; the second gets the list and does the add
        ' on it.
        BukaDaftar(Sub() KlikKontrol(tile), Sub(md)
                         ' The handler is set before BtnTambah is clicked below, so it is ready
                         ' when the form named form opens.
                         SaatForm(form, Sub(f)
                                            K(Of TextBox)(f, "TxtNamaLengkap").Text = nama
                                            K(Of TextBox)(f, "TXTNIPP").Text = nip
                                            ' The same number goes into both the NIP and the NIDN
                                            ' box.
                                            K(Of TextBox)(f, "TxtNIDN").Text = nip
                                            If foto IsNot Nothing Then
                                                ' The photo file is given before the menu click that
                                                ' asks for it, and the Yes answers the question that
                                                ' follows the pick.
                                                JawabFile(foto)
                                                ' FrmPegawai and FrmPegwaiYaysan are separate types,
                                                ' each with its own CariFotoToolStripMenuItem, so
                                                ' the runtime type decides the cast.
                                                If TypeOf f Is FrmPegawai Then DirectCast(f, FrmPegawai).CariFotoToolStripMenuItem.PerformClick() Else DirectCast(f, FrmPegwaiYaysan).CariFotoToolStripMenuItem.PerformClick()
                                                JawabPesan("Yes")
                                            End If
                                            ' Button1 may sit on a tab, which Simpan selects
                                            ' before clicking.
                                            Simpan(K(Of Button)(f, "Button1"))
                                            f.Close()
                                        End Sub)
                         KlikKontrol(md.BtnTambah)
                         ' Picking the new name afterwards checks that the saved member shows in
                         ' the list.
                         Pilih(md.DgData, nama)
                     End Sub)
    End Sub

    <Fact>
    Public Sub PegawaiTiapJenisDitambahDiubahDipindahDanDibuatkanKP4()
        Ui.Run(Sub()
                   Sql("delete from si_pegawai where nama_lengakap like 'Staf Uji%'")
                   Sql("delete from si_perguruan_tinggi where kode_pts='UJI01'")
                   Sql("insert into si_perguruan_tinggi (kode_pts,nama) values ('UJI01','Universitas Uji')")
                   Dim home = Beranda("SUPER USER")
                   Dim foto = BuatFoto()
                   Dim loading = 0
                   ' Counts each time the shared FrmLoading becomes visible; the assert expects 2,
                   ' matching the two adds below that carry a photo.
                   AddHandler Bawaan(Of FrmLoading)().VisibleChanged, Sub(s, e) If CType(s, Form).Visible Then loading += 1
                   Tambah(home.PictureBox1, "FrmPegawai", "Staf Uji Struktural", "198001012005011001", foto)
                   Tambah(home.PictureBox2, "FrmPegawai", "Staf Uji DPK", "198001012005011002", Nothing)
                   Tambah(home.PictureBox3, "FrmPegwaiYaysan", "Staf Uji Yayasan", "0101018001", foto)
                   Assert.Equal(2, loading)
                   Dim img = Nilai("select img from si_pegawai where nama_lengakap='Staf Uji Yayasan'")
                   Assert.StartsWith("PEG.YAYASAN.", img)
                   ' The stored image name begins "PEG.YAYASAN.", and downloading it from Domain's
                   ' file_apps folder must return foto's exact bytes.
                   Assert.Equal(IO.File.ReadAllBytes(foto), New Net.WebClient().DownloadData(Domain & "file_apps/" & img))
                   ' Each new account has a first password of its own, which the add message shows.
                   Dim sandi = Nilai("select group_concat(password order by nama_lengakap) from si_pegawai where nama_lengakap like 'Staf Uji%'").Split(","c)
                   ' All three passwords must differ, and none may be 123456.
                   Assert.Equal(3, sandi.Distinct().Count())
                   Assert.DoesNotContain("123456", sandi)
                   ' Ordered by name, the rows run DPK, Struktural, Yayasan, so sandi(0) is the
                   ' DPK member's password, which must appear in one of the add messages.
                   Assert.Contains(Pesan, Function(p) p.Contains("(password awal: " & sandi(0) & ")"))

                   ' An inactive member opens without asking for the note again.
                   Sql("update si_pegawai set st_peg='False',ket_nonaktif='Cuti Uji' where nama_lengakap='Staf Uji Struktural'")
                   ' Each of these closes a window titled "Status Nonaktif" if one opens, one for
                   ' each of the two openings below; the query after them checks the status and
                   ' note survived.
                   Saat(Function(f) f.Text = "Status Nonaktif", Sub(f) f.Close())
                   Saat(Function(f) f.Text = "Status Nonaktif", Sub(f) f.Close())

                   BukaDaftar(Sub() KlikKontrol(home.PictureBox1), Sub(md)
                                                Pilih(md.DgData, "Staf Uji Struktural")
                                                SaatForm("FrmPegawai", Sub(x)
                                                                           ' The first opening only waits for the photo to load
                                                                           ' at foto's 8×8 size and then closes; the edit
                                                                           ' happens on the second opening.
                                                                           Tunggu(Function() DirectCast(x, FrmPegawai).Img.Image IsNot Nothing AndAlso DirectCast(x, FrmPegawai).Img.Image.Size = New Drawing.Bitmap(foto).Size)
                                                                           x.Close()
                                                                       End Sub)
                                                ' Each BtnUbah click opens FrmPegawai for the picked
                                                ' row, and the handler registered just before it
                                                ' takes that opening.
                                                KlikKontrol(md.BtnUbah)
                                                Pilih(md.DgData, "Staf Uji Struktural")
                                                SaatForm("FrmPegawai", Sub(x)
                                                                           Dim f = DirectCast(x, FrmPegawai)
                                                                           Tunggu(Function() f.Img.Image IsNot Nothing AndAlso f.Img.Image.Size = New Drawing.Bitmap(foto).Size)
                                                                           f.TxtAlamat.Text = "Jl. Uji 1"
                                                                           Simpan(f.Button1)
                                                                       End Sub)
                                                KlikKontrol(md.BtnUbah)
                                            End Sub)
                   ' concat_ws gives "Jl. Uji 1 False Cuti Uji": the new address, with st_peg and
                   ' ket_nonaktif left as set before the edit.
                   Assert.Equal("Jl. Uji 1 False Cuti Uji", Nilai("select concat_ws(' ',alamat,st_peg,ket_nonaktif) from si_pegawai where nama_lengakap='Staf Uji Struktural'"))

                   ' A Yayasan edit keeps what it does not change: the NIP and NIDN each in its own column.
                   Sql("delete from si_pendukung where jenis='BP'")
                   ' Gives BP the value 65 and adds the pay grade UjiGA.a.01, so the bup and
                   ' golongan_aktif set next match choices the form can offer.
                   Sql("insert into si_pendukung (`values`,jenis) values ('65','BP')")
                   Sql("delete from si_gaji_pkok where golongan='UjiGA.a.01'")
                   Sql("insert into si_gaji_pkok (golongan,nominal) values ('UjiGA.a.01',1000000)")
                   Sql("update si_pegawai set nip='198001012005011009',nik_karpeg='KARPEG UJI',keteragan='Ket Uji',ck_gaji_pokok='True',golongan_aktif='UjiGA.a.01',gaji_pokok=1000000,ck_bup='True',bup='65',bup_awal='1980-01-01',bup_akhir='2045-01-01',ck_kgb='True',kgb_yad='2027-04-01',ck_pangkat='True',pangkat_yad='2028-04-01' where nama_lengakap='Staf Uji Yayasan'")
                   ' The columns the edit must leave alone, with date() on the date columns so the
                   ' before and after strings compare as plain dates.
                   Dim kolom = "concat_ws('|',nip,nidn_nidk,nik_karpeg,keteragan,ck_gaji_pokok,golongan_aktif,gaji_pokok,ck_bup,bup,date(bup_awal),date(bup_akhir),ck_kgb,date(kgb_yad),ck_pangkat,date(pangkat_yad))"
                   Dim sebelum = Nilai("select " & kolom & " from si_pegawai where nama_lengakap='Staf Uji Yayasan'")
                   BukaDaftar(Sub() KlikKontrol(home.PictureBox3), Sub(md)
                                                Pilih(md.DgData, "Staf Uji Yayasan")
                                                SaatForm("FrmPegwaiYaysan", Sub(x)
                                                                                Dim f = DirectCast(x, FrmPegwaiYaysan)
                                                                                f.TxtAlamat.Text = "Jl. Uji 3"
                                                                                Simpan(f.Button1)
                                                                            End Sub)
                                                KlikKontrol(md.BtnUbah)
                                            End Sub)
                   ' The expected string is the earlier snapshot plus " Jl. Uji 3", so only alamat
                   ' may change.
                   Assert.Equal(sebelum & " Jl. Uji 3", Nilai("select concat(" & kolom & ",' ',alamat) from si_pegawai where nama_lengakap='Staf Uji Yayasan'"))

                   BukaDaftar(Sub() KlikKontrol(home.PictureBox2), Sub(md)
                                                Pilih(md.DgData, "Staf Uji DPK")
                                                SaatForm("FrmMutasiDosen", Sub(x)
                                                                               Dim f = DirectCast(x, FrmMutasiDosen)
                                                                               f.TxtKodePTS.Text = "UJI01"
                                                                               ' Enter in the code box looks up UJI01 and fills in
                                                                               ' the university's name, which is asserted before
                                                                               ' the save.
                                                                               TekanTombol(f.TxtKodePTS, Keys.Enter)
                                                                               Assert.Equal("Universitas Uji", f.TxtNamaPTS.Text)
                                                                               Simpan(f.Button1)
                                                                           End Sub)
                                                md.MutasiToolStripMenuItem.PerformClick()
                                                ' Column 6 of the list shows the home base, which
                                                ' the mutation changed to the new university.
                                                Assert.Equal("Universitas Uji", Pilih(md.DgData, "Staf Uji DPK").Cells(6).Value)
                                                SaatForm("FrmKP4", Sub(x)
                                                                       Dim f = DirectCast(x, FrmKP4)
                                                                       Assert.Equal("Universitas Uji", f.txt_unit_kp4.Text)
                                                                       f.txt_status_peg_kp4.Text = "Dosen DPK"
                                                                       f.TxtNama.Text = "Istri Uji KP4"
                                                                       ' Adds the spouse row before the income is typed.
                                                                       f.btn_add_kp4.PerformClick()
                                                                       ' The income is typed key by key rather than set, so
                                                                       ' the box's key-driven handling runs on it.
                                                                       Ketik(f.txt_hasil_kp4, "2750000")
                                                                       Simpan(f.btn_simpan)
                                                                   End Sub)
                                                md.KP4ToolStripMenuItem.PerformClick()
                                                ' An approved KP4 prefills the next one, each service time in its own boxes.
                                                Sql("insert into si_kp4 (id_peg,tgl_entry,last_update,status,id_opt,masa_kerja_awal_tahun,masa_kerja_awal_bulan,masa_kerja_tambahan_tahun,masa_kerja_tambahan_bulan) select aiu,'2026-12-01','2026-12-01','DISETUJUI',0,'18','04','02','03' from si_pegawai where nama_lengakap='Staf Uji DPK'")
                                                SaatForm("FrmKP4", Sub(x)
                                                                       Dim f = DirectCast(x, FrmKP4)
                                                                       Assert.Equal(0, f.DgSUAMI_ISTRI.Rows.Count)
                                                                       ' The next KP4 starts with no spouse rows and reads
                                                                       ' "00/00 02/03": the additional 02/03 lands in its
                                                                       ' own pair of boxes, and the starting pair holds
                                                                       ' 00/00.
                                                                       Assert.Equal("00/00 02/03", f.txt_masker_tahun_kp4.Text & "/" & f.txt_masker_bulan_kp4.Text & " " & f.txt_maskertam_thn_kp4.Text & "/" & f.txt_maskertam_bln_kp4.Text)
                                                                       x.Close()
                                                                   End Sub)
                                                md.KP4ToolStripMenuItem.PerformClick()
                                                ' Removes only the approved row added above; the KP4
                                                ' saved earlier remains for the final query.
                                                Sql("delete from si_kp4 where status='DISETUJUI' and masa_kerja_awal_tahun='18'")
                                            End Sub)
                   ' In the list behind PictureBox6, column 2 holds the name, and the DPK member's
                   ' column 7 must read KOREKSI.
                   BukaDaftar(Sub() KlikKontrol(home.PictureBox6), Sub(md) Assert.Equal("KOREKSI", Pilih(md.DgData, "Staf Uji DPK", 2).Cells(7).Value))
                   Assert.Contains("Proses pindah home base DPK telah dilakukan dengan baik !", Pesan)
                   ' The saved KP4 is joined to its detail through id_relasi, and its income and
                   ' family name must read "2750000 Istri Uji KP4".
                   Assert.Equal("2750000 Istri Uji KP4", Nilai("select concat(penghasilan,' ',nama_keluarga) from si_kp4 join si_kp4_detail on id_relasi=si_kp4.aiu where id_peg=(select aiu from si_pegawai where nama_lengakap='Staf Uji DPK')"))
               End Sub, 180)
    End Sub

    ''' <summary>
    ''' Types teks into the box a key at a time, as the keyboard does: each character goes in at the
    ''' caret.
    ''' </summary>
    Private Shared Sub Ketik(ByVal t As TextBox, ByVal teks As String)
        ' SelectAll makes the first character replace the whole old text; each later one goes in
        ' at the caret. For "27", an old "0" becomes "2" and then "27".
        t.SelectAll()
        For Each c In teks
            t.SelectedText = c
        Next
    End Sub

    ''' <summary>
    ''' Waits for the row whose column kolom shows teks (the tabs reload in BackgroundWorkers), then
    ''' picks it.
    ''' </summary>
    Private Shared Function Baris(ByVal g As DataGridView, ByVal teks As String, Optional ByVal kolom As Integer = 1) As DataGridViewRow
        ' The wait also covers Tenang, so a tab reload that finishes late cannot replace the grid
        ' rows after the row is picked.
        Tunggu(Function() g.Rows.Cast(Of DataGridViewRow).Any(Function(x) CStr(x.Cells(kolom).Value) = teks) AndAlso Tenang(g.FindForm()))
        Return Pilih(g, teks, kolom)
    End Function

    Private Shared Sub Hilang(ByVal g As DataGridView, ByVal teks As String, Optional ByVal kolom As Integer = 1)
        ' The reverse of Baris: waits until no row shows teks in that column and the form has
        ' stopped loading.
        Tunggu(Function() Not g.Rows.Cast(Of DataGridViewRow).Any(Function(x) CStr(x.Cells(kolom).Value) = teks) AndAlso Tenang(g.FindForm()))
    End Sub

    ''' <summary>
    ''' True when the detail form loads nothing: its TimmerLoad chain has ended and no tab loads.
    ''' </summary>
    Private Shared Function Tenang(ByVal f As Form) As Boolean
        Dim bf = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        ' Reads the non-public TimmerLoad property and STLoad field by reflection; the form is
        ' quiet when that timer is off and STLoad is 0. This works only on forms that declare
        ' both.
        Return Not CType(f.GetType().GetProperty("TimmerLoad", bf).GetValue(f), Windows.Forms.Timer).Enabled AndAlso CInt(f.GetType().GetField("STLoad", bf).GetValue(f)) = 0
    End Function

    ''' <summary>
    ''' Right-clicks the row, which must pick it and open its own context menu, then clicks the
    ''' menu's item (Ubah Data, Hapus Data, Lihat Berkas).
    ''' </summary>
    Private Shared Sub MenuBaris(ByVal r As DataGridViewRow, ByVal item As String)
        ' Clearing the selection first means the Selected assert can pass only if the right-click
        ' picked the row.
        r.DataGridView.ClearSelection()
        ' OnCellMouseDown is protected, so it is invoked with a right-button press at (5,5) in
        ' column 1 of the row.
        GetType(DataGridView).GetMethod("OnCellMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(r.DataGridView, New Object() {New DataGridViewCellMouseEventArgs(1, r.Index, 5, 5, New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0))})
        Assert.True(r.ContextMenuStrip.Visible)
        Assert.True(r.Selected)
        ' The menu is closed before its item is clicked, so no open menu is left behind after the
        ' click.
        r.ContextMenuStrip.Close()
        r.ContextMenuStrip.Items.Cast(Of ToolStripItem).First(Function(i) i.Text = item).PerformClick()
    End Sub

    ''' <summary>
    ''' Answers the Konfirmasi question and the success message, then clicks b (if any).
    ''' </summary>
    Private Shared Sub Simpan(ByVal b As Button)
        ' Both answers are queued before the click, for Konfirmasi and then the success message.
        ' With b Nothing they wait for the next action that asks, such as a delete click.
        JawabPesan("Yes")
        JawabPesan("OK")
        If b Is Nothing Then Return
        ' A button on a tab that is not shown does not click: its tab is shown first.
        Dim t = b.Parent
        ' Walks up the parents to the nearest TabPage, if there is one.
        While t IsNot Nothing AndAlso Not TypeOf t Is TabPage
            t = t.Parent
        End While
        If t IsNot Nothing Then CType(t.Parent, TabControl).SelectedTab = t
        b.PerformClick()
    End Sub

    Private Shared Sub Sandi(ByVal teks As String)
        ' Queues the text for the password confirmation window; the tests expect "uji" to pass and
        ' "salah" to be refused.
        SaatForm("FrmKonfrmasiPassword", Sub(s)
                                             K(Of TextBox)(s, "TxtPassword").Text = teks
                                             Klik(s, "OK")
                                         End Sub)
    End Sub

    ''' <summary>
    ''' A staff member with a photo in the stand-in, and the combo values the detail tabs offer.
    ''' </summary>
    Private Shared Function PegawaiDetail(ByVal jenis As String, ByVal nama As String) As String
        Dim foto = BuatFoto()
        Using w As New Net.WebClient()
            ' Uploads foto as UJI.<jenis>.PNG, the same name the inserted row carries in img, so
            ' the detail form can load it.
            w.UploadFile(Domain & "/file_apps.php?id=UJI." & jenis & ".PNG", foto)
        End Using
        Sql("delete from si_pegawai where nama_lengakap='" & nama & "'")
        ' All four ck_ flags are 'False'.
        Sql("insert into si_pegawai (jenis,nama_lengakap,nip,st_peg,tgl_lahir,ck_kgb,ck_gaji_pokok,ck_pangkat,ck_bup,img) values ('" & jenis & "','" & nama & "','198001012005011009','True','1980-01-01','False','False','False','False','UJI." & jenis & ".PNG')")
        ' Leaves exactly one value each for PD, GL, JB and JY, the S2, III.a and Lektor that the
        ' Tab calls pick.
        Sql("delete from si_pendukung where jenis in ('PD','GL','JB','JY')")
        Sql("insert into si_pendukung (`values`,jenis) values ('S2','PD'),('III.a','GL'),('Lektor','JB'),('Lektor','JY')")
        Return foto
    End Function

    ''' <summary>
    ''' The tabs both detail forms share: every one adds, edits and deletes a row; deletions behind
    ''' the password check.
    ''' </summary>
    Private Shared Sub Riwayat(ByVal f As Form, ByVal foto As String)
        Dim pdf = IO.Path.Combine(IO.Path.GetTempPath(), "berkas_uji.pdf")
        ' Writes a tiny text PDF, used as the file for the uploads below and compared byte for
        ' byte after download.
        IO.File.WriteAllText(pdf, "%PDF-1.4" & vbLf & "%%EOF" & vbLf)
        Tunggu(Function() Tenang(f))
        ' The detail form must show the uploaded photo at foto's size once loading has ended.
        Assert.Equal(New Drawing.Bitmap(foto).Size, K(Of PictureBox)(f, "Img").Image.Size)

        Dim istri = K(Of DataGridView)(f, "DgSUAMI_ISTRI"), anak = K(Of DataGridView)(f, "DgAnak")
        SaatForm("FrmSuamiIstri", Sub(s)
                                      K(Of TextBox)(s, "TxtNamaLengkap").Text = "Istri Uji"
                                      K(Of TextBox)(s, "TxtKotaLahir").Text = "Kupang"
                                      Simpan(K(Of Button)(s, "Button1"))
                                  End Sub)
        KlikKontrol(K(Of PictureBox)(f, "BtnTambah"))
        ' The spouse grid shows the name in column 4.
        Baris(istri, "Istri Uji", 4)
        ' Reopening the saved spouse checks the marital state kept and adds a phone number.
        SaatForm("FrmSuamiIstri", Sub(s)
                                      ' Saved as divorced (the form's default), it opens again as divorced.
                                      Assert.True(K(Of RadioButton)(s, "RadioButton1").Checked)
                                      K(Of TextBox)(s, "TxtNoTelpon").Text = "0812"
                                      Simpan(K(Of Button)(s, "Button1"))
                                  End Sub)
        KlikKontrol(K(Of PictureBox)(f, "BtnUbah"))
        ' Column 10 shows the phone, which proves the edit was saved.
        Baris(istri, "0812", 10)
        ' Switching to CkAnak makes the add, edit and delete buttons act on the children grid.
        K(Of RadioButton)(f, "CkAnak").Checked = True
        SaatForm("FrmAnak", Sub(s)
                                K(Of TextBox)(s, "TxtNamaLengkap").Text = "Anak Uji"
                                K(Of TextBox)(s, "TxtKotaLahir").Text = "Kupang"
                                Simpan(K(Of Button)(s, "Button1"))
                            End Sub)
        KlikKontrol(K(Of PictureBox)(f, "BtnTambah"))
        Baris(anak, "Anak Uji")
        SaatForm("FrmAnak", Sub(s)
                                K(Of TextBox)(s, "TxtNamaLengkap").Text = "Anak Uji Dua"
                                Simpan(K(Of Button)(s, "Button1"))
                            End Sub)
        KlikKontrol(K(Of PictureBox)(f, "BtnUbah"))
        Baris(anak, "Anak Uji Dua")
        ' The password, the Yes and the OK are queued before BtnHapus, because the delete asks for
        ' all three in turn.
        Sandi("uji")
        Simpan(Nothing)
        KlikKontrol(K(Of PictureBox)(f, "BtnHapus"))
        Hilang(anak, "Anak Uji Dua")
        K(Of RadioButton)(f, "CkSuami").Checked = True
        Baris(istri, "Istri Uji", 4)
        ' With "salah", the OK answers the "Password anda salah !" message; the spouse row must
        ' still exist in si_suami_istri afterwards.
        Sandi("salah")
        JawabPesan("OK")
        KlikKontrol(K(Of PictureBox)(f, "BtnHapus"))
        Assert.Contains("Password anda salah !", Pesan)
        Assert.NotNull(Nilai("select aiu from si_suami_istri where nama_lengkap='Istri Uji'"))
        Sandi("uji")
        Simpan(Nothing)
        KlikKontrol(K(Of PictureBox)(f, "BtnHapus"))
        Hilang(istri, "Istri Uji", 4)

        ' Each call gives the field, its value, the number box, the save button, the grid, and the
        ' grid columns of the value and number; only the education tab has extra required fields.
        Tab(f, "Pen_Pendidiksan", "S2", "Pen_No_Ijazah", "Pen_save", "Pen_DgData", 1, 4, "Pen_Nama_Sekolah", "Pen_Nama_Penandatangan")
        Tab(f, "Gol_Golongan", "III.a", "Gol_Nomor_SK", "Gol_Save", "Gol_DgData", 1, 4)
        Tab(f, "Jab_jabatan", "Lektor", "Jab_Nomor_SK", "Jab_Save", "Jab_DgData", 1, 5)
        Tab(f, "Dik_Nama_Diklat", "Diklat Uji", "Dik_Nomor_Sertifikat", "Dik_Save", "Dik_DgData", 1, 3)
        Tab(f, "Tubel_Keterangan", "Uji", "Tubel_NoSK", "Tubel_Save", "Tubel_DgData", 6, 2)

        Dim berkas = K(Of DataGridView)(f, "DgBerkasPegawai")
        ' Two files are uploaded: the first through PictureBox3 while the grid is empty, the
        ' second through PictureBox4 with the first row picked.
        For Each judul In {"IJAZAH UJI", "IJAZAH UJI DUA"}
            SaatForm("FrmBerkas_Pegwai", Sub(s)
                                             K(Of TextBox)(s, "TxtNamaLengkap").Text = judul
                                             JawabFile(pdf)
                                             KlikKontrol(K(Of PictureBox)(s, "PictureBox1"))
                                             Simpan(Nothing)
                                             JawabPesan("OK")
                                             ' Button1 closes the upload window after the save and
                                             ' its extra message.
                                             K(Of Button)(s, "Button1").PerformClick()
                                         End Sub)
            If berkas.Rows.Count = 0 Then
                KlikKontrol(K(Of PictureBox)(f, "PictureBox3"))
            Else
                Baris(berkas, "IJAZAH UJI")
                KlikKontrol(K(Of PictureBox)(f, "PictureBox4"))
            End If
        Next
        Dim b = Baris(berkas, "IJAZAH UJI DUA")
        ' Column 2 holds the stored file name, and downloading it must return the PDF's exact
        ' bytes.
        Assert.Equal(IO.File.ReadAllBytes(pdf), New Net.WebClient().DownloadData(Domain & "file_apps/" & CStr(b.Cells(2).Value)))
        Dim dilihat As String = ""
        SaatForm("FrmViewBerkas", Sub(s)
                                      dilihat = s.Text
                                      s.Close()
                                  End Sub)
        MenuBaris(b, "Lihat Berkas")
        ' The viewer's title must begin with that stored file name.
        Assert.StartsWith(CStr(b.Cells(2).Value), dilihat)
        Sandi("uji")
        Simpan(Nothing)
        ' PictureBox2 deletes the picked row behind the queued password and answers.
        KlikKontrol(K(Of PictureBox)(f, "PictureBox2"))
        Hilang(berkas, "IJAZAH UJI DUA")
    End Sub

    ''' <summary>
    ''' The first opening of a detail window: it shows the photo and its tabs load, then it closes
    ''' (the test's second opening must show them again).
    ''' </summary>
    Private Shared Sub Dibuka(ByVal form As String, ByVal foto As String)
        SaatForm(form, Sub(f)
                           ' Waits for both the end of loading and the photo at foto's size before
                           ' closing, so the second opening starts from a finished first one.
                           Tunggu(Function() Tenang(f) AndAlso K(Of PictureBox)(f, "Img").Image IsNot Nothing AndAlso K(Of PictureBox)(f, "Img").Image.Size = New Drawing.Bitmap(foto).Size)
                           f.Close()
                       End Sub)
    End Sub

    ''' <summary>
    ''' The Yayasan Tubel tab's Lihat Berkas: its viewer's title names the row's file and last update
    ''' (this grid also holds panitia, jenjang and bidang).
    ''' </summary>
    Private Shared Sub TubelDilihat(ByVal f As Form)
        ' S3 and NO-TB fill the Tubel row; NO-TB is later found in column 2.
        K(Of Control)(f, "jenjang").Text = "S3"
        K(Of Control)(f, "Tubel_NoSK").Text = "NO-TB"
        Simpan(K(Of Button)(f, "Tubel_Save"))
        SaatForm("FrmBerkas_Pegwai", Sub(s)
                                         JawabFile(IO.Path.Combine(IO.Path.GetTempPath(), "berkas_uji.pdf"))
                                         KlikKontrol(K(Of PictureBox)(s, "PictureBox1"))
                                         Simpan(Nothing)
                                         JawabPesan("OK")
                                         K(Of Button)(s, "Button1").PerformClick()
                                     End Sub)
        ' Upload Berkas on the row opens FrmBerkas_Pegwai, which the handler above takes to upload
        ' the PDF.
        MenuBaris(Baris(K(Of DataGridView)(f, "Tubel_DgData"), "NO-TB", 2), "Upload Berkas")
        Dim g = K(Of DataGridView)(f, "Tubel_DgData"), dilihat As String = ""
        ' Waits until some row has a file name in column 7, which the grid's reload fills in.
        Tunggu(Function() g.Rows.Cast(Of DataGridViewRow).Any(Function(x) CStr(x.Cells(7).Value) <> "") AndAlso Tenang(f))
        Dim b = Baris(g, "NO-TB", 2)
        SaatForm("FrmViewBerkas", Sub(s)
                                      dilihat = s.Text
                                      s.Close()
                                  End Sub)
        MenuBaris(b, "Lihat Berkas")
        ' The title must be exactly column 7's file name, ", last update : " and column 12.
        Assert.Equal(CStr(b.Cells(7).Value) & ", last update : " & CStr(b.Cells(12).Value), dilihat)
    End Sub

    ''' <summary>
    ''' One tab of a detail form: saves a row with isian = nilai (shown in the grid's column kolom) and
    ''' ubahan NO-1, edits ubahan to NO-2 (column kolomUbah) through the row's Ubah Data, then deletes
    ''' the row through its Hapus Data. wajib are other required fields.
    ''' </summary>
    Private Shared Sub Tab(ByVal f As Form, ByVal isian As String, ByVal nilai As String, ByVal ubahan As String, ByVal tombol As String, ByVal grid As String, ByVal kolom As Integer, ByVal kolomUbah As Integer, ByVal ParamArray wajib() As String)
        Dim g = K(Of DataGridView)(f, grid)
        ' Every extra required field gets "Isi Uji", so the save is not refused for them.
        For Each w In wajib
            K(Of Control)(f, w).Text = "Isi Uji"
        Next
        K(Of Control)(f, isian).Text = nilai
        K(Of Control)(f, ubahan).Text = "NO-1"
        Simpan(K(Of Button)(f, tombol))
        ' Ubah Data loads the row back into the tab's fields for editing.
        MenuBaris(Baris(g, nilai, kolom), "Ubah Data")
        K(Of Control)(f, ubahan).Text = "NO-2"
        Simpan(K(Of Button)(f, tombol))
        ' Finding NO-2 in kolomUbah confirms that the edit replaced NO-1.
        Dim r = Baris(g, "NO-2", kolomUbah)
        ' Queues the answers for the delete that Hapus Data starts next.
        Simpan(Nothing)
        MenuBaris(r, "Hapus Data")
        Hilang(g, "NO-2", kolomUbah)
    End Sub

    <Fact>
    Public Sub DetailPegawaiStrukturalTiapTabDitambahDiubahDihapus()
        Ui.Run(Sub()
                   Dim foto = PegawaiDetail("STRUKTURAL", "Staf Uji Detail")
                   Dim home = Beranda("SUPER USER")
                   BukaDaftar(Sub() KlikKontrol(home.PictureBox1), Sub(md)
                                                ' Dibuka is set before the first Rinci and the
                                                ' Riwayat handler before the second, so each opening
                                                ' gets its own handler.
                                                Dibuka("FrmDetailPegawai", foto)
                                                Rinci(md, "Staf Uji Detail")
                                                SaatForm("FrmDetailPegawai", Sub(f)
                                                                                 Riwayat(f, foto)
                                                                                 f.Close()
                                                                             End Sub)
                                                Rinci(md, "Staf Uji Detail")
                                            End Sub)
               End Sub, 300)
    End Sub

    <Fact>
    Public Sub DetailPegawaiYayasanTiapTabTermasukSerdosDanKaryaIlmiah()
        Ui.Run(Sub()
                   Dim foto = PegawaiDetail("YAYASAN", "Staf Uji Detail Yayasan")
                   Dim home = Beranda("SUPER USER")
                   BukaDaftar(Sub() KlikKontrol(home.PictureBox3), Sub(md)
                                                Dibuka("FrmDetailPegawaiYaysan", foto)
                                                Rinci(md, "Staf Uji Detail Yayasan")
                                                SaatForm("FrmDetailPegawaiYaysan", Sub(f)
                                                                                       Riwayat(f, foto)
                                                                                       ' The Serdos and Karya Ilmiah tabs exist only on the
                                                                                       ' Yayasan form, so they run after the shared tabs.
                                                                                       Tab(f, "TxtBidangIlmuSerdos", "Hukum", "TxtNoSertifikatSerdos", "BtnSerdos", "DgSerdos", 3, 1)
                                                                                       Tab(f, "TxtNamaJurnal", "Jurnal Uji", "TxtJudulArtikel", "Button5", "DgaryaIlmiah", 3, 4)
                                                                                       ' After a save clears the form, the first kind's types are offered again for the next entry.
                                                                                       Assert.NotEmpty(K(Of ComboBox)(f, "CmbTipeData").Items)
                                                                                       TubelDilihat(f)
                                                                                       f.Close()
                                                                                   End Sub)
                                                Rinci(md, "Staf Uji Detail Yayasan")
                                            End Sub)
               End Sub, 300)
    End Sub

    <Fact>
    Public Sub SimpanTanpaNamaAtauDenganNIPPendekDitolak()
        Ui.Run(Sub()
                   Sql("delete from si_pegawai where nama_lengakap='Staf Uji Tolak'")
                   Dim home = Beranda("SUPER USER")
                   BukaDaftar(Sub() KlikKontrol(home.PictureBox1), Sub(md)
                                                SaatForm("FrmPegawai", Sub(x)
                                                                           Dim f = DirectCast(x, FrmPegawai)
                                                                           ' The first click has an empty name and expects the
                                                                           ' name message; the second has a 17-digit NIP, one
                                                                           ' short of the 18 digits used elsewhere, and expects
                                                                           ' the NIP message.
                                                                           JawabPesan("OK")
                                                                           f.Button1.PerformClick()
                                                                           f.TxtNamaLengkap.Text = "Staf Uji Tolak"
                                                                           f.TXTNIPP.Text = "19800101200501100"
                                                                           JawabPesan("OK")
                                                                           f.Button1.PerformClick()
                                                                           f.Close()
                                                                       End Sub)
                                                KlikKontrol(md.BtnTambah)
                                            End Sub)
                   ' Exactly these two messages, in this order, and no member row saved.
                   Assert.Equal({"Nama lengkap tidak boleh kososng !", "NIP tidak boleh kososng !"}, Pesan.ToArray())
                   Assert.Null(Nilai("select aiu from si_pegawai where nama_lengakap='Staf Uji Tolak'"))
               End Sub)
    End Sub

    <Fact>
    Public Sub DaftarHanyaJenisnyaDenganNamaHomeBase()
        Ui.Run(Sub()
                   Sql("delete from si_pegawai where nama_lengakap='Staf Uji Kembar'")
                   Sql("delete from si_perguruan_tinggi where kode_pts='UJI02'")
                   Sql("insert into si_perguruan_tinggi (kode_pts,nama) values ('UJI02','Universitas Dua')")
                   ' Two rows with the same name: a STRUKTURAL one with unit_kerja 0, and a DPK
                   ' one whose unit_kerja points to UJI02.
                   Sql("insert into si_pegawai (jenis,nama_lengakap,unit_kerja) values ('STRUKTURAL','Staf Uji Kembar',0),('DPK','Staf Uji Kembar',(select aiu from si_perguruan_tinggi where kode_pts='UJI02'))")
                   Dim home = Beranda("SUPER USER")
                   ' Each entry holds the tile, the filter index, the search text and the expected
                   ' column 6 value; unit 0 is expected to show "Unit-Pusat".
                   For Each uji In {New Object() {home.PictureBox1, 0, "kembar", "Unit-Pusat"}, New Object() {home.PictureBox2, 2, "dua", "Universitas Dua"}}
                       BukaDaftar(Sub() KlikKontrol(uji(0)), Sub(md)
                                           md.CbFilter.SelectedIndex = uji(1)
                                           md.TxtCari.Text = uji(2)
                                           TekanTombol(md.TxtCari, Keys.Enter)
                                           Dim r = md.DgData.Rows.Cast(Of DataGridViewRow).Where(Function(x) CStr(x.Cells(1).Value) = "Staf Uji Kembar").ToList()
                                           ' Assert.Single proves each list shows only its own
                                           ' kind's row of the twin name.
                                           Assert.Equal(uji(3), Assert.Single(r).Cells(6).Value)
                                       End Sub)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub KP4HanyaUntukPegawaiAktif()
        Ui.Run(Sub()
                   Sql("delete from si_pegawai where nama_lengakap='Staf Uji Nonaktif'")
                   Sql("insert into si_pegawai (jenis,nama_lengakap,st_peg,ket_nonaktif) values ('DPK','Staf Uji Nonaktif','False','Pensiun')")
                   Dim home = Beranda("SUPER USER")
                   Dim dibuka = False
                   BukaDaftar(Sub() KlikKontrol(home.PictureBox2), Sub(md)
                                                Pilih(md.DgData, "Staf Uji Nonaktif")
                                                SaatForm("FrmKP4", Sub(f)
                                                                       dibuka = True
                                                                       f.Close()
                                                                   End Sub)
                                                ' The OK answers "Data tidak ditemukan!", and no KP4
                                                ' window may open for an inactive member.
                                                JawabPesan("OK")
                                                md.KP4ToolStripMenuItem.PerformClick()
                                            End Sub)
                   Assert.Contains("Data tidak ditemukan!", Pesan)
                   Assert.False(dibuka)
               End Sub)
    End Sub

    <Fact>
    Public Sub DosenMengajukanPerubahanDanAdminMenerapkannya()
        Ui.Run(Sub()
                   Sql("delete from si_pegawai where username='dosen3'")
                   Sql("insert into si_pegawai (jenis,nama_lengakap,nip,username,password,st_peg,tgl_lahir,ck_kgb,ck_gaji_pokok,ck_pangkat,ck_bup,alamat) values ('DPK','Dosen Tiga','198001012005011003','dosen3','rahasia','True','1980-01-01','False','False','False','False','Jl. Lama')")
                   Dim aiu = Nilai("select aiu from si_pegawai where username='dosen3'")
                   Sql("delete from si_pegawai_update where aiu=" & aiu)
                   ' The lecturer opens their own detail window from the menu, and PictureBox7 on
                   ' it opens the change form, where the new address is saved.
                   LoginTests.Masuk("DOSEN", "dosen3", "rahasia", Sub(home)
                                                                       SaatForm("FrmDetailPegawai", Sub(d)
                                                                                                        SaatForm("FrmPegawai_update", Sub(u)
                                                                                                                                          DirectCast(u, FrmPegawai_update).TxtAlamat.Text = "Jl. Baru"
                                                                                                                                          Simpan(DirectCast(u, FrmPegawai_update).Button1)
                                                                                                                                      End Sub)
                                                                                                        KlikKontrol(K(Of PictureBox)(d, "PictureBox7"))
                                                                                                        d.Close()
                                                                                                    End Sub)
                                                                       home.DataDesenToolStripMenuItem.PerformClick()
                                                                   End Sub)
               End Sub)
        ' A second Ui.Run goes in as the admin; the request must sit in si_pegawai_update while
        ' si_pegawai still holds "Jl. Lama".
        Ui.Run(Sub()
                   Dim aiu = Nilai("select aiu from si_pegawai where username='dosen3'")
                   Assert.Equal("Jl. Baru", Nilai("select alamat from si_pegawai_update where aiu=" & aiu))
                   Assert.Equal("Jl. Lama", Nilai("select alamat from si_pegawai where aiu=" & aiu))
                   Dim home = Beranda("SUPER USER")
                   ' Puts ID_User into the row's id_opt before the admin's list behind PictureBox7
                   ' is opened.
                   Sql("update si_pegawai set id_opt=" & ID_User & " where aiu=" & aiu)
                   BukaDaftar(Sub() KlikKontrol(home.PictureBox7), Sub(md)
                                                CariDi(md, 0, "dosen tiga")
                                                Pilih(md.DgData, "Dosen Tiga")
                                                SaatForm("FrmPegawai_update", Sub(u) Simpan(DirectCast(u, FrmPegawai_update).Button1))
                                                md.RincianToolStripMenuItem.PerformClick()
                                            End Sub)
                   ' Saving the request copies "Jl. Baru" into si_pegawai and removes the pending
                   ' row from si_pegawai_update.
                   Assert.Equal("Jl. Baru", Nilai("select alamat from si_pegawai where aiu=" & aiu))
                   Assert.Null(Nilai("select aiu from si_pegawai_update where aiu=" & aiu))
               End Sub)
    End Sub
End Class
