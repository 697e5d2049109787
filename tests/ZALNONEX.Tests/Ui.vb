Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's windows from a test: the program's default form instances live per
''' thread, so each test body runs on a fresh STA thread, and modal dialogs are answered from a
''' WinForms timer on that thread.
''' </summary>
Public Module Ui
    Private ReadOnly Jawaban As New List(Of KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form)))
    Private WithEvents Pemantau As Windows.Forms.Timer
    Public ReadOnly Pesan As New List(Of String)

    Public Sub Run(ByVal body As Action, Optional ByVal detik As Integer = 120)
        Dim salah As Exception = Nothing
        Dim t As New Thread(Sub()
                                Try
                                    Jawaban.Clear()
                                    Pesan.Clear()
                                    Pemantau = New Windows.Forms.Timer With {.Interval = 100}
                                    Pemantau.Start()
                                    body()
                                Catch ex As Exception
                                    salah = ex
                                Finally
                                    Pemantau.Stop()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        f.Hide()
                                    Next
                                End Try
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        If Not t.Join(detik * 1000) Then Throw New TimeoutException("UI test did not finish")
        If salah IsNot Nothing Then Throw New Exception(salah.Message, salah)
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
            If Not f.Visible Then Continue For
            If f.GetType().Name = "MessageBoxForm" AndAlso Not Pesan.Contains(TeksPesan(f)) Then Pesan.Add(TeksPesan(f))
            For Each j In Jawaban.ToList()
                If j.Key.Invoke(f) Then
                    Jawaban.Remove(j)
                    j.Value.Invoke(f)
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
    ''' Forgets the login level and the other values the program keeps in the registry.
    ''' </summary>
    Public Sub HapusRegistry()
        My.Computer.Registry.CurrentUser.DeleteSubKeyTree("SIMPEG KEU IXVITOR-I", False)
    End Sub
End Module
