' Stand-ins for the OpenNETCF Windows CE pieces that NewClock calls and that can't be had here.
' LargeIntervalTimer is a working timer (on the phone it also woke the device; here there is
' nothing to wake). Notify and Led drove the phone's scheduler and LED/vibrator: here each call
' only writes one line to standard error.
Imports System.Threading

Namespace OpenNETCF.WindowsCE

    ''' <summary>
    ''' Once enabled, raises Tick at FirstEventTime (at once if that is past), then every Interval
    ''' unless OneShot. Disabling it stops it. Tick is raised on a thread-pool thread.
    ''' </summary>
    Public Class LargeIntervalTimer
        ' Keeps enabled timers reachable, so that a timer held only in a local still fires.
        Private Shared ReadOnly Running As New List(Of LargeIntervalTimer)()
        Private _timer As Timer
        Private _enabled As Boolean

        Public Event Tick As EventHandler

        Public Property FirstEventTime As Date
        Public Property Interval As TimeSpan
        Public Property OneShot As Boolean

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                If _timer IsNot Nothing Then _timer.Dispose()
                _timer = Nothing
                _enabled = value
                SyncLock Running
                    Running.Remove(Me)
                    If value Then Running.Add(Me)
                End SyncLock
                If value Then
                    Dim due As TimeSpan = FirstEventTime - Now
                    If due < TimeSpan.Zero Then due = TimeSpan.Zero
                    _timer = New Timer(AddressOf Fire, Nothing, due, If(OneShot, Timeout.InfiniteTimeSpan, Interval))
                End If
            End Set
        End Property

        Private Sub Fire(state As Object)
            If OneShot Then Enabled = False
            RaiseEvent Tick(Me, EventArgs.Empty)
        End Sub
    End Class

End Namespace

Namespace OpenNETCF.WindowsCE.Notification

    Public NotInheritable Class Notify
        Private Sub New()
        End Sub

        ''' <summary>
        ''' The phone's scheduler relaunched appName at time. Nothing is scheduled here.
        ''' </summary>
        Public Shared Sub RunAppAtTime(appName As String, time As Date)
            Console.Error.WriteLine("Notify.RunAppAtTime: " & appName & " at " & time.ToString("yyyy-MM-dd HH:mm:ss"))
        End Sub
    End Class

    Public Class Led
        Public Enum LedState
            Off = 0
            [On] = 1
        End Enum

        Public Sub SetLedStatus(index As Integer, state As LedState)
            Console.Error.WriteLine("Led.SetLedStatus: " & index & " " & state.ToString())
        End Sub
    End Class

End Namespace
