' Runs a countdown or count-up timer for named speech and prep periods, showing m:ss in Disp and
' moving to another period when one ends. Timer_Tick reads the period from the first two letters
' of the form caption and the seconds from Disp, raises beep, voice or flash alerts at checked
' marks, and writes the next value back. Prep time follows Disp into AffP or NegP through
' Disp_TextChanged, keyed by caption, and through SaveP, keyed by Disp.ForeColor. Options, two
' time profiles and window state are kept with GetSetting and SaveSetting, read on Load and
' written on FormClosing.
Imports System.Math

Public Class TimerWin
    'For Window the style
    Dim FlashColor = Color.FromArgb(255, 0, 0)
    Dim BlueColor = Color.FromArgb(151, 194, 238)
    Dim LightColor = Color.FromArgb(198, 217, 238)
    ''' <summary>
    ''' Resting back colour of Disp that a flash returns to; SizeDown switches it to DimGray in
    ''' borderless mode and SizeUp sets it back to BlueColor.
    ''' </summary>
    Dim NormalColor = BlueColor
    ''' <summary>
    ''' Ticks left before a flash ends; 0 means no flash is showing.
    ''' </summary>
    Dim FlashInt = 0
    ''' <summary>
    ''' While True, TimerWin_Resize skips its square-and-scale layout, so SizeUp and SizeDown can
    ''' set sizes without it running.
    ''' </summary>
    Dim ignoreResize = False
    ''' <summary>
    ''' Width saved by SizeDown so SizeUp can restore the square window; 0 means there is nothing to
    ''' restore.
    ''' </summary>
    Dim prevWidth = 0
    ''' <summary>
    ''' Application name passed to every GetSetting and SaveSetting call in this form.
    ''' </summary>
    Dim d8 = "DebateSynergyTimer"
    Private Declare Function FindWindowA Lib "user32" (ByVal lpClassName As String, ByVal lpWindowName As String) As Long
    Private Declare Function GetClassNameA Lib "user32" (ByVal hWnd As Long, ByVal lpClassName As String, ByVal nMaxCount As Long) As Long
    ''' <summary>
    ''' The seconds are read back from Disp on each tick, so an edit to Disp changes the count
    ''' directly; a caption of 'Constructive' gives the type 'Co'.
    ''' </summary>
    Private Sub Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer.Tick
        'Handles the logic of the time passing
        Dim CurrentType = Mid(Text, 1, 2)
        Dim CurrentTime = Time2Sec(Disp.Text)
        ' And binds tighter than Or, so this reads (counting down and above 0) or (counting up and
        ' below 3600, i.e. 60:00); failing both means the limit is reached.
        If Not (CurrentTime > 0 And Not oTU.Checked Or CurrentTime < 3600 And oTU.Checked) Then
            'When the time limit is reached or exceeded
            If (CurrentType = "Co" And c000.Checked) Or (CurrentType = "Re" And r000.Checked) Or (CurrentType = "Cr" And x000.Checked) Or ((CurrentType = "Af" Or CurrentType = "Ne") And p000.Checked) Then
                Timer.Stop()
                Start.Image = My.Resources.go1
                If oAB.Checked Then My.Computer.Audio.Play(My.Resources.beep_final, AudioPlayMode.Background)
                If oAV.Checked Then My.Computer.Audio.Play(My.Resources._000, AudioPlayMode.Background)
                ' MsgBox is modal, so the switch to the next period below waits until the box is
                ' closed.
                If oAF.Checked Then MsgBox("Time up!", MsgBoxStyle.Critical + MsgBoxStyle.SystemModal, )
            End If
            ' The next period is chosen by clicking a button: prep and Rebuttal go to bR, whose
            ' handler sets 'Rebuttal', Co goes to bX's 'Cross-X' and Cr goes to bC's
            ' 'Constructive'; TimeSet then loads that button's time.
            Select Case CurrentType
                Case "Af", "Ne", "Re"
                    bR.PerformClick()
                Case "Co"
                    bX.PerformClick()
                Case "Cr"
                    bC.PerformClick()
            End Select
        Else
            'The normal passing of time brings on this
            SaveP()
            ' Handles the alert when the time value is reached
            If Not oTU.Checked And ( _
                CurrentType = "Co" And (c030.Checked And CurrentTime = 30 Or c100.Checked And CurrentTime = 60 Or c130.Checked And CurrentTime = 90 Or _
                           c200.Checked And CurrentTime = 120 Or c300.Checked And CurrentTime = 180 Or _
                           c400.Checked And CurrentTime = 240 Or c500.Checked And CurrentTime = 300 Or c600.Checked And CurrentTime = 360) Or _
                CurrentType = "Cr" And (x030.Checked And CurrentTime = 30 Or x100.Checked And CurrentTime = 60 Or x130.Checked And CurrentTime = 90 Or _
                           x200.Checked And CurrentTime = 120) Or _
                CurrentType = "Re" And (r030.Checked And CurrentTime = 30 Or r100.Checked And CurrentTime = 60 Or r130.Checked And CurrentTime = 90 Or _
                           r200.Checked And CurrentTime = 120 Or r300.Checked And CurrentTime = 180 Or _
                           r400.Checked And CurrentTime = 240 Or r500.Checked And CurrentTime = 300) Or _
                (CurrentType = "Af" Or CurrentType = "Ne") And (p030.Checked And CurrentTime = 30 Or p100.Checked And CurrentTime = 60 Or p130.Checked And CurrentTime = 90 Or _
                           p200.Checked And CurrentTime = 120 Or p300.Checked And CurrentTime = 180 Or _
                           p400.Checked And CurrentTime = 240 Or p500.Checked And CurrentTime = 300 Or p600.Checked And CurrentTime = 360)) Then
                ' Reached only when counting down and the display equals a checked mark for this
                ' period, e.g. with c100 checked a Constructive showing 1:00 (60 seconds) alerts.
                If oAB.Checked Then
                    BeepAlert()
                End If
                If oAV.Checked Then
                    ' Starts as the 30-second clip; the Select swaps in the clip for the matched
                    ' mark, and the If above only lets the eight listed values through.
                    Dim SaySec = My.Resources._030
                    Select Case CurrentTime
                        Case 30
                            SaySec = My.Resources._030
                        Case 60
                            SaySec = My.Resources._100
                        Case 90
                            SaySec = My.Resources._130
                        Case 120
                            SaySec = My.Resources._200
                        Case 180
                            SaySec = My.Resources._300
                        Case 240
                            SaySec = My.Resources._400
                        Case 300
                            SaySec = My.Resources._500
                        Case 360
                            SaySec = My.Resources._600
                    End Select
                    My.Computer.Audio.Play(SaySec, AudioPlayMode.Background)
                End If
                If oAF.Checked Then
                    ' The decrement below runs on this same tick, so 4 becomes 3 here and the
                    ' normal colour returns on the third tick after this one.
                    Disp.BackColor = FlashColor
                    FlashInt = 4
                End If
            End If
            ' Only normal ticks count the flash down.
            If FlashInt > 0 Then
                FlashInt = FlashInt - 1
                If FlashInt = 0 Then
                    Disp.BackColor = NormalColor
                End If
            End If
            'OP CONFLICT, but acts as intended
            'Notcie the implicit int-boolean conversion
            Disp.Text = Sec2Time(CurrentTime - 1 - 2 * oTU.Checked)
            ' Copies the new value into the prep pane that Disp.ForeColor marks, if any.
            SaveP()
        End If
    End Sub
    ''' <summary>
    ''' Minutes come from the first two characters, where Val stops at the colon, and seconds from
    ''' the two after the colon: '3:30' gives 3*60+30 = 210 and '12:05' gives 725. It expects the
    ''' m:ss or mm:ss form Sec2Time produces; convertInput caps minutes at 99, keeping them to two
    ''' digits.
    ''' </summary>
    Function Time2Sec(iTime As String) As Integer
        'Takes in a string and returns in int for easy math
        Return (Val(Mid(iTime, 1, 2))) * 60 + Val(Mid(iTime, InStr(iTime, ":") + 1, 2))
    End Function
    ''' <summary>
    ''' Whole minutes by floor division and the remainder as two-digit seconds: 125 gives '2:05', 0
    ''' gives '0:00'; minutes are not padded, so 600 gives '10:00'.
    ''' </summary>
    Function Sec2Time(iSec As Integer) As String
        'Basically like above but vice versa
        Dim min As Integer = Math.Floor(iSec / 60)
        Return CStr(min) + ":" + Format(iSec - (min * 60), "0#")
    End Function
    Sub BeepAlert()
        'Grouping all the Beep Alerts to Background so it doesn't lock
        My.Computer.Audio.Play(My.Resources.beep, AudioPlayMode.Background)
    End Sub
    ''' <summary>
    ''' The live prep pane is found by Disp.ForeColor matching AffP's or NegP's BackColor. With
    ''' doRev the pane's time is pushed into Disp, otherwise Disp's time is pushed into the pane;
    ''' any other colour changes nothing.
    ''' </summary>
    Sub SaveP(Optional doRev As Boolean = False)
        If doRev Then
            If Disp.ForeColor = AffP.BackColor Then Disp.Text = AffP.Text
            If Disp.ForeColor = NegP.BackColor Then Disp.Text = NegP.Text
        Else
            If Disp.ForeColor = AffP.BackColor Then AffP.Text = Disp.Text
            If Disp.ForeColor = NegP.BackColor Then NegP.Text = Disp.Text
        End If
    End Sub
    ''' <summary>
    ''' Turns typed digits into m:ss: with a colon it is minutes:seconds, one digit is whole
    ''' minutes, two digits are seconds, and longer input ends in two seconds digits. E.g. '5' gives
    ''' 5:00, '45' gives 0:45, '330' gives 3:30, '1:75' gives 135 seconds shown as 2:15, and empty
    ''' input gives 0:00.
    ''' </summary>
    Function convertInput() As String
        Dim ret As String = Disp.Text
        ' Used only by the branches without a colon.
        Dim lastTwo = Val(Strings.Right(ret, 2))
        Dim tLen = Len(ret)
        Dim ind = InStr(ret, ":")
        If ind > 0 Then
            'e.g. 3:30 - only case it is not only 2 digits
            ret = Val(Strings.Left(ret, ind - 1)) * 60 + Val(Strings.Right(ret, tLen - ind))
        ElseIf tLen < 2 Then
            'Can only be a digit
            ret = Val(ret) * 60
        ElseIf tLen = 2 Then
            'Can be 2 digits but indicates seconds instead
            ret = lastTwo
        Else
            'e.g. 30:30
            ret = Val(Strings.Left(ret, tLen - 2)) * 60 + lastTwo
        End If
        'Double check not above 99 minutes
        ret = Min(99 * 60, Val(ret))
        ' The cap is 5940 seconds, so '12000' (7200 seconds) comes back as 99:00; ret holds the
        ' numbers as strings here, so CInt converts back.
        Return Sec2Time(CInt(ret))
    End Function
    ''' <summary>
    ''' Also reached through PerformClick from TimeSet, oBack_Click and Disp_MouseUp, which use it
    ''' to stop a running timer.
    ''' </summary>
    Private Sub Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Start.Click
        ' Clears any flash colour on both start and stop.
        Disp.BackColor = NormalColor
        If Timer.Enabled Then
            'stop
            Timer.Stop()
            Start.Image = My.Resources.go1
        Else
            'start
            If oAB.Checked Or oAV.Checked Then BeepAlert()
            ' Normalises typed input before the first tick, since Time2Sec expects m:ss.
            Disp.Text = convertInput()
            Timer.Start()
            Start.Image = My.Resources.go2
            ' SizeDown checks that the timer is running, which it now is, so the window shrinks
            ' straight away.
            If oWS.Checked Then SizeDown()
        End If
    End Sub
    ''' <summary>
    ''' s is the clicked button: its Text is the period's time and its BackColor sets the display
    ''' colour.
    ''' </summary>
    Sub TimeSet(s, name)
        'Set the time based on the button pressed, name defines the name for the Text and s is for the button selected
        If Timer.Enabled Then Start.PerformClick()
        ' Remembers the period being left for oBack_Click, e.g. 'Back to Rebuttal (3:15)'; a
        ' display at 0:00 is not stored, so the earlier entry stays.
        If Disp.Text <> "0:00" Then oBack.Text = "Back to " + Text + " (" + Disp.Text + ")"
        ' The caption is set before Disp.Text so Disp_TextChanged sees the new period; for a prep
        ' button it writes the normalised time back into that same pane.
        Text = name
        Disp.Text = s.Text
        SizeUp()
        Start.Focus()
        ' A LightColor button gives black text; any other colour is copied, and for AffP or NegP
        ' that match is how SaveP finds the live pane.
        If s.BackColor = LightColor Then
            Disp.ForeColor = Color.Black
        Else
            Disp.ForeColor = s.BackColor
        End If
    End Sub
    Private Sub bX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bX.Click
        TimeSet(sender, "Cross-X")
    End Sub
    Private Sub bC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bC.Click
        TimeSet(sender, "Constructive")
    End Sub
    Private Sub bR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bR.Click
        TimeSet(sender, "Rebuttal")
    End Sub
    Private Sub AffP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AffP.Click
        TimeSet(sender, "Aff Prep")
    End Sub
    Private Sub NegP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NegP.Click
        TimeSet(sender, "Neg Prep")
    End Sub
    ''' <summary>
    ''' Runs on each edit and on each assignment to Disp.Text from code, including every tick.
    ''' </summary>
    Private Sub Disp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Disp.TextChanged
        For i = 1 To 255
            ' A character below "0" or above ":" is stripped only when present, so only digits
            ' and ":" survive and an empty display is never assigned Replace's Nothing. Assigning
            ' Disp.Text re-enters this handler, which stops once nothing is left to remove.
            If (i < Asc("0") Or i > Asc(":")) And InStr(Disp.Text, Chr(i)) Then 'nondigits
                Disp.Text = Replace(Disp.Text, Chr(i), "")
            End If
        Next
        'Update whichever prep when changed
        If Text = "Aff Prep" Then
            ' Keeps the prep pane in step in m:ss form even while digits are typed, so typing '3'
            ' shows 3:00 in the pane.
            AffP.Text = convertInput()
        ElseIf Text = "Neg Prep" Then
            NegP.Text = convertInput()
        End If
    End Sub
    Private Sub Disp_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Disp.MouseUp
        ' Clicking the display stops a running timer.
        If Timer.Enabled Then Start.PerformClick()
    End Sub
    Private Sub oAB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oAB.CheckedChanged
        ' Beep and voice alerts exclude each other: checking one unchecks and disables the other,
        ' so at most one stays checked, even when Load restores both as True.
        oAV.Enabled = Not oAB.Checked
        If oAB.Checked Then oAV.Checked = False
    End Sub
    Private Sub oAV_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oAV.CheckedChanged
        oAB.Enabled = Not oAV.Checked
        If oAV.Checked Then oAB.Checked = False
    End Sub
    Private Sub oTU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oTU.Click
        ' Count-up starts from zero, so turning it on while stopped clears the display; a running
        ' display is left alone.
        If oTU.Checked And Not Timer.Enabled Then Disp.Text = "0:00"
    End Sub
    Private Sub oBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oBack.Click
        If Timer.Enabled Then Start.PerformClick()
        Dim OpBack = oBack.Text
        ' The name starts after the eight characters of 'Back to ' and ends before ' ('; in 'Back
        ' to Rebuttal (3:15)' the '(' is at 18, giving 8 characters, 'Rebuttal'.
        Dim OpBackName = Mid(OpBack, 9, InStr(OpBack, "(") - 10)
        ' The current speech is stored before the saved one is restored, so clicking again swaps
        ' between the two. As in TimeSet, the caption is set first, so Disp_TextChanged sees the
        ' restored speech and not the one being left.
        If Disp.Text <> "0:00" Then oBack.Text = "Back to " + Text + " (" + Disp.Text + ")"
        Text = OpBackName
        ' Takes the text between the parentheses, '3:15' in that example.
        Disp.Text = Mid(OpBack, InStr(OpBack, "(") + 1, InStr(OpBack, ")") - InStr(OpBack, "(") - 1)
        ' Only prep names restore a pane colour, which reconnects SaveP to that pane; other
        ' periods show black.
        Select Case OpBackName
            Case "Aff Prep"
                Disp.ForeColor = AffP.BackColor
            Case "Neg Prep"
                Disp.ForeColor = NegP.BackColor
            Case Else
                Disp.ForeColor = Color.Black
        End Select
    End Sub
    Private Sub oReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oReset.Click
        ' Reloads both prep times from the active profile, then pulls the reset time into Disp if
        ' Disp shows a prep pane; a profile with no saved value leaves a pane as it was.
        prof(AffP, "p")
        prof(NegP, "p")
        SaveP(True)
    End Sub
    Private Sub AffPMinus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AffPMinus.Click
        ' Takes 5 seconds off, never below zero, so '0:03' becomes '0:00'; SaveP(True) mirrors it
        ' into Disp when Disp shows Aff prep.
        AffP.Text = Sec2Time(Max(Time2Sec(AffP.Text) - 5, 0))
        SaveP(True)
    End Sub
    Private Sub NegPMinus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NegPMinus.Click
        ' Same as AffPMinus_Click for the Neg pane.
        NegP.Text = Sec2Time(Max(Time2Sec(NegP.Text) - 5, 0))
        SaveP(True)
    End Sub
    Private Sub AffPReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AffPReset.Click
        prof(AffP, "p")
        SaveP(True)
    End Sub
    Private Sub NegPReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NegPReset.Click
        prof(NegP, "p")
        SaveP(True)
    End Sub
    Private Sub oWT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oWT.CheckedChanged
        TopMost = oWT.Checked
        ' Shrinking is offered only while the window stays on top, and borderless shrink (oWR)
        ' only while oWS is on; turning a parent option off clears those below it.
        oWS.Enabled = oWT.Checked
        If Not oWT.Checked Then
            oWR.Enabled = False
            oWS.Checked = False
            oWR.Checked = False
        End If
    End Sub
    Private Sub oWS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oWS.CheckedChanged
        oWR.Enabled = oWS.Checked
        If Not oWS.Checked Then
            oWR.Checked = False
        End If
    End Sub
    Private Sub oAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oAbout.Click
        About.Show()
        ' The About window follows the always-on-top setting, so it can show above a topmost
        ' timer.
        About.TopMost = oWT.Checked
    End Sub
    Private Sub LoadProfile()
        ' The prep panes and bC, bX, bR read keys ending in p, c, x and r.
        prof(AffP, "p")
        prof(NegP, "p")
        prof(bC, "c")
        prof(bX, "x")
        prof(bR, "r")
    End Sub
    'prof for button value prof(ToggleButton, PrepOrDebate)
    Private Sub prof(ByVal obj As Object, ByVal val As String)
        Dim profKey As String = "p1"
        ' The button names the profile it switches to, so 'Switch to Primary Profile' means the
        ' secondary profile is active; keys read like 'p2c'.
        If Me.oSwitch.Text = "Switch to Primary Profile" Then profKey = "p2"
        Dim reading = GetSetting(d8, "Options", profKey + val)
        ' A missing key reads as an empty string, leaving the control's current time.
        If reading = "" Then Exit Sub
        ' Profiles store whole minutes, so '8' becomes '8:00'.
        obj.Text = reading + ":00"
    End Sub
    Private Sub oConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oConfig.Click
        ProfileConfig.Show()
    End Sub
    Private Sub oSwitch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oSwitch.Click
        ' Flips the caption to the other profile and reloads the button times; the prep panes are
        ' overwritten too, but Disp is not.
        If oSwitch.Text.Contains("Secondary") Then
            oSwitch.Text = "Switch to Primary Profile"
        Else
            oSwitch.Text = "Switch to Secondary Profile"
        End If
        LoadProfile()
    End Sub
    Private Sub op(ByVal obj As Object, ByVal val As String, Optional ByVal spec As Boolean = False)
        ' With spec the stored text goes to the object's text, the form caption when given Me;
        ' otherwise Checked is set from the string 'True'.
        Dim reading = GetSetting(d8, "Options", val)
        If reading = "" Then Exit Sub
        If spec Then
            obj.text = reading
        Else
            obj.Checked = (reading = "True")
        End If
    End Sub
    ' <- op is for the retrieval of controls value/text or form
    '-> os is for the saving of controls value/text
    Private Sub os(ByVal obj As Object, ByVal val As String, Optional ByVal spec As Boolean = False)
        ' With spec the passed value itself is saved as text; otherwise the checked state is saved
        ' as 'True' or 'False', which op compares against.
        If spec Then
            SaveSetting(d8, "Options", val, CStr(obj))
        Else
            SaveSetting(d8, "Options", val, CStr(obj.checked))
        End If
    End Sub
    Private Sub TimerWin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The switch caption is restored first so LoadProfile reads the right profile.
        op(oSwitch, "Switch", True)
        LoadProfile()
        op(c000, "c000")
        op(c030, "c030")
        op(c100, "c100")
        op(c130, "c130")
        op(c200, "c200")
        op(c300, "c300")
        op(c400, "c400")
        op(c500, "c500")
        op(c600, "c600")
        op(r000, "r000")
        op(r030, "r030")
        op(r100, "r100")
        op(r130, "r130")
        op(r200, "r200")
        op(r300, "r300")
        op(r400, "r400")
        op(r500, "r500")
        op(p000, "p000")
        op(p030, "p030")
        op(p100, "p100")
        op(p130, "p130")
        op(p200, "p200")
        op(p300, "p300")
        op(p400, "p400")
        op(p500, "p500")
        op(p600, "p600")
        op(x000, "x000")
        op(x030, "x030")
        op(x100, "x100")
        op(x130, "x130")
        op(x200, "x200")
        op(oAV, "oAV")
        op(oAB, "oAB")
        op(oAF, "oAF")
        op(oTU, "oTU")
        op(oWT, "oWT")
        op(oWS, "oWS")
        op(oWR, "oWR")
        ' Saved position is clamped to zero or more, defaulting to 20,20, and width defaults to
        ' 200; setting Width fires TimerWin_Resize, which makes the window square.
        Location = New Point(Max(Val(GetSetting(d8, "Options", "wX", 20)), 0), Max(Val(GetSetting(d8, "Options", "wY", 20)), 0))
        Width = Val(GetSetting(d8, "Options", "wS", 200))
        ' Last session's times override the profile values loaded above; Disp is restored before
        ' the caption and the panes after it, so their saved text stands over anything
        ' Disp_TextChanged wrote.
        op(Disp, "Disp", True)
        op(AffP, "AffP", True)
        op(NegP, "NegP", True)
        op(Me, "Type", True)
        op(oBack, "Back", True)
        ' ForeColor is not saved, so it is rebuilt from the caption to reconnect SaveP to the live
        ' prep pane.
        If Text = "Aff Prep" Then Disp.ForeColor = AffP.BackColor
        If Text = "Neg Prep" Then Disp.ForeColor = NegP.BackColor
    End Sub
    Private Sub TimerWin_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Saves under the same keys that TimerWin_Load reads with op and GetSetting, including the
        ' current times and caption so a period resumes where it stopped.
        SaveSetting(d8, "Options", "Switch", oSwitch.Text)
        os(c000, "c000")
        os(c030, "c030")
        os(c100, "c100")
        os(c130, "c130")
        os(c200, "c200")
        os(c300, "c300")
        os(c400, "c400")
        os(c500, "c500")
        os(c600, "c600")
        os(r000, "r000")
        os(r030, "r030")
        os(r100, "r100")
        os(r130, "r130")
        os(r200, "r200")
        os(r300, "r300")
        os(r400, "r400")
        os(r500, "r500")
        os(p000, "p000")
        os(p030, "p030")
        os(p100, "p100")
        os(p130, "p130")
        os(p200, "p200")
        os(p300, "p300")
        os(p400, "p400")
        os(p500, "p500")
        os(p600, "p600")
        os(x000, "x000")
        os(x030, "x030")
        os(x100, "x100")
        os(x130, "x130")
        os(x200, "x200")
        os(oAV, "oAV")
        os(oAB, "oAB")
        os(oAF, "oAF")
        os(oTU, "oTU")
        os(oWT, "oWT")
        os(oWS, "oWS")
        os(oWR, "oWR")
        os(Location.X, "wX", True)
        os(Location.Y, "wY", True)
        os(Width, "wS", True)
        os(Disp.Text, "Disp", True)
        os(AffP.Text, "AffP", True)
        os(NegP.Text, "NegP", True)
        os(Me.Text, "Type", True)
        os(oBack.Text, "Back", True)
    End Sub
    Sub SizeUp()
        ' Restores the window after SizeDown; it runs on mouse-over of the display and from
        ' TimeSet, and only when shrinking is enabled.
        If Not oWS.Checked Then Exit Sub
        Me.Activate()
        ' In borderless mode a sizable border means the window is already restored.
        If oWR.Checked And FormBorderStyle = FormBorderStyle.Sizable Then Exit Sub
        ignoreResize = True
        If oWR.Checked Then
            FormBorderStyle = FormBorderStyle.Sizable
            Disp.BackColor = BlueColor
            NormalColor = BlueColor
            ControlPanel.Visible = True
            Menubar.Visible = True
        End If
        ' The window is square, so the saved width restores both sides.
        If prevWidth > 0 Then
            Width = prevWidth
            Height = prevWidth
            prevWidth = 0
        End If
        ignoreResize = False
    End Sub
    Sub SizeDown()
        ' Runs when the form loses focus and when the timer starts, but only while running with
        ' shrinking on.
        If Not Timer.Enabled Or Not oWS.Checked Then Exit Sub
        ignoreResize = True
        prevWidth = Width
        ' Borderless mode hides the panels and greys the display, leaving ignoreResize True;
        ' otherwise only the height shrinks, where Not False is -1, so the height is
        ' Disp.Height*0.75 + 35, e.g. 81 gives 95.75, stored as 96.
        If oWR.Checked Then
            FormBorderStyle = FormBorderStyle.None
            Disp.BackColor = Color.DimGray
            NormalColor = Color.DimGray
            ControlPanel.Visible = False
            Menubar.Visible = False
        Else
            'save space
            Height = Disp.Height * 0.75 - 35 * Not oWR.Checked
            ignoreResize = False
        End If
    End Sub
    Private Sub Disp_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Disp.MouseMove
        ' Hovering over the display brings the shrunken window back.
        SizeUp()
    End Sub
    Private Sub TimerWin_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate
        ' Losing focus shrinks the window while the timer runs.
        SizeDown()
    End Sub
    Private Sub AffP_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AffP.MouseMove
        ' Hovering activates the form, so a later loss of focus fires Deactivate and shrinks it
        ' again.
        Me.Activate()
    End Sub
    Private Sub NegP_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NegP.MouseMove
        Me.Activate()
    End Sub
    Private Sub Start_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Start.MouseMove
        Me.Activate()
    End Sub
    Private Sub bX_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bX.MouseMove
        Me.Activate()
    End Sub
    Private Sub bC_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bC.MouseMove
        Me.Activate()
    End Sub
    Private Sub bR_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bR.MouseMove
        Me.Activate()
    End Sub
    Private Sub TimerWin_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Borderless shrink keeps its compact layout untouched.
        If oWR.Checked And FormBorderStyle = FormBorderStyle.None Then Exit Sub
        If oWR.Checked Then
            ' In borderless mode the flag is recomputed here, clearing the True that SizeDown
            ' left.
            ignoreResize = WindowState = FormWindowState.Minimized
        End If
        If WindowState = FormWindowState.Minimized Then
            ignoreResize = True
        End If
        If ignoreResize Then Exit Sub
        ' Keeps the window square: Height takes Width, then Width takes the resulting Height.
        Height = Width
        Width = Height
        ' Below 200 pixels the controls keep their last layout.
        If Height < 200 Then Exit Sub
        ' Every control is scaled from a 194 by 172 client-area base: a 291 by 258 client area
        ' gives 1.5 both ways, so Disp's font size becomes 75 and bX's left edge 195.
        Dim heightScale = ClientSize.Height / 172
        Dim widthScale = ClientSize.Width / 194
        ' A zero scale would give a zero font size, which the Font constructor rejects.
        If widthScale = 0 Or heightScale = 0 Then Exit Sub 'cannot be
        Me.Disp.Left = -2 * (widthScale)
        Me.Disp.Top = -11 * (heightScale)
        Me.Disp.Height = 81 * heightScale
        Me.Disp.Width = 196 * widthScale
        ' Disp, the prep panes and the three period buttons scale their fonts with width; the menu
        ' bar's font scales with height.
        Me.Disp.Font = New Font(Disp.Font.Name, 50 * widthScale, FontStyle.Bold, Me.Disp.Font.Unit, Me.Disp.Font.GdiCharSet)
        Me.ControlPanel.Top = 62 * heightScale
        Me.ControlPanel.Height = 88 * heightScale
        Me.ControlPanel.Width = 194 * widthScale
        Me.Menubar.Top = 150 * heightScale
        Me.Menubar.Height = 22 * heightScale
        Me.Menubar.Width = 194 * widthScale
        Me.Menubar.Padding = New Padding(20 * widthScale, 2 * heightScale, 0, 0)
        Me.Menubar.Font = New Font(Me.Menubar.Font.Name, 8 * heightScale, FontStyle.Regular, Me.Menubar.Font.Unit, Me.Menubar.Font.GdiCharSet)
        Me.AffP.Top = 2 * heightScale
        Me.AffP.Left = 2 * widthScale
        Me.AffP.Height = 41 * heightScale
        Me.AffP.Width = 62 * widthScale
        Me.AffP.Font = New Font(Me.AffP.Font.Name, 13 * widthScale, FontStyle.Bold, Me.AffP.Font.Unit, Me.AffP.Font.GdiCharSet)
        Me.NegP.Top = 45 * heightScale
        Me.NegP.Left = 2 * widthScale
        Me.NegP.Height = 41 * heightScale
        Me.NegP.Width = 62 * widthScale
        Me.NegP.Font = New Font(Me.NegP.Font.Name, 13 * widthScale, FontStyle.Bold, Me.NegP.Font.Unit, Me.NegP.Font.GdiCharSet)
        Me.Start.Top = 2 * heightScale
        Me.Start.Left = 66 * widthScale
        Me.Start.Height = 84 * heightScale
        Me.Start.Width = 62 * widthScale
        Me.bX.Top = 59 * heightScale
        Me.bX.Left = 130 * widthScale
        Me.bX.Height = 27 * heightScale
        Me.bX.Width = 62 * widthScale
        Me.bX.Font = New Font(Me.bX.Font.Name, 10 * widthScale, FontStyle.Bold, Me.bX.Font.Unit, Me.bX.Font.GdiCharSet)
        Me.bC.Top = 2 * heightScale
        Me.bC.Left = 130 * widthScale
        Me.bC.Height = 27 * heightScale
        Me.bC.Width = 62 * widthScale
        Me.bC.Font = New Font(Me.bC.Font.Name, 10 * widthScale, FontStyle.Bold, Me.bC.Font.Unit, Me.bC.Font.GdiCharSet)
        Me.bR.Top = 31 * heightScale
        Me.bR.Left = 130 * widthScale
        Me.bR.Height = 26 * heightScale
        Me.bR.Width = 62 * widthScale
        Me.bR.Font = New Font(Me.bR.Font.Name, 10 * widthScale, FontStyle.Bold, Me.bR.Font.Unit, Me.bR.Font.GdiCharSet)
    End Sub
End Class
