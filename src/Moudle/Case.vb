' Declares a plain data holder for one regional case record, with every field, counts and
' timestamps included, kept as a String.
Namespace Moudle
''' <summary>
''' 病例信息
''' </summary>
Public Class [Case]


    Property id As String

    Property createTime As String

    Property modifyTime As String

    Property tags As String
    Property countryType As String
    Property provinceId As String

    Property provinceName As String

    Property provinceShortName As String

    Property cityName As String

    ''' <summary>
    ''' Stored as text, so comparisons sort by characters unless parsed first.
    ''' </summary>
    Property confirmedCount As String

    Property suspectedCount As String

    Property curedCount As String

    Property deadCount As String

    Property comment As String

    Property sort As String

    Property [operator] As String

End Class
End Namespace
