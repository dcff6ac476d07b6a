' Fetches per-province case figures from the tianapi ncovcity endpoint and maps the JSON reply
' onto a wrapper holding a status code, a message and a list of provinces, each with its own list
' of cities. GetNCovCity performs the HTTP GET, echoes the raw reply to the console, then
' deserializes it. Load maps JSON the caller already has. The nested classes serve only as JSON
' shapes.
Imports Utility.FileSystem.String.IM_Json
Imports Utility.Network.Http
Namespace Moudle
''' <summary>
'''  疫情实事 
'''  http://api.tianapi.com/txapi/ncovcity/index?key=YOUR_TIANAPI_KEY
''' </summary>
Public Class MD_NCovCity

    Public Property code As String


    Public Property msg As String

    Public Property newslist As List(Of NCovCity)
    ''' <summary>
    ''' http://api.tianapi.com/txapi/ncovcity/index?key=YOUR_TIANAPI_KEY
    ''' </summary>
    Public Shared Function GetNCovCity() As MD_NCovCity

        Dim Json As String = IM_Http.DoGet("http://api.tianapi.com", "txapi/ncovcity/index", "key=YOUR_TIANAPI_KEY", 0)
        Console.WriteLine(Json)
        Return LoadObject(Of MD_NCovCity)(Json)

    End Function

    Public Shared Function Load(Json As String) As MD_NCovCity
        Return LoadObject(Of MD_NCovCity)(Json)
    End Function

End Class
Public Class NCovCity

    Property provinceName As String

    Property provinceShortName As String

    Property confirmedCount As String

    Property suspectedCount As String

    Property curedCount As String

    Property deadCount As String

    Property comment As String

    Property cities As List(Of City)

    ''' <summary>
    ''' Only provinceName and the four counts are set here; provinceShortName, comment and cities
    ''' stay Nothing until they are assigned elsewhere.
    ''' </summary>
    Sub New(ByVal xprovinceName As String, ByVal xconfirmedCount As String, ByVal xsuspectedCount As String, ByVal xcuredCount As String, ByVal xdeadCount As String)

        Me.provinceName = xprovinceName
        Me.confirmedCount = xconfirmedCount
        Me.suspectedCount = xsuspectedCount
        Me.curedCount = xcuredCount
        Me.deadCount = xdeadCount

    End Sub

End Class
Public Class City

    Property cityName As String

    Property confirmedCount As String

    Property suspectedCount As String

    Property curedCount As String

    Property deadCount As String

End Class
End Namespace
