' Entry point: installs an unhandled-exception handler, enables visual styles, then runs the main
' form.
Imports ExceptionHandling
Imports System.Windows.Forms
Imports FenvaTec.frmMain
Module ExceptionHandle

    Public Sub Main()
        UnhandledExceptionManager.AddHandler(False)
        ' Called before the form is constructed so its controls get visual styles.
        Application.EnableVisualStyles()
        Dim oMain As New frmMain
        Application.Run(oMain)
    End Sub
End Module
