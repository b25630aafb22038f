Imports System.ComponentModel
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Security.Cryptography

Module General
    Dim CheckConn As New CheckInternetConnection
    Public Function MD5Hash(ByVal strToEncrypt As String) As String
        Dim bytes() As Byte
        Dim temp As Byte()
        Dim utf8 As New System.Text.UTF8Encoding()
        Dim md5 As MD5CryptoServiceProvider
        Dim encstr As String

        bytes = utf8.GetBytes(strToEncrypt)
        md5 = New MD5CryptoServiceProvider
        temp = md5.ComputeHash(bytes)

        encstr = ""
        Dim i As Integer = 0
        While (i < temp.Length)
            encstr += Convert.ToString(temp(i), 16).PadLeft(2, "0"c)
            i = i + 1
        End While

        Return encstr.PadLeft(32, "0"c)
    End Function
    ''' <summary>
    ''' Runs a backhround worker if it's not busy.
    ''' </summary>
    ''' <param name="BW">The backgroundworker to run</param>
    ''' <param name="argument">Optional: argument to be passed to BW</param>
    ''' <returns>Returns true if it was run, false if it was busy</returns>
    Public Function RunWorkerAsyncIfNotBusy(BW As BackgroundWorker, Optional argument As Object = Nothing) _
    As Boolean
        If Not BW.IsBusy Then
            BW.RunWorkerAsync(argument)
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Strips an URL from unwanted characters
    ''' </summary>
    ''' <param name="s">The url to be stripped</param>
    ''' <returns>The clean url</returns>
    Public Function URLEncode(ByVal s As String) As String
        If s Is Nothing Then
            Return ""
        Else
            Return Uri.EscapeDataString(s)
        End If
    End Function

    ''' <summary>
    ''' Performs binary serialization on any Class or Collection of Strings
    ''' </summary>
    ''' <typeparam name="T">Type to be serialized</typeparam>
    ''' <param name="path">Path to the file on disk</param>
    ''' <param name="obj">Object to be serialized</param>
    Public Sub SerializeToFile(Of T)(path As String, obj As T)
        Using writer = New FileStream(path, FileMode.Create)
            Dim formatter = New BinaryFormatter(Nothing, New StreamingContext(StreamingContextStates.File))
            formatter.Serialize(writer, obj)
        End Using
    End Sub

    ''' <summary>
    ''' Performs binary deserialization on any Class or Collection of Strings
    ''' </summary>
    Public Function DeSerializeFromFile(Of T)(path As String) As T
        Dim ob As T
        Using reader = New FileStream(path, FileMode.Open)
            Dim formatter = New BinaryFormatter(Nothing, New StreamingContext(StreamingContextStates.File))
            ob = DirectCast(formatter.Deserialize(reader), T)
        End Using
        Return ob
    End Function

    Public Function GetUnixTimeSpamp(ByVal Fecha As Date) As Long
        Dim Start As New Date(1970, 1, 1, 0, 0, 0, 0)
        Return CLng((Fecha.ToUniversalTime - Start).TotalSeconds)
    End Function

    Public Function isWindows7() As Boolean
        If Environment.OSVersion.Version < New Version(6, 1) Then
            Return False
        ElseIf Environment.OSVersion.Version >= New Version(6, 1) Then
            Return True
        Else
            Return False
        End If
    End Function

    Public Function GetAdvert(filePath As String) As Image
        If CheckConn.IsConnected Then
            Try
                Using wc As New System.Net.WebClient
                    Dim bytes() As Byte = wc.DownloadData(filePath)
                    Return Image.FromStream(New System.IO.MemoryStream(bytes))
                End Using
            Catch ex As Exception
                Return Nothing
            End Try
        Else
            Return Nothing
        End If
    End Function
    Public Function GetAdvertUrl(filePath As String) As String
        If CheckConn.IsConnected Then
            Try
                Using wc As New System.Net.WebClient
                    Return wc.DownloadString(filePath)
                End Using
            Catch ex As Exception
                Return Nothing
            End Try
        Else
            Return Nothing
        End If
    End Function

    Public Function GetAppVersion(Optional format As String = "v[M].[m].[b]") As String
        With My.Application.Info
            GetAppVersion = format.Replace("[M]", .Version.Major.ToString)
            GetAppVersion = GetAppVersion.Replace("[m]", .Version.Minor.ToString)
            GetAppVersion = GetAppVersion.Replace("[b]", .Version.Build.ToString)
            GetAppVersion = GetAppVersion.Replace("[r]", .Version.Revision.ToString)
        End With
    End Function
End Module
