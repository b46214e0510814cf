''' <summary>
''' Shows and hides balloon tips on an existing Windows Forms NotifyIcon by calling
''' Shell_NotifyIconA with NIM_MODIFY. The call uses the icon's own window handle and id, both read
''' from private fields by reflection. The constructor attaches a NativeWindow to that same window,
''' so balloon notifications arriving in its messages are raised again as this class's events.
''' HideBalloon goes through the same show path with empty text, and every overload ends in the
''' three-argument ShowBalloon.
''' </summary>
Public Class Balloon

    ''' <summary>
    ''' The values are sent unchanged as dwInfoFlags, so their order matters: NoIcon is 0,
    ''' InformationBalloon 1, ExclamationBalloon 2 and ErrorBalloon 3.
    ''' </summary>
    Public Enum BalloonTypes
        NoIcon
        InformationBalloon
        ExclamationBalloon
        ErrorBalloon
    End Enum

    Private Class APIs

        Public Const WM_USER = &H400&
        Public Const WM_MOUSEMOVE = &H200
        Public Const NIF_INFO = &H10
        Public Const NIM_MODIFY = &H1
        ''' <summary>
        ''' The four balloon notification codes are offsets from WM_USER, and WndProc compares them
        ''' with the message's LParam.
        ''' </summary>
        Public Const NIN_BALLOONSHOW = (WM_USER + 2)
        Public Const NIN_BALLOONHIDE = (WM_USER + 3)
        Public Const NIN_BALLOONTIMEOUT = (WM_USER + 4)
        Public Const NIN_BALLOONUSERCLICK = (WM_USER + 5)

        <Runtime.InteropServices.DllImport("shell32", EntryPoint:="Shell_NotifyIconA", _
         CharSet:=Runtime.InteropServices.CharSet.Auto, SetLastError:=True)> _
        Public Shared Function Shell_NotifyIconA(ByVal dwMessage As Integer, _
               ByRef pnid As NOTIFYICONDATA) As Integer : End Function

        ''' <summary>
        ''' The field order and the fixed string sizes set the unmanaged layout; reordering or
        ''' resizing a field changes what the shell reads.
        ''' </summary>
        Public Structure NOTIFYICONDATA
            Public cbSize As Integer
            Public hwnd As IntPtr
            Public uID As Integer
            Public uFlags As Integer
            Public uCallbackMessage As IntPtr
            Public hIcon As IntPtr
            <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValTStr, _
             SizeConst:=128)> Public szTip As String
            Public dwState As Integer
            Public dwStateMask As Integer
            <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValTStr, _
              SizeConst:=256)> Public szInfo As String
            Public uTimeout As Integer
            <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValTStr, _
            SizeConst:=64)> Public szInfoTitle As String
            Public dwInfoFlags As Integer
        End Structure
    End Class

    Private Class myWindow
        Inherits Windows.Forms.NativeWindow
        Public Event NoResponse()
        Public Event BalloonClicked()
        Public Event BalloonShown()
        Public Event BalloonHidden()

        Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
            ' The match is on LParam alone, so a message of any id whose LParam equals one of
            ' these codes raises the event.
            Select Case m.LParam.ToInt32
                Case APIs.NIN_BALLOONHIDE
                    RaiseEvent BalloonHidden()
                Case APIs.NIN_BALLOONTIMEOUT
                    RaiseEvent NoResponse()
                Case APIs.NIN_BALLOONSHOW
                    RaiseEvent BalloonShown()
                Case APIs.NIN_BALLOONUSERCLICK
                    RaiseEvent BalloonClicked()
            End Select
            ' Every message still reaches the base WndProc, so the NotifyIcon's own handling of
            ' its window goes on as before.
            MyBase.WndProc(m)
        End Sub
    End Class

    Public NotifyIcon As Windows.Forms.NotifyIcon
    Public BalloonText As String = "Sample Text"
    Public BalloonTitle As String = "Sample Title"
    Public BalloonType As BalloonTypes = BalloonTypes.InformationBalloon
    Public Event NoResponse()
    Public Event BalloonShown()
    Public Event BalloonHidden()
    Public Event BalloonClicked()
    ''' <summary>
    ''' Wnd lives as long as this object; the WithEvents handlers at the end forward its events to
    ''' callers.
    ''' </summary>
    Private WithEvents Wnd As New myWindow

    Public Sub New(ByVal NI As Windows.Forms.NotifyIcon)
        Me.NotifyIcon = NI
        ' NotifyIcon does not expose its window, so the private "window" field is read by
        ' reflection; its Handle is read late-bound, as that field is a NativeWindow on .NET
        ' Framework and a Form under Mono. If the field is absent, this line throws.
        Wnd.AssignHandle(NI.GetType.GetField("window", (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance)).GetValue(NI).Handle)
    End Sub

    Public Sub ShowBalloon(ByVal Title As String, ByVal Text As String, ByVal blnType As BalloonTypes)
        Dim ni As New APIs.NOTIFYICONDATA

        ' cbSize is taken from the marshalled size of this structure, so it follows any change to
        ' the field layout.
        ni.cbSize = Runtime.InteropServices.Marshal.SizeOf(ni)
        ' uID and hwnd must be the same pair the NotifyIcon registered with, or NIM_MODIFY targets
        ' no icon. Mono's NotifyIcon has no "id" field, and its icon then goes as 0.
        ni.uID = CType(NotifyIcon.GetType.GetField("id", (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance))?.GetValue(NotifyIcon), Integer)
        ni.hwnd = NotifyIcon.GetType.GetField("window", (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance)).GetValue(NotifyIcon).Handle
        ni.szInfo = Text
        ni.szInfoTitle = Title
        ni.uCallbackMessage = New IntPtr(APIs.WM_MOUSEMOVE)
        ' Only NIF_INFO is set, so the shell applies just the balloon fields, and the icon, tip
        ' and callback stay as NotifyIcon registered them.
        ni.uFlags = APIs.NIF_INFO
        ni.dwInfoFlags = blnType
        ni.uTimeout = 5
        APIs.Shell_NotifyIconA(APIs.NIM_MODIFY, ni)

    End Sub

    Public Sub ShowBalloon(ByVal Title As String, ByVal Text As String)
        ' The balloon type falls back to the BalloonType field.
        ShowBalloon(Title, Text, BalloonType)
    End Sub

    Public Sub ShowBalloon()
        ShowBalloon(BalloonTitle, BalloonText, BalloonType)
    End Sub

    Public Sub HideBalloon()
        ' An empty title and text go through the same NIM_MODIFY call, which clears the shown
        ' balloon.
        ShowBalloon("", "")
    End Sub

    ''' <summary>
    ''' The four handlers below only pass the private window's events on, so callers subscribe on
    ''' Balloon itself.
    ''' </summary>
    Private Sub Wnd_BalloonClicked() Handles Wnd.BalloonClicked
        RaiseEvent BalloonClicked()
    End Sub

    Private Sub Wnd_BalloonHidden() Handles Wnd.BalloonHidden
        RaiseEvent BalloonHidden()
    End Sub

    Private Sub Wnd_BalloonShown() Handles Wnd.BalloonShown
        RaiseEvent BalloonShown()
    End Sub

    Private Sub Wnd_NoResponse() Handles Wnd.NoResponse
        RaiseEvent NoResponse()
    End Sub

End Class
