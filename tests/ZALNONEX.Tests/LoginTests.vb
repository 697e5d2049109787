Imports System.Reflection
Imports ZALNONEX

Public Class LoginTests

    ''' <summary>
    ''' The login window that My.Application makes its main form, shown as the program shows it.
    ''' </summary>
    Friend Shared Function BukaLogin() As FrmLogin
        Dim app As New ZALNONEX.My.MyApplication()
        app.GetType().GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Dim login As FrmLogin = app.GetType().GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app)
        login.Show()
        Return login
    End Function

    <Fact>
    Public Sub J1_LevelDipilihSekaliDanTampilDiLogin()
        Ui.Run(Sub()
                   HapusRegistry()
                   SaatForm("FrmLeveLogin", Sub(f) Klik(f, "Pegawai / Dosen"))
                   Dim login = BukaLogin()
                   Assert.StartsWith("Silahkan login sebagai Pegawai / Dosen", login.Label7.Text)
                   Assert.Equal("DOSEN", GetValueRegeti("Lavel_Login"))

                   SaatForm("FrmLeveLogin", Sub(f) Klik(f, "Admin"))
                   KlikKontrol(login.PictureBox1)
                   Assert.StartsWith("Silahkan login sebagai Admin", login.Label7.Text)
                   Assert.False(CBool(login.Tag))
               End Sub)
    End Sub

    <Fact>
    Public Sub EncryptSamaUntukTeksSamaDanDecryptMengembalikannya()
        Dim ss As New SS_002_Security()
        Dim sandi = ss.Encrypt("rahasia'123")
        Assert.Equal(sandi, ss.Encrypt("rahasia'123"))
        Assert.NotEqual(sandi, ss.Encrypt("rahasia'124"))
        Assert.Equal("rahasia'123", ss.Decrypt(sandi))
        Assert.Equal("", ss.Decrypt(ss.Encrypt("")))
    End Sub

    <Fact>
    Public Sub DecryptMenolakTeksYangBukanSandi()
        Dim ss As New SS_002_Security()
        Assert.ThrowsAny(Of FormatException)(Function() ss.Decrypt("bukan sandi!"))
    End Sub
End Class
