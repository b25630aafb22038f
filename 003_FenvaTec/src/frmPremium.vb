Imports Microsoft.Win32

Public Class frmPremium
    ''' <summary>
    ''' Holds the last key typed into tbKey; it is overwritten on every OK click before
    ''' authentication runs.
    ''' </summary>
    Dim key As String

    Private Sub OK_Click(sender As System.Object, e As System.EventArgs) Handles OK.Click
        key = tbKey.Text
        ' runAuth returns the String "True" or "False", and comparing it with True converts it
        ' back. Success therefore requires the server reply to equal the key's MD5 digest.
        If runAuth(key) = True Then
            MessageBox.Show("Auth Success")
        Else
            MessageBox.Show("Auth Fail")
        End If
    End Sub

    Private Sub Cancel_Click(sender As System.Object, e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub
    Public Function runAuth(fkey As String) As String
        Dim C As New System.Net.WebClient
        ' The raw key and its MD5 hex digest both go into the query string as they are.
        Dim Uri As New System.Uri("https://licensing.example/secure/download/player/prem/?key=" & fkey & "&hash=" & getMD5Hash(fkey))
        ' The server is contacted only when the built URI is neither loopback nor UNC and its
        ' authority equals the expected licensing host.
        If Uri.IsLoopback = False And Uri.IsUnc = False And Uri.Authority = "licensing.example" Then
            Dim tmp As String = C.DownloadString(Uri)
            ' The body must match the 32-character lowercase digest exactly, with no extra
            ' whitespace.
            If tmp = getMD5Hash(fkey) Then
                Return True
            End If
        End If
        Return False
    End Function
    Public Function getMD5Hash(strToHash As String) As String
        Dim md5Obj As New System.Security.Cryptography.MD5CryptoServiceProvider()
        ' ASCII encoding turns each non-ASCII character into '?', so keys that differ only in such
        ' characters hash alike.
        Dim bytesToHash() As Byte = System.Text.Encoding.ASCII.GetBytes(strToHash)

        bytesToHash = md5Obj.ComputeHash(bytesToHash)
        Dim strResult As String = ""
        Dim b As Byte
        For Each b In bytesToHash
            ' "x2" gives two lowercase hex digits per byte, so 10 becomes "0a" and the 16 hash
            ' bytes yield 32 characters.
            strResult += b.ToString("x2")
        Next
        Return strResult
    End Function

    Private Sub frmPremium_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
