' Queries the tianapi rumour endpoint for up to 30 entries from the first page, optionally
' filtered by a keyword. It deserializes the reply into a wrapper with a code, a message and a
' list of Rumour items. Load does the same mapping for JSON obtained elsewhere.
Imports Utility.FileSystem.String.IM_Json
Imports Utility.Network.Http
Namespace Moudle

''' <summary>
''' [疫情谣言]
'''  http://api.tianapi.com/txapi/rumour/index?key=YOUR_TIANAPI_KEY
''' </summary>
Public Class MD_Rumour


    Public Property code As String


    Public Property msg As String

    Public Property newslist As List(Of Rumour)
    ''' <summary>
    ''' http://api.tianapi.com/txapi/rumour/index?key=YOUR_TIANAPI_KEY&amp;word=&amp;num=30&amp;page=1
    ''' </summary>
    Public Shared Function GetRumour(word As String) As MD_Rumour
        Dim Json As String
        ' A non-empty word is percent-encoded so spaces or Chinese text survive in the query
        ' string. Under VB's = comparison a Nothing word equals String.Empty, so it takes the
        ' unfiltered branch.
        If Not word = String.Empty Then
            Json = IM_Http.DoGet("http://api.tianapi.com", "txapi/rumour/index", String.Format("key=YOUR_TIANAPI_KEY&word={0}&num=30&page=1", Uri.EscapeDataString(word)), 0)
        Else
            Json = IM_Http.DoGet("http://api.tianapi.com", "txapi/rumour/index", "key=YOUR_TIANAPI_KEY&num=30&page=1", 0)

        End If
        Console.WriteLine(Json)
        Return LoadObject(Of MD_Rumour)(Json)

    End Function
    Public Shared Function Load(Json As String) As MD_Rumour
        Return LoadObject(Of MD_Rumour)(Json)
    End Function

End Class
Public Class Rumour

    Property id As String

    Property [date] As String

    Property title As String

    Property explain As String

    Property imgsrc As String

    Property markstyle As String

    Property desc As String

    Property author As String

End Class
End Namespace
