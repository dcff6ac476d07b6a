' Stand-in for DevExpress's bars (the status bar of a BarManager) and its tab pane, built on the
' System.Windows.Forms controls.
Imports DevExpress.Utils

Namespace XtraBars
    Public Enum BarCanDockStyle
        Bottom
    End Enum

    Public Enum BarDockStyle
        Bottom
    End Enum

    Public Enum BarItemPaintStyle
        CaptionInMenu
    End Enum

    Public Enum BarStaticItemSize
        None
        Spring
    End Enum

    ''' <summary>
    ''' Holds the bars and items of a form; its StatusBar is drawn by the bottom BarDockControl.
    ''' </summary>
    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property AllowCustomization As Boolean
        Public Property AllowMoveBarOnToolbar As Boolean
        Public Property AllowQuickCustomization As Boolean
        Public Property AllowShowToolbarsPopup As Boolean
        Public ReadOnly Property Bars As New List(Of Bar)
        Public ReadOnly Property DockControls As New List(Of BarDockControl)
        Public Property Form As Control
        Public ReadOnly Property Items As New List(Of BarItem)
        Public Property MaxItemId As Integer
        Public Property StatusBar As Bar

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ' Only items in Items get their Manager here, so a Caption change repaints the bar
            ' only for those items.
            For Each item In Items
                item.Manager = Me
            Next
        End Sub

        Friend Sub Redraw()
            DockControls.ForEach(Sub(c) c.Invalidate())
        End Sub
    End Class

    Public Class BarOptions
        Public Property AllowQuickCustomization As Boolean
        Public Property DrawDragBorder As Boolean
        Public Property UseWholeRow As Boolean
    End Class

    Public Class Bar
        Public Property BarName As String
        Public Property CanDockStyle As BarCanDockStyle
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property DockStyle As BarDockStyle
        Public ReadOnly Property LinksPersistInfo As New List(Of LinkPersistInfo)
        Public ReadOnly Property OptionsBar As New BarOptions
        Public Property Text As String
    End Class

    Public Class LinkPersistInfo
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As BarItem
    End Class

    Public Class BarItem
        Private captionText As String
        Friend Manager As BarManager

        Public Property Id As Integer
        Public Property Name As String

        ''' <summary>
        ''' The shown text; setting it redraws the bar at once.
        ''' </summary>
        Public Property Caption As String
            Get
                Return captionText
            End Get
            Set(value As String)
                captionText = value
                If Manager IsNot Nothing Then Manager.Redraw()
            End Set
        End Property
    End Class

    Public Class BarStaticItem
        Inherits BarItem

        Public Property AutoSize As BarStaticItemSize
        Public Property PaintStyle As BarItemPaintStyle
        Public Property Size As Size
        Public Property Width As Integer
    End Class

    Public Class SkinBarSubItem
        Inherits BarItem
    End Class

    ''' <summary>
    ''' A docked strip of the form; the bottom one draws the captions of the status bar's links from left
    ''' to right, a Spring item taking the width that the others leave.
    ''' </summary>
    Public Class BarDockControl
        Inherits Control

        Public Property Manager As BarManager

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            ' Only the bottom dock control draws, and only the status bar's captions. Other bars
            ' and docks paint nothing, unlike DevExpress, which draws every bar with the active
            ' skin.
            If Manager Is Nothing OrElse Manager.StatusBar Is Nothing OrElse Dock <> DockStyle.Bottom Then Return
            Dim items = Manager.StatusBar.LinksPersistInfo.Select(Function(link) link.Item).ToList()
            ' Each width is the caption's measured width plus 16. BarStaticItem.Width and Size are
            ' ignored, whereas DevExpress uses Width when AutoSize is None.
            Dim widths = items.Select(Function(item) TextRenderer.MeasureText(If(item.Caption, ""), Font).Width + 16).ToList()
            Dim springs = items.Where(AddressOf IsSpring).Count()
            Dim spare = Width - Enumerable.Range(0, items.Count).Where(Function(i) Not IsSpring(items(i))).Sum(Function(i) widths(i))
            Dim x = 0
            For i = 0 To items.Count - 1
                Dim w = If(IsSpring(items(i)), Math.Max(0, spare \ springs), widths(i))
                TextRenderer.DrawText(e.Graphics, items(i).Caption, Font, New Rectangle(x, 0, w, Height), ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.HorizontalCenter)
                x += w
            Next
        End Sub

        Private Shared Function IsSpring(item As BarItem) As Boolean
            Dim staticItem = TryCast(item, BarStaticItem)
            Return staticItem IsNot Nothing AndAlso staticItem.AutoSize = BarStaticItemSize.Spring
        End Function
    End Class
End Namespace

Namespace XtraBars.Navigation
    Public Enum ItemShowMode
        Text
    End Enum

    Public Class PageProperties
        Public Property ShowMode As ItemShowMode
    End Class

    Public Class ButtonAppearances
        Public ReadOnly Property Hovered As New AppearanceObject
        Public ReadOnly Property Normal As New AppearanceObject
        Public ReadOnly Property Pressed As New AppearanceObject
    End Class

    Public Class NavigationPageBase
        Inherits Panel

        Friend ReadOnly TabButton As New Button With {.AutoSize = True, .FlatStyle = FlatStyle.Flat}

        ''' <summary>
        ''' The text of the page's tab.
        ''' </summary>
        Public Property Caption As String
            Get
                Return TabButton.Text
            End Get
            Set(value As String)
                TabButton.Text = value
            End Set
        End Property
    End Class

    Public Class TabNavigationPage
        Inherits NavigationPageBase
    End Class

    ''' <summary>
    ''' A row of tabs, one for each page of Pages, over the selected page; a click on a tab selects its page.
    ''' </summary>
    Public Class TabPane
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly header As New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 31}
        Private selected As NavigationPageBase

        Public Sub New()
            Controls.Add(header)
        End Sub

        Public Property AllowCollapse As DefaultBoolean
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceButton As New ButtonAppearances
        Public ReadOnly Property PageProperties As New PageProperties
        Public ReadOnly Property Pages As New List(Of NavigationPageBase)
        Public Property RegularSize As Size

        Public Property SelectedPage As NavigationPageBase
            Get
                Return selected
            End Get
            Set(value As NavigationPageBase)
                selected = value
                For Each page In Pages
                    page.Visible = page Is value
                    Dim look = If(page Is value, AppearanceButton.Pressed, AppearanceButton.Normal)
                    ' Only ForeColor is taken from the Pressed or Normal look. Hovered is never
                    ' used, unlike DevExpress, which changes a tab's look under the mouse.
                    page.TabButton.ForeColor = If(look.Options.UseForeColor, look.ForeColor, ForeColor)
                Next
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Appearance.ApplyTo(Me)
            ' Tabs are made only for the pages that are in Pages at EndInit. A page added later
            ' gets no tab.
            For Each page In Pages
                Dim shown = page
                page.Dock = DockStyle.Fill
                AppearanceButton.Normal.ApplyTo(page.TabButton)
                AddHandler page.TabButton.Click, Sub() SelectedPage = shown
                header.Controls.Add(page.TabButton)
            Next
            header.SendToBack()
            SelectedPage = selected
        End Sub
    End Class
End Namespace
