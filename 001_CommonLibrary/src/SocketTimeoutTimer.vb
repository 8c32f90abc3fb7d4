Imports System.Timers

Public Class SocketTimeoutTimer
    Inherits Timer
    Public connectionNumber As Integer
    Public Sub New(ByVal Timeout As Double)
        MyBase.New(Timeout)
    End Sub
    Public Sub Restart_timeout()
        ' Stop followed by Start resets the countdown to the full Interval from this moment; Stop
        ' needs brackets because it is a keyword.
        [Stop]() 'restart the timeout from now
        Start()
        Console.WriteLine(Now & " - Reset Timer " & connectionNumber)
    End Sub


End Class
