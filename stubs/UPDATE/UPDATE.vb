' Stand-in for the program's updater: it downloads and installs nothing, it records the update asked for.
Imports Microsoft.Win32

Module UPDATE
    ''' <summary>
    ''' Update.txt (in the working folder) names the registry key where the program left the new
    ''' version and its download address; the request is added to UPDATE.log beside Update.txt.
    ''' </summary>
    Sub Main()
        ' The program ends right after starting this: as an updater must, let it go first (and its
        ' registry values be saved).
        Threading.Thread.Sleep(4000)
        Dim Kunci As String = IO.File.ReadAllText("Update.txt").Trim()
        Dim Baris As String = Registry.GetValue(Kunci, "Aplikasi", "") & " -> " & Registry.GetValue(Kunci, "Veris Aplikasi", "") & " " & Registry.GetValue(Kunci, "Url Download", "")
        IO.File.AppendAllText("UPDATE.log", Baris & Environment.NewLine)
        Console.WriteLine("Pembaharuan diminta: " & Baris)
    End Sub
End Module
