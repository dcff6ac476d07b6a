' Stand-in for DevExpress's TreeList, built on a System.Windows.Forms ListView that shows the expanded
' rows of the tree; the export to .xlsx is handed to ClosedXML.
Imports System.Collections.ObjectModel
Imports ClosedXML.Excel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraTreeList.Nodes

Namespace XtraTreeList
    Public Enum DrawFocusRectStyle
        None
    End Enum

    Public Enum LineStyle
        Solid
    End Enum

    Public Enum ShowButtonModeEnum
        ShowForFocusedRow
    End Enum

    Public Enum TreeListAnimationType
        AnimateAllContent
    End Enum

    Public Enum TreeListViewStyle
        TreeView
    End Enum

    Public Class NodeEventArgs
        Inherits EventArgs

        Public Sub New(node As TreeListNode)
            Me.Node = node
        End Sub

        Public ReadOnly Property Node As TreeListNode
    End Class

    Public Class TreeListAppearance
        Public ReadOnly Property FocusedRow As New AppearanceObject
    End Class

    Public Class TreeListOptionsBehavior
        Public Property AutoNodeHeight As Boolean
        Public Property Editable As Boolean
    End Class

    Public Class TreeListOptionsClipboard
        Public Property AllowCopy As DefaultBoolean
    End Class

    Public Class TreeListOptionsFind
        Public Property ExpandNodesOnIncrementalSearch As Boolean
    End Class

    Public Class TreeListOptionsPrint
        Public Property AutoRowHeight As Boolean
        Public Property AutoWidth As Boolean
        Public Property PrintAllNodes As Boolean
        Public Property PrintReportFooter As Boolean
        Public Property PrintTree As Boolean
        Public Property ShowPrintExportProgress As Boolean
        Public Property UsePrintStyles As Boolean
    End Class

    Public Class TreeListOptionsSelection
        Public Property EnableAppearanceFocusedCell As Boolean
        Public Property EnableAppearanceFocusedRow As Boolean
        Public Property InvertSelection As Boolean
        Public Property MultiSelect As Boolean
        Public Property UseIndicatorForSelection As Boolean
    End Class

    Public Class TreeListOptionsView
        Public Property AnimationType As TreeListAnimationType
        Public Property FocusRectStyle As DrawFocusRectStyle
        Public Property ShowIndentAsRowStyle As Boolean
        Public Property ShowTreeLines As DefaultBoolean
        Public Property TreeLineStyle As LineStyle
    End Class

    ''' <summary>
    ''' A tree of rows under columns. A column's index in Columns is the index into each node's values;
    ''' the columns with Visible set are shown, ordered by VisibleIndex. A double-click on a row with
    ''' children expands or collapses it.
    ''' </summary>
    Public Class TreeList
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly view As New ListView With {.View = System.Windows.Forms.View.Details, .FullRowSelect = True, .HideSelection = False, .MultiSelect = False, .Dock = DockStyle.Fill}
        Private loadDepth As Integer
        Private drawing As Boolean

        Public Event AfterCheckNode(sender As Object, e As NodeEventArgs)

        Public Sub New()
            Nodes = New TreeListNodes(Me)
            Controls.Add(view)
            AddHandler view.DoubleClick, AddressOf View_DoubleClick
            AddHandler view.ItemChecked, AddressOf View_ItemChecked
        End Sub

        Public ReadOnly Property Appearance As New TreeListAppearance
        Public Property CaptionHeight As Integer
        Public Property ColumnPanelRowHeight As Integer
        Public ReadOnly Property Columns As New List(Of TreeListColumn)
        Public Property HorzScrollStep As Integer
        Public ReadOnly Property Nodes As TreeListNodes
        Public ReadOnly Property OptionsBehavior As New TreeListOptionsBehavior
        Public ReadOnly Property OptionsClipboard As New TreeListOptionsClipboard
        Public ReadOnly Property OptionsFind As New TreeListOptionsFind
        Public ReadOnly Property OptionsPrint As New TreeListOptionsPrint
        Public ReadOnly Property OptionsSelection As New TreeListOptionsSelection
        Public ReadOnly Property OptionsView As New TreeListOptionsView
        Public ReadOnly Property RepositoryItems As New List(Of RepositoryItem)
        Public Property RootValue As Object
        Public Property RowHeight As Integer
        Public Property ShowButtonMode As ShowButtonModeEnum
        Public Property TreeLevelWidth As Integer
        Public Property ViewStyle As TreeListViewStyle

        ''' <summary>
        ''' The row that the user selected, or Nothing.
        ''' </summary>
        Public ReadOnly Property FocusedNode As TreeListNode
            Get
                ' Here the node is read-only and comes from the ListView's selection. DevExpress's
                ' TreeList.FocusedNode can also be set to move the focus.
                If view.SelectedItems.Count = 0 Then Return Nothing
                Return CType(view.SelectedItems(0).Tag, TreeListNode)
            End Get
        End Property

        ''' <summary>
        ''' Adds a node with these values under parent, or at the root when parent is Nothing.
        ''' </summary>
        Public Function AppendNode(values As Object(), parent As TreeListNode) As TreeListNode
            Dim node As New TreeListNode(Me, parent, values)
            If parent Is Nothing Then Nodes.Add(node) Else parent.Nodes.Add(node)
            ShowRows()
            Return node
        End Function

        Public Sub BeginUnboundLoad()
            loadDepth += 1
        End Sub

        Public Sub EndUnboundLoad()
            loadDepth -= 1
            ShowRows()
        End Sub

        ''' <summary>
        ''' Expands the nodes of levels 0 to level.
        ''' </summary>
        Public Sub ExpandToLevel(level As Integer)
            For Each node In AllNodes(Nodes)
                If node.Level <= level Then node.Expanded = True
            Next
            ShowRows()
        End Sub

        ''' <summary>
        ''' Writes the tree to an .xlsx workbook: the shown columns' captions, then a row for each node,
        ''' parents before their children, whether expanded or not.
        ''' </summary>
        Public Sub ExportToXlsx(path As String)
            Dim file = IO.Path.GetFullPath(path.Replace("\"c, IO.Path.DirectorySeparatorChar))
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(file))
            Dim shown = ShownColumns()
            Using book As New XLWorkbook()
                Dim sheet = book.Worksheets.Add("Sheet1")
                For i = 0 To shown.Count - 1
                    sheet.Cell(1, i + 1).Value = shown(i).Caption
                Next
                Dim row = 1
                For Each node In AllNodes(Nodes)
                    row += 1
                    For i = 0 To shown.Count - 1
                        sheet.Cell(row, i + 1).Value = XLCellValue.FromObject(node.GetValue(Columns.IndexOf(shown(i))))
                    Next
                Next
                book.SaveAs(file)
            End Using
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            loadDepth += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            EndUnboundLoad()
        End Sub

        Private Function ShownColumns() As List(Of TreeListColumn)
            Return Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex).ToList()
        End Function

        Private Shared Iterator Function AllNodes(nodes As TreeListNodes) As IEnumerable(Of TreeListNode)
            For Each node In nodes
                Yield node
                For Each child In AllNodes(node.Nodes)
                    Yield child
                Next
            Next
        End Function

        ''' <summary>
        ''' Lists the rows again: every root node, and the children of each expanded node, the first shown
        ''' column indented by level with + or − before a node that has children.
        ''' </summary>
        Friend Sub ShowRows()
            If loadDepth > 0 Then Return
            Dim focused = FocusedNode
            Dim shown = ShownColumns()
            drawing = True
            view.BeginUpdate()
            view.Items.Clear()
            view.Columns.Clear()
            For Each column In shown
                ' Only each column's Caption and Width are used. AppearanceCell, AppearanceHeader,
                ' OptionsColumn and OptionsFilter have no effect, and neither do the tree's
                ' OptionsView, OptionsSelection or RowHeight settings.
                view.Columns.Add(column.Caption, column.Width)
            Next
            AddRows(Nodes, shown)
            For Each item As ListViewItem In view.Items
                item.Selected = item.Tag Is focused
            Next
            view.EndUpdate()
            drawing = False
        End Sub

        Private Sub AddRows(nodes As TreeListNodes, shown As List(Of TreeListColumn))
            For Each node In nodes
                Dim cells = shown.Select(Function(c) Convert.ToString(node.GetValue(Columns.IndexOf(c)))).ToArray()
                If cells.Length = 0 Then Return
                Dim sign = If(node.Nodes.Count = 0, "   ", If(node.Expanded, "− ", "+ "))
                ' Depth is shown as four spaces for each level, with a + or − mark in the first
                ' cell. DevExpress instead draws tree lines and expand buttons, which can be
                ' clicked on their own.
                cells(0) = New String(" "c, node.Level * 4) & sign & cells(0)
                view.Items.Add(New ListViewItem(cells) With {.Tag = node, .Checked = node.Checked})
                If node.Expanded Then AddRows(node.Nodes, shown)
            Next
        End Sub

        Private Sub View_DoubleClick(sender As Object, e As EventArgs)
            Dim node = FocusedNode
            If node IsNot Nothing AndAlso node.Nodes.Count > 0 Then
                node.Expanded = Not node.Expanded
                ShowRows()
            End If
            OnDoubleClick(e)
        End Sub

        Private Sub View_ItemChecked(sender As Object, e As ItemCheckedEventArgs)
            If drawing Then Return
            Dim node = CType(e.Item.Tag, TreeListNode)
            node.Checked = e.Item.Checked
            RaiseEvent AfterCheckNode(Me, New NodeEventArgs(node))
        End Sub
    End Class
