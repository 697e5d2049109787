''' <summary>
''' Wait dialog shown while an upload runs; the uploading form's timer closes it.
''' </summary>
Public Class FrmLoading
End Class
