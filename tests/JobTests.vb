Imports System.IO
Imports ClosedXML.Excel
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes

''' <summary>
''' One test for each job of the main window, against the tianapi stand-in.
''' </summary>
Public Class JobTests
    Public Sub New()
        UseStandIn()
    End Sub

    ''' <summary>
    ''' Reads the node's values at the given column indexes and joins them with commas;
    ''' Convert.ToString turns a missing value into an empty field, so a row compares as one string.
    ''' </summary>
    Private Shared Function Shown(node As TreeListNode, ParamArray columns As Integer()) As String
        Return String.Join(",", columns.Select(Function(i) Convert.ToString(node.GetValue(i))))
    End Function

    <Fact>
    Public Sub StartShowsTitleWelcomeAndTheFirstTwoTabs()
        ' The form is never shown, yet the summary box and the city tree already hold data, so
        ' both first tabs load while the form is being built.
        Using form As New MainForm
            Assert.Equal("新型肺炎疫情实时动态查询 V1.0    BY： sample_dev", form.Text)
            Assert.Equal("您好，欢迎使用 NCov ！", form.WelComeLbl.Caption)
            Assert.Equal("403", form.NCovConfirmedCountBox.Text)
            Assert.Equal("全国", form.NCovCityTree.Nodes(0).GetValue(1))
        End Using
    End Sub

    <Fact>
    Public Sub SecondStartWhileACopyRunsOpensNoWindow()
        Dim program = GetType(MainForm).Assembly
        ' The mutex is created already owned, under the assembly's full name, and stands for a
        ' running copy while the program's entry point runs again. Apart keeps the message loop
        ' that this start may end off the thread the other tests use.
        Using running As New Threading.Mutex(True, program.FullName)
            Apart(Sub() Assert.Equal({"另一个程序已在进行"}, Windows(Sub() AppDomain.CurrentDomain.ExecuteAssembly(program.Location))))
        End Using
    End Sub

    <Fact>
    Public Sub ClockShowsTheCurrentTime()
        Using form As New MainForm
            ' Clearing the caption first means any time read after pumping was written by the
            ' form's clock, not by the constructor.
            form.TimeLbl.Caption = ""
            form.Show()
            Pump(500)
            Dim shown = Date.ParseExact(form.TimeLbl.Caption, "当前时间： yyyy年MM月dd日 HH时mm分ss秒", Nothing)
            ' Up to two seconds allows for the pumping delay and for the caption dropping
            ' fractions of a second; for example, 10:00:05 read at 10:00:05.7 gives 0.7.
            Assert.InRange((Date.Now - shown).TotalSeconds, 0, 2)
        End Using
    End Sub

    <Fact>
    Public Sub SummaryShowsCountsRatesDescriptionAndNewsAndRefreshes()
        Using form As New MainForm
            ' The rates are taken against the confirmed count: 31 / 403 = 0.07692 gives 7.69%, and
            ' 9 / 403 = 0.02233 gives 2.23%. The suspected count takes no part in them.
            Assert.Equal({"403", "120", "31", "9", "7.69%", "2.23%"}, {form.NCovConfirmedCountBox.Text, form.NCovSuspectedCountBox.Text, form.NCovCuredCountBox.Text, form.NCovDeadCountBox.Text, form.NCovCuredPercentBox.Text, form.NCovDeadPercentBox.Text})
            Assert.Equal("病毒：示例病毒 SAMPLE-nCoV", form.NCovVirusLbl.Text)
            Assert.Equal("传染源：示例传染源：已感染的患者", form.NCovInfectSourceLbl.Text)
            Assert.Equal("传播途径：示例途径：飞沫与接触传播", form.NCovPassWayLbl.Text)
            Assert.Equal("10分钟前,示例省新增确诊病例2例,示例省卫健委通报，当日新增确诊病例2例，均已隔离治疗。,示例省卫健委,示例省", Shown(form.NCovNewsTree.Nodes(0), 1, 2, 3, 4, 5))

            ' Emptying the box shows that the refresh fills it again. Still having 3 news rows
            ' afterwards shows that the tree is replaced rather than added to.
            form.NCovConfirmedCountBox.Text = ""
            Press(form.DoRefrushNCovBtn)
            Assert.Equal("403", form.NCovConfirmedCountBox.Text)
            Assert.Equal(3, form.NCovNewsTree.Nodes.Count)
        End Using
    End Sub

    ''' <summary>
    ''' Mono hands the link to Process.Start, which looks for a program of that name on PATH first: a
    ''' script placed there under the link's name records that it was opened.
    ''' </summary>
    <Fact>
    Public Sub DoubleClickOnANewsRowOpensOnlyAnHttpLink()
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Dim opened = Path.Combine(folder, "opened")
        Dim link = Directory.CreateDirectory(Path.Combine(folder, "http:", "news.example.com", "a")).FullName & "/101"
        File.WriteAllText(link, "#!/bin/sh" & vbLf & "echo ""$0"" > '" & opened & "'" & vbLf)
        ' The script must be executable for the lookup to run it.
        Process.Start("chmod", "+x " & link).WaitForExit()
        Environment.SetEnvironmentVariable("PATH", folder & ":" & Environment.GetEnvironmentVariable("PATH"))
        Using form As New MainForm
            form.Show()
            ' The news tree's first child control is a ListView. Its protected OnDoubleClick is
            ' called through reflection, on the selected row, as a mouse double-click would.
            Dim rows = CType(form.NCovNewsTree.Controls(0), ListView)
            Dim doubleClick = Sub(row As Integer)
                                  rows.Items(row).Selected = True
                                  GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(rows, {EventArgs.Empty})
                                  ' Gives the started script time to write its file before the
                                  ' check.
                                  Pump(1000)
                              End Sub
            doubleClick(2)
            ' The third row opens nothing, and the first opens its link. The script records its
            ' own path in $0, which carries the temp folder in front, so only the ending is
            ' compared.
            Assert.False(File.Exists(opened))
            doubleClick(0)
            Assert.EndsWith("/http://news.example.com/a/101", File.ReadAllText(opened).Trim())
        End Using
    End Sub

    <Fact>
    Public Sub CityTreeSumsTheProvincesAndRefreshes()
        Using form As New MainForm
            Dim all = form.NCovCityTree.Nodes.Single()
            ' The single root adds up the provinces: 400 confirmed and 30 cured give 7.5%, and 8
            ' dead give 2%. A city row works the same way: 12 / 150 = 8% and 3 / 150 = 2%.
            Assert.Equal("全国,400,30,7.5%,8,2%", Shown(all, 1, 2, 3, 4, 5, 6))
            Assert.Equal({"示例省", "样本省", "演示省"}, all.Nodes.Select(Function(n) CStr(n.GetValue(1))))
            Assert.Equal("甲市,150,12,8%,3,2%", Shown(all.Nodes(0).Nodes(0), 1, 2, 3, 4, 5, 6))

            Press(form.DoRefreshNCovCityBtn)
            ' One root with three provinces after the refresh means the tree is rebuilt, not
            ' appended to.
            Assert.Equal(3, form.NCovCityTree.Nodes.Single().Nodes.Count)
        End Using
    End Sub

    <Fact>
    Public Sub ExportWritesTheTreeBesideTheProgram()
        Using form As New MainForm
            Dim texts = Windows(Sub() Press(form.DoExportNCovCityBtn))
            ' The success message carries the saved file's path on its second line.
            Dim message = texts.Single().Split({Environment.NewLine}, StringSplitOptions.None)
            Assert.Equal("导出成功！", message(0))
            ' The program builds the path with backslashes after the base directory, and the check
            ' matches that text as it stands.
            Assert.StartsWith(AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c) & "\Export\全国疫情数据_", message(1))
            Using book As New XLWorkbook(message(1))
                Dim sheet = book.Worksheets.First()
                Dim line = Function(row As Integer) String.Join(",", Enumerable.Range(1, 6).Select(Function(c) sheet.Cell(row, c).GetFormattedString()))
                Assert.Equal("省、市,确诊,治愈,治愈率,死亡,死亡率", line(1))
                Assert.Equal("全国,400,30,7.5%,8,2%", line(2))
                ' Rows follow the tree depth-first: the nation, then a province, then its cities.
                ' 示例省 gives 20 / 250 = 8% and 6 / 250 = 2.4%.
                Assert.Equal("示例省,250,20,8%,6,2.4%", line(3))
                Assert.Equal("甲市,150,12,8%,3,2%", line(4))
                ' Twelve used rows are the header plus eleven tree rows.
                Assert.Equal(12, sheet.LastRowUsed().RowNumber())
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub SameTripSearchFiltersByTypeNumberAndArrival()
        Using form As New MainForm
            form.NCovSameTypeBox.SelectedIndex = 1
            form.NCovSameNoBox.Text = "G"
            form.NCovSameArriveBox.Text = "丙"
            Press(form.DoScanNCovSameBtn)
            Assert.Equal("2020-01-13,火车,G101 第3排,甲市,丙市,示例来源3", Shown(form.NCovSameTree.Nodes.Single(), 1, 2, 3, 4, 5, 6))
        End Using
    End Sub

    <Fact>
    Public Sub BoxButtonsClearTheirFilter()
        Using form As New MainForm
            form.NCovSameNoBox.Text = "CA"
            form.NCovSameArriveBox.Text = "庚"
            ' Each filter box holds exactly one child button, which empties that box.
            Press(form.NCovSameNoBox.Controls.OfType(Of Button)().Single())
            Press(form.NCovSameArriveBox.Controls.OfType(Of Button)().Single())
            Assert.Equal("", form.NCovSameNoBox.Text & form.NCovSameArriveBox.Text)
            Press(form.DoScanNCovSameBtn)
            ' Column 0 holds the trip model itself, read back here through its no field.
            Assert.Equal({"CA1001", "MU2002", "CA1003"}, form.NCovSameTree.Nodes.Select(Function(n) CType(n.GetValue(0), Moudle.NCovSame).no))
        End Using
    End Sub

    <Fact>
    Public Sub RumourSearchByWordAndWithout()
        Using form As New MainForm
            form.NCovRumourTitleBox.Text = "口罩"
            Press(form.DoScanNCovRumourBtn)
            Assert.Equal("2020-02-03,误区,戴多层口罩效果更好,示例澄清：戴多层口罩效果更好的说法没有科学依据。,示例辟谣平台", Shown(form.NCovRumourTree.Nodes.Single(), 1, 2, 3, 4, 5))
            form.NCovRumourTitleBox.Text = ""
            Press(form.DoScanNCovRumourBtn)
            Assert.Equal(12, form.NCovRumourTree.Nodes.Count)
        End Using
    End Sub

    <Fact>
    Public Sub ContactUsOpensTheDialog()
        Using form As New MainForm
            ' A window that is not a message box is reported as its title, followed by its
            ' controls' texts, joined with "|".
            Assert.Equal({"打赏作者|BY： sample_dev"}, Windows(Sub() Press(form.ContactUsBtn)))
        End Using
    End Sub

    <Fact>
    Public Sub ExitAsksAndEndsOnlyOnYes()
        ' Runs apart because a Yes answer can end the message loop.
        Apart(Sub()
                  Using form As New MainForm
                      form.Show()
                      ' A No answer must leave the form on screen. Only the second press, answered
                      ' Yes, hides it.
                      Assert.Equal({"是否退出系统？"}, Windows(Sub() Press(form.ExitSystemBtn), DialogResult.No))
                      Assert.True(form.Visible)
                      Windows(Sub() Press(form.ExitSystemBtn), DialogResult.Yes)
                      Assert.False(form.Visible)
                  End Using
              End Sub)
    End Sub
End Class
