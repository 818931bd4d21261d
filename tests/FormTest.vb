<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of the tests: clean settings before each test, the program's default instances, ticks
''' driven by pumping messages, and every open form disposed after.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable
    Protected Const d8 = "DebateSynergyTimer"
    Protected Shared ReadOnly Blue As Color = Color.FromArgb(151, 194, 238)

    Public Sub New()
        Try
            DeleteSetting(d8)
        Catch ex As ArgumentException
        End Try
    End Sub

    ''' <summary>The main window as the program starts it: its default instance, shown.</summary>
    Protected Function Main() As TimerWin
        Dim f = Global.d8timer.My.MyProject.Forms.TimerWin
        f.Timer.Interval = 1
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' Lets the timer tick until the display shows text, or until it stops by itself. An exception in
    ''' a tick comes out of DoEvents and fails the test.
    ''' </summary>
    Protected Sub RunTo(f As TimerWin, Optional text As String = Nothing)
        Dim stopAt As EventHandler = Sub(s, e)
                                         If f.Disp.Text = text Then f.Timer.Stop()
                                     End Sub
        AddHandler f.Timer.Tick, stopAt
        f.Timer.Start()
        Dim limit = Now.AddSeconds(30)
        Do While f.Timer.Enabled AndAlso Now < limit
            Application.DoEvents()
        Loop
        RemoveHandler f.Timer.Tick, stopAt
        Assert.False(f.Timer.Enabled, "timer still running")
    End Sub

    ''' <summary>Raises a mouse event on a control, as the pointer would.</summary>
    Protected Shared Sub Mouse(c As Control, handler As String)
        GetType(Control).GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
    End Sub

    Protected Shared Function Pixel(b As Image) As Color
        Return CType(b, Bitmap).GetPixel(0, 0)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.Cast(Of Form).ToArray()
            f.Dispose()
        Next
    End Sub
End Class
