Imports System.Net
Imports NCov.Moudle
Imports TianApi

''' <summary>
''' The error paths of the jobs, and the service's answers that the models read.
''' </summary>
Public Class RuleTests
    ''' <summary>
    ''' Builds and disposes a MainForm without showing it, so only the loads done during
    ''' construction run. It returns the texts of the windows they open.
    ''' </summary>
    Private Shared Function Start() As List(Of String)
        Return Windows(Sub()
                           Dim form As New MainForm
                           form.Dispose()
                       End Sub)
    End Function

    <Fact>
    Public Sub WrongKeyShowsTheServiceMessage()
        Dim port = FreePort()
        Using server As New TianApiServer(port, "ANOTHER_KEY")
            UseProxy(port)
            Assert.Equal({"key错误或为空", "key错误或为空"}, Start())
        End Using
    End Sub

    <Fact>
    Public Sub SearchWithNoMatchShowsTheServiceMessage()
        UseStandIn()
        Using form As New MainForm
            form.NCovRumourTitleBox.Text = "没有这个词"
            Assert.Equal({"数据返回为空"}, Windows(Sub() Press(form.DoScanNCovRumourBtn)))
        End Using
    End Sub

    <Fact>
    Public Sub AnswerWithoutNewslistShowsNoResult()
        ' A code-200 answer with no newslist makes each of the two loads show the program's own
        ' no-result message. Disposing the listener ends its serving loop through the exception it
        ' catches.
        Using service = Answering("{""code"":200,""msg"":""success""}")
            Assert.Equal({"查询无结果！", "查询无结果！"}, Start())
        End Using
    End Sub

    <Fact>
    Public Sub UnreachableServiceShowsAnErrorAndLeavesTheWindowUsable()
        ' A free port has nothing listening on it, so every request sent through this proxy fails.
        UseProxy(FreePort())
        Dim form As MainForm = Nothing
        ' The form is built inside Windows so that the error windows its constructor opens are
        ' read and closed.
        Dim texts = Windows(Sub() form = New MainForm)
        Using form
            Assert.Equal(2, texts.Where(Function(text) text.Length > 0).Count())
            UseStandIn()
            Press(form.DoRefreshNCovCityBtn)
            Assert.Equal("全国", form.NCovCityTree.Nodes.Single().GetValue(1))
        End Using
    End Sub

    <Fact>
    Public Sub EachModelLoadsAnAnswerOfItsShape()
        Dim summary = MD_NCov.Load("{""code"":200,""msg"":""success"",""newslist"":[{""news"":[{""title"":""标题"",""sourceUrl"":""http://a""}],""case"":[{""provinceName"":""甲省"",""confirmedCount"":5}],""desc"":{""virus"":""病毒"",""curedCount"":3}}]}")
        Assert.Equal({"200", "标题", "http://a", "甲省", "5", "病毒", "3"}, {summary.code, summary.newslist(0).news(0).title, summary.newslist(0).news(0).sourceUrl, summary.newslist(0).case(0).provinceName, summary.newslist(0).case(0).confirmedCount, summary.newslist(0).desc.virus, summary.newslist(0).desc.curedCount})
        Dim province = MD_NCovCity.Load("{""code"":200,""newslist"":[{""provinceName"":""甲省"",""confirmedCount"":10,""suspectedCount"":4,""curedCount"":2,""deadCount"":1,""cities"":[{""cityName"":""乙市"",""confirmedCount"":7}]}]}").newslist.Single()
        Assert.Equal({"甲省", "10", "4", "2", "1", "乙市", "7"}, {province.provinceName, province.confirmedCount, province.suspectedCount, province.curedCount, province.deadCount, province.cities(0).cityName, province.cities(0).confirmedCount})
        Dim trip = MD_NCovSame.Load("{""code"":200,""newslist"":[{""type"":""2"",""no"":""G1"",""no_sub"":""3车"",""pos_start"":""甲"",""pos_end"":""乙""}]}").newslist.Single()
        Assert.Equal({"2", "G1", "3车", "甲", "乙"}, {trip.type, trip.no, trip.no_sub, trip.pos_start, trip.pos_end})
        Dim rumour = MD_Rumour.Load("{""code"":250,""msg"":""数据返回为空""}")
        Assert.Equal({"250", "数据返回为空"}, {rumour.code, rumour.msg})
        ' An answer without a newslist loads with a null list, and empty text loads as no model at
        ' all.
        Assert.Null(rumour.newslist)
        Assert.Null(MD_Rumour.Load(""))
    End Sub
End Class
