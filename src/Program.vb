' Starts the WinForms application by applying DevExpress skinning and visual-style settings. It
' then allows only one running instance through a Mutex named after the entry assembly. The first
' instance runs MainForm while holding the mutex, and a later one shows an information message and
' exits.
Imports DevExpress.Skins
Imports DevExpress.UserSkins
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors
Imports Utility.Log
Imports System.Threading
Imports System.Reflection
Friend NotInheritable Class Program
    Private Sub New()
    End Sub

    ''' <summary>
    ''' 应用程序的主入口点。
    ''' </summary>
    <STAThread()>
    Public Shared Sub Main()
        '单例模式
        SkinManager.EnableFormSkins()
        BonusSkins.Register()
        UserLookAndFeel.Default.SetSkinStyle("DevExpress Style")
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)
        Dim createdNew As Boolean
        Dim mutexName As String
        ' The full name includes the version, so builds with different versions do not block each
        ' other.
        mutexName = System.Reflection.Assembly.GetEntryAssembly().FullName
        '要检测的互斥体名称
        Using mut As New Mutex(False, mutexName, createdNew)
            ' createdNew is True only when this process created the mutex; a running copy already owns it.
            If createdNew Then
                Application.Run(New MainForm)
            Else
                IM_Log.Showlog("另一个程序已在进行", MsgType.Information)
                Application.Exit()
            End If
        End Using

    End Sub

End Class
