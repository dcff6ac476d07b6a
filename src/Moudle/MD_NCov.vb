' Queries the tianapi web service for epidemic data and turns its JSON replies into the model
' classes declared below. MD_NCovSame.GetNCovSame builds a query string from its three filters and
' fetches the matching entries. MD_NCov.GetNCov fetches the news feed with only the key as the
' query. Both write the raw reply to the console before parsing it, and each Load method parses
' JSON already in hand without any network call.
Imports Utility
Imports Utility.FileSystem.String
Imports Utility.Network.Http

Namespace Moudle
    Public Class MD_NCovSame
        Public Property code As String
        Public Property msg As String
        Public Property newslist As List(Of NCovSame)

        ''' <summary>
        ''' A filter is left out of the query when it is an empty string, or Nothing, since VB
        ''' string comparison treats Nothing as empty; the key and num=200 are always sent.
        ''' </summary>
        Public Shared Function GetNCovSame(sameType As String, sameNo As String, sameArrive As String) As MD_NCovSame
            Dim KeyBuilder As New Text.StringBuilder
            KeyBuilder.AppendLine("key=YOUR_TIANAPI_KEY")
            KeyBuilder.AppendLine("num=200")
            ' type goes in as given, while no and arrive are percent-encoded below.
            If sameType <> String.Empty Then
                KeyBuilder.AppendLine(String.Format("type={0}", sameType))
            End If

            If sameNo <> String.Empty Then
                KeyBuilder.AppendLine(String.Format("no={0}", Uri.EscapeDataString(sameNo)))
            End If

            If sameArrive <> String.Empty Then
                KeyBuilder.AppendLine(String.Format("arrive={0}", Uri.EscapeDataString(sameArrive)))
            End If

            Dim NCovKey = KeyBuilder.ToString
            ' Every AppendLine ended its line with a newline, so the final one is cut off before
            ' the rest become separators; with sameType "1" and the others empty the result is
            ' key=...&num=200&type=1.
            NCovKey = NCovKey.Substring(0, NCovKey.Length - Environment.NewLine.Length)
            NCovKey = NCovKey.Replace(Environment.NewLine, "&")
            Dim NCovJson = IM_Http.DoGet("http://api.tianapi.com", "txapi/ncovsame/index", NCovKey, 0)
            Console.WriteLine(NCovJson)
            Return IM_Json.LoadObject(Of MD_NCovSame)(NCovJson)
        End Function

        Public Shared Function Load(Json As String) As MD_NCovSame
            Return IM_Json.LoadObject(Of MD_NCovSame)(Json)
        End Function
    End Class

    Public Class NCovSame
        Public Property id As String
        Public Property [date] As String
        Public Property start As String
        Public Property [end] As String
        Public Property type As String
        Public Property no As String
        Public Property memo As String
        Public Property no_sub As String
        Public Property pos_start As String
        Public Property pos_end As String
        Public Property modifysourceTime As String
        Public Property who As String
        Public Property verified As String
        Public Property created_at As String
        Public Property updated_at As String
    End Class

    Public Class MD_NCov
        Public Property code As String
        Public Property msg As String
        Public Property newslist As List(Of NCov)

        ''' <summary>
        ''' 获取实时疫情
        ''' </summary>
        Public Shared Function GetNCov() As MD_NCov
            ' Uses the same host as GetNCovSame but a different path, with only the key as the
            ' query.
            Dim NCovJson = IM_Http.DoGet("http://api.tianapi.com", "txapi/ncov/index", "key=YOUR_TIANAPI_KEY", 0)
            Console.WriteLine(NCovJson)
            Return IM_Json.LoadObject(Of MD_NCov)(NCovJson)
        End Function

        Public Shared Function Load(Json As String) As MD_NCov
            Return IM_Json.LoadObject(Of MD_NCov)(Json)
        End Function
    End Class

    Public Class NCov
        Public Property news As List(Of News)
        Public Property [case] As List(Of [Case])
        Public Property desc As [Desc]
    End Class

    Public Class News
        Public Property id As String
        Public Property pubDate As String
        Public Property pubDateStr As String
        Public Property title As String
        Public Property summary As String
        Public Property infoSource As String
        Public Property sourceUrl As String
        Public Property provinceId As String
        Public Property provinceName As String
        Public Property createTime As String
        Public Property modifyTime As String
    End Class
End Namespace
