''' <summary>
''' A form that only runs InitializeComponent when it is constructed.
''' </summary>
Public Class ContactUs
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
