Public Class frmInternetload
End Class
