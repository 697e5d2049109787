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
        End If
        Return 3
    End Function
End Module
