''' <summary>
''' Main menu window. On load it shows the user's name and access level and hands that level to
''' CeKHakAkses. Most master lists go through BukaData, which stores a number from "1" to "10" in
''' Number_Menu and opens FrmMasterData modally. Each menu item and its picture and label share one
''' handler. The salary and monitoring windows open directly, and the three reports call
''' FrmSelectTahun.TampilData with 1, 2 or 3. Closing asks for confirmation: Yes runs RegeditAwal
''' and ends the whole process with End, while No cancels the close.
''' </summary>
Public Class FrmHome

    ''' <summary>
    ''' Sets the list number that FrmMasterData dispatches on, then shows the list; the closed
    ''' window is disposed, so the next list opens fresh and runs its own load.
    ''' </summary>
    Sub BukaData(ByVal Nomor As String)
        Number_Menu = Nomor
        FrmMasterData.ShowDialog()
        FrmMasterData.Dispose()
    End Sub

    Private Sub FrmHome_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = My.Application.Info.Title & " | " & NamaUser
        LblNama.Text = NamaUser
        Lblakses.Text = HakAkses
        CeKHakAkses(HakAkses)
    End Sub

    Private Sub FrmHome_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If MsgBox("Are sure want to exit ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirmation") = MsgBoxResult.Yes Then
            RegeditAwal()
            End
        Else
            e.Cancel = True
        End If
    End Sub

    Private Sub Keluar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click, Label1.Click, KeluarToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub Pengguna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPengguna.Click
        BukaData("1")
    End Sub

    Private Sub GajiBerkala_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click, Label6.Click, GajiBerkalaToolStripMenuItem.Click
        BukaData("2")
    End Sub

    Private Sub KP4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click, Label7.Click, KP4ToolStripMenuItem.Click
        BukaData("3")
    End Sub

    Private Sub KoreksiData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click, Label8.Click, KoreksiDataToolStripMenuItem.Click
        BukaData("4")
    End Sub

    Private Sub Honorer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click, Label5.Click, PegawaiHonorerToolStripMenuItem.Click
        BukaData("5")
    End Sub

    Private Sub PendataanDosen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click, Label9.Click, PendataanDosenToolStripMenuItem.Click
        BukaData("6")
    End Sub

    Private Sub Struktural_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click, Label2.Click, PegawaiStrukturalToolStripMenuItem.Click
        BukaData("7")
    End Sub

    Private Sub DPK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click, Label3.Click, DosenDPKToolStripMenuItem.Click
        BukaData("8")
    End Sub

    Private Sub Yayasan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click, Label4.Click, DosenYayasanToolStripMenuItem.Click
        BukaData("9")
    End Sub

    Private Sub ComboBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxToolStripMenuItem.Click
        BukaData("10")
    End Sub

    Private Sub Monitoring_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click, Label10.Click, MonitoringToolStripMenuItem.Click
        FrmMonitoring.ShowDialog()
    End Sub

    Private Sub GajiPokok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click, Label11.Click, GajiPokokToolStripMenuItem.Click
        FrmDataGajiPokok.ShowDialog()
    End Sub

    Private Sub LaporanKGB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LaporanKGBToolStripMenuItem.Click
        FrmSelectTahun.TampilData(1)
    End Sub

    Private Sub LaporanPangkat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LaporanPangkatToolStripMenuItem.Click
        FrmSelectTahun.TampilData(2)
    End Sub

    Private Sub LaporanBUP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LaporanBUPToolStripMenuItem.Click
        FrmSelectTahun.TampilData(3)
    End Sub

    Private Sub BtnHakAksesAdmin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnHakAksesAdmin.Click
        FrmPenngguna.CariDataUbah(ID_User, False)
    End Sub

    ''' <summary>
    ''' A lecturer's own detail, in the form of their kind (NilaiUjiWhare holds si_pegawai.jenis).
    ''' </summary>
    Private Sub DataDesenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataDesenToolStripMenuItem.Click
        If UCase(NilaiUjiWhare) = "YAYASAN" Then
            FrmDetailPegawaiYaysan.Detail(ID_User, False)
        Else
            FrmDetailPegawaiMaster.Detail(ID_User, False)
        End If
    End Sub
End Class
