' Stand-in for DevExpress's utility types: appearances, the image collection and the skin calls.
' The skins and the image cache are DevExpress's renderer, so they are plain stand-ins here.
Namespace Utils
    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    Public Enum HorzAlignment
        Center
    End Enum

    Public Enum VertAlignment
        Center
    End Enum

    ''' <summary>
    ''' Colours and font of a control or one of its parts; ApplyTo sets those whose Options.UseX is set.
    ''' </summary>
    Public Class AppearanceObject
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property Font As Font
        Public Property ForeColor As Color
        Public Property ImageIndex As Integer = -1
        Public Property ImageList As Object
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions

        Friend Sub ApplyTo(target As Control)
            If Options.UseFont AndAlso Font IsNot Nothing Then target.Font = Font
            If Options.UseForeColor Then target.ForeColor = ForeColor
            If Options.UseBackColor Then target.BackColor = BackColor
        End Sub
    End Class

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseImageIndex As Boolean
        Public Property UseImageList As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
        Public Property VAlignment As VertAlignment
    End Class

    Public Class ImageCollectionStreamer
    End Class

    ''' <summary>
    ''' Named pictures kept in an ImageList; the designer inserts them in index order.
    ''' </summary>
    Public Class ImageCollection
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly list As New ImageList

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property ImageSize As Size
            Get
                Return list.ImageSize
            End Get
            Set(value As Size)
                list.ImageSize = value
            End Set
        End Property

        Public Property ImageStream As ImageCollectionStreamer

        Public ReadOnly Property Images As ImageList.ImageCollection
            Get
                Return list.Images
            End Get
        End Property

        Public Sub InsertGalleryImage(imageName As String, galleryPath As String, image As Image, index As Integer)
            list.Images.Add(imageName, image)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace Images
    ''' <summary>
    ''' DevExpress's gallery of pictures; every path gives a blank placeholder.
    ''' </summary>
    Public Class ImageResourceCache
        Public Shared ReadOnly Property [Default] As New ImageResourceCache

        Public Function GetImage(path As String) As Image
            Return New Bitmap(32, 32)
        End Function
    End Class
End Namespace

Namespace Skins
    Public NotInheritable Class SkinManager
        Public Shared Sub EnableFormSkins()
        End Sub
    End Class
End Namespace

Namespace UserSkins
    Public NotInheritable Class BonusSkins
        Public Shared Sub Register()
        End Sub
    End Class
End Namespace

Namespace LookAndFeel
    Public Class UserLookAndFeel
        Public Shared ReadOnly Property [Default] As New UserLookAndFeel

        Public Sub SetSkinStyle(skinName As String)
        End Sub
    End Class
End Namespace
