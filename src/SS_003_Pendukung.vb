' Shared helpers for the WinForms screens: module fields carry the logged-in user, the picked
' image and the upload status between forms, and the functions format dates, money and number
' words, fill combo boxes, upload files and export a grid to Excel. BUkaGambar sets
' Nama_File_Gambar and Lokasi_File_gambar, and Hapus_Gambar empties them again. Both upload
' routines report through LDG instead of a return value. Database reads call SqlDaAdapter and,
' when it returns True, read the rows from DtTable straight away. Every registry value sits under
' the one key held in Regedit.
Imports System.IO
Imports System.Net
Imports System.Net.WebClient
Module SS_003_Pendukung
    Public Nama_File_Gambar, Lokasi_File_gambar As String
    ''' <summary>
    ''' Every registry read and write in this module uses this key under the current user's hive;
    ''' only the value name changes from call to call.
    ''' </summary>
    Public Regedit As String = "HKEY_CURRENT_USER\SIMPEG KEU IXVITOR-I"
    Public ID_User, username, Password, HakAkses, NamaUser, NamaAdmin, NilaiUjiWhare As String
    Public KarekterAngka As String = "1234567890." & Chr(8)
    Public Tanggal_Server As Date
    ''' <summary>
    ''' Upload status written by both upload routines: 0 while the request runs, 1 once UploadFile
    ''' returned, 2 if WebClient threw.
    ''' </summary>
    Public LDG As Integer
    Public StDetail As Boolean
    Public BLM As String = "Belum Ditentukan"

    Function GetValueRegeti(ByVal Path As String)
        Dim Value As Object
        ' The third argument is the default, so a missing value name gives an empty string, while
        ' a missing key makes GetValue return Nothing.
        Value = My.Computer.Registry.GetValue(Regedit, Path, "")
        Return Value
    End Function

    Sub SetValueRegdit(ByVal Path As String, ByVal Value As String)
        My.Computer.Registry.SetValue(Regedit, Path, Value)
    End Sub
    Sub RegeditAwal()
        ' Sets four session values to the text "0", overwriting whatever an earlier run left
        ' there.
        SetValueRegdit("EXIT", "0")
        SetValueRegdit("ID_USER", "0")
        SetValueRegdit("login_check", "0")
        SetValueRegdit("login_time", "0")
    End Sub

    Sub AnimasiTombol(ByVal Tombol As PictureBox, ByVal S_X As Integer, ByVal S_Y As Integer)
        Tombol.Size = New System.Drawing.Point(S_X, S_Y)
    End Sub

    ''' <summary>
    ''' One static instance is kept between calls, as in the Double overload below, so calls
    ''' within the same clock tick do not share a seed.
    ''' </summary>
    Function GetRandom(ByVal Min As Integer, ByVal Max As Integer) As Integer
        Static Generator As System.Random = New System.Random()
        Return Generator.Next(Min, Max)
    End Function

    Sub UploadBerkasPengajuan(ByVal Path As String, ByVal NoPengajuan As String)
        Dim Responsebytes() As Byte, Responsebody As String
        ' LDG goes back to 0 before the request, so a stale 1 or 2 from an earlier upload is
        ' cleared first.
        LDG = 0
        Try
            Using client = New WebClient()
                ' UploadFile sends the file at Path as a multipart POST; the id value joins
                ' ID_User and NoPengajuan with an underscore and ends with a dot.
                Responsebytes = client.UploadFile(Domain & "/app@portal.example/upload.php?id=" & ID_User & "_" & NoPengajuan & ".", Path)
                Responsebody = System.Text.Encoding.ASCII.GetString(Responsebytes)

            End Using
            ' Reached only if UploadFile returned without throwing; WebClient throws on HTTP error
            ' statuses and on network failures, and both of those end in LDG = 2.
            LDG = 1
        Catch ex As Exception
            LDG = 2
        End Try
    End Sub

    ''' <summary>
    ''' Nama_File_Gambar is built from Tanggal_Server and Kode, not from the picked file's name.
    ''' The picture box gets a copy of the chosen image, so the file is not kept locked.
    ''' </summary>
    Sub BUkaGambar(ByVal Pic As PictureBox, ByVal Kode As String)
        Dim openImgDlg As OpenFileDialog
        openImgDlg = New OpenFileDialog()
        openImgDlg.Filter = "File Gambar(*.jpg;*.Png) '|*.JPG;*.png"
        If openImgDlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            My.Application.DoEvents()
            Using Gambar As Image = Image.FromFile(openImgDlg.FileName)
                Pic.Image = New Bitmap(Gambar)
            End Using
            Nama_File_Gambar = ReplaceNamaFile(Tanggal_Server, Kode)
            Lokasi_File_gambar = openImgDlg.FileName
            Pic.SizeMode = PictureBoxSizeMode.StretchImage
        End If
    End Sub

    Sub Hapus_Gambar(ByVal Pic As PictureBox)
        My.Application.DoEvents()
        Pic.Image = Nothing
        Nama_File_Gambar = ""
        Lokasi_File_gambar = ""
        ' The placeholder resource replaces the picture, and Zoom keeps its proportions, where
        ' BUkaGambar stretches the image to fill the box.
        Pic.Image = My.Resources.No_image_available
        Pic.SizeMode = PictureBoxSizeMode.Zoom
    End Sub

    Sub PesanTidakBolehKosong(ByVal Entitas As String)
        MsgBox(Entitas + " tidak boleh kososng !", MsgBoxStyle.Exclamation, "Error")
    End Sub

    Function KarakterInjection(ByVal value As String) As String
        Dim Hasil As String
        ' Doubles each single quote so the text can sit inside a '...' SQL literal: it's becomes
        ' it''s.
        Hasil = Replace(value, "'", "''")
        Return Hasil
    End Function

    ''' <summary>
    ''' A new staff account's first password: eight random letters and digits, each account its own.
    ''' </summary>
    Function PasswordAwal() As String
        Dim Acak(7) As Byte
        Using Rng As New System.Security.Cryptography.RNGCryptoServiceProvider()
            Rng.GetBytes(Acak)
        End Using
        PasswordAwal = ""
        For Each b As Byte In Acak
            ' Each random byte (0 to 255) picks a character by b Mod 36; for example, byte 40
            ' gives index 4, the letter e.
            PasswordAwal &= "abcdefghijklmnopqrstuvwxyz0123456789"(b Mod 36)
        Next
    End Function

    Function Konfirmasi(ByVal value As String) As Boolean
        ' Only the Yes button returns True.
        If MsgBox("Apakah anda ingin melanjutkan proses " + value + "?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Konfirmasi") = MsgBoxResult.Yes Then
            Return True
        Else
            Return False
        End If
    End Function

    Function ReplaceTangganentry(ByVal Dt As Date) As String
        Dim Tgl As String
        ' The date comes from Dt but the clock comes from Now, so a picked day gets the current
        ' time; H is not zero-padded, as in 9:05:07.
        Tgl = Format(Dt, "yyyy-MM-dd ") + Format(Now(), "H:mm:ss")
        Return Tgl
    End Function

    Function ReplaceTanggalView(ByVal Dt As Date) As String
        Dim Tgl As String
        ' Uses Bulan for the Indonesian month name instead of the culture's name: day 05 of month
        ' 8 gives "05 Agustus" followed by the year.
        Tgl = Format(Dt, "dd ") & "" & Bulan(Dt.Month) & " " & Dt.Year
        Return Tgl
    End Function
    Function ReplaceTanggalReport(ByVal Dt As Date) As String
        Dim Tgl As String
        ' MMM here, and ddd in the functions below, follow the current culture's names, unlike
        ' ReplaceTanggalView.
        Tgl = Format(Dt, "dd MMM yyyy")
        Return Tgl
    End Function
    Function ReplaceTanggalFilteReport(ByVal Dt As Date) As String
        Dim Tgl As String
        ' A fixed year-month-day text, which sorts as plain text in date order.
        Tgl = Format(Dt, "yyyy-MM-dd")
        Return Tgl
    End Function

    Function ReplaceTanggalViewDD(ByVal Dt As Date) As String
        Dim Tgl As String
        Tgl = Format(Dt, "ddd, dd MMM yyyy")
        Return Tgl
    End Function

    Function ReplaceNamaFile(ByVal Dt As Date, ByVal Kode As String) As String
        Dim Tgl As String
        ' The name is Kode, a dot, ID_User, an underscore, Dt's date as eight digits, a dash, the
        ' current clock from Now, and then .PNG.
        Tgl = Kode + "." + ID_User + "_" + Format(Dt, "yyyyMMdd") + "-" + Format(Now(), "HHmss") + ".PNG"
        Return Tgl
    End Function
    Function ReplaceTanggalViewFULL(ByVal Dt As Date) As String
        Dim Tgl As String
        ' Here both parts come from Dt, whereas the Footer, Report and Laporan versions take the
        ' time from Now.
        Tgl = Format(Dt, "ddd, dd MMM yyyy") & " " & Format(Dt, "H:mm:ss")
        Return Tgl
    End Function
    Function ReplaceTanggalViewFooter(ByVal Dt As Date) As String
        Dim Tgl As String
        Tgl = Format(Dt, "ddd, dd MMM yyyy") & " " & Format(Now(), "H:mm:ss")
        Return Tgl
    End Function
    Function ReplaceTanggalViewFULL_Report(ByVal Dt As Date) As String
        Dim Tgl As String
        ' Same output as ReplaceTanggalLaporan: Dt's date with the current 24-hour time to the
        ' minute.
        Tgl = Format(Dt, "ddd, dd MMM yyyy") & " " & Format(Now(), "HH:mm")
        Return Tgl
    End Function
    Function ReplaceTanggalLaporan(ByVal Dt As Date) As String
        Dim Tgl As String
        Tgl = Format(Dt, "ddd, dd MMM yyyy") & " " & Format(Now(), "HH:mm")
        Return Tgl
    End Function

    Function CekSting(ByVal ST As String)
        ' Pads a single character to two, so "7" gives "07"; empty or longer strings come back
        ' unchanged.
        If Len(ST) = 1 Then
            Return "0" & ST
        Else
            Return ST
        End If
    End Function

    Public Function Bulan(ByVal n As Integer) As String
        '1  Januari, 2  Februari, 3  Maret, 4  April, 5  Mei 6  Juni ,7  Juli,8  Agustus,9  September,10  Oktober,11  November,12  Desember
        Dim Bln As String = ""
        ' Each case is written as index plus one; any n outside 1 to 12 matches no case and
        ' returns the empty Bln.
        Select Case n
            Case 0 + 1
                Bln = "Januari"
            Case 1 + 1
                Bln = "Februari"
            Case 2 + 1
                Bln = "Maret"
            Case 3 + 1
                Bln = "April"
            Case 4 + 1
                Bln = "Mei"
            Case 5 + 1
                Bln = "Juni"
            Case 6 + 1
                Bln = "Juli"
            Case 7 + 1
                Bln = "Agustus"
            Case 8 + 1
                Bln = "September"
            Case 9 + 1
                Bln = "Oktober"
            Case 10 + 1
                Bln = "November"
            Case 11 + 1
                Bln = "Desember"
        End Select
        Return Bln
    End Function

    Function ReadBodyTextWeb(ByVal URL As String) As String
        Try
            Using myWebClientOne As New Net.WebClient
                Using StreamReceive As System.IO.Stream = myWebClientOne.OpenRead(URL)
                    Using StreamReader As New System.IO.StreamReader(StreamReceive)
                        Dim post = StreamReader.ReadToEnd()

                        StreamReader.Close()

                        Return post
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Any failure, from a bad URL to a dropped connection, returns an empty string, the
            ' same result as an empty page.
            Return ""
        End Try
    End Function

    Function GetRandom(ByVal Min As Integer, ByVal Max As Double) As Double
        ' by making Generator static, we preserve the same instance '
        ' (i.e., do not create new instances with the same seed over and over) '
        ' between calls '
        Static Generator As System.Random = New System.Random()
        Return Generator.Next(Min, Max)
    End Function

    Sub CreateBarcode(ByVal Txtbarcode As TextBox, ByVal tab As String, ByVal St As Boolean)
        If St = False Then Exit Sub
        ' Three random blocks of 3, 4 to 5, and 5 to 7 digits give 12 to 15 digits in total.
        Txtbarcode.Text = GetRandom(100, 1000) & GetRandom(1000, 100000) & GetRandom(10000, 10000000)
        If SqlDaAdapter("select count(aiu)  as a from " & tab & "", "r") = True Then
            ' When the count query succeeds, the row count read from DtTable goes in front; with
            ' 57 rows the text starts with 57, and the last random digits fall past the cut.
            Txtbarcode.Text = (DtTable.Rows(0)("a").ToString) & GetRandom(100, 1000) & GetRandom(1000, 100000) & GetRandom(10000, 10000000)
        End If
        ' Cuts the text to 12 characters, the shortest length the three random blocks alone can
        ' produce.
        Txtbarcode.Text = Microsoft.VisualBasic.Left(Txtbarcode.Text, 12)
    End Sub

    Function ValueNumeric(ByVal Value As String) As Integer
        Try
            ' The string is converted to a number and Int floors it, so "12.9" gives 12 and "-1.5"
            ' gives -2; text that cannot convert throws and returns 0.
            Return Val(Int(Value))
        Catch ex As Exception
            Return 0
        End Try
    End Function

    Function ValueMoney(ByVal Value As String) As String
        On Error Resume Next
        ' Blank or zero text returns "0". Otherwise the whole part is grouped with the culture's
        ' separator, so 1234567.8 gives 1,234,567 where that separator is a comma.
        If Value.Trim = "" Then
            Return 0
        Else
            If CDbl(Value) = 0 Then
                Return 0
            Else
                Return Format(Val(Int(Value)), "#,#")
            End If
        End If
    End Function

    Sub UploadFileApps(ByVal Path As String, ByVal NamaFile_APPS As String)
        Dim Responsebytes() As Byte, Responsebody As String
        ' Uses the same LDG status steps as UploadBerkasPengajuan; the id value is NamaFile_APPS
        ' as given.
        LDG = 0
        Try
            Using client = New WebClient()
                Responsebytes = client.UploadFile(Domain & "/file_apps.php?id=" & NamaFile_APPS, Path)
                Responsebody = System.Text.Encoding.ASCII.GetString(Responsebytes)

            End Using
            LDG = 1
        Catch ex As Exception
            LDG = 2
        End Try
    End Sub

    Public Sub ComboADD(ByVal CMB As ComboBox, ByVal Jenis As String)
        ' Loads only an empty combo, so repeated calls keep one copy of each value; the selection
        ' is cleared on every call.
        If CMB.Items.Count = 0 Then
            If SqlDaAdapter("SELECT si_pendukung.values as dt FROM `si_pendukung` WHERE jenis='" + KarakterInjection(Jenis) + "'", Jenis) = True Then
                For i As Integer = 0 To DtTable.Rows.Count - 1
                    CMB.Items.Add(DtTable.Rows(i)("dt").ToString)
                Next
            End If
        End If
        CMB.SelectedIndex = -1
    End Sub

    ''' <summary>
    ''' Mono's DataGridView never opens a row's own ContextMenuStrip: a right click on a record
    ''' picks its row and opens that row's menu.
    ''' </summary>
    Sub KlikKananBaris(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs)
        Dim Grid As DataGridView = sender
        ' Header cells report index -1 and are ignored, as are rows that have no menu.
        If e.Button <> MouseButtons.Right OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 OrElse Grid.Rows(e.RowIndex).ContextMenuStrip Is Nothing Then Exit Sub
        ' Setting CurrentCell first makes the clicked row the grid's current row before its menu
        ' opens at the pointer.
        Grid.CurrentCell = Grid.Rows(e.RowIndex).Cells(e.ColumnIndex)
        Grid.Rows(e.RowIndex).Selected = True
        Grid.Rows(e.RowIndex).ContextMenuStrip.Show(Cursor.Position)
    End Sub

    Sub DGSelect(ByVal DataG As DataGridView)
        On Error Resume Next
        ' Renumbers the first column, then removes the current row's highlight; On Error Resume
        ' Next lets an empty grid, where CurrentRow is Nothing, pass.
        CekNoUrut(DataG)
        DataG.CurrentRow.Selected = False
    End Sub

    Function Terbilang(ByVal nilai As Long) As String
        Dim nilaiStr() As String
        ReDim nilaiStr(11)
        nilaiStr = {" ", "Satu", "Dua", "Tiga", "Empat", "Lima", "Enam", "Tujuh", "Delapan", "Sembilan", "Sepuluh", "Sebelas"}

        ' Each band spells its multiplier recursively: 1215 gives " Seribu", then 215 gives " Dua
        ' Ratus", then 15 gives " Lima Belas", so the result is " Seribu Dua Ratus Lima Belas",
        ' with a leading space on every word.
        If nilai < 12 Then
            ' Index 0 is a blank, so a zero remainder adds only spaces (20 gives " Dua Puluh" plus
            ' trailing blanks); a negative value indexes below the array and throws.
            Return " " & nilaiStr(nilai)
        ElseIf nilai < 20 Then
            Return Terbilang(nilai - 10) & " Belas"
        ElseIf nilai < 100 Then
            Return Terbilang(nilai \ 10) & " Puluh" & Terbilang(nilai Mod 10)
        ElseIf nilai < 200 Then
            ' 100 to 199 and 1000 to 1999 use the single words Seratus and Seribu instead of Satu
            ' Ratus and Satu Ribu.
            Return " Seratus" & Terbilang(nilai - 100)
        ElseIf nilai < 1000 Then
            Return Terbilang(nilai \ 100) & " Ratus" & Terbilang(nilai Mod 100)
        ElseIf nilai < 2000 Then
            Return " Seribu" & Terbilang(nilai - 1000)
        ElseIf nilai < 1000000 Then
            Return Terbilang(nilai \ 1000) & " Ribu" & Terbilang(nilai Mod 1000)
        ElseIf nilai < 1000000000 Then
            Return Terbilang(nilai \ 1000000) & " Juta" & Terbilang(nilai Mod 1000000)
        ElseIf nilai < 1000000000000 Then
            Return Terbilang(nilai \ 1000000000) & " Milyar" & Terbilang(nilai Mod 1000000000)
        ElseIf nilai < 1000000000000000 Then
            Return Terbilang(nilai \ 1000000000000) & " Trilyun" & Terbilang(nilai Mod 1000000000000)
        Else
            ' From one quadrillion upward the result is an empty string.
            Return ""
        End If

    End Function

    ''' <summary>
    ''' Headers go in row 1 and data from row 2. A cell whose Value is Nothing is written as empty
    ''' text.
    ''' </summary>
    Sub Export_Excel(ByVal DgData As DataGridView, ByVal NamaKolom As String)
        Dim Exl As New Microsoft.Office.Interop.Excel.Application
        Dim wb As Microsoft.Office.Interop.Excel.Workbook = Exl.Workbooks.Add
        Dim sheet As Microsoft.Office.Interop.Excel.Worksheet = Nothing
        Try
            Dim startRowIndex As Integer = 1
            Dim startColumnIndex As Integer = 1
            sheet = DirectCast(wb.ActiveSheet, Microsoft.Office.Interop.Excel.Worksheet)
            ' Excel refuses some sheet names, such as names longer than 31 characters; that
            ' exception ends in the Catch message box, and nothing is saved.
            sheet.Name = NamaKolom
            For j As Integer = 0 To DgData.Columns.Count - 1  '' write column name first
                ' Excel cells are 1-based, so both counters start at 1.
                sheet.Cells(startRowIndex, startColumnIndex) = DgData.Columns(j).HeaderText
                startColumnIndex += 1
            Next
            startColumnIndex = 1 : startRowIndex += 1
            For i As Integer = 0 To DgData.Rows.Count - 1
                For j As Integer = 0 To DgData.Columns.Count - 1
                    ' The leading apostrophe makes Excel keep each value as text, so a code like
                    ' 007 keeps its zeros.
                    sheet.Cells(startRowIndex, startColumnIndex) = "'" & Convert.ToString(DgData.Rows(i).Cells(j).Value)
                    startColumnIndex += 1
                Next
                startColumnIndex = 1 : startRowIndex += 1
            Next
            Dim sfdSaveFile As New SaveFileDialog()
            sfdSaveFile.Filter = "Excel files (*.xlsx)|*.xlsx|All files (*.*)|*.*"
            sfdSaveFile.FileName = NamaKolom
            sfdSaveFile.FilterIndex = 1
            If sfdSaveFile.ShowDialog() = DialogResult.OK Then
                ' SaveAs is reached only on OK; cancelling leaves the book unsaved for the Finally
                ' block to discard.
                wb.SaveAs(sfdSaveFile.FileName)

                MsgBox("Kami telah berhasil melakukan export data " & NamaKolom & " ! " & vbCrLf & sfdSaveFile.FileName, MsgBoxStyle.Information, "Informasi")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
        Finally
            ' Quit runs whether the user saved, cancelled or hit an error, so the Excel process is
            ' always asked to close; the book closes unsaved first, so no save prompt holds it open,
            ' and the collection lets go of the Excel objects.
            sheet = Nothing
            wb.Close(False)
            Exl.Quit()
            wb = Nothing
            Exl = Nothing
            GC.Collect()
            GC.WaitForPendingFinalizers()
        End Try
    End Sub

End Module
