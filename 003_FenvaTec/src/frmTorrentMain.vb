''' <summary>
''' Declares frmTorrentMain with no fields, methods or event handlers of its own.
''' </summary>
Public Class frmTorrentMain

End Class
