''' <summary>
''' Edits eight numeric controls kept as persistent settings under this application name and the
''' "Options" section, each stored under a key spelled like its control. On load every control takes
''' its saved value, OK writes all eight back and closes, Cancel closes without saving, and Defaults
''' fills in fixed numbers. The form copies TopMost from TimerWin.
''' </summary>
Public Class ProfileConfig
    Dim d8 = "DebateSynergyTimer"
    Private Sub op(ByVal obj As Object, ByVal vl As String)
        Dim t As String = GetSetting(d8, "Options", vl, "")
        ' A key never saved keeps the control's current value; Val turns non-numeric text into 0.
        If t > "" Then obj.value = Val(t)
    End Sub
    Private Sub os(ByVal obj As Object, ByVal val As String)
        SaveSetting(d8, "Options", val, obj.value)
    End Sub

    Private Sub ProfileConfig_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        op(p1c, "p1c")
        op(p1r, "p1r")
        op(p1x, "p1x")
        op(p1p, "p1p")
        op(p2c, "p2c")
        op(p2r, "p2r")
        op(p2x, "p2x")
        op(p2p, "p2p")
        TopMost = TimerWin.TopMost
    End Sub

    Private Sub buttonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonOK.Click
        os(p1c, "p1c")
        os(p1r, "p1r")
        os(p1x, "p1x")
        os(p1p, "p1p")
        os(p2c, "p2c")
        os(p2r, "p2r")
        os(p2x, "p2x")
        os(p2p, "p2p")
        Me.Close()
    End Sub

    Private Sub buttonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonCancel.Click
        Me.Close()
    End Sub

    Private Sub buttonDefaults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonDefaults.Click
        ' These values are only stored if OK is then clicked.
        p1p.Value = 10
        p1c.Value = 9
        p1r.Value = 6
        p1x.Value = 3
        p2p.Value = 8
        p2c.Value = 8
        p2r.Value = 5
        p2x.Value = 3
    End Sub
End Class
