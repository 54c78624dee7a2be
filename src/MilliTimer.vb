' MilliTimer: the type that Form1 declares WithEvents as mtimer. No code calls a member of it or
' handles an event of it, so it is the class alone.
Friend Class MilliTimer
End Class
