' Stand-in for DevExpress's editors (form, message box, label, button, panel, picture, button edit,
' image combo box), built on the System.Windows.Forms controls.
Imports System.Collections.ObjectModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace XtraEditors
    ''' <summary>
    ''' This is a plain Form with no skin. DevExpress's XtraForm paints its title bar and border
    ''' with the active skin.
    ''' </summary>
    Public Class XtraForm
        Inherits Form
    End Class

    Public NotInheritable Class XtraMessageBox
        ''' <summary>
        ''' Shows a modal message box and returns the button that the user picked.
        ''' </summary>
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon, allowHtmlText As DefaultBoolean) As DialogResult
            ' allowHtmlText is ignored, so any HTML tags appear as plain text. DevExpress's
            ' XtraMessageBox formats them when the argument is True.
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function
    End Class

    Public Enum ImageAlignToText
        LeftCenter
    End Enum

    Public Class LabelControl
        Inherits Label

        Public Sub New()
            AutoSize = True
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property ImageAlignToText As ImageAlignToText

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            ' Appearance is copied only once, when the handle is created, so later changes to it
            ' have no effect. DevExpress applies appearance changes at once.
            Appearance.ApplyTo(Me)
            MyBase.OnHandleCreated(e)
        End Sub
    End Class

    Public Class SimpleButton
        Inherits Button

        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property AllowFocus As Boolean = True
        Public Property ToolTip As String

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            Appearance.ApplyTo(Me)
            MyBase.OnHandleCreated(e)
        End Sub
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' A picture box whose EditValue is its picture.
    ''' </summary>
    Public Class PictureEdit
        Inherits PictureBox

        Public ReadOnly Property Properties As New RepositoryItemPictureEdit With {.Owner = Me}

        Public Property EditValue As Object
            Get
                Return Image
            End Get
            Set(value As Object)
                Image = TryCast(value, Image)
            End Set
        End Property

        ''' <summary>
        ''' Downloads the picture at url on a pool thread, then shows it on the thread that asked for it; a
        ''' load that fails leaves the picture as it was.
        ''' </summary>
        Public Shadows Sub LoadAsync(url As String)
            Dim caller = Threading.SynchronizationContext.Current
            Threading.Tasks.Task.Run(
                Sub()
                    Dim data As Byte()
                    Try
                        Using client As New Net.WebClient()
                            data = client.DownloadData(url)
                        End Using
                    Catch ex As Net.WebException
                        Return
                    End Try
                    Dim show As Threading.SendOrPostCallback = Sub(state) Image = Image.FromStream(New IO.MemoryStream(data))
                    If caller Is Nothing Then show(Nothing) Else caller.Post(show, Nothing)
                End Sub)
        End Sub
    End Class

    ''' <summary>
    ''' A text box with the buttons of Properties.Buttons at its right; a click on one raises ButtonClick.
    ''' </summary>
    Public Class ButtonEdit
        Inherits UserControl

        Private ReadOnly box As New TextBox With {.Dock = DockStyle.Fill}

        Public Event ButtonClick(sender As Object, e As ButtonPressedEventArgs)

        Public Sub New()
            Controls.Add(box)
        End Sub

        Public ReadOnly Property Properties As New RepositoryItemButtonEdit With {.Owner = Me}

        Public Overrides Property Text As String
            Get
                Return box.Text
            End Get
            Set(value As String)
                box.Text = value
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Return box.Text
            End Get
            Set(value As Object)
                box.Text = Convert.ToString(value)
            End Set
        End Property

        Friend Sub AddButton(button As EditorButton)
            ' Every button shows "…" whatever its Kind. In DevExpress the Kind picks the glyph,
            ' for example a drop-down arrow for Combo.
            Dim shown As New Button With {.Text = "…", .Dock = DockStyle.Right, .Width = 28}
            AddHandler shown.Click, Sub() RaiseEvent ButtonClick(Me, New ButtonPressedEventArgs(button))
            Controls.Add(shown)
        End Sub
    End Class

    ''' <summary>
    ''' A drop-down list of Properties.Items showing their descriptions; EditValue is the selected item's value.
    ''' </summary>
    Public Class ImageComboBoxEdit
        Inherits ComboBox

        Private value As Object

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
        End Sub

        Public ReadOnly Property Properties As New RepositoryItemImageComboBox With {.Owner = Me}

        Public Property EditValue As Object
            Get
                Dim item = TryCast(SelectedItem, ImageComboBoxItem)
                Return If(item Is Nothing, value, item.Value)
            End Get
            Set(value As Object)
                ' The value is only stored; no list item is selected. The getter returns this
                ' stored value only while no item is selected. DevExpress's ImageComboBoxEdit
                ' selects the item whose Value matches.
                Me.value = value
            End Set
        End Property
    End Class

    Friend Class ImageComboBoxItem
        Friend Description As String
        Friend Value As Object
        Friend ImageIndex As Integer

        Public Overrides Function ToString() As String
            Return Description
        End Function
    End Class
End Namespace

Namespace XtraEditors.Controls
    Public Enum BorderStyles
        NoBorder
    End Enum

    Public Enum ButtonPredefines
        Combo
        Ellipsis = 2
    End Enum

    Public Enum CameraMenuItemVisibility
        Auto
    End Enum

    Public Enum PictureSizeMode
        Stretch
    End Enum

    Public Class EditorButton
        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        Public ReadOnly Property Kind As ButtonPredefines
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs

        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub

        Public ReadOnly Property Button As EditorButton
    End Class

    Public Class ImageComboBoxItemCollection
        Private ReadOnly owner As ComboBox

        Friend Sub New(owner As ComboBox)
            Me.owner = owner
        End Sub

        Public Sub Clear()
            owner.Items.Clear()
        End Sub

        Public Sub Add(description As String, value As Object, imageIndex As Integer)
            owner.Items.Add(New ImageComboBoxItem With {.Description = description, .Value = value, .ImageIndex = imageIndex})
        End Sub
    End Class
End Namespace

Namespace XtraEditors.Repository
    ''' <summary>
    ''' The settings of an editor; EndInit applies its appearance to the editor that owns it.
    ''' </summary>
    Public Class RepositoryItem
        Implements ISupportInitialize

        Friend Owner As Control
        Public Property Name As String
        Public Property AutoHeight As Boolean = True
        Public Property AllowFocused As Boolean = True
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject
        Public ReadOnly Property AppearanceFocused As New AppearanceObject
        Public ReadOnly Property AppearanceReadOnly As New AppearanceObject

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Overridable Sub EndInit() Implements ISupportInitialize.EndInit
            ' Only Appearance is applied. AppearanceDisabled, AppearanceFocused and
            ' AppearanceReadOnly never take effect here, while DevExpress uses them in those
            ' editor states.
            If Owner IsNot Nothing Then Appearance.ApplyTo(Owner)
        End Sub
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem

        Public Property BorderStyle As BorderStyles
        Public Property [ReadOnly] As Boolean
        Public Property ShowCameraMenuItem As CameraMenuItemVisibility
        Public Property ShowMenu As Boolean = True
        Public Property SizeMode As PictureSizeMode

        Public Overrides Sub EndInit()
            MyBase.EndInit()
            CType(Owner, PictureBox).SizeMode = If(SizeMode = PictureSizeMode.Stretch, PictureBoxSizeMode.StretchImage, PictureBoxSizeMode.Normal)
        End Sub
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItem

        Public ReadOnly Property Buttons As New List(Of EditorButton)

        Public Overrides Sub EndInit()
            MyBase.EndInit()
            Dim edit = TryCast(Owner, ButtonEdit)
            If edit IsNot Nothing Then Buttons.ForEach(AddressOf edit.AddButton)
        End Sub
    End Class

    Public Class RepositoryItemImageComboBox
        Inherits RepositoryItemButtonEdit

        Private itemList As ImageComboBoxItemCollection

        Public ReadOnly Property AppearanceDropDown As New AppearanceObject
        Public Property DropDownItemHeight As Integer

        Public ReadOnly Property Items As ImageComboBoxItemCollection
            Get
                If itemList Is Nothing Then itemList = New ImageComboBoxItemCollection(CType(Owner, ComboBox))
                Return itemList
            End Get
        End Property
    End Class
End Namespace
