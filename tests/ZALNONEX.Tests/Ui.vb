Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's windows from a test: every test body runs on one UI thread, and modal
''' dialogs are answered from a WinForms timer on that thread.
''' </summary>
Public Module Ui
    Private ReadOnly Antrian As New System.Collections.Concurrent.BlockingCollection(Of Action)
    Private UiThread As Thread
    Private ReadOnly Jawaban As New List(Of KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form)))
    Private WithEvents Pemantau As Windows.Forms.Timer
    Private Salah As Exception
    Public ReadOnly Pesan As New List(Of String)
    ' Windows whose action has not ended: they get no other answer meanwhile.
    Private ReadOnly Bertindak As New HashSet(Of Form)

    ''' <summary>
    ''' Runs body on the UI thread (under Mono, timers serve only the first thread that shows
    ''' windows) and returns when it ends; then the program's default form instances are disposed,
    ''' so the next test starts fresh.
    ''' </summary>
    Public Sub Run(ByVal body As Action, Optional ByVal detik As Integer = 120)
        If UiThread Is Nothing Then
            UiThread = New Thread(Sub()
                                      Pemantau = New Windows.Forms.Timer With {.Interval = 100}
                                      Pemantau.Start()
                                      For Each kerja In Antrian.GetConsumingEnumerable()
                                          kerja()
                                      Next
                                  End Sub)
            UiThread.IsBackground = True
            UiThread.SetApartmentState(ApartmentState.STA)
            UiThread.Start()
        End If
        Dim selesai As New ManualResetEventSlim(False)
        Salah = Nothing
        Pesan.Clear()
        Antrian.Add(Sub()
                        Try
                            Jawaban.Clear()
                            body()
                        Catch ex As Exception
                            If Salah Is Nothing Then Salah = ex
                        Finally
                            Jawaban.Clear()
                            BuangForm()
                            selesai.Set()
                        End Try
                    End Sub)
        If Not selesai.Wait(detik * 1000) Then Throw New TimeoutException("UI test did not finish")
        If Salah IsNot Nothing Then Throw New Exception(Salah.Message, Salah)
    End Sub

    ''' <summary>
    ''' The program's My.Forms of the calling thread.
    ''' </summary>
    Private Function MyForms() As Object
        Dim proyek = GetType(ZALNONEX.FrmLogin).Assembly.GetType("ZALNONEX.My.MyProject")
        Return proyek.GetProperty("Forms", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing)
    End Function

    ''' <summary>
    ''' Disposes the program's default form instances (My.Forms) of the UI thread.
    ''' </summary>
    Private Sub BuangForm()
        Dim forms = MyForms()
        For Each fi In forms.GetType().GetFields(Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Dim f = TryCast(fi.GetValue(forms), Form)
            If f Is Nothing Then Continue For
            TutupTanpaTanya(f)
            f.Dispose()
            fi.SetValue(forms, Nothing)
        Next
    End Sub

    ''' <summary>
    ''' Closes a window whose closing would end the program (FrmLogin and FrmHome ask, then end the
    ''' process): the test drops the window's FormClosing handlers first.
    ''' </summary>
    Public Sub TutupTanpaTanya(ByVal f As Form)
        Dim kunci = GetType(Form).GetField("FormClosingEvent", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing)
        Dim daftar = CType(GetType(System.ComponentModel.Component).GetProperty("Events", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), System.ComponentModel.EventHandlerList)
        If daftar(kunci) IsNot Nothing Then daftar.RemoveHandler(kunci, daftar(kunci))
        f.Close()
    End Sub

    ''' <summary>
    ''' The next shown form that matches gets the action (once).
    ''' </summary>
    Public Sub Saat(ByVal cocok As Func(Of Form, Boolean), ByVal aksi As Action(Of Form))
        Jawaban.Add(New KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form))(cocok, aksi))
    End Sub

    Public Sub SaatForm(ByVal nama As String, ByVal aksi As Action(Of Form))
        Saat(Function(f) f.Name = nama, aksi)
    End Sub

    ''' <summary>
    ''' Answers the next message box by the button with this text (OK, Yes, No ...).
    ''' </summary>
    Public Sub JawabPesan(ByVal tombol As String)
        Saat(Function(f) f.GetType().Name = "MessageBoxForm", Sub(f) Klik(f, tombol))
    End Sub

    ''' <summary>
    ''' Answers the next open or save file dialog (under Mono a form of its own) with this path.
    ''' </summary>
    Public Sub JawabFile(ByVal path As String)
        Saat(Function(f) f.GetType().Name = "DialogForm" AndAlso Cari(Of ComboBox)(f).Any(),
             Sub(f)
                 Cari(Of ComboBox)(f).First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                 Cari(Of Button)(f).First(Function(b) b.Text.Replace("&", "") = "Save" OrElse b.Text.Replace("&", "") = "Open").PerformClick()
             End Sub)
    End Sub

    Public Sub Klik(ByVal induk As Control, ByVal teks As String)
        Dim b = Cari(Of Button)(induk).FirstOrDefault(Function(x) x.Text.Replace("&", "") = teks)
        If b Is Nothing Then Throw New Exception("no button " & teks & " in " & induk.Name)
        b.PerformClick()
    End Sub

    ''' <summary>
    ''' Clicks any control (PictureBox, Label) as a user would.
    ''' </summary>
    Public Sub KlikKontrol(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    Public Function Cari(Of T As Control)(ByVal induk As Control) As IEnumerable(Of T)
        Dim hasil As New List(Of T)
        For Each c As Control In induk.Controls
            If TypeOf c Is T Then hasil.Add(DirectCast(c, T))
            hasil.AddRange(Cari(Of T)(c))
        Next
        Return hasil
    End Function

    Public Sub Tunggu(ByVal syarat As Func(Of Boolean), Optional ByVal detik As Integer = 30)
        Dim batas = DateTime.Now.AddSeconds(detik)
        While Not syarat()
            If DateTime.Now > batas Then Throw New TimeoutException("waited too long")
            Application.DoEvents()
            Thread.Sleep(20)
        End While
    End Sub

    Private Sub Pemantau_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Pemantau.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            ' A window is answered once it is shown, not while its Load still runs (DoEvents).
            If Not f.Visible OrElse Not CBool(GetType(Form).GetField("shown_raised", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)) OrElse Bertindak.Contains(f) Then Continue For
            If f.GetType().Name = "MessageBoxForm" AndAlso Not Pesan.Contains(TeksPesan(f)) Then Pesan.Add(TeksPesan(f))
            For Each j In Jawaban.ToList()
                If j.Key.Invoke(f) Then
                    Jawaban.Remove(j)
                    Dim aksi As Action(Of Form) = Sub(x)
                                                      Try
                                                          j.Value.Invoke(x)
                                                      Catch ex As Exception
                                                          If Salah Is Nothing Then Salah = ex
                                                          TutupTanpaTanya(x)
                                                      Finally
                                                          Bertindak.Remove(x)
                                                      End Try
                                                  End Sub
                    ' Posted, not run here: Mono's timer does not tick inside its own handler, so
                    ' an action that opens a modal window would leave that window unanswered. A
                    ' message box raised by a BackgroundWorker lives on that worker's thread.
                    Bertindak.Add(f)
                    f.BeginInvoke(aksi, f)
                    Exit For
                End If
            Next
        Next
    End Sub

    Private Function TeksPesan(ByVal f As Form) As String
        Dim fi = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return If(fi Is Nothing, f.Text, CStr(fi.GetValue(f)))
    End Function

    ''' <summary>
    ''' The program's default instance of a form (My.Forms) on the UI thread.
    ''' </summary>
    Public Function Bawaan(Of T As Form)() As T
        Dim forms = MyForms()
        Return forms.GetType().GetProperty(GetType(T).Name).GetValue(forms)
    End Function

    ''' <summary>
    ''' Shows the main window as an admin login leaves it: an active account with this role (made
    ''' if missing) and the values LoginAdmin keeps (ID_User, Password, HakAkses, NamaUser, the
    ''' server's date).
    ''' </summary>
    Public Function Beranda(ByVal hak As String) As ZALNONEX.FrmHome
        Dim nama = "Uji " & hak
        If Not SqlDaAdapter("select aiu from si_pengguna where nama='" & nama & "'", "t") OrElse DtTable.Rows.Count = 0 Then
            Sql("insert into si_pengguna (nama,hak_akses,username,password,email,tanggal_lahir,status,pesan) values ('" & nama & "','" & hak & "','" & SS.Encrypt(hak) & "','" & SS.Encrypt("uji") & "','uji@localhost','1990-01-01','ACTIVE','')")
        End If
        SqlDaAdapter("select aiu,password,now() as tgl from si_pengguna where nama='" & nama & "'", "t")
        ID_User = DtTable.Rows(0)("aiu").ToString
        Password = DtTable.Rows(0)("password").ToString
        Tanggal_Server = CDate(DtTable.Rows(0)("tgl").ToString)
        HakAkses = hak
        NamaUser = nama
        Dim home = Bawaan(Of ZALNONEX.FrmHome)()
        home.Show()
        Return home
    End Function

    ''' <summary>
    ''' Registers kerja for the list window, then opens it; the window closes after kerja.
    ''' </summary>
    Public Sub BukaDaftar(ByVal buka As Action, ByVal kerja As Action(Of ZALNONEX.FrmMasterData))
        SaatForm("FrmMasterData", Sub(f)
                                      kerja(DirectCast(f, ZALNONEX.FrmMasterData))
                                      f.Close()
                                  End Sub)
        buka()
    End Sub

    ''' <summary>
    ''' Picks the grid row whose column kolom shows teks, as a click on it does.
    ''' </summary>
    Public Function Pilih(ByVal g As DataGridView, ByVal teks As String, Optional ByVal kolom As Integer = 1) As DataGridViewRow
        Dim r = g.Rows.Cast(Of DataGridViewRow).First(Function(x) CStr(x.Cells(kolom).Value) = teks)
        g.CurrentCell = r.Cells(kolom)
        r.Selected = True
        Return r
    End Function

    ''' <summary>
    ''' A key pressed in a control (its KeyDown handlers run).
    ''' </summary>
    Public Sub TekanTombol(ByVal c As Control, ByVal k As Keys)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, New Object() {New KeyEventArgs(k)})
    End Sub

    ''' <summary>
    ''' Searches a list as a user does: the filter, the text, then Enter.
    ''' </summary>
    Public Sub CariDi(ByVal m As ZALNONEX.FrmMasterData, ByVal filter As Integer, ByVal teks As String)
        m.CbFilter.SelectedIndex = filter
        m.TxtCari.Text = teks
        TekanTombol(m.TxtCari, Keys.Enter)
    End Sub

    ''' <summary>
    ''' The first cell of a query's first row, Nothing when there is none.
    ''' </summary>
    Public Function Nilai(ByVal query As String) As String
        If Not SqlDaAdapter(query, "t") OrElse DtTable.Rows.Count = 0 Then Return Nothing
        Return DtTable.Rows(0)(0).ToString
    End Function

    Public Sub Sql(ByVal Query As String)
        If Not ZALNONEX.ExecuteNonQuery(Query) Then Throw New Exception("SQL failed: " & Query)
    End Sub

    ''' <summary>
    ''' Forgets the login level and the other values the program keeps in the registry.
    ''' </summary>
    Public Sub HapusRegistry()
        My.Computer.Registry.CurrentUser.DeleteSubKeyTree("SIMPEG KEU IXVITOR-I", False)
    End Sub
End Module
