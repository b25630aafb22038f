Imports System.Runtime.InteropServices

Public Class frmSplashScreen
    ''' <summary>
    ''' Sequential layout matches the native MARGINS struct that DWM reads: left, right, top and
    ''' bottom widths in that order.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)> Structure MARGINS
        Dim cxLeftWidth As Integer
        Dim cxRightWidth As Integer
        Dim cyTopHeight As Integer
        Dim cyButtomheight As Integer
    End Structure

    Private siteResponds As Boolean = False

    ''' <summary>
    ''' Extends the window's glass frame into the client area by the given margins.
    ''' </summary>
    <DllImport("dwmapi.dll", CharSet:=CharSet.Auto)> _
    Public Shared Sub DwmExtendFrameIntoClientArea(ByVal hWnd As IntPtr, ByRef pMargins As MARGINS)
    End Sub

    ''' <summary>
    ''' Writes into the ByRef flag whether desktop composition is currently on.
    ''' </summary>
    <DllImport("dwmapi.dll", CharSet:=CharSet.Auto)> _
    Public Shared Sub DwmIsCompositionEnabled(ByRef IsIt As Boolean)
    End Sub

    Private Sub frmSplashScreen_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Below major version 6 there is no DWM, so the form falls back to a plain dialog frame
        ' and system colour.
        If Environment.OSVersion.Version.Major < 6 Then
            Me.FormBorderStyle = FormBorderStyle.FixedDialog
            Me.BackColor = SystemColors.Control
            Exit Sub
        End If
        ' Any error from the DWM calls is skipped, so the form still loads.
        On Error Resume Next
        Dim m As MARGINS
        Dim ce As Boolean
        m = New MARGINS
        ' Negative margins ask DWM to extend the glass across the whole client area.
        m.cxLeftWidth = -1
        m.cxRightWidth = -1
        m.cyTopHeight = -1
        m.cyButtomheight = -1
        If Environment.OSVersion.Version.Major >= 6 Then
            ce = False
            DwmIsCompositionEnabled(ce)
            If ce = True Then
                ' Black client pixels show as glass where the frame is extended.
                Me.BackColor = Color.Black
                DwmExtendFrameIntoClientArea(Me.Handle, m)
            Else
                ' With composition off the glass cannot show, so the same fallback as older
                ' systems is used.
                Me.FormBorderStyle = FormBorderStyle.FixedDialog
                Me.BackColor = SystemColors.Control
                Exit Sub
            End If
        End If
    End Sub
End Class
