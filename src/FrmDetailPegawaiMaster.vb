Imports System.Data.OleDb
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmDetailPegawaiMaster
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Text on a TextBox is never Nothing, and an empty box gives "". Converting it with CInt or
    ''' Integer.Parse throws on empty or non-numeric input unless it is checked first. Friend lets
    ''' other code in the same assembly reach the control, and WithEvents lets Handles clauses in
    ''' this class bind to its events.
    ''' </summary>
    Friend WithEvents Gol_Masa_Kerja_Tahun As System.Windows.Forms.TextBox
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    ''' <summary>
    ''' Assigning a new object to a WithEvents field unhooks the Handles-bound handlers from the old
    ''' object and hooks them to the new one. Assigning Nothing leaves them unhooked.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Gol_Save As System.Windows.Forms.Button
    Friend WithEvents Gol_Tandatangan_SK As System.Windows.Forms.TextBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Gol_Nomor_BKN As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Gol_Nomor_SK As System.Windows.Forms.TextBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    ''' <summary>
    ''' A DateTimePicker's Value always holds a date, so it cannot report "no date" unless a check
    ''' box is shown. At creation it holds the current date and time. Because Value carries a time
    ''' part, use Value.Date when only the day matters, for example when comparing with a stored
    ''' date.
    ''' </summary>
    Friend WithEvents Gol_Tanggal_SK As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    ''' <summary>
    ''' SelectedIndex is -1 when no item is chosen. With the DropDown style, Text can hold typed
    ''' text that matches no item, so Text and SelectedItem can disagree.
    ''' </summary>
    Friend WithEvents Gol_Golongan As System.Windows.Forms.ComboBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    ''' <summary>
    ''' Same CurrentRow rule as DgSUAMI_ISTRI: CurrentRow is Nothing when this grid is empty.
    ''' </summary>
    Friend WithEvents Jab_DgData As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Controls placed inside a GroupBox sit in its own Controls collection, not the form's, so a
    ''' search over the form's Controls alone does not reach them. Setting Enabled to False on the
    ''' box also disables each child.
    ''' </summary>
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Same Value rule as Gol_Tanggal_SK: it always holds a date plus a time part.
    ''' </summary>
    Friend WithEvents Jab_Tgl_SK As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Jab_Save As System.Windows.Forms.Button
    Friend WithEvents Jab_Tandatangan_SK As System.Windows.Forms.TextBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Jab_Nomor_SK As System.Windows.Forms.TextBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    ''' <summary>
    ''' Text here is typed freely and may be empty or non-numeric. Check it with TryParse before
    ''' converting it to a number, or the conversion throws.
    ''' </summary>
    Friend WithEvents Jab_KUM As System.Windows.Forms.TextBox
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    ''' <summary>
    ''' Same SelectedIndex and Text rules as Gol_Golongan. Read SelectedItem only after checking
    ''' that SelectedIndex is not -1.
    ''' </summary>
    Friend WithEvents Jab_jabatan As System.Windows.Forms.ComboBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    ''' <summary>
    ''' Same CurrentRow rule as Jab_DgData. When AllowUserToAddRows is on, the last row is the blank
    ''' new row, and its cells hold Nothing, so loops over Rows should skip it by checking IsNewRow.
    ''' </summary>
    Friend WithEvents Dik_DgData As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Dik_Save As System.Windows.Forms.Button
    Friend WithEvents Dik_Institusi As System.Windows.Forms.TextBox
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    ''' <summary>
    ''' Same empty-Text rule as Gol_Masa_Kerja_Tahun applies before any numeric conversion.
    ''' </summary>
    Friend WithEvents Dik_Lama_Diklat As System.Windows.Forms.TextBox
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Dik_Nomor_Sertifikat As System.Windows.Forms.TextBox
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    ''' <summary>
    ''' Same Value rule as Gol_Tanggal_SK.
    ''' </summary>
    Friend WithEvents Dik_Tgl_Dik As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Dik_Nama_Diklat As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Same CurrentRow rule and new-row rule as Dik_DgData.
    ''' </summary>
    Friend WithEvents Tubel_DgData As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label92 As System.Windows.Forms.Label
    ''' <summary>
    ''' Click fires when the item is chosen, and a handler bound through this WithEvents field runs
    ''' on the UI thread, so it may touch the form's controls directly.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Image is Nothing until it is assigned. Replacing it does not dispose the previous Image, so
    ''' whoever loaded that image still owns it and must dispose it.
    ''' </summary>
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Same BackgroundWorker rules as ProgresLogo, including the IsBusy check before
    ''' RunWorkerAsync.
    ''' </summary>
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    ''' <summary>
    ''' Each of these is a text column. Its cells show FormattedValue as text, while Value keeps the
    ''' raw object, which may be Nothing or DBNull.Value when rows come from a data source. The
    ''' order of these fields sets nothing about where a column appears; the grid's Columns order
    ''' and DisplayIndex decide that.
    ''' </summary>
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column48 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Same Image ownership rule as PictureBox6.
    ''' </summary>
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox

#Region "persiapan"
    ''' <summary>
    ''' These start as Nothing. VB's = operator treats Nothing and "" as equal, but calling a member
    ''' such as Trim or Length on one of them before it is assigned throws NullReferenceException.
    ''' </summary>
    Private IDPEG, Homebase, Jenis, Unit As String
#End Region

    ''' <summary>
    ''' Both start at 0 and belong to this form instance, so all code in the form shares the same
    ''' pair. Code in a BackgroundWorker's DoWork reads and writes them from a pool thread, not the
    ''' UI thread.
    ''' </summary>
    Private NummberLoad, STLoad As Integer
End Class
