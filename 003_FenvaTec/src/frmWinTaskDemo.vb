Imports System.Runtime.InteropServices

Public Class frmWinTaskDemo
    ''' <summary>
    ''' Command ids sent to the taskbar. Entry i pairs with the i-th item that Load adds to
    ''' cboTasks, so both lists must keep the same order and length, 21 each.
    ''' </summary>
    Private nEventIds() As Integer = {305, 401, 402, 403, 404, 405, 407, 408, 413, 415, 416, _
         419, 420, 421, 424, 503, 505, 506, 510, 41093, 41094}

    Private Sub frmWinTaskDemo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Item order matters because SelectedIndex is used directly as the index into nEventIds.
        cboTasks.Items.Add("Start menu")
        cboTasks.Items.Add("Run dialog")
        cboTasks.Items.Add("Log off dialog")
        cboTasks.Items.Add("Cascade windows")
        cboTasks.Items.Add("Tile windows horizontally")
        cboTasks.Items.Add("Tile windows vertically")
        cboTasks.Items.Add("Show desktop")
        cboTasks.Items.Add("Date time dialog")
        cboTasks.Items.Add("Task bar properties")
        cboTasks.Items.Add("Minimize all")
        cboTasks.Items.Add("Maximize all")
        cboTasks.Items.Add("Show desktop 2")
        cboTasks.Items.Add("Show task manager")
        cboTasks.Items.Add("Task bar customize notifications")
        cboTasks.Items.Add("Lock taskbar")
        cboTasks.Items.Add("Help and support center")
        cboTasks.Items.Add("Control panel")
        cboTasks.Items.Add("Turn off computer dialog")
        cboTasks.Items.Add("Printers and faxes dialog")
        cboTasks.Items.Add("Find files dialog")
        cboTasks.Items.Add("Find computers")
    End Sub

    Private Sub cboTasks_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTasks.SelectedIndexChanged
        Dim hWnd As Integer
        Dim nIndex As Integer
        nIndex = cboTasks.SelectedIndex
        ' Looks up the taskbar's top-level window by its class name.
        hWnd = MyWin32.FindWindow("Shell_TrayWnd", String.Empty)
        ' Sends WM_COMMAND with the command id in the low word and zero in the high word. For
        ' example, "Run dialog" at index 1 sends 401.
        MyWin32.SendMessage(hWnd, MyWin32.WM_COMMAND, MyWin32.MakeLong(nEventIds(nIndex), 0), 0)
    End Sub
End Class

''' <summary>
''' Groups the Win32 constant, the word-packing helper and the user32 imports that drive the
''' taskbar.
''' </summary>
Public Class MyWin32
    Public Const WM_COMMAND As Integer = &H111
    Public Shared Function MakeLong(ByVal LoWord As Integer, ByVal HiWord As Integer) As Integer
        ' Masks the low word to 16 bits and shifts the high word into the top half. So
        ' MakeLong(305, 0) = 305, and MakeLong(&H10, 1) = &H10010.
        Return (HiWord << 16) Or (LoWord And &HFFFF)
    End Function
    <DllImport("user32.dll")> _
    Public Shared Function FindWindow(ByVal lpClassName As String, ByVal lpWindowName As String) As Integer
    End Function

    <DllImport("user32.dll")> _
    Public Shared Function SendMessage(ByVal hWnd As Integer, ByVal Msg As UInt32, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    End Function
End Class
