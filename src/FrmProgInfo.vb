''' <summary>
''' Shown modeless by Common.ShowFrmProginfo while FrmKarty saves a case; FrmKarty closes it.
''' </summary>
Public Class FrmProgInfo

End Class
