Public Class Handler
   
    Public buttonOpen As Microsoft.WindowsAPICodePack.Taskbar.ThumbnailToolbarButton

    Public buttonStop As Microsoft.WindowsAPICodePack.Taskbar.ThumbnailToolbarButton

    Public buttonPlay As Microsoft.WindowsAPICodePack.Taskbar.ThumbnailToolbarButton

    Public buttonFullscreen As Microsoft.WindowsAPICodePack.Taskbar.ThumbnailToolbarButton

    Sub New(ByVal mainForm As frmMain)
        ' Buttons are built only when this check passes. Otherwise every button field stays
        ' Nothing, so check before use.
        If General.isWindows7 = True Then
            'execute the code to create your buttons here

            Me.buttonPlay = New Microsoft.WindowsAPICodePack.Taskbar.ThumbnailToolbarButton(My.Resources.icoPlay, "Play")


            'now link it to sub or function or whatever you want it to do here.
            AddHandler buttonPlay.Click, AddressOf mainForm.btnPlay_Click


            Me.buttonStop = New Microsoft.WindowsAPICodePack.Taskbar.ThumbnailToolbarButton(My.Resources.icoStop, "Stop")

            AddHandler buttonStop.Click, AddressOf mainForm.btnStop_Click


            ' open button
            Me.buttonOpen = New Microsoft.WindowsAPICodePack.Taskbar.ThumbnailToolbarButton(My.Resources.icoCyravo, "Open")


            'now link it to sub or function or whatever you want it to do here.
            AddHandler buttonOpen.Click, AddressOf mainForm.btnOpen_Click


        End If
    End Sub

    Sub Create()

    End Sub
End Class
