''' <summary>
''' A test whose job ends the program (End) runs that job in a child process: this is its entry.
''' </summary>
Module Program
    Function Main(ByVal args As String()) As Integer
        If args.Length = 4 AndAlso args(0) = "masuk" Then
            Ui.Run(Sub()
                       JawabPesan("OK")
                       LoginTests.Masuk(args(1), args(2), args(3))
                   End Sub)
        ElseIf args.Length = 1 AndAlso args(0) = "akun" Then
            Ui.Run(Sub()
                       Dim home = Beranda("ADMIN")
                       SaatForm("FrmPenngguna", Sub(f)
                                                    Dim akun = DirectCast(f, ZALNONEX.FrmPenngguna)
                                                    akun.TxtUlangiPassword.Text = akun.Txtpassword.Text
                                                    JawabPesan("Yes")
                                                    JawabPesan("OK")
                                                    akun.Button1.PerformClick()
                                                End Sub)
                       home.BtnHakAksesAdmin.PerformClick()
                   End Sub)
        ElseIf args.Length = 0 Then
            ' The copy that the program starts again after "akun": it notes the login window it shows.
            Dim tanda = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "FrmLogin.txt")
            Ui.Run(Sub()
                       SaatForm("FrmLeveLogin", Sub(f) Klik(f, "Admin"))
                       SaatForm("FrmLogin", Sub(f) IO.File.WriteAllText(tanda, f.Name))
                       LoginTests.BukaLogin()
                       Tunggu(Function() IO.File.Exists(tanda), 60)
                   End Sub, 90)
        End If
        Return 3
    End Function
End Module
