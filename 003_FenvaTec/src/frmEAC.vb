Imports CoreAudio
Public Class frmEAC
    <System.Runtime.InteropServices.DllImport("user32.dll", CharSet:=System.Runtime.InteropServices.CharSet.Unicode)>
    Private Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal Msg As UInt32, ByVal wParam As UInt32, ByVal lParam As UInt32) As UInt32
    End Function

    ''' <summary>
    ''' With composition on, DWM draws black as glass, so the 30-pixel bottom strip matches the
    ''' glass margin set in Load.
    ''' </summary>
    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        If VistaControls.OsSupport.IsCompositionEnabled Then
            MyBase.OnPaint(e)

            With e.Graphics
                Dim brush As Brush = Brushes.Black

                Dim rects(2) As Rectangle
                rects(0) = New Rectangle(0, 0, Me.ClientSize.Width, 0)
                rects(1) = New Rectangle(Me.ClientSize.Width - 30, 0, 0, Me.ClientSize.Height)
                rects(2) = New Rectangle(0, Me.ClientSize.Height - 30, Me.ClientSize.Width, 30)

                .FillRectangles(brush, rects)

            End With
        End If
    End Sub
    Dim device As MMDevice
    Private Sub frmEAC_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Me.TopMost = True
        If VistaControls.OsSupport.IsCompositionEnabled = False Then
            lblPCA.Visible = True
            vlblCA.Visible = False
        Else
            VistaControls.Dwm.DwmManager.EnableGlassFrame(Me, New VistaControls.Dwm.Margins(0, 0, 0, 30))
        End If

        If Not frmMain.WindowState = FormWindowState.Minimized Then
            ' Sits 10 pixels below the main window and 5 right; main at (200, 100), height 300,
            ' gives (205, 410).
            Dim sY As Integer = frmMain.Location.Y + (frmMain.Height) + 10
            Dim sX As Integer = frmMain.Location.X + 5
            Me.Location = New Point(sX, sY)
        Else
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        End If


        'Grab the EAC master volume from the current output device
        Dim devEnum As New MMDeviceEnumerator
        device = devEnum.GetDefaultAudioEndpoint(EDataFlow.eRender, ERole.eMultimedia)
        ' The endpoint scalar runs 0 to 1 and the trackbar 0 to 100, so 0.37 shows as 37.
        tbMaster.Value = (device.AudioEndpointVolume.MasterVolumeLevelScalar * 100)
        'Monitor for changes in master volume & peak signal
        AddHandler device.AudioEndpointVolume.OnVolumeNotification, AddressOf Me.AudioEndpointVolume_OnVolumeNotification
        
        timer1.Enabled = True
        Me.TopMost = False 'Toggle it to ensure the focus
        If My.Settings.EacOnTop Then
            Me.TopMost = True
        End If
    End Sub
    ''' <summary>
    ''' CoreAudio may raise this off the UI thread, so it re-enters through Invoke before touching
    ''' the trackbar.
    ''' </summary>
    Private Sub AudioEndpointVolume_OnVolumeNotification(ByVal data As CoreAudio.AudioVolumeNotificationData)
        If (Me.InvokeRequired) Then
            Me.Invoke(New AudioEndpointVolumeNotificationDelegate(AddressOf Me.AudioEndpointVolume_OnVolumeNotification), data)
        Else
            tbMaster.Value = (data.MasterVolume * 100)
        End If
    End Sub

    ''' <summary>
    ''' Scroll fires only on user moves, so setting Value from the notification does not write back
    ''' here.
    ''' </summary>
    Private Sub tbMaster_Scroll(sender As System.Object, e As System.EventArgs) Handles tbMaster.Scroll
        'Set the EAC master volume
        device.AudioEndpointVolume.MasterVolumeLevelScalar = (tbMaster.Value / 100)
    End Sub

    Private Sub timer1_Tick(sender As System.Object, e As System.EventArgs) Handles timer1.Tick
        'Do the magic all over again to monitor volume changes in CoreAudio
        pkMaster.Value = MasterPeak()
        pkLeft.Value = LeftPeak()
        pkRight.Value = RightPeak()

        ' Following applies only while the main window is not minimized and EACStick is on.
        If Not frmMain.WindowState = FormWindowState.Minimized And My.Settings.EACStick = True Then
            Dim sY As Integer = frmMain.Location.Y + (frmMain.Height) + 10
            Dim sX As Integer = frmMain.Location.X + 5
            Me.Location = New Point(sX, sY)
        End If
    End Sub

    Private Sub frmEAC_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        RemoveHandler device.AudioEndpointVolume.OnVolumeNotification, AddressOf Me.AudioEndpointVolume_OnVolumeNotification
        If My.Application.CommandLineArgs.Contains("/eac") Then 'If we were started by the /eac switch, exit when the form closes...
            Application.Exit() ' not frmMain.Close(): Mono ignores Close on the disabled main form
        End If
    End Sub
    ''' <summary>
    ''' The meter reads 0 to 1; 0.72 gives 72, and anything at or above 100 is held at 100.
    ''' </summary>
    Function MasterPeak() As Integer
        Dim pK As Integer
        pK = device.AudioMeterInformation.MasterPeakValue * 100 'Grab the master volume peak signal value
        If pk >= 100 Then pK = 100
        Return pK
    End Function
    Function LeftPeak() As Integer
        Dim pK As Integer
        pK = device.AudioMeterInformation.PeakValues(0) * 100 'Grab the master volume left channel peak signal value
        If pk >= 100 Then pK = 100
        Return pK
    End Function
    Function RightPeak() As Integer
        Dim pK As Integer
        pK = device.AudioMeterInformation.PeakValues(1) * 100 'Grab the master volume right channel peak signal value
        If pk >= 100 Then pK = 100
        Return pK
    End Function

End Class