End Namespace

Namespace XtraTreeList.Columns
    Public Class TreeListColumnOptions
        Public Property AllowEdit As Boolean = True
        Public Property AllowFocus As Boolean = True
        Public Property AllowMove As Boolean = True
        Public Property AllowMoveToCustomizationForm As Boolean = True
        Public Property AllowSize As Boolean = True
        Public Property AllowSort As Boolean = True
        Public Property ShowInCustomizationForm As Boolean = True
    End Class

    Public Class TreeListColumnFilterOptions
        Public Property AllowAutoFilter As Boolean = True
        Public Property AllowFilter As Boolean = True
    End Class

    Public Class TreeListColumn
        Public ReadOnly Property AppearanceCell As New AppearanceObject
        Public ReadOnly Property AppearanceHeader As New AppearanceObject
        Public Property Caption As String
        Public Property FieldName As String
        Public Property Name As String
        Public ReadOnly Property OptionsColumn As New TreeListColumnOptions
        Public ReadOnly Property OptionsFilter As New TreeListColumnFilterOptions
        ''' <summary>
        ''' Visible and VisibleIndex are independent here, so a Visible column left at −1 sorts
        ''' before the others. In DevExpress, setting either of them updates the other.
        ''' </summary>
        Public Property Visible As Boolean
        Public Property VisibleIndex As Integer = -1
        Public Property Width As Integer = 75
    End Class
