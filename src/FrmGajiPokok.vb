''' <summary>
''' Works as a modal dialog that adds or edits one si_gaji_pkok row holding a golongan and a nominal
''' amount. Add or Cariubah fills the fields and records the mode in Me.Tag, which is empty for an
''' insert and holds the row's aiu for an update. Either one then shows the form and returns Simpan
''' once it closes. Button1 requires both fields, builds the insert or update stamped with ID_User
''' and the server time, and closes only when ExecuteNonQuery succeeds, so a failed save keeps the
''' dialog open. Cancel, Escape, an unknown aiu or a failed lookup all leave Simpan False.
''' ValueNumeric converts the amount both on load and on save.
''' </summary>
Public Class FrmGajiPokok
    Dim Simpan As Boolean

    ''' <summary>
    ''' Adds a si_gaji_pkok row; True when one was saved.
    ''' </summary>
    Public Function Add() As Boolean
        Me.Tag = ""
        Me.Text = "Tambah Gaji Pokok"
        TxtGolongan.Clear()
        TxtNominal.Clear()
        Simpan = False
        Me.ShowDialog()
        Return Simpan
    End Function

    ''' <summary>
    ''' Edits the si_gaji_pkok row with the given aiu; True when it was saved.
    ''' </summary>
    Public Function Cariubah(ByVal Id As String) As Boolean
        Simpan = False
        If SqlDaAdapter("select golongan,nominal from si_gaji_pkok where aiu='" & KarakterInjection(Id) & "'", "si_gaji_pkok") = True Then
            If DtTable.Rows.Count = 0 Then Return False
            Me.Tag = Id
            Me.Text = "Ubah Gaji Pokok"
            TxtGolongan.Text = DtTable.Rows(0).Item("golongan").ToString
            TxtNominal.Text = ValueNumeric(DtTable.Rows(0).Item("nominal").ToString)
            Me.ShowDialog()
        End If
        Return Simpan
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TxtGolongan.Text.Trim = "" Then
            PesanTidakBolehKosong("Golongan")
            TxtGolongan.Select()
            Exit Sub
        End If
        If TxtNominal.Text.Trim = "" Then
            PesanTidakBolehKosong("Nominal")
            TxtNominal.Select()
            Exit Sub
        End If
        If Me.Tag = "" Then
            Simpan = ExecuteNonQuery("insert into si_gaji_pkok (golongan,nominal,opt,last_update) values ('" & KarakterInjection(TxtGolongan.Text) & "','" & ValueNumeric(TxtNominal.Text) & "','" & KarakterInjection(ID_User) & "','" & ReplaceTangganentry(Tanggal_Server) & "')")
        Else
            Simpan = ExecuteNonQuery("update si_gaji_pkok set golongan='" & KarakterInjection(TxtGolongan.Text) & "',nominal='" & ValueNumeric(TxtNominal.Text) & "',opt='" & KarakterInjection(ID_User) & "',last_update='" & ReplaceTangganentry(Tanggal_Server) & "' where aiu='" & KarakterInjection(Me.Tag) & "'")
        End If
        If Simpan Then Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub TxtNominal_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtNominal.KeyPress
        If InStr(KarekterAngka, e.KeyChar) = 0 Then e.Handled = True
    End Sub

    Private Sub FrmGajiPokok_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub
End Class
