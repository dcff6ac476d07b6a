Partial Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.BarBox = New DevExpress.XtraBars.BarManager(Me.components)
        Me.StatusBar = New DevExpress.XtraBars.Bar()
        Me.WelComeLbl = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem2 = New DevExpress.XtraBars.BarStaticItem()
        Me.TimeLbl = New DevExpress.XtraBars.BarStaticItem()
        Me.iPaintStyle = New DevExpress.XtraBars.SkinBarSubItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.TitlePanelBox = New DevExpress.XtraEditors.PanelControl()
        Me.ExitSystemBtn = New DevExpress.XtraEditors.LabelControl()
        Me.ImageLs = New DevExpress.Utils.ImageCollection(Me.components)
        Me.ContactUsBtn = New DevExpress.XtraEditors.LabelControl()
        Me.LogoBox = New DevExpress.XtraEditors.PictureEdit()
        Me.MainPanelBox = New DevExpress.XtraEditors.PanelControl()
        Me.NCovPageGroup = New DevExpress.XtraBars.Navigation.TabPane()
        Me.NCovTab = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.DoRefrushNCovBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.NCovImageBox = New DevExpress.XtraEditors.PictureEdit()
        Me.NCovNewsTree = New DevExpress.XtraTreeList.TreeList()
        Me.NCovObjCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovPubDateStrCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovTitleCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovSummaryCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovInfoSourceCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovProvinceNameCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.RepositoryItemCheckEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.NCovCityTab = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.DoExportNCovCityBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.DoRefreshNCovCityBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.NCovCityTree = New DevExpress.XtraTreeList.TreeList()
        Me.NCovCityObjCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovCityTypeCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovCityConfirmedCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovCityCuredCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovCityCuredPercentCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovCityDeadCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovCityDeadPercentCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.ChkBoxEdit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.NCovSameTab = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.NCovSameArriveBox = New DevExpress.XtraEditors.ButtonEdit()
        Me.NCovSameNoBox = New DevExpress.XtraEditors.ButtonEdit()
        Me.NCovSameArriveLbl = New DevExpress.XtraEditors.LabelControl()
        Me.NCovSameNoLbl = New DevExpress.XtraEditors.LabelControl()
        Me.NCovSameTypeBox = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.NCovSameTypeLbl = New DevExpress.XtraEditors.LabelControl()
        Me.DoScanNCovSameBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.NCovSameTree = New DevExpress.XtraTreeList.TreeList()
        Me.NCovSameObjCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovSameDateCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovSameTypeCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovSameNoCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovSameStartCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovSameEndCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovSameDataSourceCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.NCovRumourTab = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.DoScanNCovRumourBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.NCovRumourTree = New DevExpress.XtraTreeList.TreeList()
        Me.NCovRumourObjCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovRumourDateCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovRumourExplainCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovRumourTitleCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovRumourDescCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovRumourAuthorCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.NCovRumourTitleLbl = New DevExpress.XtraEditors.LabelControl()
        Me.NCovRumourTitleBox = New DevExpress.XtraEditors.ButtonEdit()
        Me.Tm = New System.Windows.Forms.Timer(Me.components)
        Me.NewImageBox = New DevExpress.XtraEditors.PictureEdit()
        Me.NCovInfectSourceLbl = New DevExpress.XtraEditors.LabelControl()
        Me.NCovPassWayLbl = New DevExpress.XtraEditors.LabelControl()
        Me.NCovRemark1Lbl = New DevExpress.XtraEditors.LabelControl()
        Me.NCovRemark2Lbl = New DevExpress.XtraEditors.LabelControl()
        Me.NCovVirusLbl = New DevExpress.XtraEditors.LabelControl()
        Me.NCovConfirmedCountLbl = New DevExpress.XtraEditors.LabelControl()
        Me.NCovSuspectedCountLbl = New DevExpress.XtraEditors.LabelControl()
        Me.NCovCuredCountLbl = New DevExpress.XtraEditors.LabelControl()
        Me.NCovDeadCountLbl = New DevExpress.XtraEditors.LabelControl()
        Me.NCovConfirmedCountBox = New DevExpress.XtraEditors.LabelControl()
        Me.NCovSuspectedCountBox = New DevExpress.XtraEditors.LabelControl()
        Me.NCovCuredCountBox = New DevExpress.XtraEditors.LabelControl()
        Me.NCovDeadCountBox = New DevExpress.XtraEditors.LabelControl()
        Me.NCovCuredPercentLbl = New DevExpress.XtraEditors.LabelControl()
        Me.NCovCuredPercentBox = New DevExpress.XtraEditors.LabelControl()
        Me.NCovDeadPercentLbl = New DevExpress.XtraEditors.LabelControl()
        Me.NCovDeadPercentBox = New DevExpress.XtraEditors.LabelControl()
        CType(Me.BarBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TitlePanelBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TitlePanelBox.SuspendLayout()
        CType(Me.ImageLs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPanelBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainPanelBox.SuspendLayout()
        CType(Me.NCovPageGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NCovPageGroup.SuspendLayout()
        Me.NCovTab.SuspendLayout()
        CType(Me.NCovImageBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NCovNewsTree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NCovCityTab.SuspendLayout()
        CType(Me.NCovCityTree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkBoxEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NCovSameTab.SuspendLayout()
        CType(Me.NCovSameArriveBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NCovSameNoBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NCovSameTypeBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NCovSameTree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NCovRumourTab.SuspendLayout()
        CType(Me.NCovRumourTree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NCovRumourTitleBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NewImageBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarBox
        '
        Me.BarBox.AllowCustomization = False
        Me.BarBox.AllowMoveBarOnToolbar = False
        Me.BarBox.AllowQuickCustomization = False
        Me.BarBox.AllowShowToolbarsPopup = False
        Me.BarBox.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.StatusBar})
        Me.BarBox.DockControls.Add(Me.barDockControlTop)
        Me.BarBox.DockControls.Add(Me.barDockControlBottom)
        Me.BarBox.DockControls.Add(Me.barDockControlLeft)
        Me.BarBox.DockControls.Add(Me.barDockControlRight)
        Me.BarBox.Form = Me
        Me.BarBox.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.TimeLbl, Me.WelComeLbl, Me.BarStaticItem2, Me.iPaintStyle})
        Me.BarBox.MaxItemId = 6
        Me.BarBox.StatusBar = Me.StatusBar
        '
        'StatusBar
        '
        Me.StatusBar.BarName = "Status bar"
        Me.StatusBar.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.StatusBar.DockCol = 0
        Me.StatusBar.DockRow = 0
        Me.StatusBar.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.StatusBar.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.WelComeLbl), New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.TimeLbl), New DevExpress.XtraBars.LinkPersistInfo(Me.iPaintStyle)})
        Me.StatusBar.OptionsBar.AllowQuickCustomization = False
        Me.StatusBar.OptionsBar.DrawDragBorder = False
        Me.StatusBar.OptionsBar.UseWholeRow = True
        Me.StatusBar.Text = "Status bar"
        '
        'WelComeLbl
        '
        Me.WelComeLbl.Caption = "WelCome"
        Me.WelComeLbl.Id = 1
        Me.WelComeLbl.Name = "WelComeLbl"
        '
        'BarStaticItem2
        '
        Me.BarStaticItem2.AutoSize = DevExpress.XtraBars.BarStaticItemSize.Spring
        Me.BarStaticItem2.Id = 2
        Me.BarStaticItem2.Name = "BarStaticItem2"
        Me.BarStaticItem2.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        Me.BarStaticItem2.Size = New System.Drawing.Size(32, 0)
        Me.BarStaticItem2.Width = 32
        '
        'TimeLbl
        '
        Me.TimeLbl.Caption = "Time is？"
        Me.TimeLbl.Id = 0
        Me.TimeLbl.Name = "TimeLbl"
        '
        'iPaintStyle
        '
        Me.iPaintStyle.Caption = "主题样式"
        Me.iPaintStyle.Id = 4
        Me.iPaintStyle.Name = "iPaintStyle"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarBox
        Me.barDockControlTop.Size = New System.Drawing.Size(1264, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 694)
        Me.barDockControlBottom.Manager = Me.BarBox
        Me.barDockControlBottom.Size = New System.Drawing.Size(1264, 27)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarBox
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 694)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1264, 0)
        Me.barDockControlRight.Manager = Me.BarBox
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 694)
        '
        'TitlePanelBox
        '
        Me.TitlePanelBox.Controls.Add(Me.ExitSystemBtn)
        Me.TitlePanelBox.Controls.Add(Me.ContactUsBtn)
        Me.TitlePanelBox.Controls.Add(Me.LogoBox)
        Me.TitlePanelBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.TitlePanelBox.Location = New System.Drawing.Point(0, 0)
        Me.TitlePanelBox.Name = "TitlePanelBox"
        Me.TitlePanelBox.Size = New System.Drawing.Size(1264, 60)
        Me.TitlePanelBox.TabIndex = 0
        '
        'ExitSystemBtn
        '
        Me.ExitSystemBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExitSystemBtn.Appearance.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ExitSystemBtn.Appearance.ImageIndex = 8
        Me.ExitSystemBtn.Appearance.ImageList = Me.ImageLs
        Me.ExitSystemBtn.Appearance.Options.UseFont = True
        Me.ExitSystemBtn.Appearance.Options.UseImageIndex = True
        Me.ExitSystemBtn.Appearance.Options.UseImageList = True
        Me.ExitSystemBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ExitSystemBtn.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.ExitSystemBtn.Location = New System.Drawing.Point(1159, 12)
        Me.ExitSystemBtn.Name = "ExitSystemBtn"
        Me.ExitSystemBtn.Size = New System.Drawing.Size(93, 36)
        Me.ExitSystemBtn.TabIndex = 3
        Me.ExitSystemBtn.Text = "退出系统"
        '
        'ImageLs
        '
        Me.ImageLs.ImageSize = New System.Drawing.Size(32, 32)
        Me.ImageLs.ImageStream = CType(resources.GetObject("ImageLs.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageLs.InsertGalleryImage("Config", "images/programming/ide_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/programming/ide_32x32.png"), 0)
        Me.ImageLs.Images.SetKeyName(0, "Config")
        Me.ImageLs.InsertGalleryImage("Express", "images/support/packageproduct_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/support/packageproduct_32x32.png"), 1)
        Me.ImageLs.Images.SetKeyName(1, "Express")
        Me.ImageLs.InsertGalleryImage("UserManager", "images/people/publicfix_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/people/publicfix_32x32.png"), 2)
        Me.ImageLs.Images.SetKeyName(2, "UserManager")
        Me.ImageLs.InsertGalleryImage("DeptManager", "images/people/team_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/people/team_32x32.png"), 3)
        Me.ImageLs.Images.SetKeyName(3, "DeptManager")
        Me.ImageLs.InsertGalleryImage("InputExpress", "images/tasks/edittask_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/tasks/edittask_32x32.png"), 4)
        Me.ImageLs.Images.SetKeyName(4, "InputExpress")
        Me.ImageLs.InsertGalleryImage("ScanExpress", "images/zoom/zoom_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/zoom/zoom_32x32.png"), 5)
        Me.ImageLs.Images.SetKeyName(5, "ScanExpress")
        Me.ImageLs.InsertGalleryImage("BackHome", "images/navigation/home_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/navigation/home_32x32.png"), 6)
        Me.ImageLs.Images.SetKeyName(6, "BackHome")
        Me.ImageLs.InsertGalleryImage("ResetLogin", "images/actions/convert_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/convert_32x32.png"), 7)
        Me.ImageLs.Images.SetKeyName(7, "ResetLogin")
        Me.ImageLs.InsertGalleryImage("Close", "images/programming/operatingsystem_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/programming/operatingsystem_32x32.png"), 8)
        Me.ImageLs.Images.SetKeyName(8, "Close")
        Me.ImageLs.InsertGalleryImage("ExComManager", "images/programming/build_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/programming/build_32x32.png"), 9)
        Me.ImageLs.Images.SetKeyName(9, "ExComManager")
        Me.ImageLs.InsertGalleryImage("StatusManager", "images/programming/tag_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/programming/tag_32x32.png"), 10)
        Me.ImageLs.Images.SetKeyName(10, "StatusManager")
        Me.ImageLs.InsertGalleryImage("CollectReport", "images/reports/groupheader_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/reports/groupheader_32x32.png"), 11)
        Me.ImageLs.Images.SetKeyName(11, "CollectReport")
        Me.ImageLs.InsertGalleryImage("RegKey.png", "images/programming/showtestreport_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/programming/showtestreport_32x32.png"), 12)
        Me.ImageLs.Images.SetKeyName(12, "RegKey.png")
        Me.ImageLs.InsertGalleryImage("Role", "images/people/role_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/people/role_32x32.png"), 13)
        Me.ImageLs.Images.SetKeyName(13, "Role")
        Me.ImageLs.InsertGalleryImage("Path", "images/actions/open_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/open_32x32.png"), 14)
        Me.ImageLs.Images.SetKeyName(14, "Path")
        Me.ImageLs.InsertGalleryImage("Manual", "images/support/knowledgebasearticle_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/support/knowledgebasearticle_32x32.png"), 15)
        Me.ImageLs.Images.SetKeyName(15, "Manual")
        '
        'ContactUsBtn
        '
        Me.ContactUsBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ContactUsBtn.Appearance.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ContactUsBtn.Appearance.ImageIndex = 4
        Me.ContactUsBtn.Appearance.ImageList = Me.ImageLs
        Me.ContactUsBtn.Appearance.Options.UseFont = True
        Me.ContactUsBtn.Appearance.Options.UseImageIndex = True
        Me.ContactUsBtn.Appearance.Options.UseImageList = True
        Me.ContactUsBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ContactUsBtn.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.ContactUsBtn.Location = New System.Drawing.Point(1060, 12)
        Me.ContactUsBtn.Name = "ContactUsBtn"
        Me.ContactUsBtn.Size = New System.Drawing.Size(93, 36)
        Me.ContactUsBtn.TabIndex = 2
        Me.ContactUsBtn.Text = "打赏作者"
        '
        'LogoBox
        '
        Me.LogoBox.Dock = System.Windows.Forms.DockStyle.Left
        Me.LogoBox.EditValue = My.Resources.Resources.Logo
        Me.LogoBox.Location = New System.Drawing.Point(2, 2)
        Me.LogoBox.Name = "LogoBox"
        Me.LogoBox.Properties.AllowFocused = False
        Me.LogoBox.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LogoBox.Properties.Appearance.Options.UseBackColor = True
        Me.LogoBox.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LogoBox.Properties.ReadOnly = True
        Me.LogoBox.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.LogoBox.Properties.ShowMenu = False
        Me.LogoBox.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.LogoBox.Size = New System.Drawing.Size(436, 56)
        Me.LogoBox.TabIndex = 0
        '
        'MainPanelBox
        '
        Me.MainPanelBox.Controls.Add(Me.NCovPageGroup)
        Me.MainPanelBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanelBox.Location = New System.Drawing.Point(0, 60)
        Me.MainPanelBox.Name = "MainPanelBox"
        Me.MainPanelBox.Size = New System.Drawing.Size(1264, 634)
        Me.MainPanelBox.TabIndex = 1
        '
        'NCovPageGroup
        '
        Me.NCovPageGroup.AllowCollapse = DevExpress.Utils.DefaultBoolean.[Default]
        Me.NCovPageGroup.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NCovPageGroup.Appearance.Options.UseFont = True
        Me.NCovPageGroup.AppearanceButton.Hovered.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovPageGroup.AppearanceButton.Hovered.Options.UseFont = True
        Me.NCovPageGroup.AppearanceButton.Normal.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovPageGroup.AppearanceButton.Normal.Options.UseFont = True
        Me.NCovPageGroup.AppearanceButton.Pressed.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovPageGroup.AppearanceButton.Pressed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NCovPageGroup.AppearanceButton.Pressed.Options.UseFont = True
        Me.NCovPageGroup.AppearanceButton.Pressed.Options.UseForeColor = True
        Me.NCovPageGroup.Controls.Add(Me.NCovTab)
        Me.NCovPageGroup.Controls.Add(Me.NCovCityTab)
        Me.NCovPageGroup.Controls.Add(Me.NCovSameTab)
        Me.NCovPageGroup.Controls.Add(Me.NCovRumourTab)
        Me.NCovPageGroup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NCovPageGroup.Location = New System.Drawing.Point(2, 2)
        Me.NCovPageGroup.Name = "NCovPageGroup"
        Me.NCovPageGroup.PageProperties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.Text
        Me.NCovPageGroup.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.NCovTab, Me.NCovCityTab, Me.NCovSameTab, Me.NCovRumourTab})
        Me.NCovPageGroup.RegularSize = New System.Drawing.Size(1260, 630)
        Me.NCovPageGroup.SelectedPage = Me.NCovTab
        Me.NCovPageGroup.Size = New System.Drawing.Size(1260, 630)
        Me.NCovPageGroup.TabIndex = 0
        Me.NCovPageGroup.Text = "TabPane1"
        '
        'NCovTab
        '
        Me.NCovTab.Caption = "疫情概要"
        Me.NCovTab.Controls.Add(Me.NCovDeadPercentBox)
        Me.NCovTab.Controls.Add(Me.NCovDeadCountBox)
        Me.NCovTab.Controls.Add(Me.NCovDeadPercentLbl)
        Me.NCovTab.Controls.Add(Me.NCovDeadCountLbl)
        Me.NCovTab.Controls.Add(Me.NCovCuredPercentBox)
        Me.NCovTab.Controls.Add(Me.NCovCuredCountBox)
        Me.NCovTab.Controls.Add(Me.NCovCuredPercentLbl)
        Me.NCovTab.Controls.Add(Me.NCovCuredCountLbl)
        Me.NCovTab.Controls.Add(Me.NCovSuspectedCountBox)
        Me.NCovTab.Controls.Add(Me.NCovSuspectedCountLbl)
        Me.NCovTab.Controls.Add(Me.NCovConfirmedCountBox)
        Me.NCovTab.Controls.Add(Me.NCovConfirmedCountLbl)
        Me.NCovTab.Controls.Add(Me.NCovRemark2Lbl)
        Me.NCovTab.Controls.Add(Me.NCovRemark1Lbl)
        Me.NCovTab.Controls.Add(Me.NCovPassWayLbl)
        Me.NCovTab.Controls.Add(Me.NCovVirusLbl)
        Me.NCovTab.Controls.Add(Me.NCovInfectSourceLbl)
        Me.NCovTab.Controls.Add(Me.NewImageBox)
        Me.NCovTab.Controls.Add(Me.DoRefrushNCovBtn)
        Me.NCovTab.Controls.Add(Me.NCovImageBox)
        Me.NCovTab.Controls.Add(Me.NCovNewsTree)
        Me.NCovTab.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NCovTab.Name = "NCovTab"
        Me.NCovTab.Padding = New System.Windows.Forms.Padding(10, 280, 10, 40)
        Me.NCovTab.Size = New System.Drawing.Size(1260, 599)
        '
        'DoRefrushNCovBtn
        '
        Me.DoRefrushNCovBtn.AllowFocus = False
        Me.DoRefrushNCovBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DoRefrushNCovBtn.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DoRefrushNCovBtn.Appearance.Options.UseFont = True
        Me.DoRefrushNCovBtn.Location = New System.Drawing.Point(1170, 563)
        Me.DoRefrushNCovBtn.Name = "DoRefrushNCovBtn"
        Me.DoRefrushNCovBtn.Size = New System.Drawing.Size(80, 30)
        Me.DoRefrushNCovBtn.TabIndex = 9
        Me.DoRefrushNCovBtn.Text = "刷新"
        Me.DoRefrushNCovBtn.ToolTip = "友情提示：" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1、请确认您的账号已经开通需要的模块权限" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2、城市名称不要带""省""或""市""，地区新闻只支持省" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3、请一定要选择至少一条数据再生成日报" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4、自定义背景将替代默认背景，请自行准备背景图片" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5、寄语标题和内容非必填，不填写则不生成该模块数据" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'NCovImageBox
        '
        Me.NCovImageBox.Location = New System.Drawing.Point(13, 11)
        Me.NCovImageBox.Name = "NCovImageBox"
        Me.NCovImageBox.Properties.AllowFocused = False
        Me.NCovImageBox.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovImageBox.Properties.Appearance.Options.UseBackColor = True
        Me.NCovImageBox.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.NCovImageBox.Properties.ShowMenu = False
        Me.NCovImageBox.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.NCovImageBox.Size = New System.Drawing.Size(362, 230)
        Me.NCovImageBox.TabIndex = 3
        '
        'NCovNewsTree
        '
        Me.NCovNewsTree.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.NCovNewsTree.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NCovNewsTree.Appearance.FocusedRow.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovNewsTree.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.NCovNewsTree.Appearance.FocusedRow.Options.UseBackColor = True
        Me.NCovNewsTree.Appearance.FocusedRow.Options.UseFont = True
        Me.NCovNewsTree.Appearance.FocusedRow.Options.UseForeColor = True
        Me.NCovNewsTree.CaptionHeight = 35
        Me.NCovNewsTree.ColumnPanelRowHeight = 35
        Me.NCovNewsTree.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.NCovObjCol, Me.NCovPubDateStrCol, Me.NCovTitleCol, Me.NCovSummaryCol, Me.NCovInfoSourceCol, Me.NCovProvinceNameCol})
        Me.NCovNewsTree.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NCovNewsTree.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NCovNewsTree.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovNewsTree.HorzScrollStep = 1
        Me.NCovNewsTree.Location = New System.Drawing.Point(10, 280)
        Me.NCovNewsTree.Name = "NCovNewsTree"
        Me.NCovNewsTree.OptionsBehavior.AutoNodeHeight = False
        Me.NCovNewsTree.OptionsBehavior.Editable = False
        Me.NCovNewsTree.OptionsClipboard.AllowCopy = DevExpress.Utils.DefaultBoolean.[False]
        Me.NCovNewsTree.OptionsFind.ExpandNodesOnIncrementalSearch = True
        Me.NCovNewsTree.OptionsPrint.AutoRowHeight = False
        Me.NCovNewsTree.OptionsPrint.AutoWidth = False
        Me.NCovNewsTree.OptionsPrint.PrintAllNodes = True
        Me.NCovNewsTree.OptionsPrint.PrintReportFooter = False
        Me.NCovNewsTree.OptionsPrint.PrintTree = False
        Me.NCovNewsTree.OptionsPrint.ShowPrintExportProgress = True
        Me.NCovNewsTree.OptionsPrint.UsePrintStyles = False
        Me.NCovNewsTree.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.NCovNewsTree.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.NCovNewsTree.OptionsSelection.InvertSelection = True
        Me.NCovNewsTree.OptionsSelection.MultiSelect = True
        Me.NCovNewsTree.OptionsSelection.UseIndicatorForSelection = True
        Me.NCovNewsTree.OptionsView.AnimationType = DevExpress.XtraTreeList.TreeListAnimationType.AnimateAllContent
        Me.NCovNewsTree.OptionsView.FocusRectStyle = DevExpress.XtraTreeList.DrawFocusRectStyle.None
        Me.NCovNewsTree.OptionsView.ShowIndentAsRowStyle = True
        Me.NCovNewsTree.OptionsView.ShowTreeLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.NCovNewsTree.OptionsView.TreeLineStyle = DevExpress.XtraTreeList.LineStyle.Solid
        Me.NCovNewsTree.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit3})
        Me.NCovNewsTree.RootValue = CType(-1, Object)
        Me.NCovNewsTree.RowHeight = 35
        Me.NCovNewsTree.ShowButtonMode = DevExpress.XtraTreeList.ShowButtonModeEnum.ShowForFocusedRow
        Me.NCovNewsTree.Size = New System.Drawing.Size(1240, 279)
        Me.NCovNewsTree.TabIndex = 2
        Me.NCovNewsTree.TreeLevelWidth = 12
        Me.NCovNewsTree.ViewStyle = DevExpress.XtraTreeList.TreeListViewStyle.TreeView
        '
        'NCovObjCol
        '
        Me.NCovObjCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovObjCol.AppearanceCell.Options.UseFont = True
        Me.NCovObjCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovObjCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovObjCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovObjCol.AppearanceHeader.Options.UseFont = True
        Me.NCovObjCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovObjCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovObjCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovObjCol.Caption = "数据源"
        Me.NCovObjCol.FieldName = "数据源"
        Me.NCovObjCol.Name = "NCovObjCol"
        Me.NCovObjCol.OptionsColumn.AllowEdit = False
        Me.NCovObjCol.OptionsColumn.AllowFocus = False
        Me.NCovObjCol.OptionsColumn.AllowMove = False
        Me.NCovObjCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovObjCol.OptionsColumn.AllowSize = False
        Me.NCovObjCol.OptionsColumn.AllowSort = False
        Me.NCovObjCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovObjCol.Width = 150
        '
        'NCovPubDateStrCol
        '
        Me.NCovPubDateStrCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovPubDateStrCol.AppearanceCell.Options.UseFont = True
        Me.NCovPubDateStrCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovPubDateStrCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovPubDateStrCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovPubDateStrCol.AppearanceHeader.Options.UseFont = True
        Me.NCovPubDateStrCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovPubDateStrCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovPubDateStrCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovPubDateStrCol.Caption = "发布时间"
        Me.NCovPubDateStrCol.FieldName = "type"
        Me.NCovPubDateStrCol.Name = "NCovPubDateStrCol"
        Me.NCovPubDateStrCol.OptionsColumn.AllowEdit = False
        Me.NCovPubDateStrCol.OptionsColumn.AllowFocus = False
        Me.NCovPubDateStrCol.OptionsColumn.AllowMove = False
        Me.NCovPubDateStrCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovPubDateStrCol.OptionsColumn.AllowSize = False
        Me.NCovPubDateStrCol.OptionsColumn.AllowSort = False
        Me.NCovPubDateStrCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovPubDateStrCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovPubDateStrCol.OptionsFilter.AllowFilter = False
        Me.NCovPubDateStrCol.Visible = True
        Me.NCovPubDateStrCol.VisibleIndex = 0
        Me.NCovPubDateStrCol.Width = 100
        '
        'NCovTitleCol
        '
        Me.NCovTitleCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovTitleCol.AppearanceCell.Options.UseFont = True
        Me.NCovTitleCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovTitleCol.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovTitleCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovTitleCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovTitleCol.AppearanceHeader.Options.UseFont = True
        Me.NCovTitleCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovTitleCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovTitleCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovTitleCol.Caption = "新闻标题"
        Me.NCovTitleCol.FieldName = "source"
        Me.NCovTitleCol.Name = "NCovTitleCol"
        Me.NCovTitleCol.OptionsColumn.AllowEdit = False
        Me.NCovTitleCol.OptionsColumn.AllowFocus = False
        Me.NCovTitleCol.OptionsColumn.AllowMove = False
        Me.NCovTitleCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovTitleCol.OptionsColumn.AllowSize = False
        Me.NCovTitleCol.OptionsColumn.AllowSort = False
        Me.NCovTitleCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovTitleCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovTitleCol.OptionsFilter.AllowFilter = False
        Me.NCovTitleCol.Visible = True
        Me.NCovTitleCol.VisibleIndex = 1
        Me.NCovTitleCol.Width = 250
        '
        'NCovSummaryCol
        '
        Me.NCovSummaryCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovSummaryCol.AppearanceCell.Options.UseFont = True
        Me.NCovSummaryCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovSummaryCol.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovSummaryCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovSummaryCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovSummaryCol.AppearanceHeader.Options.UseFont = True
        Me.NCovSummaryCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovSummaryCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovSummaryCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovSummaryCol.Caption = "详细描述"
        Me.NCovSummaryCol.FieldName = "content"
        Me.NCovSummaryCol.Name = "NCovSummaryCol"
        Me.NCovSummaryCol.OptionsColumn.AllowEdit = False
        Me.NCovSummaryCol.OptionsColumn.AllowFocus = False
        Me.NCovSummaryCol.OptionsColumn.AllowMove = False
        Me.NCovSummaryCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovSummaryCol.OptionsColumn.AllowSize = False
        Me.NCovSummaryCol.OptionsColumn.AllowSort = False
        Me.NCovSummaryCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovSummaryCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovSummaryCol.OptionsFilter.AllowFilter = False
        Me.NCovSummaryCol.Visible = True
        Me.NCovSummaryCol.VisibleIndex = 2
        Me.NCovSummaryCol.Width = 400
        '
        'NCovInfoSourceCol
        '
        Me.NCovInfoSourceCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovInfoSourceCol.AppearanceCell.Options.UseFont = True
        Me.NCovInfoSourceCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovInfoSourceCol.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovInfoSourceCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovInfoSourceCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovInfoSourceCol.AppearanceHeader.Options.UseFont = True
        Me.NCovInfoSourceCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovInfoSourceCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovInfoSourceCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovInfoSourceCol.Caption = "新闻来源"
        Me.NCovInfoSourceCol.FieldName = "content"
        Me.NCovInfoSourceCol.Name = "NCovInfoSourceCol"
        Me.NCovInfoSourceCol.OptionsColumn.AllowEdit = False
        Me.NCovInfoSourceCol.OptionsColumn.AllowFocus = False
        Me.NCovInfoSourceCol.OptionsColumn.AllowMove = False
        Me.NCovInfoSourceCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovInfoSourceCol.OptionsColumn.AllowSize = False
        Me.NCovInfoSourceCol.OptionsColumn.AllowSort = False
        Me.NCovInfoSourceCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovInfoSourceCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovInfoSourceCol.OptionsFilter.AllowFilter = False
        Me.NCovInfoSourceCol.Visible = True
        Me.NCovInfoSourceCol.VisibleIndex = 3
        Me.NCovInfoSourceCol.Width = 250
        '
        'NCovProvinceNameCol
        '
        Me.NCovProvinceNameCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovProvinceNameCol.AppearanceCell.Options.UseFont = True
        Me.NCovProvinceNameCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovProvinceNameCol.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovProvinceNameCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovProvinceNameCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovProvinceNameCol.AppearanceHeader.Options.UseFont = True
        Me.NCovProvinceNameCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovProvinceNameCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovProvinceNameCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovProvinceNameCol.Caption = "相关省市"
        Me.NCovProvinceNameCol.FieldName = "content"
        Me.NCovProvinceNameCol.Name = "NCovProvinceNameCol"
        Me.NCovProvinceNameCol.OptionsColumn.AllowEdit = False
        Me.NCovProvinceNameCol.OptionsColumn.AllowFocus = False
        Me.NCovProvinceNameCol.OptionsColumn.AllowMove = False
        Me.NCovProvinceNameCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovProvinceNameCol.OptionsColumn.AllowSize = False
        Me.NCovProvinceNameCol.OptionsColumn.AllowSort = False
        Me.NCovProvinceNameCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovProvinceNameCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovProvinceNameCol.OptionsFilter.AllowFilter = False
        Me.NCovProvinceNameCol.Visible = True
        Me.NCovProvinceNameCol.VisibleIndex = 4
        Me.NCovProvinceNameCol.Width = 222
        '
        'RepositoryItemCheckEdit3
        '
        Me.RepositoryItemCheckEdit3.AutoHeight = False
        Me.RepositoryItemCheckEdit3.Name = "RepositoryItemCheckEdit3"
        '
        'NCovCityTab
        '
        Me.NCovCityTab.Caption = "全国疫情详细数据"
        Me.NCovCityTab.Controls.Add(Me.DoExportNCovCityBtn)
        Me.NCovCityTab.Controls.Add(Me.DoRefreshNCovCityBtn)
        Me.NCovCityTab.Controls.Add(Me.NCovCityTree)
        Me.NCovCityTab.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovCityTab.Name = "NCovCityTab"
        Me.NCovCityTab.Padding = New System.Windows.Forms.Padding(10, 10, 10, 40)
        Me.NCovCityTab.Size = New System.Drawing.Size(1260, 599)
        '
        'DoExportNCovCityBtn
        '
        Me.DoExportNCovCityBtn.AllowFocus = False
        Me.DoExportNCovCityBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DoExportNCovCityBtn.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DoExportNCovCityBtn.Appearance.Options.UseFont = True
        Me.DoExportNCovCityBtn.Location = New System.Drawing.Point(1084, 563)
        Me.DoExportNCovCityBtn.Name = "DoExportNCovCityBtn"
        Me.DoExportNCovCityBtn.Size = New System.Drawing.Size(80, 30)
        Me.DoExportNCovCityBtn.TabIndex = 8
        Me.DoExportNCovCityBtn.Text = "导出"
        Me.DoExportNCovCityBtn.ToolTip = "友情提示：" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1、请确认您的账号已经开通需要的模块权限" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2、城市名称不要带""省""或""市""，地区新闻只支持省" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3、请一定要选择至少一条数据再生成日报" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4、自定义背景将替代默认背景，请自行准备背景图片" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5、寄语标题和内容非必填，不填写则不生成该模块数据" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'DoRefreshNCovCityBtn
        '
        Me.DoRefreshNCovCityBtn.AllowFocus = False
        Me.DoRefreshNCovCityBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DoRefreshNCovCityBtn.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DoRefreshNCovCityBtn.Appearance.Options.UseFont = True
        Me.DoRefreshNCovCityBtn.Location = New System.Drawing.Point(1170, 563)
        Me.DoRefreshNCovCityBtn.Name = "DoRefreshNCovCityBtn"
        Me.DoRefreshNCovCityBtn.Size = New System.Drawing.Size(80, 30)
        Me.DoRefreshNCovCityBtn.TabIndex = 8
        Me.DoRefreshNCovCityBtn.Text = "刷新"
        Me.DoRefreshNCovCityBtn.ToolTip = "友情提示：" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1、请确认您的账号已经开通需要的模块权限" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2、城市名称不要带""省""或""市""，地区新闻只支持省" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3、请一定要选择至少一条数据再生成日报" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4、自定义背景将替代默认背景，请自行准备背景图片" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5、寄语标题和内容非必填，不填写则不生成该模块数据" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'NCovCityTree
        '
        Me.NCovCityTree.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.NCovCityTree.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NCovCityTree.Appearance.FocusedRow.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovCityTree.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.NCovCityTree.Appearance.FocusedRow.Options.UseBackColor = True
        Me.NCovCityTree.Appearance.FocusedRow.Options.UseFont = True
        Me.NCovCityTree.Appearance.FocusedRow.Options.UseForeColor = True
        Me.NCovCityTree.CaptionHeight = 35
        Me.NCovCityTree.ColumnPanelRowHeight = 35
        Me.NCovCityTree.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.NCovCityObjCol, Me.NCovCityTypeCol, Me.NCovCityConfirmedCol, Me.NCovCityCuredCol, Me.NCovCityCuredPercentCol, Me.NCovCityDeadCol, Me.NCovCityDeadPercentCol})
        Me.NCovCityTree.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NCovCityTree.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NCovCityTree.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovCityTree.HorzScrollStep = 1
        Me.NCovCityTree.Location = New System.Drawing.Point(10, 10)
        Me.NCovCityTree.Name = "NCovCityTree"
        Me.NCovCityTree.OptionsBehavior.AutoNodeHeight = False
        Me.NCovCityTree.OptionsBehavior.Editable = False
        Me.NCovCityTree.OptionsClipboard.AllowCopy = DevExpress.Utils.DefaultBoolean.[False]
        Me.NCovCityTree.OptionsFind.ExpandNodesOnIncrementalSearch = True
        Me.NCovCityTree.OptionsPrint.AutoRowHeight = False
        Me.NCovCityTree.OptionsPrint.AutoWidth = False
        Me.NCovCityTree.OptionsPrint.PrintAllNodes = True
        Me.NCovCityTree.OptionsPrint.PrintReportFooter = False
        Me.NCovCityTree.OptionsPrint.PrintTree = False
        Me.NCovCityTree.OptionsPrint.ShowPrintExportProgress = True
        Me.NCovCityTree.OptionsPrint.UsePrintStyles = False
        Me.NCovCityTree.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.NCovCityTree.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.NCovCityTree.OptionsSelection.InvertSelection = True
        Me.NCovCityTree.OptionsSelection.MultiSelect = True
        Me.NCovCityTree.OptionsSelection.UseIndicatorForSelection = True
        Me.NCovCityTree.OptionsView.AnimationType = DevExpress.XtraTreeList.TreeListAnimationType.AnimateAllContent
        Me.NCovCityTree.OptionsView.FocusRectStyle = DevExpress.XtraTreeList.DrawFocusRectStyle.None
        Me.NCovCityTree.OptionsView.ShowIndentAsRowStyle = True
        Me.NCovCityTree.OptionsView.ShowTreeLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.NCovCityTree.OptionsView.TreeLineStyle = DevExpress.XtraTreeList.LineStyle.Solid
        Me.NCovCityTree.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ChkBoxEdit})
        Me.NCovCityTree.RootValue = CType(-1, Object)
        Me.NCovCityTree.RowHeight = 35
        Me.NCovCityTree.ShowButtonMode = DevExpress.XtraTreeList.ShowButtonModeEnum.ShowForFocusedRow
        Me.NCovCityTree.Size = New System.Drawing.Size(1240, 549)
        Me.NCovCityTree.TabIndex = 1
        Me.NCovCityTree.TreeLevelWidth = 12
        Me.NCovCityTree.ViewStyle = DevExpress.XtraTreeList.TreeListViewStyle.TreeView
        '
        'NCovCityObjCol
        '
        Me.NCovCityObjCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovCityObjCol.AppearanceCell.Options.UseFont = True
        Me.NCovCityObjCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovCityObjCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovCityObjCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovCityObjCol.AppearanceHeader.Options.UseFont = True
        Me.NCovCityObjCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovCityObjCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovCityObjCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovCityObjCol.Caption = "数据源"
        Me.NCovCityObjCol.FieldName = "数据源"
        Me.NCovCityObjCol.Name = "NCovCityObjCol"
        Me.NCovCityObjCol.OptionsColumn.AllowEdit = False
        Me.NCovCityObjCol.OptionsColumn.AllowFocus = False
        Me.NCovCityObjCol.OptionsColumn.AllowMove = False
        Me.NCovCityObjCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovCityObjCol.OptionsColumn.AllowSize = False
        Me.NCovCityObjCol.OptionsColumn.AllowSort = False
        Me.NCovCityObjCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovCityObjCol.Width = 150
        '
        'NCovCityTypeCol
        '
        Me.NCovCityTypeCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovCityTypeCol.AppearanceCell.Options.UseFont = True
        Me.NCovCityTypeCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovCityTypeCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovCityTypeCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovCityTypeCol.AppearanceHeader.Options.UseFont = True
        Me.NCovCityTypeCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovCityTypeCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovCityTypeCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovCityTypeCol.Caption = "省、市"
        Me.NCovCityTypeCol.FieldName = "type"
        Me.NCovCityTypeCol.Name = "NCovCityTypeCol"
        Me.NCovCityTypeCol.OptionsColumn.AllowEdit = False
        Me.NCovCityTypeCol.OptionsColumn.AllowFocus = False
        Me.NCovCityTypeCol.OptionsColumn.AllowMove = False
        Me.NCovCityTypeCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovCityTypeCol.OptionsColumn.AllowSize = False
        Me.NCovCityTypeCol.OptionsColumn.AllowSort = False
        Me.NCovCityTypeCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovCityTypeCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovCityTypeCol.OptionsFilter.AllowFilter = False
        Me.NCovCityTypeCol.Visible = True
        Me.NCovCityTypeCol.VisibleIndex = 0
        Me.NCovCityTypeCol.Width = 244
        '
        'NCovCityConfirmedCol
        '
        Me.NCovCityConfirmedCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovCityConfirmedCol.AppearanceCell.Options.UseFont = True
        Me.NCovCityConfirmedCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovCityConfirmedCol.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovCityConfirmedCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovCityConfirmedCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovCityConfirmedCol.AppearanceHeader.Options.UseFont = True
        Me.NCovCityConfirmedCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovCityConfirmedCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovCityConfirmedCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovCityConfirmedCol.Caption = "确诊"
        Me.NCovCityConfirmedCol.FieldName = "source"
        Me.NCovCityConfirmedCol.Name = "NCovCityConfirmedCol"
        Me.NCovCityConfirmedCol.OptionsColumn.AllowEdit = False
        Me.NCovCityConfirmedCol.OptionsColumn.AllowFocus = False
        Me.NCovCityConfirmedCol.OptionsColumn.AllowMove = False
        Me.NCovCityConfirmedCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovCityConfirmedCol.OptionsColumn.AllowSize = False
        Me.NCovCityConfirmedCol.OptionsColumn.AllowSort = False
        Me.NCovCityConfirmedCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovCityConfirmedCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovCityConfirmedCol.OptionsFilter.AllowFilter = False
        Me.NCovCityConfirmedCol.Visible = True
        Me.NCovCityConfirmedCol.VisibleIndex = 1
        Me.NCovCityConfirmedCol.Width = 200
        '
        'NCovCityCuredCol
        '
        Me.NCovCityCuredCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovCityCuredCol.AppearanceCell.Options.UseFont = True
        Me.NCovCityCuredCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovCityCuredCol.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovCityCuredCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovCityCuredCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovCityCuredCol.AppearanceHeader.Options.UseFont = True
        Me.NCovCityCuredCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovCityCuredCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovCityCuredCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovCityCuredCol.Caption = "治愈"
        Me.NCovCityCuredCol.FieldName = "content"
        Me.NCovCityCuredCol.Name = "NCovCityCuredCol"
        Me.NCovCityCuredCol.OptionsColumn.AllowEdit = False
        Me.NCovCityCuredCol.OptionsColumn.AllowFocus = False
        Me.NCovCityCuredCol.OptionsColumn.AllowMove = False
        Me.NCovCityCuredCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovCityCuredCol.OptionsColumn.AllowSize = False
        Me.NCovCityCuredCol.OptionsColumn.AllowSort = False
        Me.NCovCityCuredCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovCityCuredCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovCityCuredCol.OptionsFilter.AllowFilter = False
        Me.NCovCityCuredCol.Visible = True
        Me.NCovCityCuredCol.VisibleIndex = 2
        Me.NCovCityCuredCol.Width = 200
        '
        'NCovCityCuredPercentCol
        '
        Me.NCovCityCuredPercentCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovCityCuredPercentCol.AppearanceCell.Options.UseFont = True
        Me.NCovCityCuredPercentCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovCityCuredPercentCol.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovCityCuredPercentCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovCityCuredPercentCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovCityCuredPercentCol.AppearanceHeader.Options.UseFont = True
        Me.NCovCityCuredPercentCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovCityCuredPercentCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovCityCuredPercentCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovCityCuredPercentCol.Caption = "治愈率"
        Me.NCovCityCuredPercentCol.FieldName = "content"
        Me.NCovCityCuredPercentCol.Name = "NCovCityCuredPercentCol"
        Me.NCovCityCuredPercentCol.OptionsColumn.AllowEdit = False
        Me.NCovCityCuredPercentCol.OptionsColumn.AllowFocus = False
        Me.NCovCityCuredPercentCol.OptionsColumn.AllowMove = False
        Me.NCovCityCuredPercentCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovCityCuredPercentCol.OptionsColumn.AllowSize = False
        Me.NCovCityCuredPercentCol.OptionsColumn.AllowSort = False
        Me.NCovCityCuredPercentCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovCityCuredPercentCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovCityCuredPercentCol.OptionsFilter.AllowFilter = False
        Me.NCovCityCuredPercentCol.Visible = True
        Me.NCovCityCuredPercentCol.VisibleIndex = 3
        Me.NCovCityCuredPercentCol.Width = 189
        '
        'NCovCityDeadCol
        '
        Me.NCovCityDeadCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovCityDeadCol.AppearanceCell.Options.UseFont = True
        Me.NCovCityDeadCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovCityDeadCol.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovCityDeadCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovCityDeadCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovCityDeadCol.AppearanceHeader.Options.UseFont = True
        Me.NCovCityDeadCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovCityDeadCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovCityDeadCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovCityDeadCol.Caption = "死亡"
        Me.NCovCityDeadCol.FieldName = "content"
        Me.NCovCityDeadCol.Name = "NCovCityDeadCol"
        Me.NCovCityDeadCol.OptionsColumn.AllowEdit = False
        Me.NCovCityDeadCol.OptionsColumn.AllowFocus = False
        Me.NCovCityDeadCol.OptionsColumn.AllowMove = False
        Me.NCovCityDeadCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovCityDeadCol.OptionsColumn.AllowSize = False
        Me.NCovCityDeadCol.OptionsColumn.AllowSort = False
        Me.NCovCityDeadCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovCityDeadCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovCityDeadCol.OptionsFilter.AllowFilter = False
        Me.NCovCityDeadCol.Visible = True
        Me.NCovCityDeadCol.VisibleIndex = 4
        Me.NCovCityDeadCol.Width = 200
        '
        'NCovCityDeadPercentCol
        '
        Me.NCovCityDeadPercentCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovCityDeadPercentCol.AppearanceCell.Options.UseFont = True
        Me.NCovCityDeadPercentCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovCityDeadPercentCol.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovCityDeadPercentCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovCityDeadPercentCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovCityDeadPercentCol.AppearanceHeader.Options.UseFont = True
        Me.NCovCityDeadPercentCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovCityDeadPercentCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovCityDeadPercentCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovCityDeadPercentCol.Caption = "死亡率"
        Me.NCovCityDeadPercentCol.FieldName = "content"
        Me.NCovCityDeadPercentCol.Name = "NCovCityDeadPercentCol"
        Me.NCovCityDeadPercentCol.OptionsColumn.AllowEdit = False
        Me.NCovCityDeadPercentCol.OptionsColumn.AllowFocus = False
        Me.NCovCityDeadPercentCol.OptionsColumn.AllowMove = False
        Me.NCovCityDeadPercentCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovCityDeadPercentCol.OptionsColumn.AllowSize = False
        Me.NCovCityDeadPercentCol.OptionsColumn.AllowSort = False
        Me.NCovCityDeadPercentCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovCityDeadPercentCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovCityDeadPercentCol.OptionsFilter.AllowFilter = False
        Me.NCovCityDeadPercentCol.Visible = True
        Me.NCovCityDeadPercentCol.VisibleIndex = 5
        Me.NCovCityDeadPercentCol.Width = 189
        '
        'ChkBoxEdit
        '
        Me.ChkBoxEdit.AutoHeight = False
        Me.ChkBoxEdit.Name = "ChkBoxEdit"
        '
        'NCovSameTab
        '
        Me.NCovSameTab.Caption = "肺炎同程查询"
        Me.NCovSameTab.Controls.Add(Me.NCovSameArriveBox)
        Me.NCovSameTab.Controls.Add(Me.NCovSameNoBox)
        Me.NCovSameTab.Controls.Add(Me.NCovSameArriveLbl)
        Me.NCovSameTab.Controls.Add(Me.NCovSameNoLbl)
        Me.NCovSameTab.Controls.Add(Me.NCovSameTypeBox)
        Me.NCovSameTab.Controls.Add(Me.NCovSameTypeLbl)
        Me.NCovSameTab.Controls.Add(Me.DoScanNCovSameBtn)
        Me.NCovSameTab.Controls.Add(Me.NCovSameTree)
        Me.NCovSameTab.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovSameTab.Name = "NCovSameTab"
        Me.NCovSameTab.Padding = New System.Windows.Forms.Padding(10, 10, 10, 40)
        Me.NCovSameTab.Size = New System.Drawing.Size(1260, 599)
        '
        'NCovSameArriveBox
        '
        Me.NCovSameArriveBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NCovSameArriveBox.EditValue = ""
        Me.NCovSameArriveBox.Location = New System.Drawing.Point(678, 563)
        Me.NCovSameArriveBox.Name = "NCovSameArriveBox"
        Me.NCovSameArriveBox.Properties.AllowFocused = False
        Me.NCovSameArriveBox.Properties.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSameArriveBox.Properties.Appearance.Options.UseFont = True
        Me.NCovSameArriveBox.Properties.AppearanceDisabled.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSameArriveBox.Properties.AppearanceDisabled.Options.UseFont = True
        Me.NCovSameArriveBox.Properties.AppearanceFocused.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSameArriveBox.Properties.AppearanceFocused.Options.UseFont = True
        Me.NCovSameArriveBox.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSameArriveBox.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.NCovSameArriveBox.Properties.AutoHeight = False
        Me.NCovSameArriveBox.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.NCovSameArriveBox.Size = New System.Drawing.Size(200, 30)
        Me.NCovSameArriveBox.TabIndex = 14
        '
        'NCovSameNoBox
        '
        Me.NCovSameNoBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NCovSameNoBox.EditValue = ""
        Me.NCovSameNoBox.Location = New System.Drawing.Point(416, 563)
        Me.NCovSameNoBox.Name = "NCovSameNoBox"
        Me.NCovSameNoBox.Properties.AllowFocused = False
        Me.NCovSameNoBox.Properties.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSameNoBox.Properties.Appearance.Options.UseFont = True
        Me.NCovSameNoBox.Properties.AppearanceDisabled.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSameNoBox.Properties.AppearanceDisabled.Options.UseFont = True
        Me.NCovSameNoBox.Properties.AppearanceFocused.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSameNoBox.Properties.AppearanceFocused.Options.UseFont = True
        Me.NCovSameNoBox.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSameNoBox.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.NCovSameNoBox.Properties.AutoHeight = False
        Me.NCovSameNoBox.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.NCovSameNoBox.Size = New System.Drawing.Size(200, 30)
        Me.NCovSameNoBox.TabIndex = 14
        '
        'NCovSameArriveLbl
        '
        Me.NCovSameArriveLbl.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovSameArriveLbl.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSameArriveLbl.Appearance.Options.UseBackColor = True
        Me.NCovSameArriveLbl.Appearance.Options.UseFont = True
        Me.NCovSameArriveLbl.Location = New System.Drawing.Point(623, 570)
        Me.NCovSameArriveLbl.Name = "NCovSameArriveLbl"
        Me.NCovSameArriveLbl.Size = New System.Drawing.Size(48, 17)
        Me.NCovSameArriveLbl.TabIndex = 13
        Me.NCovSameArriveLbl.Text = "目的地："
        '
        'NCovSameNoLbl
        '
        Me.NCovSameNoLbl.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovSameNoLbl.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSameNoLbl.Appearance.Options.UseBackColor = True
        Me.NCovSameNoLbl.Appearance.Options.UseFont = True
        Me.NCovSameNoLbl.Location = New System.Drawing.Point(283, 570)
        Me.NCovSameNoLbl.Name = "NCovSameNoLbl"
        Me.NCovSameNoLbl.Size = New System.Drawing.Size(126, 17)
        Me.NCovSameNoLbl.TabIndex = 13
        Me.NCovSameNoLbl.Text = "车次/航班/车牌/景点："
        '
        'NCovSameTypeBox
        '
        Me.NCovSameTypeBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NCovSameTypeBox.EditValue = 0
        Me.NCovSameTypeBox.Location = New System.Drawing.Point(77, 563)
        Me.NCovSameTypeBox.Name = "NCovSameTypeBox"
        Me.NCovSameTypeBox.Properties.AllowFocused = False
        Me.NCovSameTypeBox.Properties.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSameTypeBox.Properties.Appearance.Options.UseFont = True
        Me.NCovSameTypeBox.Properties.AppearanceDisabled.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSameTypeBox.Properties.AppearanceDisabled.Options.UseFont = True
        Me.NCovSameTypeBox.Properties.AppearanceDropDown.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSameTypeBox.Properties.AppearanceDropDown.Options.UseFont = True
        Me.NCovSameTypeBox.Properties.AppearanceFocused.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSameTypeBox.Properties.AppearanceFocused.Options.UseFont = True
        Me.NCovSameTypeBox.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSameTypeBox.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.NCovSameTypeBox.Properties.AutoHeight = False
        Me.NCovSameTypeBox.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.NCovSameTypeBox.Properties.DropDownItemHeight = 30
        Me.NCovSameTypeBox.Size = New System.Drawing.Size(200, 30)
        Me.NCovSameTypeBox.TabIndex = 12
        '
        'NCovSameTypeLbl
        '
        Me.NCovSameTypeLbl.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovSameTypeLbl.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSameTypeLbl.Appearance.Options.UseBackColor = True
        Me.NCovSameTypeLbl.Appearance.Options.UseFont = True
        Me.NCovSameTypeLbl.Location = New System.Drawing.Point(10, 570)
        Me.NCovSameTypeLbl.Name = "NCovSameTypeLbl"
        Me.NCovSameTypeLbl.Size = New System.Drawing.Size(60, 17)
        Me.NCovSameTypeLbl.TabIndex = 11
        Me.NCovSameTypeLbl.Text = "同行类别："
        '
        'DoScanNCovSameBtn
        '
        Me.DoScanNCovSameBtn.AllowFocus = False
        Me.DoScanNCovSameBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DoScanNCovSameBtn.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DoScanNCovSameBtn.Appearance.Options.UseFont = True
        Me.DoScanNCovSameBtn.Location = New System.Drawing.Point(1170, 563)
        Me.DoScanNCovSameBtn.Name = "DoScanNCovSameBtn"
        Me.DoScanNCovSameBtn.Size = New System.Drawing.Size(80, 30)
        Me.DoScanNCovSameBtn.TabIndex = 9
        Me.DoScanNCovSameBtn.Text = "查询"
        Me.DoScanNCovSameBtn.ToolTip = "友情提示：" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1、请确认您的账号已经开通需要的模块权限" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2、城市名称不要带""省""或""市""，地区新闻只支持省" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3、请一定要选择至少一条数据再生成日报" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4、自定义背景将替代默认背景，请自行准备背景图片" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5、寄语标题和内容非必填，不填写则不生成该模块数据" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'NCovSameTree
        '
        Me.NCovSameTree.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.NCovSameTree.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NCovSameTree.Appearance.FocusedRow.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSameTree.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.NCovSameTree.Appearance.FocusedRow.Options.UseBackColor = True
        Me.NCovSameTree.Appearance.FocusedRow.Options.UseFont = True
        Me.NCovSameTree.Appearance.FocusedRow.Options.UseForeColor = True
        Me.NCovSameTree.CaptionHeight = 35
        Me.NCovSameTree.ColumnPanelRowHeight = 35
        Me.NCovSameTree.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.NCovSameObjCol, Me.NCovSameDateCol, Me.NCovSameTypeCol, Me.NCovSameNoCol, Me.NCovSameStartCol, Me.NCovSameEndCol, Me.NCovSameDataSourceCol})
        Me.NCovSameTree.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NCovSameTree.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NCovSameTree.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovSameTree.HorzScrollStep = 1
        Me.NCovSameTree.Location = New System.Drawing.Point(10, 10)
        Me.NCovSameTree.Name = "NCovSameTree"
        Me.NCovSameTree.OptionsBehavior.AutoNodeHeight = False
        Me.NCovSameTree.OptionsBehavior.Editable = False
        Me.NCovSameTree.OptionsClipboard.AllowCopy = DevExpress.Utils.DefaultBoolean.[False]
        Me.NCovSameTree.OptionsFind.ExpandNodesOnIncrementalSearch = True
        Me.NCovSameTree.OptionsPrint.AutoRowHeight = False
        Me.NCovSameTree.OptionsPrint.AutoWidth = False
        Me.NCovSameTree.OptionsPrint.PrintAllNodes = True
        Me.NCovSameTree.OptionsPrint.PrintReportFooter = False
        Me.NCovSameTree.OptionsPrint.PrintTree = False
        Me.NCovSameTree.OptionsPrint.ShowPrintExportProgress = True
        Me.NCovSameTree.OptionsPrint.UsePrintStyles = False
        Me.NCovSameTree.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.NCovSameTree.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.NCovSameTree.OptionsSelection.InvertSelection = True
        Me.NCovSameTree.OptionsSelection.MultiSelect = True
        Me.NCovSameTree.OptionsSelection.UseIndicatorForSelection = True
        Me.NCovSameTree.OptionsView.AnimationType = DevExpress.XtraTreeList.TreeListAnimationType.AnimateAllContent
        Me.NCovSameTree.OptionsView.FocusRectStyle = DevExpress.XtraTreeList.DrawFocusRectStyle.None
        Me.NCovSameTree.OptionsView.ShowIndentAsRowStyle = True
        Me.NCovSameTree.OptionsView.ShowTreeLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.NCovSameTree.OptionsView.TreeLineStyle = DevExpress.XtraTreeList.LineStyle.Solid
        Me.NCovSameTree.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.NCovSameTree.RootValue = CType(-1, Object)
        Me.NCovSameTree.RowHeight = 35
        Me.NCovSameTree.ShowButtonMode = DevExpress.XtraTreeList.ShowButtonModeEnum.ShowForFocusedRow
        Me.NCovSameTree.Size = New System.Drawing.Size(1240, 549)
        Me.NCovSameTree.TabIndex = 2
        Me.NCovSameTree.TreeLevelWidth = 12
        Me.NCovSameTree.ViewStyle = DevExpress.XtraTreeList.TreeListViewStyle.TreeView
        '
        'NCovSameObjCol
        '
        Me.NCovSameObjCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSameObjCol.AppearanceCell.Options.UseFont = True
        Me.NCovSameObjCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovSameObjCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovSameObjCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSameObjCol.AppearanceHeader.Options.UseFont = True
        Me.NCovSameObjCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovSameObjCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovSameObjCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovSameObjCol.Caption = "数据源"
        Me.NCovSameObjCol.FieldName = "数据源"
        Me.NCovSameObjCol.Name = "NCovSameObjCol"
        Me.NCovSameObjCol.OptionsColumn.AllowEdit = False
        Me.NCovSameObjCol.OptionsColumn.AllowFocus = False
        Me.NCovSameObjCol.OptionsColumn.AllowMove = False
        Me.NCovSameObjCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovSameObjCol.OptionsColumn.AllowSize = False
        Me.NCovSameObjCol.OptionsColumn.AllowSort = False
        Me.NCovSameObjCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovSameObjCol.Width = 150
        '
        'NCovSameDateCol
        '
        Me.NCovSameDateCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovSameDateCol.AppearanceCell.Options.UseFont = True
        Me.NCovSameDateCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovSameDateCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovSameDateCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovSameDateCol.AppearanceHeader.Options.UseFont = True
        Me.NCovSameDateCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovSameDateCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovSameDateCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovSameDateCol.Caption = "同行日期"
        Me.NCovSameDateCol.FieldName = "type"
        Me.NCovSameDateCol.Name = "NCovSameDateCol"
        Me.NCovSameDateCol.OptionsColumn.AllowEdit = False
        Me.NCovSameDateCol.OptionsColumn.AllowFocus = False
        Me.NCovSameDateCol.OptionsColumn.AllowMove = False
        Me.NCovSameDateCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovSameDateCol.OptionsColumn.AllowSize = False
        Me.NCovSameDateCol.OptionsColumn.AllowSort = False
        Me.NCovSameDateCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovSameDateCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovSameDateCol.OptionsFilter.AllowFilter = False
        Me.NCovSameDateCol.Visible = True
        Me.NCovSameDateCol.VisibleIndex = 0
        Me.NCovSameDateCol.Width = 244
        '
        'NCovSameTypeCol
        '
        Me.NCovSameTypeCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovSameTypeCol.AppearanceCell.Options.UseFont = True
        Me.NCovSameTypeCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovSameTypeCol.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovSameTypeCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovSameTypeCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovSameTypeCol.AppearanceHeader.Options.UseFont = True
        Me.NCovSameTypeCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovSameTypeCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovSameTypeCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovSameTypeCol.Caption = "同行类别"
        Me.NCovSameTypeCol.FieldName = "source"
        Me.NCovSameTypeCol.Name = "NCovSameTypeCol"
        Me.NCovSameTypeCol.OptionsColumn.AllowEdit = False
        Me.NCovSameTypeCol.OptionsColumn.AllowFocus = False
        Me.NCovSameTypeCol.OptionsColumn.AllowMove = False
        Me.NCovSameTypeCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovSameTypeCol.OptionsColumn.AllowSize = False
        Me.NCovSameTypeCol.OptionsColumn.AllowSort = False
        Me.NCovSameTypeCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovSameTypeCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovSameTypeCol.OptionsFilter.AllowFilter = False
        Me.NCovSameTypeCol.Visible = True
        Me.NCovSameTypeCol.VisibleIndex = 1
        Me.NCovSameTypeCol.Width = 200
        '
        'NCovSameNoCol
        '
        Me.NCovSameNoCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovSameNoCol.AppearanceCell.Options.UseFont = True
        Me.NCovSameNoCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovSameNoCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovSameNoCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovSameNoCol.AppearanceHeader.Options.UseFont = True
        Me.NCovSameNoCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovSameNoCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovSameNoCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovSameNoCol.Caption = "车次/航班/车牌/景点"
        Me.NCovSameNoCol.FieldName = "content"
        Me.NCovSameNoCol.Name = "NCovSameNoCol"
        Me.NCovSameNoCol.OptionsColumn.AllowEdit = False
        Me.NCovSameNoCol.OptionsColumn.AllowFocus = False
        Me.NCovSameNoCol.OptionsColumn.AllowMove = False
        Me.NCovSameNoCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovSameNoCol.OptionsColumn.AllowSize = False
        Me.NCovSameNoCol.OptionsColumn.AllowSort = False
        Me.NCovSameNoCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovSameNoCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovSameNoCol.OptionsFilter.AllowFilter = False
        Me.NCovSameNoCol.Visible = True
        Me.NCovSameNoCol.VisibleIndex = 2
        Me.NCovSameNoCol.Width = 200
        '
        'NCovSameStartCol
        '
        Me.NCovSameStartCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovSameStartCol.AppearanceCell.Options.UseFont = True
        Me.NCovSameStartCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovSameStartCol.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovSameStartCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovSameStartCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovSameStartCol.AppearanceHeader.Options.UseFont = True
        Me.NCovSameStartCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovSameStartCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovSameStartCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovSameStartCol.Caption = "出发地"
        Me.NCovSameStartCol.FieldName = "content"
        Me.NCovSameStartCol.Name = "NCovSameStartCol"
        Me.NCovSameStartCol.OptionsColumn.AllowEdit = False
        Me.NCovSameStartCol.OptionsColumn.AllowFocus = False
        Me.NCovSameStartCol.OptionsColumn.AllowMove = False
        Me.NCovSameStartCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovSameStartCol.OptionsColumn.AllowSize = False
        Me.NCovSameStartCol.OptionsColumn.AllowSort = False
        Me.NCovSameStartCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovSameStartCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovSameStartCol.OptionsFilter.AllowFilter = False
        Me.NCovSameStartCol.Visible = True
        Me.NCovSameStartCol.VisibleIndex = 3
        Me.NCovSameStartCol.Width = 189
        '
        'NCovSameEndCol
        '
        Me.NCovSameEndCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovSameEndCol.AppearanceCell.Options.UseFont = True
        Me.NCovSameEndCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovSameEndCol.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovSameEndCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovSameEndCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovSameEndCol.AppearanceHeader.Options.UseFont = True
        Me.NCovSameEndCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovSameEndCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovSameEndCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovSameEndCol.Caption = "目的地"
        Me.NCovSameEndCol.FieldName = "content"
        Me.NCovSameEndCol.Name = "NCovSameEndCol"
        Me.NCovSameEndCol.OptionsColumn.AllowEdit = False
        Me.NCovSameEndCol.OptionsColumn.AllowFocus = False
        Me.NCovSameEndCol.OptionsColumn.AllowMove = False
        Me.NCovSameEndCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovSameEndCol.OptionsColumn.AllowSize = False
        Me.NCovSameEndCol.OptionsColumn.AllowSort = False
        Me.NCovSameEndCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovSameEndCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovSameEndCol.OptionsFilter.AllowFilter = False
        Me.NCovSameEndCol.Visible = True
        Me.NCovSameEndCol.VisibleIndex = 4
        Me.NCovSameEndCol.Width = 200
        '
        'NCovSameDataSourceCol
        '
        Me.NCovSameDataSourceCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovSameDataSourceCol.AppearanceCell.Options.UseFont = True
        Me.NCovSameDataSourceCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovSameDataSourceCol.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovSameDataSourceCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovSameDataSourceCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovSameDataSourceCol.AppearanceHeader.Options.UseFont = True
        Me.NCovSameDataSourceCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovSameDataSourceCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovSameDataSourceCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovSameDataSourceCol.Caption = "数据来源"
        Me.NCovSameDataSourceCol.FieldName = "content"
        Me.NCovSameDataSourceCol.Name = "NCovSameDataSourceCol"
        Me.NCovSameDataSourceCol.OptionsColumn.AllowEdit = False
        Me.NCovSameDataSourceCol.OptionsColumn.AllowFocus = False
        Me.NCovSameDataSourceCol.OptionsColumn.AllowMove = False
        Me.NCovSameDataSourceCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovSameDataSourceCol.OptionsColumn.AllowSize = False
        Me.NCovSameDataSourceCol.OptionsColumn.AllowSort = False
        Me.NCovSameDataSourceCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovSameDataSourceCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovSameDataSourceCol.OptionsFilter.AllowFilter = False
        Me.NCovSameDataSourceCol.Visible = True
        Me.NCovSameDataSourceCol.VisibleIndex = 5
        Me.NCovSameDataSourceCol.Width = 189
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'NCovRumourTab
        '
        Me.NCovRumourTab.Caption = "谣言鉴别"
        Me.NCovRumourTab.Controls.Add(Me.DoScanNCovRumourBtn)
        Me.NCovRumourTab.Controls.Add(Me.NCovRumourTree)
        Me.NCovRumourTab.Controls.Add(Me.NCovRumourTitleLbl)
        Me.NCovRumourTab.Controls.Add(Me.NCovRumourTitleBox)
        Me.NCovRumourTab.Name = "NCovRumourTab"
        Me.NCovRumourTab.Padding = New System.Windows.Forms.Padding(10, 10, 10, 40)
        Me.NCovRumourTab.Size = New System.Drawing.Size(1260, 599)
        '
        'DoScanNCovRumourBtn
        '
        Me.DoScanNCovRumourBtn.AllowFocus = False
        Me.DoScanNCovRumourBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DoScanNCovRumourBtn.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DoScanNCovRumourBtn.Appearance.Options.UseFont = True
        Me.DoScanNCovRumourBtn.Location = New System.Drawing.Point(1170, 563)
        Me.DoScanNCovRumourBtn.Name = "DoScanNCovRumourBtn"
        Me.DoScanNCovRumourBtn.Size = New System.Drawing.Size(80, 30)
        Me.DoScanNCovRumourBtn.TabIndex = 10
        Me.DoScanNCovRumourBtn.Text = "查询"
        Me.DoScanNCovRumourBtn.ToolTip = "友情提示：" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1、请确认您的账号已经开通需要的模块权限" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2、城市名称不要带""省""或""市""，地区新闻只支持省" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3、请一定要选择至少一条数据再生成日报" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4、自定义背景将替代默认背景，请自行准备背景图片" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5、寄语标题和内容非必填，不填写则不生成该模块数据" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'NCovRumourTree
        '
        Me.NCovRumourTree.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.NCovRumourTree.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NCovRumourTree.Appearance.FocusedRow.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovRumourTree.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.NCovRumourTree.Appearance.FocusedRow.Options.UseBackColor = True
        Me.NCovRumourTree.Appearance.FocusedRow.Options.UseFont = True
        Me.NCovRumourTree.Appearance.FocusedRow.Options.UseForeColor = True
        Me.NCovRumourTree.CaptionHeight = 35
        Me.NCovRumourTree.ColumnPanelRowHeight = 35
        Me.NCovRumourTree.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.NCovRumourObjCol, Me.NCovRumourDateCol, Me.NCovRumourExplainCol, Me.NCovRumourTitleCol, Me.NCovRumourDescCol, Me.NCovRumourAuthorCol})
        Me.NCovRumourTree.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NCovRumourTree.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NCovRumourTree.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovRumourTree.HorzScrollStep = 1
        Me.NCovRumourTree.Location = New System.Drawing.Point(10, 10)
        Me.NCovRumourTree.Name = "NCovRumourTree"
        Me.NCovRumourTree.OptionsBehavior.AutoNodeHeight = False
        Me.NCovRumourTree.OptionsBehavior.Editable = False
        Me.NCovRumourTree.OptionsClipboard.AllowCopy = DevExpress.Utils.DefaultBoolean.[False]
        Me.NCovRumourTree.OptionsFind.ExpandNodesOnIncrementalSearch = True
        Me.NCovRumourTree.OptionsPrint.AutoRowHeight = False
        Me.NCovRumourTree.OptionsPrint.AutoWidth = False
        Me.NCovRumourTree.OptionsPrint.PrintAllNodes = True
        Me.NCovRumourTree.OptionsPrint.PrintReportFooter = False
        Me.NCovRumourTree.OptionsPrint.PrintTree = False
        Me.NCovRumourTree.OptionsPrint.ShowPrintExportProgress = True
        Me.NCovRumourTree.OptionsPrint.UsePrintStyles = False
        Me.NCovRumourTree.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.NCovRumourTree.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.NCovRumourTree.OptionsSelection.InvertSelection = True
        Me.NCovRumourTree.OptionsSelection.MultiSelect = True
        Me.NCovRumourTree.OptionsSelection.UseIndicatorForSelection = True
        Me.NCovRumourTree.OptionsView.AnimationType = DevExpress.XtraTreeList.TreeListAnimationType.AnimateAllContent
        Me.NCovRumourTree.OptionsView.FocusRectStyle = DevExpress.XtraTreeList.DrawFocusRectStyle.None
        Me.NCovRumourTree.OptionsView.ShowIndentAsRowStyle = True
        Me.NCovRumourTree.OptionsView.ShowTreeLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.NCovRumourTree.OptionsView.TreeLineStyle = DevExpress.XtraTreeList.LineStyle.Solid
        Me.NCovRumourTree.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit2})
        Me.NCovRumourTree.RootValue = CType(-1, Object)
        Me.NCovRumourTree.RowHeight = 35
        Me.NCovRumourTree.ShowButtonMode = DevExpress.XtraTreeList.ShowButtonModeEnum.ShowForFocusedRow
        Me.NCovRumourTree.Size = New System.Drawing.Size(1240, 549)
        Me.NCovRumourTree.TabIndex = 4
        Me.NCovRumourTree.TreeLevelWidth = 12
        Me.NCovRumourTree.ViewStyle = DevExpress.XtraTreeList.TreeListViewStyle.TreeView
        '
        'NCovRumourObjCol
        '
        Me.NCovRumourObjCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovRumourObjCol.AppearanceCell.Options.UseFont = True
        Me.NCovRumourObjCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovRumourObjCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovRumourObjCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovRumourObjCol.AppearanceHeader.Options.UseFont = True
        Me.NCovRumourObjCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovRumourObjCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovRumourObjCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovRumourObjCol.Caption = "数据源"
        Me.NCovRumourObjCol.FieldName = "数据源"
        Me.NCovRumourObjCol.Name = "NCovRumourObjCol"
        Me.NCovRumourObjCol.OptionsColumn.AllowEdit = False
        Me.NCovRumourObjCol.OptionsColumn.AllowFocus = False
        Me.NCovRumourObjCol.OptionsColumn.AllowMove = False
        Me.NCovRumourObjCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovRumourObjCol.OptionsColumn.AllowSize = False
        Me.NCovRumourObjCol.OptionsColumn.AllowSort = False
        Me.NCovRumourObjCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovRumourObjCol.Width = 150
        '
        'NCovRumourDateCol
        '
        Me.NCovRumourDateCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovRumourDateCol.AppearanceCell.Options.UseFont = True
        Me.NCovRumourDateCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovRumourDateCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovRumourDateCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovRumourDateCol.AppearanceHeader.Options.UseFont = True
        Me.NCovRumourDateCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovRumourDateCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovRumourDateCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovRumourDateCol.Caption = "谣言鉴别时间"
        Me.NCovRumourDateCol.FieldName = "type"
        Me.NCovRumourDateCol.Name = "NCovRumourDateCol"
        Me.NCovRumourDateCol.OptionsColumn.AllowEdit = False
        Me.NCovRumourDateCol.OptionsColumn.AllowFocus = False
        Me.NCovRumourDateCol.OptionsColumn.AllowMove = False
        Me.NCovRumourDateCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovRumourDateCol.OptionsColumn.AllowSize = False
        Me.NCovRumourDateCol.OptionsColumn.AllowSort = False
        Me.NCovRumourDateCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovRumourDateCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovRumourDateCol.OptionsFilter.AllowFilter = False
        Me.NCovRumourDateCol.Visible = True
        Me.NCovRumourDateCol.VisibleIndex = 0
        Me.NCovRumourDateCol.Width = 120
        '
        'NCovRumourExplainCol
        '
        Me.NCovRumourExplainCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovRumourExplainCol.AppearanceCell.Options.UseFont = True
        Me.NCovRumourExplainCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovRumourExplainCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovRumourExplainCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovRumourExplainCol.AppearanceHeader.Options.UseFont = True
        Me.NCovRumourExplainCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovRumourExplainCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovRumourExplainCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovRumourExplainCol.Caption = "谣言解释"
        Me.NCovRumourExplainCol.FieldName = "source"
        Me.NCovRumourExplainCol.Name = "NCovRumourExplainCol"
        Me.NCovRumourExplainCol.OptionsColumn.AllowEdit = False
        Me.NCovRumourExplainCol.OptionsColumn.AllowFocus = False
        Me.NCovRumourExplainCol.OptionsColumn.AllowMove = False
        Me.NCovRumourExplainCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovRumourExplainCol.OptionsColumn.AllowSize = False
        Me.NCovRumourExplainCol.OptionsColumn.AllowSort = False
        Me.NCovRumourExplainCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovRumourExplainCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovRumourExplainCol.OptionsFilter.AllowFilter = False
        Me.NCovRumourExplainCol.Visible = True
        Me.NCovRumourExplainCol.VisibleIndex = 1
        Me.NCovRumourExplainCol.Width = 120
        '
        'NCovRumourTitleCol
        '
        Me.NCovRumourTitleCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovRumourTitleCol.AppearanceCell.Options.UseFont = True
        Me.NCovRumourTitleCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovRumourTitleCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovRumourTitleCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovRumourTitleCol.AppearanceHeader.Options.UseFont = True
        Me.NCovRumourTitleCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovRumourTitleCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovRumourTitleCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovRumourTitleCol.Caption = "谣言标题"
        Me.NCovRumourTitleCol.FieldName = "content"
        Me.NCovRumourTitleCol.Name = "NCovRumourTitleCol"
        Me.NCovRumourTitleCol.OptionsColumn.AllowEdit = False
        Me.NCovRumourTitleCol.OptionsColumn.AllowFocus = False
        Me.NCovRumourTitleCol.OptionsColumn.AllowMove = False
        Me.NCovRumourTitleCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovRumourTitleCol.OptionsColumn.AllowSize = False
        Me.NCovRumourTitleCol.OptionsColumn.AllowSort = False
        Me.NCovRumourTitleCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovRumourTitleCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovRumourTitleCol.OptionsFilter.AllowFilter = False
        Me.NCovRumourTitleCol.Visible = True
        Me.NCovRumourTitleCol.VisibleIndex = 2
        Me.NCovRumourTitleCol.Width = 300
        '
        'NCovRumourDescCol
        '
        Me.NCovRumourDescCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovRumourDescCol.AppearanceCell.Options.UseFont = True
        Me.NCovRumourDescCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovRumourDescCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovRumourDescCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovRumourDescCol.AppearanceHeader.Options.UseFont = True
        Me.NCovRumourDescCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovRumourDescCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovRumourDescCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovRumourDescCol.Caption = "澄清概况"
        Me.NCovRumourDescCol.FieldName = "content"
        Me.NCovRumourDescCol.Name = "NCovRumourDescCol"
        Me.NCovRumourDescCol.OptionsColumn.AllowEdit = False
        Me.NCovRumourDescCol.OptionsColumn.AllowFocus = False
        Me.NCovRumourDescCol.OptionsColumn.AllowMove = False
        Me.NCovRumourDescCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovRumourDescCol.OptionsColumn.AllowSize = False
        Me.NCovRumourDescCol.OptionsColumn.AllowSort = False
        Me.NCovRumourDescCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovRumourDescCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovRumourDescCol.OptionsFilter.AllowFilter = False
        Me.NCovRumourDescCol.Visible = True
        Me.NCovRumourDescCol.VisibleIndex = 3
        Me.NCovRumourDescCol.Width = 450
        '
        'NCovRumourAuthorCol
        '
        Me.NCovRumourAuthorCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovRumourAuthorCol.AppearanceCell.Options.UseFont = True
        Me.NCovRumourAuthorCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovRumourAuthorCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovRumourAuthorCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovRumourAuthorCol.AppearanceHeader.Options.UseFont = True
        Me.NCovRumourAuthorCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovRumourAuthorCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovRumourAuthorCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovRumourAuthorCol.Caption = "权威报道来源"
        Me.NCovRumourAuthorCol.FieldName = "content"
        Me.NCovRumourAuthorCol.Name = "NCovRumourAuthorCol"
        Me.NCovRumourAuthorCol.OptionsColumn.AllowEdit = False
        Me.NCovRumourAuthorCol.OptionsColumn.AllowFocus = False
        Me.NCovRumourAuthorCol.OptionsColumn.AllowMove = False
        Me.NCovRumourAuthorCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovRumourAuthorCol.OptionsColumn.AllowSize = False
        Me.NCovRumourAuthorCol.OptionsColumn.AllowSort = False
        Me.NCovRumourAuthorCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovRumourAuthorCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovRumourAuthorCol.OptionsFilter.AllowFilter = False
        Me.NCovRumourAuthorCol.Visible = True
        Me.NCovRumourAuthorCol.VisibleIndex = 4
        Me.NCovRumourAuthorCol.Width = 232
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        '
        'NCovRumourTitleLbl
        '
        Me.NCovRumourTitleLbl.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovRumourTitleLbl.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovRumourTitleLbl.Appearance.Options.UseBackColor = True
        Me.NCovRumourTitleLbl.Appearance.Options.UseFont = True
        Me.NCovRumourTitleLbl.Location = New System.Drawing.Point(10, 569)
        Me.NCovRumourTitleLbl.Name = "NCovRumourTitleLbl"
        Me.NCovRumourTitleLbl.Size = New System.Drawing.Size(72, 17)
        Me.NCovRumourTitleLbl.TabIndex = 2
        Me.NCovRumourTitleLbl.Text = "谣言关键词："
        '
        'NCovRumourTitleBox
        '
        Me.NCovRumourTitleBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NCovRumourTitleBox.EditValue = ""
        Me.NCovRumourTitleBox.Location = New System.Drawing.Point(88, 563)
        Me.NCovRumourTitleBox.Name = "NCovRumourTitleBox"
        Me.NCovRumourTitleBox.Properties.AllowFocused = False
        Me.NCovRumourTitleBox.Properties.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovRumourTitleBox.Properties.Appearance.Options.UseFont = True
        Me.NCovRumourTitleBox.Properties.AppearanceDisabled.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovRumourTitleBox.Properties.AppearanceDisabled.Options.UseFont = True
        Me.NCovRumourTitleBox.Properties.AppearanceFocused.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovRumourTitleBox.Properties.AppearanceFocused.Options.UseFont = True
        Me.NCovRumourTitleBox.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovRumourTitleBox.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.NCovRumourTitleBox.Properties.AutoHeight = False
        Me.NCovRumourTitleBox.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.NCovRumourTitleBox.Size = New System.Drawing.Size(374, 30)
        Me.NCovRumourTitleBox.TabIndex = 3
        '
        'Tm
        '
        Me.Tm.Enabled = True
        '
        'NewImageBox
        '
        Me.NewImageBox.EditValue = My.Resources.Resources.News
        Me.NewImageBox.Location = New System.Drawing.Point(10, 248)
        Me.NewImageBox.Name = "NewImageBox"
        Me.NewImageBox.Properties.AllowFocused = False
        Me.NewImageBox.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NewImageBox.Properties.Appearance.Options.UseBackColor = True
        Me.NewImageBox.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.NewImageBox.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.NewImageBox.Properties.ShowMenu = False
        Me.NewImageBox.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.NewImageBox.Size = New System.Drawing.Size(600, 27)
        Me.NewImageBox.TabIndex = 10
        '
        'NCovInfectSourceLbl
        '
        Me.NCovInfectSourceLbl.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovInfectSourceLbl.Appearance.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovInfectSourceLbl.Appearance.Options.UseBackColor = True
        Me.NCovInfectSourceLbl.Appearance.Options.UseFont = True
        Me.NCovInfectSourceLbl.Location = New System.Drawing.Point(395, 49)
        Me.NCovInfectSourceLbl.Name = "NCovInfectSourceLbl"
        Me.NCovInfectSourceLbl.Size = New System.Drawing.Size(56, 19)
        Me.NCovInfectSourceLbl.TabIndex = 12
        Me.NCovInfectSourceLbl.Text = "传染源："
        '
        'NCovPassWayLbl
        '
        Me.NCovPassWayLbl.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovPassWayLbl.Appearance.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovPassWayLbl.Appearance.Options.UseBackColor = True
        Me.NCovPassWayLbl.Appearance.Options.UseFont = True
        Me.NCovPassWayLbl.Location = New System.Drawing.Point(395, 84)
        Me.NCovPassWayLbl.Name = "NCovPassWayLbl"
        Me.NCovPassWayLbl.Size = New System.Drawing.Size(70, 19)
        Me.NCovPassWayLbl.TabIndex = 12
        Me.NCovPassWayLbl.Text = "传播途径："
        '
        'NCovRemark1Lbl
        '
        Me.NCovRemark1Lbl.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovRemark1Lbl.Appearance.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovRemark1Lbl.Appearance.Options.UseBackColor = True
        Me.NCovRemark1Lbl.Appearance.Options.UseFont = True
        Me.NCovRemark1Lbl.Location = New System.Drawing.Point(395, 119)
        Me.NCovRemark1Lbl.Name = "NCovRemark1Lbl"
        Me.NCovRemark1Lbl.Size = New System.Drawing.Size(70, 19)
        Me.NCovRemark1Lbl.TabIndex = 12
        Me.NCovRemark1Lbl.Text = "易感人群："
        '
        'NCovRemark2Lbl
        '
        Me.NCovRemark2Lbl.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovRemark2Lbl.Appearance.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovRemark2Lbl.Appearance.Options.UseBackColor = True
        Me.NCovRemark2Lbl.Appearance.Options.UseFont = True
        Me.NCovRemark2Lbl.Location = New System.Drawing.Point(395, 154)
        Me.NCovRemark2Lbl.Name = "NCovRemark2Lbl"
        Me.NCovRemark2Lbl.Size = New System.Drawing.Size(56, 19)
        Me.NCovRemark2Lbl.TabIndex = 12
        Me.NCovRemark2Lbl.Text = "潜伏期："
        '
        'NCovVirusLbl
        '
        Me.NCovVirusLbl.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovVirusLbl.Appearance.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovVirusLbl.Appearance.Options.UseBackColor = True
        Me.NCovVirusLbl.Appearance.Options.UseFont = True
        Me.NCovVirusLbl.Location = New System.Drawing.Point(395, 14)
        Me.NCovVirusLbl.Name = "NCovVirusLbl"
        Me.NCovVirusLbl.Size = New System.Drawing.Size(42, 19)
        Me.NCovVirusLbl.TabIndex = 12
        Me.NCovVirusLbl.Text = "病毒："
        '
        'NCovConfirmedCountLbl
        '
        Me.NCovConfirmedCountLbl.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovConfirmedCountLbl.Appearance.Font = New System.Drawing.Font("微软雅黑", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovConfirmedCountLbl.Appearance.Options.UseBackColor = True
        Me.NCovConfirmedCountLbl.Appearance.Options.UseFont = True
        Me.NCovConfirmedCountLbl.Location = New System.Drawing.Point(396, 182)
        Me.NCovConfirmedCountLbl.Name = "NCovConfirmedCountLbl"
        Me.NCovConfirmedCountLbl.Size = New System.Drawing.Size(63, 28)
        Me.NCovConfirmedCountLbl.TabIndex = 12
        Me.NCovConfirmedCountLbl.Text = "确诊："
        '
        'NCovSuspectedCountLbl
        '
        Me.NCovSuspectedCountLbl.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovSuspectedCountLbl.Appearance.Font = New System.Drawing.Font("微软雅黑", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSuspectedCountLbl.Appearance.Options.UseBackColor = True
        Me.NCovSuspectedCountLbl.Appearance.Options.UseFont = True
        Me.NCovSuspectedCountLbl.Location = New System.Drawing.Point(566, 182)
        Me.NCovSuspectedCountLbl.Name = "NCovSuspectedCountLbl"
        Me.NCovSuspectedCountLbl.Size = New System.Drawing.Size(63, 28)
        Me.NCovSuspectedCountLbl.TabIndex = 12
        Me.NCovSuspectedCountLbl.Text = "疑似："
        '
        'NCovCuredCountLbl
        '
        Me.NCovCuredCountLbl.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovCuredCountLbl.Appearance.Font = New System.Drawing.Font("微软雅黑", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovCuredCountLbl.Appearance.Options.UseBackColor = True
        Me.NCovCuredCountLbl.Appearance.Options.UseFont = True
        Me.NCovCuredCountLbl.Location = New System.Drawing.Point(736, 182)
        Me.NCovCuredCountLbl.Name = "NCovCuredCountLbl"
        Me.NCovCuredCountLbl.Size = New System.Drawing.Size(63, 28)
        Me.NCovCuredCountLbl.TabIndex = 12
        Me.NCovCuredCountLbl.Text = "治愈："
        '
        'NCovDeadCountLbl
        '
        Me.NCovDeadCountLbl.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovDeadCountLbl.Appearance.Font = New System.Drawing.Font("微软雅黑", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovDeadCountLbl.Appearance.Options.UseBackColor = True
        Me.NCovDeadCountLbl.Appearance.Options.UseFont = True
        Me.NCovDeadCountLbl.Location = New System.Drawing.Point(736, 216)
        Me.NCovDeadCountLbl.Name = "NCovDeadCountLbl"
        Me.NCovDeadCountLbl.Size = New System.Drawing.Size(63, 28)
        Me.NCovDeadCountLbl.TabIndex = 12
        Me.NCovDeadCountLbl.Text = "死亡："
        '
        'NCovConfirmedCountBox
        '
        Me.NCovConfirmedCountBox.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovConfirmedCountBox.Appearance.Font = New System.Drawing.Font("微软雅黑", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovConfirmedCountBox.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NCovConfirmedCountBox.Appearance.Options.UseBackColor = True
        Me.NCovConfirmedCountBox.Appearance.Options.UseFont = True
        Me.NCovConfirmedCountBox.Appearance.Options.UseForeColor = True
        Me.NCovConfirmedCountBox.Location = New System.Drawing.Point(456, 182)
        Me.NCovConfirmedCountBox.Name = "NCovConfirmedCountBox"
        Me.NCovConfirmedCountBox.Size = New System.Drawing.Size(13, 28)
        Me.NCovConfirmedCountBox.TabIndex = 12
        Me.NCovConfirmedCountBox.Text = "0"
        '
        'NCovSuspectedCountBox
        '
        Me.NCovSuspectedCountBox.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovSuspectedCountBox.Appearance.Font = New System.Drawing.Font("微软雅黑", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSuspectedCountBox.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NCovSuspectedCountBox.Appearance.Options.UseBackColor = True
        Me.NCovSuspectedCountBox.Appearance.Options.UseFont = True
        Me.NCovSuspectedCountBox.Appearance.Options.UseForeColor = True
        Me.NCovSuspectedCountBox.Location = New System.Drawing.Point(626, 182)
        Me.NCovSuspectedCountBox.Name = "NCovSuspectedCountBox"
        Me.NCovSuspectedCountBox.Size = New System.Drawing.Size(13, 28)
        Me.NCovSuspectedCountBox.TabIndex = 12
        Me.NCovSuspectedCountBox.Text = "0"
        '
        'NCovCuredCountBox
        '
        Me.NCovCuredCountBox.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovCuredCountBox.Appearance.Font = New System.Drawing.Font("微软雅黑", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovCuredCountBox.Appearance.ForeColor = System.Drawing.Color.Green
        Me.NCovCuredCountBox.Appearance.Options.UseBackColor = True
        Me.NCovCuredCountBox.Appearance.Options.UseFont = True
        Me.NCovCuredCountBox.Appearance.Options.UseForeColor = True
        Me.NCovCuredCountBox.Location = New System.Drawing.Point(796, 182)
        Me.NCovCuredCountBox.Name = "NCovCuredCountBox"
        Me.NCovCuredCountBox.Size = New System.Drawing.Size(13, 28)
        Me.NCovCuredCountBox.TabIndex = 12
        Me.NCovCuredCountBox.Text = "0"
        '
        'NCovDeadCountBox
        '
        Me.NCovDeadCountBox.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovDeadCountBox.Appearance.Font = New System.Drawing.Font("微软雅黑", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovDeadCountBox.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.NCovDeadCountBox.Appearance.Options.UseBackColor = True
        Me.NCovDeadCountBox.Appearance.Options.UseFont = True
        Me.NCovDeadCountBox.Appearance.Options.UseForeColor = True
        Me.NCovDeadCountBox.Location = New System.Drawing.Point(796, 216)
        Me.NCovDeadCountBox.Name = "NCovDeadCountBox"
        Me.NCovDeadCountBox.Size = New System.Drawing.Size(13, 28)
        Me.NCovDeadCountBox.TabIndex = 12
        Me.NCovDeadCountBox.Text = "0"
        '
        'NCovCuredPercentLbl
        '
        Me.NCovCuredPercentLbl.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovCuredPercentLbl.Appearance.Font = New System.Drawing.Font("微软雅黑", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovCuredPercentLbl.Appearance.Options.UseBackColor = True
        Me.NCovCuredPercentLbl.Appearance.Options.UseFont = True
        Me.NCovCuredPercentLbl.Location = New System.Drawing.Point(939, 182)
        Me.NCovCuredPercentLbl.Name = "NCovCuredPercentLbl"
        Me.NCovCuredPercentLbl.Size = New System.Drawing.Size(84, 28)
        Me.NCovCuredPercentLbl.TabIndex = 12
        Me.NCovCuredPercentLbl.Text = "治愈率："
        '
        'NCovCuredPercentBox
        '
        Me.NCovCuredPercentBox.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovCuredPercentBox.Appearance.Font = New System.Drawing.Font("微软雅黑", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovCuredPercentBox.Appearance.ForeColor = System.Drawing.Color.Green
        Me.NCovCuredPercentBox.Appearance.Options.UseBackColor = True
        Me.NCovCuredPercentBox.Appearance.Options.UseFont = True
        Me.NCovCuredPercentBox.Appearance.Options.UseForeColor = True
        Me.NCovCuredPercentBox.Location = New System.Drawing.Point(1019, 182)
        Me.NCovCuredPercentBox.Name = "NCovCuredPercentBox"
        Me.NCovCuredPercentBox.Size = New System.Drawing.Size(33, 28)
        Me.NCovCuredPercentBox.TabIndex = 12
        Me.NCovCuredPercentBox.Text = "0%"
        '
        'NCovDeadPercentLbl
        '
        Me.NCovDeadPercentLbl.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovDeadPercentLbl.Appearance.Font = New System.Drawing.Font("微软雅黑", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovDeadPercentLbl.Appearance.Options.UseBackColor = True
        Me.NCovDeadPercentLbl.Appearance.Options.UseFont = True
        Me.NCovDeadPercentLbl.Location = New System.Drawing.Point(939, 216)
        Me.NCovDeadPercentLbl.Name = "NCovDeadPercentLbl"
        Me.NCovDeadPercentLbl.Size = New System.Drawing.Size(84, 28)
        Me.NCovDeadPercentLbl.TabIndex = 12
        Me.NCovDeadPercentLbl.Text = "死亡率："
        '
        'NCovDeadPercentBox
        '
        Me.NCovDeadPercentBox.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovDeadPercentBox.Appearance.Font = New System.Drawing.Font("微软雅黑", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovDeadPercentBox.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.NCovDeadPercentBox.Appearance.Options.UseBackColor = True
        Me.NCovDeadPercentBox.Appearance.Options.UseFont = True
        Me.NCovDeadPercentBox.Appearance.Options.UseForeColor = True
        Me.NCovDeadPercentBox.Location = New System.Drawing.Point(1019, 216)
        Me.NCovDeadPercentBox.Name = "NCovDeadPercentBox"
        Me.NCovDeadPercentBox.Size = New System.Drawing.Size(33, 28)
        Me.NCovDeadPercentBox.TabIndex = 12
        Me.NCovDeadPercentBox.Text = "0%"
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1264, 721)
        Me.Controls.Add(Me.MainPanelBox)
        Me.Controls.Add(Me.TitlePanelBox)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "MainForm"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "新型肺炎疫情实时动态查询 V1.0    BY： devuser"
        CType(Me.BarBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TitlePanelBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TitlePanelBox.ResumeLayout(False)
        Me.TitlePanelBox.PerformLayout()
        CType(Me.ImageLs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPanelBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainPanelBox.ResumeLayout(False)
        CType(Me.NCovPageGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NCovPageGroup.ResumeLayout(False)
        Me.NCovTab.ResumeLayout(False)
        Me.NCovTab.PerformLayout()
        CType(Me.NCovImageBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NCovNewsTree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NCovCityTab.ResumeLayout(False)
        CType(Me.NCovCityTree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkBoxEdit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NCovSameTab.ResumeLayout(False)
        Me.NCovSameTab.PerformLayout()
        CType(Me.NCovSameArriveBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NCovSameNoBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NCovSameTypeBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NCovSameTree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NCovRumourTab.ResumeLayout(False)
        Me.NCovRumourTab.PerformLayout()
        CType(Me.NCovRumourTree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NCovRumourTitleBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NewImageBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
