Imports ZALNONEX

''' <summary>
''' Basic pay, combo box values and monitoring, each opened from the main window.
''' </summary>
Public Class PengaturanTests

    ''' <summary>
    ''' Turns each grid row into one string of the chosen cells joined by |. For example, cells 1
    ''' and 2 give "Uji III.b|Rp. …". A null cell value becomes an empty part.
    ''' </summary>
    Private Shared Function Baris(ByVal g As DataGridView, ByVal ParamArray kolom As Integer()) As List(Of String)
        Return g.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("|", kolom.Select(Function(i) CStr(r.Cells(i).Value)))).ToList()
    End Function

    ''' <summary>
    ''' Registers the answer for the next FrmGajiPokok: it fills in the fields, saves with Button1
    ''' and closes the form. A Nothing golongan leaves that field as the form filled it.
    ''' </summary>
    Private Shared Sub GajiPokok(ByVal golongan As String, ByVal nominal As String)
        SaatForm("FrmGajiPokok", Sub(f)
                                     Dim p = DirectCast(f, FrmGajiPokok)
                                     If golongan IsNot Nothing Then p.TxtGolongan.Text = golongan
                                     p.TxtNominal.Text = nominal
                                     p.Button1.PerformClick()
                                     ' Closing after the save returns control to the list window's
                                     ' click handler, which then carries on with its own refresh.
                                     f.Close()
                                 End Sub)
    End Sub

    <Fact>
    Public Sub GajiPokokDitambahDiubahDihapus()
        Dim ditambah, diubah, dihapus As List(Of String)
        Ui.Run(Sub()
                   ' Clears rows left by earlier runs; like 'Uji%' covers both the added name and
                   ' the renamed one.
                   Sql("delete from si_gaji_pkok where golongan like 'Uji%'")
                   Dim home = Beranda("SUPER USER")
                   ' The whole add, edit and delete sequence runs inside this handler, which fires
                   ' when PictureBox11 opens the list at the end of Ui.Run's body.
                   SaatForm("FrmDataGajiPokok", Sub(f)
                                                    Dim d = DirectCast(f, FrmDataGajiPokok)
                                                    GajiPokok("Uji III.a", "2500000")
                                                    ' PictureBox3 adds a record, using the FrmGajiPokok
                                                    ' answer registered just before it.
                                                    KlikKontrol(d.PictureBox3)
                                                    ditambah = Baris(d.Dgdata, 1, 2, 3)
                                                    ' The row is selected before PictureBox4 so the edit
                                                    ' applies to that record, and the new name replaces
                                                    ' the old one.
                                                    Pilih(d.Dgdata, "Uji III.a")
                                                    GajiPokok("Uji III.b", "2600000")
                                                    KlikKontrol(d.PictureBox4)
                                                    diubah = Baris(d.Dgdata, 1, 2)
                                                    Pilih(d.Dgdata, "Uji III.b")
                                                    ' Deleting needs two answers, queued in order: Yes
                                                    ' to the confirmation, then OK to the notice that
                                                    ' follows it.
                                                    JawabPesan("Yes")
                                                    JawabPesan("OK")
                                                    KlikKontrol(d.PictureBox2)
                                                    dihapus = Baris(d.Dgdata, 1)
                                                    f.Close()
                                                End Sub)
                   KlikKontrol(home.PictureBox11)
               End Sub)
        ' The nominal appears as "Rp. " followed by the ValueMoney form of the number, and the
        ' third column holds Uji SUPER USER.
        Assert.Contains("Uji III.a|Rp. " & ValueMoney("2500000") & "|Uji SUPER USER", ditambah)
        Assert.Contains("Uji III.b|Rp. " & ValueMoney("2600000"), diubah)
        ' The edit changes the row in place: no row with the old name remains.
        Assert.DoesNotContain(diubah, Function(x) x.StartsWith("Uji III.a|"))
        Assert.DoesNotContain("Uji III.b", dihapus)
    End Sub

    <Fact>
    Public Sub GajiPokokTanpaNominalDitolak()
        ' The row counts taken before and after the rejected save must match.
        Dim sebelum, sesudah As Integer
        Ui.Run(Sub()
                   Dim home = Beranda("SUPER USER")
                   SaatForm("FrmDataGajiPokok", Sub(f)
                                                    Dim d = DirectCast(f, FrmDataGajiPokok)
                                                    sebelum = d.Dgdata.Rows.Count
                                                    ' OK is queued for the rejection box that the empty
                                                    ' nominal raises.
                                                    JawabPesan("OK")
                                                    GajiPokok("Uji Kosong", "")
                                                    KlikKontrol(d.PictureBox3)
                                                    sesudah = d.Dgdata.Rows.Count
                                                    f.Close()
                                                End Sub)
                   ' This time the list is opened through the menu item instead of PictureBox11;
                   ' both routes lead to FrmDataGajiPokok.
                   home.GajiPokokToolStripMenuItem.PerformClick()
               End Sub)
        Assert.Contains("Nominal tidak boleh kososng !", Pesan)
        Assert.Equal(sebelum, sesudah)
    End Sub

    <Fact>
    Public Sub NilaiComboDitambahDitawarkanLaluDiubah()
        Dim ditambah, diubah, tawaran As List(Of String)
        ' simpan answers one FrmTambahComboBox. It picks the category, or keeps the form's own
        ' when jenis is Nothing, as when editing. It then types the value, queues Yes and OK, and
        ' saves with PictureBox4.
        Dim simpan = Sub(jenis As String, teks As String)
                         SaatForm("FrmTambahComboBox", Sub(f)
                                                           Dim c = DirectCast(f, FrmTambahComboBox)
                                                           ' The category is selected by its index in the item
                                                           ' list. An unknown name gives IndexOf -1, which
                                                           ' clears the selection.
                                                           If jenis IsNot Nothing Then c.ComboBox2.SelectedIndex = c.ComboBox2.Items.IndexOf(jenis)
                                                           c.TextBox1.Text = teks
                                                           JawabPesan("Yes")
                                                           JawabPesan("OK")
                                                           KlikKontrol(c.PictureBox4)
                                                           f.Close()
                                                       End Sub)
                     End Sub
        Ui.Run(Sub()
                   ' The backticks are needed because values is a reserved word. The like pattern
                   ' also catches the renamed 'Uji Agama Ubah' from an earlier run.
                   Sql("delete from si_pendukung where `values` like 'Uji Agama%'")
                   Dim home = Beranda("SUPER USER")
                   ' There are three rounds: add the value through the combo-box list, check that
                   ' the staff form offers it, then find it and rename it.
                   BukaDaftar(Sub() home.ComboBoxToolStripMenuItem.PerformClick(),
                                        Sub(m)
                                            simpan("AGAMA", "Uji Agama")
                                            KlikKontrol(m.BtnTambah)
                                            ' Column 1 holds the code, AG for the AGAMA category,
                                            ' and column 2 holds the value.
                                            ditambah = Baris(m.DgData, 1, 2)
                                        End Sub)
                   ' PictureBox1 opens the staff list. Its BtnTambah opens FrmPegawai, whose
                   ' CbAgama items are read before the form is closed.
                   BukaDaftar(Sub() KlikKontrol(home.PictureBox1),
                                        Sub(m)
                                            SaatForm("FrmPegawai", Sub(f)
                                                                       tawaran = DirectCast(f, FrmPegawai).CbAgama.Items.Cast(Of Object).Select(Function(x) x.ToString).ToList()
                                                                       f.Close()
                                                                   End Sub)
                                            KlikKontrol(m.BtnTambah)
                                        End Sub)
                   BukaDaftar(Sub() home.ComboBoxToolStripMenuItem.PerformClick(),
                                        Sub(m)
                                            ' The search text is in lower case while the stored
                                            ' value is not, so a match also shows that the search
                                            ' ignores case.
                                            CariDi(m, 0, "uji agama")
                                            Pilih(m.DgData, "Uji Agama", 2)
                                            simpan(Nothing, "Uji Agama Ubah")
                                            KlikKontrol(m.BtnUbah)
                                            diubah = Baris(m.DgData, 1, 2)
                                        End Sub)
               End Sub)
        Assert.Contains("AG|Uji Agama", ditambah)
        Assert.Contains("Uji Agama", tawaran)
        ' Exactly one row is expected after the rename: the search still filters the grid, and the
        ' old value is gone.
        Assert.Equal({"AG|Uji Agama Ubah"}, diubah)
    End Sub

    <Fact>
    Public Sub MonitoringMengikutiBarisYangDibuat()
        Dim awal, akhir As List(Of Integer)
        ' buat adds one row to each monitored source: a college, a STRUKTURAL staff member flagged
        ' and due for KGB, rank and BUP, a DPK staff member and an honorary staff member.
        Dim buat = Sub(n As String)
                       ' yad is a quoted SQL date in the server's current year, so the due dates
                       ' always fall in the current year, whatever day the test runs.
                       Dim yad = "'" & Tanggal_Server.Year & "-06-01'"
                       Sql("insert into si_perguruan_tinggi (kode_pts,nama) values ('M" & n & "','PTS Monitor " & n & "')")
                       Sql("insert into si_pegawai (jenis,nama_lengakap,st_peg,ck_kgb,kgb_yad,ck_pangkat,pangkat_yad,ck_bup,bup_akhir) values ('STRUKTURAL','Monitor " & n & "','True','True'," & yad & ",'True'," & yad & ",'True'," & yad & ")")
                       Sql("insert into si_pegawai (jenis,nama_lengakap,st_peg) values ('DPK','Monitor DPK " & n & "','True')")
                       Sql("insert into si_peg_honorer (nama_lengakap,peg_aktif) values ('Monitor " & n & "','True')")
                   End Sub
        Ui.Run(Sub()
                   Dim home = Beranda("SUPER USER")
                   buat("1")
                   SaatForm("FrmMonitoring", Sub(f)
                                                 ' angka reads column 2 of every row as a number. Val
                                                 ' gives 0 for text that does not start with digits.
                                                 Dim angka = Function() Baris(DirectCast(f, FrmMonitoring).DgData, 2).Select(Function(x) CInt(Val(x))).ToList()
                                                 ' Waits for the first load. Because buat("1") has
                                                 ' already added to each source, every count should
                                                 ' be above zero.
                                                 Tunggu(Function() angka().All(Function(x) x > 0))
                                                 awal = angka()
                                                 buat("2")
                                                 ' The test does nothing to refresh the grid, so this
                                                 ' wait passes only if the window picks up the new
                                                 ' rows itself, each count exactly one higher.
                                                 Tunggu(Function() angka().SequenceEqual(awal.Select(Function(x) x + 1)))
                                                 akhir = angka()
                                                 Dim g = DirectCast(f, FrmMonitoring).DgData
                                                 ' The row after the red one is marked green: after row 5, row 6.
                                                 Tunggu(Function() g.Rows(5).DefaultCellStyle.ForeColor = Drawing.Color.Red)
                                                 Assert.Equal(Drawing.Color.Green, g.Rows(6).DefaultCellStyle.ForeColor)
                                                 f.Close()
                                             End Sub)
                   ' The monitoring window is opened only after its handler has been registered
                   ' above.
                   KlikKontrol(home.PictureBox10)
               End Sub)
        Assert.Equal(awal.Select(Function(x) x + 1), akhir)
    End Sub
End Class
