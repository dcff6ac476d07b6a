' Stand-in for the tianapi data service (txapi/ncov, ncovcity, ncovsame and rumour), answering from
' data.json with made-up sample figures. It receives the absolute-URL requests that a web proxy gets.
Imports System.Collections.Specialized
Imports System.Drawing
Imports System.IO
Imports System.Net
Imports System.Text
Imports Newtonsoft.Json.Linq

Public Class TianApiServer
    Implements IDisposable

    Private ReadOnly listener As New HttpListener
    Private ReadOnly key As String
    Private ReadOnly data As JObject

    ''' <summary>
    ''' Starts answering on port; a request is served only with this key.
    ''' </summary>
    Public Sub New(port As Integer, key As String)
        Me.key = key
        data = JObject.Parse(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data.json")))
        listener.Prefixes.Add(String.Format("http://+:{0}/", port))
        listener.Start()
        Dim serving As New Threading.Thread(AddressOf Serve) With {.IsBackground = True}
        serving.Start()
    End Sub

    Private Sub Serve()
        While listener.IsListening
            Dim context As HttpListenerContext
            Try
                context = listener.GetContext()
            Catch ex As HttpListenerException
                Return
            Catch ex As ObjectDisposedException
                Return
            End Try
            Dim body As Byte()
            If context.Request.Url.AbsolutePath.EndsWith(".png") Then
                body = BlankPicture()
                context.Response.ContentType = "image/png"
            Else
                body = Encoding.UTF8.GetBytes(Answer(context.Request.Url.AbsolutePath, context.Request.QueryString))
                context.Response.ContentType = "application/json; charset=utf-8"
            End If
            context.Response.OutputStream.Write(body, 0, body.Length)
            context.Response.Close()
        End While
    End Sub

    Private Shared Function BlankPicture() As Byte()
        Using picture As New Bitmap(362, 230), stream As New MemoryStream()
            picture.Save(stream, Imaging.ImageFormat.Png)
            Return stream.ToArray()
        End Using
    End Function

    ''' <summary>
    ''' The service's answer to path?query as JSON: code 200 with the matching newslist, or another code
    ''' with a msg saying what is wrong.
    ''' </summary>
    Public Function Answer(path As String, query As NameValueCollection) As String
        If query("key") <> key Then Return Failure(230, "key错误或为空")
        Dim rows As IEnumerable(Of JToken)
        Select Case path.TrimStart("/"c)
            Case "txapi/ncov/index"
                rows = {data("ncov")}
            Case "txapi/ncovcity/index"
                rows = data("ncovcity").Children()
            Case "txapi/ncovsame/index"
                rows = data("ncovsame").Where(Function(r) Matches(r, "type", query("type"), True) AndAlso Matches(r, "no", query("no"), False) AndAlso Matches(r, "pos_end", query("arrive"), False))
                rows = rows.Take(Count(query("num"), 10))
            Case "txapi/rumour/index"
                Dim num = Count(query("num"), 10)
                rows = data("rumour").Where(Function(r) Matches(r, "title", query("word"), False))
                rows = rows.Skip((Count(query("page"), 1) - 1) * num).Take(num)
            Case Else
                Return Failure(150, "API不存在")
        End Select
        If Not rows.Any() Then Return Failure(250, "数据返回为空")
        Return New JObject(New JProperty("code", 200), New JProperty("msg", "success"), New JProperty("newslist", New JArray(rows))).ToString()
    End Function

    ''' <summary>
    ''' An empty filter matches every row; otherwise the field equals it or, when not exact, contains it.
    ''' </summary>
    Private Shared Function Matches(row As JToken, field As String, filter As String, exact As Boolean) As Boolean
        If String.IsNullOrEmpty(filter) Then Return True
        Dim value = CStr(row(field))
        Return If(exact, value = filter, value.Contains(filter))
    End Function

    Private Shared Function Count(text As String, fallback As Integer) As Integer
        Dim n As Integer
        Return If(Integer.TryParse(text, n) AndAlso n > 0, n, fallback)
    End Function

    Private Shared Function Failure(code As Integer, msg As String) As String
        Return New JObject(New JProperty("code", code), New JProperty("msg", msg)).ToString()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        listener.Close()
    End Sub
End Class
