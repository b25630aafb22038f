' The updater's window: RalveDor's frmMain (in RalveDor.exe, which the player references), shown from the player as a default instance.
Public Class frmRalveDor
    Inherits RalveDor.frmMain
End Class
