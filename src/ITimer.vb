''' <summary>
''' Lets the open form receive the countdown value on each modTimer tick.
''' </summary>
Public Interface ITimer
    Sub FormTimerEvent(ByVal int As Integer)
End Interface
