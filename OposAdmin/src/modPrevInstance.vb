Module modPrevInstance

    Private Const GW_HWNDPREV As Short = 3
    Private Declare Function OpenIcon Lib "user32" (ByVal hwnd As Integer) As Integer
    Private Declare Function FindWindow Lib "user32" Alias "FindWindowA" (ByVal lpClassName As String, ByVal lpWindowName As String) As Integer
    Private Declare Function GetWindow Lib "user32" (ByVal hwnd As Integer, ByVal wCmd As Integer) As Integer
    Private Declare Function SetForegroundWindow Lib "user32" (ByVal hwnd As Integer) As Integer

    ''' <summary>
    ''' If no window is found, this does nothing and this instance keeps running. Otherwise it
    ''' restores and focuses that window, then End stops this process at once.
    ''' </summary>
    Public Sub ActivatePrevInstance()

        Dim AppName As String = My.Application.Info.Title
        Dim ret As Integer

        Dim hwnd As Integer

        'find the previous instance of the application
        'VB4
        hwnd = FindWindow("ThunderRTMain", AppName)
        ' The class names are tried in order, and the first match wins.
        If (hwnd = 0) Then
            'VB5
            hwnd = FindWindow("ThunderRT5Main", AppName)
        End If

        If (hwnd = 0) Then
            'VB6
            hwnd = FindWindow("ThunderRT6Main", AppName)
        End If

        If (hwnd = 0) Then
            'failure, just exit
            Exit Sub
        End If


        'get the hWnd of the owned window (since the app is invisible, with a visible owned window,
        'we need to get that)
        hwnd = GetWindow(hwnd, GW_HWNDPREV)

        'restore the window in case it is minimized
        ret = OpenIcon(hwnd)

        'bring previous instance to the foreground
        ret = SetForegroundWindow(hwnd)

        'now kill this instance
        End

    End Sub

End Module
