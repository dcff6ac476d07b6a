''' <summary>
''' Declares user32 entry points and constants for two stateless window effects: moving a window
''' through a WM_SYSCOMMAND move request, and showing or hiding it with an AnimateWindow animation.
''' </summary>
Public Module WinForm
    Declare Function SendMessage Lib "user32" Alias "SendMessageA" _
    (ByVal hwnd As IntPtr, _
    ByVal wMsg As Int32, _
    ByVal wParam As Int32, _
    ByVal lParam As Int32) _
    As Boolean

    Declare Function ReleaseCapture Lib "user32" Alias "ReleaseCapture" () As Boolean

    Public Const WmSyscommand As Integer = &H112
    ''' <summary>
    ''' &amp;HF010&amp; equals 61456, which fits the Int32 wParam of SendMessage even though the
    ''' constant is declared Long.
    ''' </summary>
    Public Const ScMove As Long = &HF010&
    ''' <summary>
    ''' Adding this to ScMove gives &amp;HF012, the move command with the caption hit-test code.
    ''' </summary>
    Public Const Htcaption As Integer = 2

    Public Const AwHorPositive As Integer = &H1                 ' 从左到右打开窗口
    Public Const AwHorNegative As Integer = &H2                 ' 从右到左打开窗口
    Public Const AwVerPositive As Integer = &H4                 ' 从上到下打开窗口
    Public Const AwVerNegative As Integer = &H8                 ' 从下到上打开窗口
    Public Const AwCenter As Integer = &H10                     ' 若使用了AW_HIDE标志，则使窗口向内重叠;若未使用AW_HIDE标志，则使窗口向外扩展
    Public Const AwHide As Integer = &H10000                    ' 隐藏窗口，缺省则显示窗口
    Public Const AwActivate As Integer = &H20000               ' 激活窗口，在使用了AW_HIDE标志后不要使用这个标志
    Public Const AwSlide As Integer = &H40000                   ' 使用滑动类型。缺省则为滚动动画类型。当使用AW_CENTER标志时，这个标志就被忽略
    Public Const AwBlend As Integer = &H80000                   ' 使用淡入淡出效果。只有当hWnd为顶层窗口的时候才可以使用此标志

    ''' <summary>
    ''' dwFlags takes the Aw constants combined with Or, and dwTime is the animation length in
    ''' milliseconds.
    ''' </summary>
    Declare Function AnimateWindow Lib "user32" Alias "AnimateWindow" _
        (ByVal hwnd As System.IntPtr, _
         ByVal dwTime As Integer, _
         ByVal dwFlags As Integer) _
    As Boolean
End Module
