''' <summary>
''' Declares Win32 entry points for system beeps and the window system menu, plus constants for the
''' system-command message and a menu separator flag, shared across the program.
''' </summary>
Module API

    '-共用常數
    Public Const WM_SYSCOMMAND = &H112
    Public Const MFT_SEPARATOR = &H800

    '-共用函數
    Public Declare Function MsgBeep Lib "user32.dll" Alias "MessageBeep" (ByVal Beep As Integer) As Integer
    Public Declare Function GetSystemMenu Lib "user32" (ByVal hwnd As Integer, ByVal bRevert As Boolean) As Integer
    Public Declare Function AppendMenu Lib "user32" Alias "AppendMenuA" (ByVal hMenu As Integer, ByVal wFlags As Integer, ByVal wIDNewItem As Integer, ByVal lpNewItem As String) As Integer

End Module
