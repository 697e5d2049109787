''' <summary>
''' Shows seven counts in DgData on a maximized, topmost form, fetched from web endpoints on a
''' background worker. Dg fills the grid with zero rows and starts Timer2. Each tick copies the last
''' fetched counts into the grid, moves a red/green highlight down one row and rotates the caption
''' by one character. login_check paces the fetches: Dg sets it to 18, each tick adds one until it
''' reaches 20, then a fetch starts and the value holds at 0 until DoWork sets it to 1.
''' </summary>
Public Class FrmMonitoring
    Dim login_check As Integer
    ''' <summary>
    ''' The worker writes these counts in DoWork and DataLoadGrid reads them on each tick; they show
    ''' 0 until the first fetch ends.
    ''' </summary>
    Dim INBOX, PENGADUAN, PTS, Peg_Struktural, peg_dpk, honor, KGB, Pangkat, BUP As Integer
    Dim Cek As String
    Private Sub FrmMonitoring_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        Me.TopMost = True
        Call Dg()
    End Sub
    Public Sub Dg()
        DgData.Rows.Clear()
        ' DataLoadGrid and Warna address rows 0 to 6 by index, so the row order here must match
        ' theirs.
        DgData.Rows.Add("Jum Perguruan Tinggi ", ":", "0 PTS")
        DgData.Rows.Add("Jum Pegawai Struktural", ":", "0 Orang")
        DgData.Rows.Add("Jum Dosen DPK", ":", "0 Orang")
        DgData.Rows.Add("Jum Honorer", ":", "0 Orang")
        DgData.Rows.Add("KGB Tahun " & CStr(SS_003_Pendukung.Tanggal_Server.Year), ":", "0 Orang")
        DgData.Rows.Add("Kenaikan Pangkat " & CStr(SS_003_Pendukung.Tanggal_Server.Year), ":", "0 Orang")
        DgData.Rows.Add("BUP Tahun " & CStr(SS_003_Pendukung.Tanggal_Server.Year), ":", "0 Orang")

        ' If CurrentRow is Nothing, the error skips the deselect so the timer still starts.
        On Error GoTo lanjutdata
        DgData.CurrentRow.Selected = False
lanjutdata:
        Timer2.Enabled = True
        ' Starting at 18 makes the first fetch begin on the third tick instead of after twenty.
        login_check = 18

    End Sub
    Sub Runtext()
        On Error GoTo Pass
        Dim sub1, sub2 As String

        sub1 = Microsoft.VisualBasic.Left(Me.Text, 1)
        ' For "ABC" the caption becomes "BCA". An empty caption gives a length of -1, Right
        ' raises, and Pass leaves Text unchanged.
        sub2 = Microsoft.VisualBasic.Right(Me.Text, Len(Me.Text) - 1)
        Me.Text = sub2 & sub1

        Exit Sub
Pass:
    End Sub
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Call DataLoadGrid()
        Call Runtext()

        ' Zero holds while a fetch runs. Each fetch, failed or not, sets 1 when it ends.
        If login_check = 0 Then

        ElseIf login_check = 20 Then
            login_check = 0
            ' RunWorkerAsync raises if the worker is still busy, so this waits while pumping
            ' messages.
            Do While LoginCheck.IsBusy : Application.DoEvents() : Loop
            LoginCheck.WorkerReportsProgress = True
            LoginCheck.RunWorkerAsync()

        Else
            ' After a fetch sets 1, nineteen ticks pass before 20 triggers the next one.
            login_check = login_check + 1
        End If


        On Error GoTo Pass
        DgData.CurrentRow.Selected = False
        Exit Sub
Pass:
    End Sub
    Sub Warna(ByVal Ind As Integer)

        ' Ind must be 0 to 6. All rows are reset to the home label colour before the new marks are
        ' set.
        DgData.Rows(0).DefaultCellStyle.ForeColor = FrmHome.Label2.ForeColor
        DgData.Rows(1).DefaultCellStyle.ForeColor = FrmHome.Label2.ForeColor
        DgData.Rows(2).DefaultCellStyle.ForeColor = FrmHome.Label2.ForeColor
        DgData.Rows(3).DefaultCellStyle.ForeColor = FrmHome.Label2.ForeColor
        DgData.Rows(4).DefaultCellStyle.ForeColor = FrmHome.Label2.ForeColor
        DgData.Rows(5).DefaultCellStyle.ForeColor = FrmHome.Label2.ForeColor
        DgData.Rows(6).DefaultCellStyle.ForeColor = FrmHome.Label2.ForeColor

        ' With Ind=3, row 3 turns red and row 4 green.
        DgData.Rows(Ind).DefaultCellStyle.ForeColor = Color.Red
        ' Index 6 moves the green mark to row 0.
        If Val(Ind + 1) >= 7 Then
            DgData.Rows(0).DefaultCellStyle.ForeColor = Color.Green
        Else
            DgData.Rows(Ind + 1).DefaultCellStyle.ForeColor = Color.Green
        End If
    End Sub
    Sub DataLoadGrid()
        DgData.Rows(0).Cells(2).Value = SS_003_Pendukung.ValueMoney(PTS) & " PTS"
        DgData.Rows(1).Cells(2).Value = SS_003_Pendukung.ValueMoney(Peg_Struktural) & " Orang"
        DgData.Rows(2).Cells(2).Value = SS_003_Pendukung.ValueMoney(peg_dpk) & " Orang"
        DgData.Rows(3).Cells(2).Value = SS_003_Pendukung.ValueMoney(honor) & " Orang"
        DgData.Rows(4).Cells(2).Value = SS_003_Pendukung.ValueMoney(KGB) & " Orang"
        DgData.Rows(5).Cells(2).Value = SS_003_Pendukung.ValueMoney(Pangkat) & " Orang"
        DgData.Rows(6).Cells(2).Value = SS_003_Pendukung.ValueMoney(BUP) & " Orang"
        ' Tag cycles 1 to 6 and then 0, one step per tick.
        Me.Tag = Me.Tag + 1
        If Me.Tag = 7 Then Me.Tag = 0
        Call Warna(Me.Tag)
    End Sub
    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles LoginCheck.DoWork

        On Error GoTo Kesalahan

        ' Each reply keeps the text after its first "#". With no "#", InStr gives 0 and the whole
        ' body is kept. A non-numeric value fails the Integer conversion and jumps to Kesalahan,
        ' so counts set earlier in this run stay.
        Cek = SS_003_Pendukung.ReadBodyTextWeb(SS_001_Database.Domain & "/pts.php")
        PTS = Mid(Cek, InStr(Cek, "#") + 1, Len(Cek))

        Cek = SS_003_Pendukung.ReadBodyTextWeb(SS_001_Database.Domain & "/peg_struktural.php")
        Peg_Struktural = Mid(Cek, InStr(Cek, "#") + 1, Len(Cek))


        Cek = SS_003_Pendukung.ReadBodyTextWeb(SS_001_Database.Domain & "/peg_dpk.php")
        peg_dpk = Mid(Cek, InStr(Cek, "#") + 1, Len(Cek))

        Cek = SS_003_Pendukung.ReadBodyTextWeb(SS_001_Database.Domain & "/honor.php")
        honor = Mid(Cek, InStr(Cek, "#") + 1, Len(Cek))

        ' The year comes from the server date, as the row labels in Dg do.
        Cek = SS_003_Pendukung.ReadBodyTextWeb(SS_001_Database.Domain & "/report_.php?file=KGB&tahun=" & SS_003_Pendukung.Tanggal_Server.Year)
        KGB = Mid(Cek, InStr(Cek, "#") + 1, Len(Cek))

        Cek = SS_003_Pendukung.ReadBodyTextWeb(SS_001_Database.Domain & "/report_.php?file=PANGKAT&tahun=" & SS_003_Pendukung.Tanggal_Server.Year)
        Pangkat = Mid(Cek, InStr(Cek, "#") + 1, Len(Cek))

        Cek = SS_003_Pendukung.ReadBodyTextWeb(SS_001_Database.Domain & "/report_.php?file=BUP&tahun=" & SS_003_Pendukung.Tanggal_Server.Year)
        BUP = CInt(Mid(Cek, InStr(Cek, "#") + 1, Len(Cek)))

        login_check = 1
        Exit Sub
Kesalahan:
        ' login_check returns to 1 on failure too, so later fetches still happen.
        MsgBox("Gagal Menghubungi Data Center", vbInformation)
        login_check = 1
    End Sub
End Class
