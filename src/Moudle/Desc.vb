' Declares a plain data holder for an outbreak description, covering source, transmission route,
' image links, summary, totals and free-form remarks, all stored as Strings.
Namespace Moudle
''' <summary>
''' 病例介绍
''' </summary>
Public Class Desc
    Property id As String

    Property createTime As String

    Property modifyTime As String

    Property infectSource As String

    Property passWay As String

    Property imgUrl As String

    Property dailyPic As String

    Property summary As String

    ''' <summary>
    ''' This flag is a String, not a Boolean, so callers must compare its text.
    ''' </summary>
    Property deleted As String

    Property countRemark As String

    Property confirmedCount As String

    Property suspectedCount As String

    Property curedCount As String

    Property deadCount As String

    Property virus As String

    Property remark1 As String

    Property remark2 As String

    Property remark3 As String

    Property remark4 As String

    Property remark5 As String

    Property generalRemark As String

    Property abroadRemark As String

End Class
End Namespace
