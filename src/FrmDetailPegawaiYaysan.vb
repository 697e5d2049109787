<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmDetailPegawaiYaysan
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' TextBox.Text is never Nothing; an empty box gives an empty String. CInt on "" or "3a" throws
    ''' InvalidCastException. Integer.TryParse returns False and leaves its output at 0, so "12"
    ''' yields 12 and "" yields 0 with False.
    ''' </summary>
    Friend WithEvents Gol_Masa_Kerja_Tahun As System.Windows.Forms.TextBox
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    ''' <summary>
    ''' Because the field is declared WithEvents, any method with a Handles Button1.Click clause is
    ''' bound through this field. Assigning a different Button to the field moves those handlers to
    ''' the new instance and detaches them from the old one.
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
    ''' Value always holds a full DateTime, including the time of day at which the picker was
    ''' created unless code sets it. Comparing two Values can therefore differ by hours on the same
    ''' date, while Value.Date drops the time part. Setting Value outside MinDate..MaxDate throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents Gol_Tanggal_SK As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    ''' <summary>
    ''' When nothing is chosen, SelectedIndex is -1 and SelectedItem is Nothing, so reading
    ''' SelectedItem.ToString then throws. If DropDownStyle allows typing, Text can hold a value
    ''' that is not in Items while SelectedIndex stays -1.
    ''' </summary>
    Friend WithEvents Gol_Golongan As System.Windows.Forms.ComboBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    ''' <summary>
    ''' CurrentRow is Nothing when the grid has no rows. A cell's Value is an Object. When the grid
    ''' is bound to a DataTable it may be DBNull.Value, whose ToString gives "", or Nothing, where
    ''' ToString throws NullReferenceException.
    ''' </summary>
    Friend WithEvents Jab_DgData As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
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
    Friend WithEvents Jab_KUM As System.Windows.Forms.TextBox
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Jab_jabatan As System.Windows.Forms.ComboBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Dik_DgData As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Dik_Save As System.Windows.Forms.Button
    Friend WithEvents Dik_Institusi As System.Windows.Forms.TextBox
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Dik_Lama_Diklat As System.Windows.Forms.TextBox
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Dik_Nomor_Sertifikat As System.Windows.Forms.TextBox
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Dik_Tgl_Dik As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Dik_Nama_Diklat As System.Windows.Forms.TextBox
    Friend WithEvents Tubel_DgData As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label92 As System.Windows.Forms.Label
    ''' <summary>
    ''' DoWork runs on a thread-pool thread, so reading or changing controls there is a cross-thread
    ''' call. ProgressChanged and RunWorkerCompleted are raised back on the thread that called
    ''' RunWorkerAsync when that thread has a synchronization context, as the UI thread does.
    ''' Calling RunWorkerAsync while IsBusy is True throws InvalidOperationException.
    ''' </summary>
    Friend WithEvents ProgresTubel As System.ComponentModel.BackgroundWorker
    ''' <summary>
    ''' SourceControl tells which control opened the menu. Right-clicking a DataGridView cell does
    ''' not by itself move CurrentCell or CurrentRow, so a handler that acts on the current row may
    ''' get a row other than the one under the pointer.
    ''' </summary>
    Friend WithEvents KlikKananTubel As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DgBerkasPegawai As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Each BackgroundWorker keeps its own IsBusy flag. Separate workers can run at the same
    ''' moment, and the order in which their RunWorkerCompleted events arrive is not fixed by
    ''' starting order.
    ''' </summary>
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    ''' <summary>
    ''' A designer column reads its cell values from the data-source field named by its
    ''' DataPropertyName. If AutoGenerateColumns is True when DataSource is set, the grid adds extra
    ''' columns of its own for any fields that no column already claims.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' With ShowCheckBox on, an unchecked picker still returns a date through Value. Only the
    ''' Checked property tells whether a date was meant, so reading Value alone cannot detect "no
    ''' date".
    ''' </summary>
    Friend WithEvents TMT_JABATAN As System.Windows.Forms.DateTimePicker
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Cells(i) and Columns(i) use the Index order in which columns were added to the Columns
    ''' collection, not DisplayIndex. A column dragged to another position on screen keeps its
    ''' Index, so a numeric lookup still reaches the same column.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Text returns plain text, while Rtf returns the formatting markup as well. Storing one
    ''' and loading it back through the other corrupts the content.
    ''' </summary>
    Friend WithEvents TxtKet As System.Windows.Forms.RichTextBox
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SETNOURUTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Assigning a new Image does not dispose the previous one. An image loaded with Image.FromFile
    ''' keeps its file open until that Image is disposed.
    ''' </summary>
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' CancelAsync only sets CancellationPending to True, and it throws InvalidOperationException
    ''' unless WorkerSupportsCancellation is True. DoWork stops only if its own code checks that
    ''' flag and sets e.Cancel.
    ''' </summary>
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    ''' <summary>
    ''' Cells("name") looks a column up by its Name property. That property is a separate string
    ''' from this field's identifier, so renaming one does not rename the other.
    ''' </summary>
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' MaxLength, 32767 by default, limits only what the user types or pastes. Text assigned from
    ''' code is not cut to that length.
    ''' </summary>
    Friend WithEvents TxtISBN As System.Windows.Forms.TextBox
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents TxtJudulArtikel As System.Windows.Forms.TextBox
    Friend WithEvents TxtNamaJurnal As System.Windows.Forms.TextBox
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents A1 As System.Windows.Forms.Label
    Friend WithEvents TxtUrl As System.Windows.Forms.TextBox
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    ''' <summary>
    ''' SelectedIndex counts from 0, so the third entry in Items gives 2, not 3. -1 means no
    ''' selection, and any arithmetic on the index has to allow for both of these.
    ''' </summary>
    Friend WithEvents CmbBulan As System.Windows.Forms.ComboBox
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents TxtVolume As System.Windows.Forms.TextBox
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Volume As System.Windows.Forms.Label
    Friend WithEvents TxtEdisi As System.Windows.Forms.TextBox
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents A2 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents TxtLokasi As System.Windows.Forms.TextBox
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents A3 As System.Windows.Forms.Label
    ''' <summary>
    ''' This is a DateTimePicker despite its prefix. It yields a DateTime through Value, and its
    ''' Text follows the picker's display format.
    ''' </summary>
    Friend WithEvents TxtPengelenggara As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    ''' <summary>
    ''' Binding a DataTable through DataSource shares that table with the grid. Edits typed into
    ''' cells are written into its rows, and clearing or refilling the table changes the grid
    ''' without any new assignment to DataSource.
    ''' </summary>
    Friend WithEvents DgaryaIlmiah As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' A value assigned to e.Result in DoWork is what RunWorkerCompleted receives. If DoWork
    ''' throws, the exception arrives there as e.Error instead, and reading e.Result then throws
    ''' TargetInvocationException.
    ''' </summary>
    Friend WithEvents KaryaIlmiah As System.ComponentModel.BackgroundWorker
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column57 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A ContextMenuStrip attached through a control's ContextMenuStrip property opens on
    ''' right-click and also from the keyboard, with no row under the pointer. Setting e.Cancel in
    ''' the Opening event stops it from showing, for example when the grid has zero rows.
    ''' </summary>
    Friend WithEvents KlikKanankaryaIlmiah As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem21 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This is a TextBox despite its prefix. It has no item list or SelectedIndex, and its Text
    ''' can be empty or hold any characters.
    ''' </summary>
    Friend WithEvents CmbTahun As System.Windows.Forms.TextBox

    ''' <summary>
    ''' These start as Nothing until assigned. Calling a String method such as Trim or Length on
    ''' them before then throws NullReferenceException.
    ''' </summary>
    Private IDPEG, Homebase As String
    ''' <summary>
    ''' In Visual Basic, comparing a String with = treats Nothing and "" as equal, so Jenis = "" is
    ''' True before any assignment. Jenis.Length still throws in that state, and
    ''' String.IsNullOrEmpty covers both cases.
    ''' </summary>
    Private Jenis, Unit As String
    ''' <summary>
    ''' An Integer field starts at 0 before any code sets it.
    ''' </summary>
    Private NummberLoad As Integer
    ''' <summary>
    ''' Dim at class level declares a Private field, the same access as the lines above. It also
    ''' starts at 0.
    ''' </summary>
    Dim STLoad As Integer
End Class