End Namespace

Namespace XtraTreeList.Nodes
    ''' <summary>
    ''' One row of a TreeList: its values by column index and its child nodes.
    ''' </summary>
    Public Class TreeListNode
        Private ReadOnly tree As TreeList
        Private ReadOnly parent As TreeListNode
        Private values As Object()
        ''' <summary>
        ''' Here Expanded is a Friend field, and a change to it shows only after the rows are listed
        ''' again. DevExpress's TreeListNode has a public Expanded property that redraws the tree at
        ''' once.
        ''' </summary>
        Friend Expanded As Boolean

        Friend Sub New(tree As TreeList, parent As TreeListNode, values As Object())
            Me.tree = tree
            Me.parent = parent
            Me.values = CType(values.Clone(), Object())
            Nodes = New TreeListNodes(tree)
        End Sub

        Public Property Checked As Boolean
        ''' <summary>
        ''' Adding to this collection directly does not list the rows again; only AppendNode and
        ''' Clear do. DevExpress's node collection updates the view on every change.
        ''' </summary>
        Public ReadOnly Property Nodes As TreeListNodes

        Friend ReadOnly Property Level As Integer
            Get
                Return If(parent Is Nothing, 0, parent.Level + 1)
            End Get
        End Property

        Public Function GetValue(columnIndex As Integer) As Object
            Return If(columnIndex < values.Length, values(columnIndex), Nothing)
        End Function

        Public Sub SetValue(columnIndex As Integer, value As Object)
            If columnIndex >= values.Length Then ReDim Preserve values(columnIndex)
            values(columnIndex) = value
            tree.ShowRows()
        End Sub
    End Class

    Public Class TreeListNodes
        Inherits Collection(Of TreeListNode)

        Private ReadOnly tree As TreeList

        Friend Sub New(tree As TreeList)
            Me.tree = tree
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            tree.ShowRows()
        End Sub
    End Class
End Namespace
