' Main window of a desktop query tool that fetches epidemic figures, same-trip records, rumour
' checks and news through the MD_ modules and shows them in DevExpress tree lists. The constructor
' fills the trip-type combo, then sets the clock and greeting and loads the overview and region
' tree in turn. Every loader follows one pattern: return silently when the call gives Nothing, log
' and stop when code is not "200" or newslist is missing, else rebuild its tree between
' BeginUnboundLoad and EndUnboundLoad. Column 0 of every node keeps the source object, which the
' news double-click handler reads back.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraEditors.Controls
Imports Utility.Log
Imports Utility.Path
Imports NCov.Moudle

Partial Public Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Maps trip-type codes "1" to "8" to display labels; the combo is built from it and
    ''' ScanNCovSame looks up each result's type here, so a returned type must be one of these keys
    ''' for the lookup to succeed.
    ''' </summary>
    Private objType As New Dictionary(Of String, String)

    'Windows 窗体设计器所必需的

    Public Sub New()
        InitializeComponent()
        objType.Add("1", "飞机")
        objType.Add("2", "火车")
        objType.Add("3", "地铁")
        objType.Add("4", "长途客大巴")
        objType.Add("5", "公交车")
        objType.Add("6", "出租车")
        objType.Add("7", "轮船")
        objType.Add("8", "其他公共场所")

        NCovSameTypeBox.Properties.Items.Clear()
        For Each item In objType
            ' Description is the label and value is the code, with -1 meaning no image, so the
            ' combo's EditValue becomes a code such as "3" rather than its label.
            NCovSameTypeBox.Properties.Items.Add(item.Value, item.Key, -1)
        Next
        ' Selecting the first item gives EditValue a value before ScanNCovSame calls ToString on
        ' it.
        NCovSameTypeBox.SelectedIndex = 0

        ' Clock and greeting are set first so the window has text even if the data loads below
        ' return early.
        ShowTime()
        SayHello()
        LoadNCov()
        LoadNCovCity()
    End Sub

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private Sub ExitSystemBtn_Click(sender As Object, e As EventArgs) Handles ExitSystemBtn.Click
        Dim xtraRst = XtraMessageBox.Show("是否退出系统？", "退出？", MessageBoxButtons.YesNo, MessageBoxIcon.Question, DevExpress.Utils.DefaultBoolean.True)
        If xtraRst = Windows.Forms.DialogResult.Yes Then
            Application.Exit()
        End If
    End Sub

    Private Sub MainForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Plays a 1500 ms centred hide animation while the form is closing.
        AnimateWindow(Me.Handle, 1500, AwHide Or AwCenter)
    End Sub

    Private Sub ContactUsBtn_Click(sender As Object, e As EventArgs) Handles ContactUsBtn.Click
        Dim contactUsForm As New ContactUs
        contactUsForm.ShowDialog()
    End Sub

    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fades the form in over 1500 ms when it first loads.
        AnimateWindow(Me.Handle, 1500, AwBlend Or AwActivate)
    End Sub

    Public Sub ShowTime()
        TimeLbl.Caption = String.Format("当前时间： {0}", Date.Now.ToString("yyyy年MM月dd日 HH时mm分ss秒"))
    End Sub

    Public Sub SayHello()
        WelComeLbl.Caption = String.Format("您好，欢迎使用 {0} ！", My.Application.Info.Title)
        Me.Text = String.Format("新型肺炎疫情实时动态查询 V{0}    BY： sample_dev", Application.ProductVersion.Substring(0, Application.ProductVersion.Length - 2))
    End Sub

    ''' <summary>
    ''' Each timer tick rewrites the time label, so the clock is only as fine as the timer's
    ''' interval.
    ''' </summary>
    Private Sub Tm_Tick(sender As Object, e As EventArgs) Handles Tm.Tick
        ShowTime()
    End Sub

    Private Sub NCovCityTree_AfterCheckNode(sender As Object, e As NodeEventArgs) Handles NCovCityTree.AfterCheckNode
        Dim node As TreeListNode = e.Node
        ' Copies the node's new check state to its direct children only.
        For Each child As TreeListNode In node.Nodes
            child.Checked = node.Checked
        Next
    End Sub

    Private Sub Box_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles NCovSameNoBox.ButtonClick, NCovSameArriveBox.ButtonClick
        Select Case e.Button.Kind
            ' The ellipsis button clears both Text and EditValue; any other button does nothing.
            Case ButtonPredefines.Ellipsis
                CType(sender, ButtonEdit).Text = String.Empty
                CType(sender, ButtonEdit).EditValue = String.Empty
            Case Else
                Exit Sub
        End Select
    End Sub

    Private Sub LoadNCovCity()
        Dim data = MD_NCovCity.GetNCovCity()
        ' Nothing from the fetch ends the load with no message, leaving the existing tree as it
        ' was.
        If data Is Nothing Then Return
        If data.code <> "200" Then
            IM_Log.Showlog(data.msg, MsgType.Error)
            Exit Sub
        End If
        If data.newslist Is Nothing Then
            IM_Log.Showlog("查询无结果！", MsgType.Error)
            Exit Sub
        End If

        NCovCityTree.BeginUnboundLoad()
        NCovCityTree.Nodes.Clear()

        Dim confirmedCount = 0
        Dim suspectedCount = 0
        Dim curedCount = 0
        Dim deadCount = 0
        Dim curedPercent = "0%"
        Dim deadPercent = "0%"

        Dim parentNodeall As TreeListNode = Nothing
        ' The national root is added first with placeholder values because its totals are only
        ' known after the loop; passing a Nothing parent makes it a top-level node.
        Dim nodeall = NCovCityTree.AppendNode(New Object() {Nothing, "全国"}, parentNodeall)

        For Each item As NCovCity In data.newslist
            ' Dividing two Integers in VB gives a Double, so 30 cured of 120 confirmed gives 25
            ' and shows "25%"; a zero confirmed count yields NaN or Infinity text instead of an
            ' exception.
            curedPercent = String.Format("{0}%", Math.Round(CInt(item.curedCount) / CInt(item.confirmedCount) * 100, 2))
            deadPercent = String.Format("{0}%", Math.Round(CInt(item.deadCount) / CInt(item.confirmedCount) * 100, 2))
            Dim parentNode = NCovCityTree.AppendNode(New Object() {item, item.provinceName, item.confirmedCount, item.curedCount, curedPercent, item.deadCount, deadPercent}, nodeall)
            ' Suspected cases are summed too, but they reach only the NCovCity stored in the
            ' root's column 0, not a visible column.
            confirmedCount += CInt(item.confirmedCount)
            suspectedCount += CInt(item.suspectedCount)
            curedCount += CInt(item.curedCount)
            deadCount += CInt(item.deadCount)
            If item.cities.Count > 0 Then
                For Each city As City In item.cities
                    curedPercent = String.Format("{0}%", Math.Round(CInt(city.curedCount) / CInt(city.confirmedCount) * 100, 2))
                    deadPercent = String.Format("{0}%", Math.Round(CInt(city.deadCount) / CInt(city.confirmedCount) * 100, 2))
                    ' Each city is wrapped in an NCovCity so column 0 holds the same type at every
                    ' level, and the city row's name column is read from provinceName.
                    Dim tempNCovCity As New NCovCity(String.Format("{0}", city.cityName), city.confirmedCount, city.suspectedCount, city.curedCount, city.deadCount)
                    NCovCityTree.AppendNode(New Object() {tempNCovCity, tempNCovCity.provinceName, tempNCovCity.confirmedCount, tempNCovCity.curedCount, curedPercent, tempNCovCity.deadCount, deadPercent}, parentNode)
                Next
            End If
        Next

        ' National rates use the summed integers, so 300 cured of 1200 confirmed gives "25%".
        curedPercent = String.Format("{0}%", Math.Round(curedCount / confirmedCount * 100, 2))
        deadPercent = String.Format("{0}%", Math.Round(deadCount / confirmedCount * 100, 2))
        ' Columns 0 to 6 are filled in the same order as the province and city rows.
        nodeall.SetValue(0, New NCovCity("全国", confirmedCount.ToString(), suspectedCount.ToString(), curedCount.ToString(), deadCount.ToString()))
        nodeall.SetValue(1, "全国")
        nodeall.SetValue(2, confirmedCount)
        nodeall.SetValue(3, curedCount)
        nodeall.SetValue(4, curedPercent)
        nodeall.SetValue(5, deadCount)
        nodeall.SetValue(6, deadPercent)

        NCovCityTree.EndUnboundLoad()

        ' Expands only the top level, so the root shows its provinces while city rows stay
        ' collapsed.
        NCovCityTree.ExpandToLevel(0)
        NCovCityTree.Select()
    End Sub

    Private Sub ScanNCovSame()
        ' EditValue is the type code from objType, not the label the user sees.
        Dim data = MD_NCovSame.GetNCovSame(NCovSameTypeBox.EditValue.ToString(), NCovSameNoBox.Text, NCovSameArriveBox.Text)
        If data Is Nothing Then Return
        If data.code <> "200" Then
            IM_Log.Showlog(data.msg, MsgType.Error)
            Exit Sub
        End If
        If data.newslist Is Nothing Then
            IM_Log.Showlog("查询无结果！", MsgType.Error)
            Exit Sub
        End If
        NCovSameTree.BeginUnboundLoad()
        NCovSameTree.Nodes.Clear()
        Dim parentNode As TreeListNode = Nothing
        ' Results are added as top-level rows because parentNode stays Nothing, and the type code
        ' is turned back into its label through objType.
        For Each item As NCovSame In data.newslist
            NCovSameTree.AppendNode(New Object() {item, item.date, objType(item.type), String.Format("{0} {1}", item.no, item.no_sub), item.pos_start, item.pos_end, item.who}, parentNode)
        Next
        NCovSameTree.EndUnboundLoad()
        NCovSameTree.ExpandToLevel(0)
        NCovSameTree.Select()
    End Sub

    Private Sub ScanNCovRumour()
        Dim data = MD_Rumour.GetRumour(NCovRumourTitleBox.Text)
        If data Is Nothing Then Return
        If data.code <> "200" Then
            IM_Log.Showlog(data.msg, MsgType.Error)
            Exit Sub
        End If
        If data.newslist Is Nothing Then
            IM_Log.Showlog("查询无结果！", MsgType.Error)
            Exit Sub
        End If
        NCovRumourTree.BeginUnboundLoad()
        NCovRumourTree.Nodes.Clear()
        Dim parentNode As TreeListNode = Nothing
        ' Rows are flat, one per rumour, with the Rumour object kept in column 0.
        For Each item As Rumour In data.newslist
            NCovRumourTree.AppendNode(New Object() {item, item.date, item.explain, item.title, item.desc, item.author}, parentNode)
        Next
        NCovRumourTree.EndUnboundLoad()
        NCovRumourTree.ExpandToLevel(0)
        NCovRumourTree.Select()
    End Sub

    Private Sub LoadNCov()
        Dim data = MD_NCov.GetNCov()
        If data Is Nothing Then Return

        If data.code <> "200" Then
            IM_Log.Showlog(data.msg, MsgType.Error)
            Exit Sub
        End If
        If data.newslist Is Nothing Then
            IM_Log.Showlog("查询无结果！", MsgType.Error)
            Exit Sub
        End If

        ' Only the first newslist entry is used; its desc fields fill the summary labels and its
        ' news list fills the news tree.
        Dim tempData As Moudle.NCov = data.newslist(0)
        ' LoadAsync fetches the picture in the background, so the labels below fill in without
        ' waiting for it.
        NCovImageBox.LoadAsync(tempData.desc.imgUrl)
        NCovVirusLbl.Text = String.Format("病毒：{0}", tempData.desc.virus)
        NCovInfectSourceLbl.Text = String.Format("传染源：{0}", tempData.desc.infectSource)
        NCovPassWayLbl.Text = String.Format("传播途径：{0}", tempData.desc.passWay)
        NCovRemark1Lbl.Text = String.Format("{0}", tempData.desc.remark1)
        NCovRemark2Lbl.Text = String.Format("{0}", tempData.desc.remark2)
        NCovConfirmedCountBox.Text = String.Format("{0}", tempData.desc.confirmedCount)
        NCovSuspectedCountBox.Text = String.Format("{0}", tempData.desc.suspectedCount)
        NCovCuredCountBox.Text = String.Format("{0}", tempData.desc.curedCount)
        NCovDeadCountBox.Text = String.Format("{0}", tempData.desc.deadCount)
        ' Same rate formula as the region tree, applied to the overview's totals.
        NCovCuredPercentBox.Text = String.Format("{0}%", Math.Round(CInt(tempData.desc.curedCount) / CInt(tempData.desc.confirmedCount) * 100, 2))
        NCovDeadPercentBox.Text = String.Format("{0}%", Math.Round(CInt(tempData.desc.deadCount) / CInt(tempData.desc.confirmedCount) * 100, 2))


        NCovNewsTree.BeginUnboundLoad()
        NCovNewsTree.Nodes.Clear()
        Dim parentNode As TreeListNode = Nothing
        For Each item As News In tempData.news
            ' Each News object is stored in column 0 so the double-click handler can get its
            ' sourceUrl back.
            NCovNewsTree.AppendNode(New Object() {item, item.pubDateStr, item.title, item.summary, item.infoSource, item.provinceName}, parentNode)
        Next
        NCovNewsTree.EndUnboundLoad()
        NCovNewsTree.ExpandToLevel(0)
        NCovNewsTree.Select()
    End Sub

    Private Sub DoRefreshBtn_Click(sender As Object, e As EventArgs) Handles DoRefreshNCovCityBtn.Click
        LoadNCovCity()
    End Sub

    Private Sub DoExportBtn_Click(sender As Object, e As EventArgs) Handles DoExportNCovCityBtn.Click
        ' The file name carries a timestamp to the second under the Export folder of the
        ' application path, so exports made in different seconds get distinct names.
        Dim file = String.Format("{0}\Export\全国疫情数据_{1}.xlsx", IM_AppPath.GetPath(), DateTime.Now.ToString("yyyyMMddHHmmss"))
        NCovCityTree.ExportToXlsx(file)
        IM_Log.Showlog(String.Format("导出成功！{0}{1}", IM_AppPath.NewLine(1), file), MsgType.Information)
    End Sub

    Private Sub DoScanNCovSameBtn_Click(sender As Object, e As EventArgs) Handles DoScanNCovSameBtn.Click
        ScanNCovSame()
    End Sub

    Private Sub DoScanNCovRumourBtn_Click(sender As Object, e As EventArgs) Handles DoScanNCovRumourBtn.Click
        ScanNCovRumour()
    End Sub

    Private Sub DoRefrushNCovBtn_Click(sender As Object, e As EventArgs) Handles DoRefrushNCovBtn.Click
        LoadNCov()
    End Sub

    Private Sub NCovNewsTree_DoubleClick(sender As Object, e As EventArgs) Handles NCovNewsTree.DoubleClick
        Dim foundNode As TreeListNode = NCovNewsTree.FocusedNode
        If foundNode Is Nothing Then Return
        ' Reads back the News object stored in column 0 by LoadNCov.
        Dim newsItem As News = foundNode.GetValue(0)
        If newsItem Is Nothing Then Return
        Dim newsUri As Uri = Nothing
        ' Only absolute http or https addresses are opened in the default handler; any other value
        ' is ignored without a message.
        If Uri.TryCreate(newsItem.sourceUrl, UriKind.Absolute, newsUri) AndAlso (newsUri.Scheme = Uri.UriSchemeHttp OrElse newsUri.Scheme = Uri.UriSchemeHttps) Then
            Process.Start(newsUri.AbsoluteUri)
        End If
    End Sub

End Class
