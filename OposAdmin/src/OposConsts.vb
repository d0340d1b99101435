Friend Module OposKbd

    'EventTypes
    Public Const KbdEtDown As Integer = 1         'Key down event
    Public Const KbdEtDownUp As Integer = 2         'Key down and up (complete) event


    ''' <summary>
    ''' Same values 1 and 2 as the event types above; compare only within one group.
    ''' </summary>
    Public Const KbdKetKeydown As Integer = 1          'Key down event
    Public Const KbdKetKeyup As Integer = 2          'Key up event

End Module

''' <summary>
''' 0 matches any position; actual key positions are 1 to 3.
''' </summary>
Friend Module OposLock
    'Key locks
    Public Const LockKpAny As Integer = 0         'Action for any position
    Public Const LockKpLock As Integer = 1         'The lock key is locked.
    Public Const LockKpNorm As Integer = 2         'The lock key is normal (unlocked).
    Public Const LockKpSupr As Integer = 3         'The lock key is in the supervisor mode (shift locked).

End Module
