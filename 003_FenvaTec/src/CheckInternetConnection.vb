Imports System.Net

''' <summary>
''' Tells whether the program's own web host answers a short request; no answer within the
''' timeout means not connected. An error reply is still an answer.
''' </summary>
Public Class CheckInternetConnection
    Private Const TestUrl As String = "http://update.example/player/update/version/"

    Public Function IsConnected() As Boolean
        Try
            Dim request As WebRequest = WebRequest.Create(TestUrl)
            request.Method = "HEAD"
            request.Timeout = 3000
            request.GetResponse().Close()
            Return True
        Catch ex As WebException
            If ex.Response Is Nothing Then Return False
            ex.Response.Close()
            Return True
        End Try
    End Function
End Class
