' Shows and adjusts the master volume of the default multimedia playback device, with peak meters
' for master, left and right. Load picks the endpoint, syncs the slider, subscribes to volume
' notifications and starts a timer that polls the meters and can keep the window docked below
' frmMain. Slider moves write the volume back. Closing unsubscribes, and also closes frmMain when
' started with /eac.
Imports System.Runtime.InteropServices
Imports CoreAudio
Imports VistaControls, VistaControls.Dwm

Public Class frmAudioControl
    ''' <summary>
    ''' Assigned in Load; every other handler and peak function reads it, so none of them may run
    ''' before Load.
    ''' </summary>
    Private device As MMDevice

    <DllImport("user32.dll", EntryPoint:="SendMessage", CharSet:=CharSet.Unicode)> _
    Private Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal Msg As UInteger, ByVal wParam As UInteger, ByVal lParam As UInteger) As UInteger
    End Function

    ''' <summary>
    ''' Draw composition glass.
    ''' </summary>
    ''' <param name="e">A PaintEventArgs that contains the event data.</param>
    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        ' Draw glass areas only, and only if composition is enabled.	
        If (OsSupport.IsCompositionEnabled) Then
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            ' Under DWM glass, black pixels show as glass. rects(0) has zero height and rects(1)
            ' zero width, so only rects(2) paints: the bottom 30-pixel strip matching the margin
            ' set in Load. For example, a 300x200 client fills (0,170,300,30).
            Dim rects() As Rectangle = New Rectangle(2) {}
            rects(0) = New Rectangle(0, 0, Me.ClientSize.Width, 0)
            rects(1) = New Rectangle((Me.ClientSize.Width - 30), 0, 0, Me.ClientSize.Height)
            rects(2) = New Rectangle(0, (Me.ClientSize.Height - 30), Me.ClientSize.Width, 30)

            g.FillRectangles(Brushes.Black, rects)
        End If
    End Sub

        Private Sub frmAudioControl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
            Me.TopMost = True
            If OsSupport.IsCompositionEnabled = False Then
                lblPCA.Visible = True
                vlblCA.Visible = False
            Else
                Dwm.DwmManager.EnableGlassFrame(Me, New Dwm.Margins(0, 0, 0, 30))
            End If
            If frmMain.WindowState <> FormWindowState.Minimized Then
                ' Docks 10 pixels below frmMain, indented 5. For example, frmMain at (100,50) with
                ' height 400 gives (105,460).
                Dim y As Integer = frmMain.Location.Y + frmMain.Height + 10
                Dim x As Integer = frmMain.Location.X + 5
                Me.Location = New Point(x, y)
            Else
                Me.StartPosition = FormStartPosition.CenterScreen
            End If
            Dim deviceEnumerator As New MMDeviceEnumerator
            device = deviceEnumerator.GetDefaultAudioEndpoint(EDataFlow.eRender, ERole.eMultimedia)
        ' Scalar 0.0–1.0 maps to slider 0–100. For example, 0.456 becomes CInt(45.6) = 46.
        tbMaster.Value = CInt(device.AudioEndpointVolume.MasterVolumeLevelScalar * 100)
        AddHandler device.AudioEndpointVolume.OnVolumeNotification, AddressOf AudioEndpointVolume_OnVolumeNotification
        Timer1.Enabled = True
        ' TopMost is forced on only during setup, then left on only if the EacOnTop setting asks
        ' for it.
        Me.TopMost = False
        If My.Settings.EacOnTop = True Then
            Me.TopMost = True
        End If
    End Sub
    Private Sub AudioEndpointVolume_OnVolumeNotification(ByVal data As AudioVolumeNotificationData)
        ' The volume callback may arrive off the UI thread, so it re-enters itself through Invoke
        ' before touching the slider.
        If Me.InvokeRequired Then
            Me.Invoke(New AudioEndpointVolumeNotificationDelegate(AddressOf AudioEndpointVolume_OnVolumeNotification), New Object() {data})
        Else
                tbMaster.Value = CInt(data.MasterVolume * 100)
            End If
    End Sub
    Private Sub tbMaster_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbMaster.Scroll
        ' Maps slider back to scalar. For example, 37 becomes 0.37, which also raises a
        ' notification that resyncs the slider.
        device.AudioEndpointVolume.MasterVolumeLevelScalar = CSng(tbMaster.Value / 100)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timer1.Tick
        pkMaster.Value = MasterPeak()
        pkLeft.Value = LeftPeak()
        pkRight.Value = RightPeak()
        If frmMain.WindowState <> FormWindowState.Minimized And My.Settings.EacStick Then
            Dim y As Integer = frmMain.Location.Y + frmMain.Height + 10
            Dim x As Integer = frmMain.Location.X + 5
            Me.Location = New Point(x, y)
        End If
    End Sub

    Private Sub frmAudioControl_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Detaches the callback so later volume changes do not invoke a closed form.
        RemoveHandler device.AudioEndpointVolume.OnVolumeNotification, AddressOf AudioEndpointVolume_OnVolumeNotification
        If My.Application.CommandLineArgs.Contains("/eac") Then
            frmMain.Close()
        End If
        End Sub
        Public Function MasterPeak() As Integer
            ' Scales the 0.0–1.0 peak to the meter's range and caps it at 100. For example, 0.996
            ' becomes CInt(99.6) = 100.
            Dim returnValue As Integer = CInt(device.AudioMeterInformation.MasterPeakValue * 100)
            If returnValue >= 100 Then
                returnValue = 100
            End If
            Return returnValue
        End Function

        Public Function LeftPeak() As Integer
            ' Channel index 0 feeds the left meter and index 1 the right.
            Dim returnValue As Integer = CInt(device.AudioMeterInformation.PeakValues(0) * 100)
            If returnValue >= 100 Then
                returnValue = 100
            End If
            Return returnValue
        End Function

        Public Function RightPeak() As Integer
            Dim returnValue As Integer = CInt(device.AudioMeterInformation.PeakValues(1) * 100)
            If returnValue >= 100 Then
                returnValue = 100
            End If
            Return returnValue
        End Function

End Class
