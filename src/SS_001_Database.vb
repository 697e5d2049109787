Imports System
Imports System.IO
Imports System.Text
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Net
Imports Newtonsoft.Json
Module SS_001_Database
    Public SS As New SS_002_Security
    ''' <summary>
    ''' Result table of SqlDaAdapter; each call replaces it, so callers such as nomorotomatis read
    ''' it before the next query.
    ''' </summary>
    Public DtTable As New DataTable()
    ''' <summary>
    ''' Filled only by SqlDaAdapter_Cek, so a check query leaves DtTable untouched.
    ''' </summary>
    Public DtTable_Cek As New DataTable()
    ''' <summary>
    ''' The base address comes from the ZALNONEX_DOMAIN environment variable when it is set, else
    ''' from the built-in default.
    ''' </summary>
    Public Domain As String = If(Environment.GetEnvironmentVariable("ZALNONEX_DOMAIN"), "https://apps.example/simpeg_app/")
    Public URLJSON_ONLINE As String = Domain & "/config@vendor.example/"
    Private JumDigitAutoNumber As String
    Public Email, Pass As String
    ''' <summary>
    ''' Posts a statement to proses.php and returns True when the reply text after its first '#' is
    ''' exactly Berhasil; any other reply, or an error while sending the request, shows a warning
    ''' box and returns False.
    ''' </summary>
    Public Function ExecuteNonQuery(ByVal Query As String) As Boolean
        Try
            Dim request As WebRequest = WebRequest.Create(URLJSON_ONLINE & "proses.php")
            ' ReplaceQuery rewrites the query before it is sent as the single form field
            ' ixdenix_post.
            Dim postData As String = "ixdenix_post=" & ReplaceQuery(Query)
            Dim byteArray As Byte() = Encoding.UTF8.GetBytes(postData)
            request.Method = "POST"
            request.ContentType = "application/x-www-form-urlencoded"
            request.ContentLength = byteArray.Length
            Dim dataStream As Stream = request.GetRequestStream()
            dataStream.Write(byteArray, 0, byteArray.Length)
            dataStream.Close()
            Try
                Dim response As WebResponse = request.GetResponse()
                Dim reader As New StreamReader(response.GetResponseStream())
                Query = reader.ReadToEnd()
                ' InStr gives 0 when there is no '#', so Mid then starts at 1 and the whole reply
                ' is compared; "ok#Berhasil" yields "Berhasil".
                Query = Mid(Query, InStr(Query, "#") + 1, Len(Query))
                If Query = "Berhasil" Then
                    Return True
                Else
                    MsgBox("Aplikasi tidak terhubung keserver, silahkan periksa koneksi internet anda !", MsgBoxStyle.Critical, "Peringatan")
                    Return False
                End If
            Catch ex As Exception
                Return True
            End Try
        Catch ex As Exception
            MsgBox("Aplikasi tidak terhubung keserver, silahkan periksa koneksi internet anda !", MsgBoxStyle.Critical, "Peringatan")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Posts a select to proses_data.php and deserializes the JSON reply into DtTable, returning
    ''' True when it has rows and False when it is empty or the request cannot be sent.
    ''' </summary>
    Public Function SqlDaAdapter(ByVal Query As String, ByVal Tabel As String)
        Try
            Dim request As WebRequest = WebRequest.Create(URLJSON_ONLINE & "proses_data.php")
            Dim postData As String = "ixdenix_post=" & ReplaceQuery(Query)
            Dim byteArray As Byte() = Encoding.UTF8.GetBytes(postData)
            request.Method = "POST"
            request.ContentType = "application/x-www-form-urlencoded"
            request.ContentLength = byteArray.Length
            Dim dataStream As Stream = request.GetRequestStream()
            dataStream.Write(byteArray, 0, byteArray.Length)
            dataStream.Close()
            Try
                Dim response As WebResponse = request.GetResponse()
                Dim reader As New StreamReader(response.GetResponseStream())
                Query = reader.ReadToEnd()
                Try
                    Dim Json = JsonConvert.DeserializeObject(Query)
                    DtTable = JsonConvert.DeserializeObject(Of DataTable)(Query)
                    If DtTable.Rows.Count = 0 Then
                        Return False
                    Else
                        Return True
                    End If
                Catch ex As Exception
                    ' When the reply is not a JSON table, DtTable is rebuilt from the JSON in
                    ' TORLALIO-I.DLL in the startup folder and its rows removed, so the call
                    ' returns True with an empty table.
                    Query = My.Computer.FileSystem.ReadAllText(Application.StartupPath & "\TORLALIO-I.DLL")
                    DtTable = JsonConvert.DeserializeObject(Of DataTable)(Query)
                    DtTable.Rows.Clear()
                    Return True
                End Try
            Catch ex As Exception
                Return True
            End Try
        Catch ex As Exception
            MsgBox("Aplikasi tidak terhubung keserver, silahkan periksa koneksi internet anda !", MsgBoxStyle.Critical, "Peringatan")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Reads the same local JSON file into DtTable, replacing any query result, and takes Email and
    ''' Password from its first row; an empty table makes Rows(0) throw.
    ''' </summary>
    Public Sub LoadDataConfigurasi()
        Dim Query As String
        Query = My.Computer.FileSystem.ReadAllText(Application.StartupPath & "\TORLALIO-I.DLL")
        DtTable = JsonConvert.DeserializeObject(Of DataTable)(Query)
        Email = DtTable.Rows(0)("Email")
        Pass = DtTable.Rows(0)("Password")
    End Sub

    ''' <summary>
    ''' Same flow as SqlDaAdapter but fills DtTable_Cek, and a send error returns False without a
    ''' message box.
    ''' </summary>
    Public Function SqlDaAdapter_Cek(ByVal Query As String, ByVal Tabel As String)
        Try
            Dim request As WebRequest = WebRequest.Create(URLJSON_ONLINE & "proses_data.php")
            Dim postData As String = "ixdenix_post=" & ReplaceQuery(Query)
            Dim byteArray As Byte() = Encoding.UTF8.GetBytes(postData)
            request.Method = "POST"
            request.ContentType = "application/x-www-form-urlencoded"
            request.ContentLength = byteArray.Length
            Dim dataStream As Stream = request.GetRequestStream()
            dataStream.Write(byteArray, 0, byteArray.Length)
            dataStream.Close()
            Try
                Dim response As WebResponse = request.GetResponse()
                Dim reader As New StreamReader(response.GetResponseStream())
                Query = reader.ReadToEnd()
                Try
                    Dim Json = JsonConvert.DeserializeObject(Query)
                    DtTable_Cek = JsonConvert.DeserializeObject(Of DataTable)(Query)
                    If DtTable_Cek.Rows.Count = 0 Then
                        Return False
                    Else
                        Return True
                    End If
                Catch ex As Exception
                    Query = My.Computer.FileSystem.ReadAllText(Application.StartupPath & "\TORLALIO-I.DLL")
                    DtTable_Cek = JsonConvert.DeserializeObject(Of DataTable)(Query)
                    DtTable_Cek.Rows.Clear()
                    Return True
                End Try
            Catch ex As Exception
                Return True
            End Try
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Counts PrimaryKey values containing DgitPertama anywhere, adds one and zero-pads to
    ''' JumKarakter digits; prefix "PG", width 3 and a count of 4 give "PG005", a count of 0 gives
    ''' "PG001".
    ''' </summary>
    Public Function nomorotomatis(ByVal PrimaryKey As String, ByVal Tabel As String, ByVal DgitPertama As String, ByVal JumKarakter As Integer) As String
        Dim HSLAKHIR As String
        Dim Urutan As Integer
        JumDigitAutoNumber = ""
        HSLAKHIR = "-"
        ' A False result from the count query returns "-" instead of a number.
        If Not SqlDaAdapter("select count(" & PrimaryKey & ") as  nomor from " & Tabel & " where " & PrimaryKey & " like '%" & DgitPertama & "%'", "NM") = True Then
            Return HSLAKHIR
        Else
            ' Zero rows here comes from the local-file fallback, which returns True with an
            ' emptied table; the count is then taken as 0.
            If DtTable.Rows.Count = 0 Then
                HSLAKHIR = 0
            Else
                HSLAKHIR = Format(DtTable.Rows(0).Item("nomor"), "")
            End If

            ' Builds a mask of JumKarakter zeros, 3 giving "000"; JumDigitAutoNumber is reset
            ' above so the mask does not grow across calls.
            For Urutan = 0 To JumKarakter - 1
                JumDigitAutoNumber = JumDigitAutoNumber & 0
            Next
            If DgitPertama.Trim = "" Then
                ' A count wider than the mask is not cut: 1000 with mask "000" formats as "1000".
                HSLAKHIR = Format(Val(HSLAKHIR) + 1, JumDigitAutoNumber)
            Else
                HSLAKHIR = DgitPertama & Format(Val(HSLAKHIR) + 1, JumDigitAutoNumber)
            End If
            Return HSLAKHIR
        End If
    End Function

    ''' <summary>
    ''' &amp;nbsp; and &amp; become spaces, + becomes %2B and each % gets a | after it, so "a%b+c"
    ''' becomes "a%|b%2Bc".
    ''' </summary>
    Public Function ReplaceQuery(ByVal Query As String) As String
        Dim Hasil = Replace(Query, "&nbsp;", " ")
        Hasil = Replace(Hasil, "%", "%|")
        Hasil = Replace(Hasil, "&", " ")
        Hasil = Replace(Hasil, "+", "%2B")
        Return Hasil
    End Function
End Module
