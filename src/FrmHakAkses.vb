''' <summary>
''' Turns controls on the home and master-data forms on or off according to a role name.
''' HakAksesTombol reads the role from the home form's access label and passes a True or False for
''' the add, edit and delete buttons of the master-data form to Block32_Tombol. CeKHakAkses takes
''' the role as an argument, calls OffMenu to switch three shared home-form items off, then sets
''' items for that role.
''' </summary>
Module FrmHakAkses
    ''' <summary>
    ''' The role check ignores case through UCase, so label text "Admin" becomes "ADMIN" and gets
    ''' add and edit but not delete.
    ''' </summary>
    Public Sub HakAksesTombol()

        If UCase(FrmHome.Lblakses.Text) = "SUPER USER" Then
            Block32_Tombol(FrmMasterData.BtnTambah, True)
            Block32_Tombol(FrmMasterData.BtnUbah, True)
            Block32_Tombol(FrmMasterData.BtnHapus, True)
        ElseIf UCase(FrmHome.Lblakses.Text) = "ADMIN" Then
            Block32_Tombol(FrmMasterData.BtnTambah, True)
            Block32_Tombol(FrmMasterData.BtnUbah, True)
            Block32_Tombol(FrmMasterData.BtnHapus, False)
        Else

            ' Any other role, including an empty label, gets all three buttons set to False.
            Block32_Tombol(FrmMasterData.BtnTambah, False)
            Block32_Tombol(FrmMasterData.BtnUbah, False)
            Block32_Tombol(FrmMasterData.BtnHapus, False)
        End If
    End Sub
    Public Sub OffMenu()
        FrmHome.PengaturanToolStripMenuItem.Enabled = False
        FrmHome.BtnPengguna.Enabled = False
        FrmHome.DataDesenToolStripMenuItem.Enabled = False
    End Sub
    ''' <summary>
    ''' Unlike HakAksesTombol, Hk is compared exactly as given, so "super user" in lower case
    ''' matches no branch and keeps only OffMenu's settings.
    ''' </summary>
    Public Sub CeKHakAkses(ByVal Hk As String)
        OffMenu()
        If Hk = "SUPER USER" Then
            FrmHome.BtnPengguna.Enabled = True
            FrmHome.PengaturanToolStripMenuItem.Enabled = True
        ElseIf Hk = "DOSEN" Then
            ' These controls are not reset by OffMenu, so they stay disabled if CeKHakAkses is
            ' later called with another role.
            FrmHome.BtnHakAksesAdmin.Enabled = False
            FrmHome.DataToolStripMenuItem.Enabled = False
            FrmHome.StoringLocationToolStripMenuItem.Enabled = False
            FrmHome.PengaturanToolStripMenuItem.Enabled = False
            FrmHome.DataDesenToolStripMenuItem.Enabled = True
            FrmHome.Label6.Enabled = False
            FrmHome.Label5.Enabled = False
            FrmHome.Label3.Enabled = False
            FrmHome.Label9.Enabled = False
            FrmHome.Label7.Enabled = False
            FrmHome.Label10.Enabled = False
            FrmHome.Label4.Enabled = False
            FrmHome.Label8.Enabled = False
            FrmHome.Label2.Enabled = False

            FrmHome.PictureBox5.Enabled = False
            FrmHome.PictureBox9.Enabled = False
            FrmHome.PictureBox2.Enabled = False
            FrmHome.PictureBox1.Enabled = False
            FrmHome.PictureBox6.Enabled = False
            FrmHome.PictureBox10.Enabled = False
            FrmHome.PictureBox3.Enabled = False
            FrmHome.PictureBox7.Enabled = False
            FrmHome.PictureBox4.Enabled = False
            FrmHome.PictureBox11.Enabled = False
            FrmHome.Label11.Enabled = False

        End If
    End Sub
End Module
