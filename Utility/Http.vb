Imports System.IO
Imports System.Net
Imports System.Text
Imports Utility.Log

Namespace Network.Http
    Public Module IM_Http
        ''' <summary>
        ''' Sends an HTTP GET to host/path?query through the system's web proxy and returns the answer's
        ''' body as UTF-8 text. A request that fails is shown once as an error and gives an empty string.
        ''' timeout is in milliseconds; 0 keeps the default.
        ''' </summary>
        Public Function DoGet(host As String, path As String, query As String, timeout As Integer) As String
            Dim request = WebRequest.Create(String.Format("{0}/{1}?{2}", host.TrimEnd("/"c), path.TrimStart("/"c), query))
            If timeout > 0 Then request.Timeout = timeout
            Try
                Using response = request.GetResponse(), reader As New StreamReader(response.GetResponseStream(), Encoding.UTF8)
                    Return reader.ReadToEnd()
                End Using
            Catch ex As WebException
                IM_Log.Showlog(ex.Message, MsgType.Error)
                Return String.Empty
            End Try
        End Function
    End Module
End Namespace
