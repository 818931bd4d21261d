''' <summary>
''' Exercises the main timer window from start to close: speech and prep buttons, parsing of typed
''' times, countdown ticks, alerts, window modes, resizing and saving of options. Each test shows
''' the default instance through Main on cleared settings, sets controls or settings directly, then
''' acts through PerformClick or raised mouse events. RunTo pumps one-millisecond ticks until the
''' display reaches a given text or the timer stops itself. Expected times are the program's
''' defaults unless a test saves a p1 or p2 setting first.
''' </summary>
Public Class TimerWinTests
    Inherits FormTest

    <Fact>
    Public Sub Start_LoadsProfileTimesAndRestoresOptions()
        SaveSetting(d8, "Options", "p1c", "7")
        SaveSetting(d8, "Options", "oAB", "True")
        Dim f = Main()
        ' bC shows the saved seven minutes, while bR falls back to six minutes because no setting
        ' exists for it.
        Assert.Equal("7:00", f.bC.Text)
        Assert.Equal("6:00", f.bR.Text)
        Assert.True(f.oAB.Checked)
        Assert.Equal("Constructive", f.Text)
        Assert.Equal("9:00", f.Disp.Text)
    End Sub

    <Fact>
    Public Sub PickSpeech_SetsCaptionDisplayAndBackEntry()
        Dim f = Main()
        f.bX.PerformClick()
        Assert.Equal("Cross-X", f.Text)
        Assert.Equal("3:00", f.Disp.Text)
        Assert.Equal(Color.Black, f.Disp.ForeColor)
        ' The back entry names the speech just left and the time its display held at that moment.
        Assert.Equal("Back to Constructive (9:00)", f.oBack.Text)
    End Sub

    <Fact>
    Public Sub PickSpeech_FromZero_KeepsBackEntry()
        Dim f = Main()
        f.bX.PerformClick()
        ' A speech left at 0:00 is not offered as the back target, so the entry still points to
        ' Constructive.
        f.Disp.Text = "0:00"
        f.bR.PerformClick()
        Assert.Equal("Rebuttal", f.Text)
        Assert.Equal("Back to Constructive (9:00)", f.oBack.Text)
    End Sub

    <Fact>
    Public Sub PrepButton_ShowsItsPrepAndTracksTheRunningDisplay()
        Dim f = Main()
        f.NegP.Text = "4:00"
        f.NegP.PerformClick()
        Assert.Equal("Neg Prep", f.Text)
        Assert.Equal("4:00", f.Disp.Text)
        ' The display takes the prep button's colour as its text colour.
        Assert.Equal(f.NegP.BackColor, f.Disp.ForeColor)
        f.Start.PerformClick()
        ' Two ticks take 4:00 to 3:58, and the prep button follows them, while the other prep
        ' keeps its 10:00 default.
        RunTo(f, "3:58")
        Assert.Equal("3:58", f.NegP.Text)
        Assert.Equal("10:00", f.AffP.Text)
    End Sub

    <Fact>
    Public Sub PrepMenu_TakesFiveSecondsNotBelowZeroAndResets()
        SaveSetting(d8, "Options", "p1p", "8")
        Dim f = Main()
        f.AffP.PerformClick()
        ' Minus takes five seconds: 8:00 becomes 7:55, and the display follows because Aff Prep is
        ' on screen.
        f.AffPMinus.PerformClick()
        Assert.Equal("7:55", f.AffP.Text)
        Assert.Equal("7:55", f.Disp.Text)
        ' With three seconds left, minus stops at 0:00 instead of going negative, and the display
        ' keeps showing Aff Prep.
        f.NegP.Text = "0:03"
        f.NegPMinus.PerformClick()
        Assert.Equal("0:00", f.NegP.Text)
        Assert.Equal("7:55", f.Disp.Text)
        ' Reset restores the prep from the profile, which is 8:00 here from p1p.
        f.AffPReset.PerformClick()
        Assert.Equal("8:00", f.Disp.Text)
        f.NegPReset.PerformClick()
        Assert.Equal("8:00", f.NegP.Text)
    End Sub

    <Fact>
    Public Sub ResetPrep_ResetsBothPrepsFromTheProfile()
        SaveSetting(d8, "Options", "p1p", "8")
        Dim f = Main()
        f.NegP.PerformClick()
        f.AffP.Text = "1:00"
        f.NegP.Text = "2:00"
        ' Both preps reset, and the display does too because Neg Prep is on screen.
        f.oReset.PerformClick()
        Assert.Equal("8:00", f.AffP.Text)
        Assert.Equal("8:00", f.NegP.Text)
        Assert.Equal("8:00", f.Disp.Text)
    End Sub

    <Fact>
    Public Sub StartButton_TogglesTheCountdownAndItsImage()
        Dim f = Main()
        f.Start.PerformClick()
        Assert.True(f.Timer.Enabled)
        ' Images are compared by their top-left pixel, and go2 marks a running timer.
        Assert.Equal(Pixel(Global.d8timer.My.Resources.go2), Pixel(f.Start.Image))
        RunTo(f, "8:58")
        ' RunTo stopped the timer, so it is restarted to let the Start click act as a pause.
        f.Timer.Start()
        f.Start.PerformClick()
        Assert.False(f.Timer.Enabled)
        Assert.Equal(Pixel(Global.d8timer.My.Resources.go1), Pixel(f.Start.Image))
        Assert.Equal("8:58", f.Disp.Text)
    End Sub

    <Fact>
    Public Sub ClickOnDisplay_StopsTheTimer()
        Dim f = Main()
        f.Start.PerformClick()
        ' A mouse-up on the display, raised through the protected handler, pauses the countdown.
        Mouse(f.Disp, "OnMouseUp")
        Assert.False(f.Timer.Enabled)
    End Sub

    ''' <summary>
    ''' From these cases: one digit is read as minutes, two as seconds, and three as minutes and
    ''' seconds. Letters are dropped, so 1m2s leaves 12 seconds, and an overlong number shows 99:00.
    ''' </summary>
    <Theory>
    <InlineData("5", "5:00")>
    <InlineData("45", "0:45")>
    <InlineData("930", "9:30")>
    <InlineData("3:30", "3:30")>
    <InlineData("1m2s", "0:12")>
    <InlineData("12000", "99:00")>
    Public Sub TypedTime_IsNormalisedWhenStarted(typed As String, shown As String)
        Dim f = Main()
        f.Disp.Text = typed
        f.Start.PerformClick()
        Assert.Equal(shown, f.Disp.Text)
    End Sub

    <Fact>
    Public Sub TypedTime_EmptyOrLetterLeavesAnEmptyDisplay()
        Dim f = Main()
        ' Assigning empty text or a letter leaves the display empty, and the display still accepts
        ' a number afterwards.
        f.Disp.Text = ""
        Assert.Equal("", f.Disp.Text)
        f.Disp.Text = "x"
        Assert.Equal("", f.Disp.Text)
        f.Disp.Text = "45"
        f.Start.PerformClick()
        Assert.Equal("0:45", f.Disp.Text)
    End Sub

    ''' <summary>
    ''' Each row lets two seconds run out with beep alerts and oAF off. Constructive leads to
    ''' Cross-X, Cross-X to Constructive, Rebuttal to Rebuttal, and a prep to Rebuttal.
    ''' </summary>
    <Theory>
    <InlineData("bC", "Cross-X", "3:00")>
    <InlineData("bX", "Constructive", "9:00")>
    <InlineData("bR", "Rebuttal", "6:00")>
    <InlineData("AffP", "Rebuttal", "6:00")>
    Public Sub TimeUp_StopsAndLoadsTheNextSpeech(button As String, nextSpeech As String, nextTime As String)
        Dim f = Main()
        f.oAF.Checked = False
        f.oAB.Checked = True
        ' Buttons are looked up by name among ControlPanel's direct children.
        CType(f.ControlPanel.Controls(button), Button).PerformClick()
        f.Disp.Text = "0:02"
        f.Start.PerformClick()
        ' With no text given, RunTo returns only once the timer stops itself at zero.
        RunTo(f)
        Assert.Equal(nextSpeech, f.Text)
        Assert.Equal(nextTime, f.Disp.Text)
        Assert.Equal(Pixel(Global.d8timer.My.Resources.go1), Pixel(f.Start.Image))
    End Sub

    <Fact>
    Public Sub IntervalAlert_FlashesRedForThreeTicks()
        Dim f = Main()
        f.c030.Checked = True
        f.Disp.Text = "0:31"
        f.Start.PerformClick()
        ' The display is still blue at 0:30, red at 0:27 and blue again at 0:26.
        RunTo(f, "0:30")
        Assert.Equal(Blue, f.Disp.BackColor)
        RunTo(f, "0:27")
        Assert.Equal(Color.FromArgb(255, 0, 0), f.Disp.BackColor)
        RunTo(f, "0:26")
        Assert.Equal(Blue, f.Disp.BackColor)
    End Sub

    <Fact>
    Public Sub IntervalAlert_FollowsTheTimesOfTheSpeechOnScreen()
        Dim f = Main()
        f.c030.Checked = True
        f.bX.PerformClick()
        f.Disp.Text = "0:31"
        f.Start.PerformClick()
        ' After Cross-X is picked, the 0:30 alert checked for Constructive does not flash by 0:28.
        RunTo(f, "0:28")
        Assert.Equal(Blue, f.Disp.BackColor)
    End Sub

    <Fact>
    Public Sub VoiceAlert_PlaysEveryTimesClip()
        Dim f = Main()
        For Each item In {f.c030, f.c130, f.c200, f.c300, f.c400, f.c600}
            item.Checked = True
        Next
        f.oAF.Checked = False
        f.oAV.Checked = True
        f.Disp.Text = "6:01"
        f.Start.PerformClick()
        ' There is no assertion, so the test passes if playing each voice clip from 6:00 down to
        ' 0:30 throws nothing in a tick.
        RunTo(f, "0:29")
    End Sub

    <Fact>
    Public Sub AlertClips_AreWaveSounds()
        For Each clip In {"beep", "beep_final", "_000", "_030", "_100", "_130", "_200", "_300", "_400", "_500", "_600"}
            ' The first four bytes of each clip, read as ASCII, must be the RIFF header.
            Dim head(3) As Byte
            Global.d8timer.My.Resources.ResourceManager.GetStream(clip).Read(head, 0, 4)
            Assert.Equal("RIFF", Text.Encoding.ASCII.GetString(head))
        Next
    End Sub

    <Fact>
    Public Sub BeepAndVoice_ExcludeEachOther()
        Dim f = Main()
        f.oAB.PerformClick()
        Assert.False(f.oAV.Enabled)
        f.oAB.PerformClick()
        Assert.True(f.oAV.Enabled)
        f.oAV.PerformClick()
        Assert.False(f.oAB.Enabled)
        ' Checking beep directly unchecks voice even while beep is disabled.
        f.oAB.Checked = True
        Assert.False(f.oAV.Checked)
    End Sub

    <Fact>
    Public Sub Stopwatch_CountsUpFromZeroWithoutAlerts()
        Dim f = Main()
        f.c030.Checked = True
        ' oTU counts up from 0:00, and a display still blue at 0:31 shows that the 0:30 alert is
        ' skipped.
        f.oTU.PerformClick()
        Assert.Equal("0:00", f.Disp.Text)
        f.Start.PerformClick()
        RunTo(f, "0:31")
        Assert.Equal(Blue, f.Disp.BackColor)
    End Sub

    <Fact>
    Public Sub Back_SwapsWithTheSpeechLeftAndKeepsThePrep()
        Dim f = Main()
        f.bX.PerformClick()
        f.AffP.PerformClick()
        ' Back swaps the two: Cross-X returns, then a second Back restores Aff Prep with its
        ' colour and unchanged time.
        f.oBack.PerformClick()
        Assert.Equal("Cross-X", f.Text)
        Assert.Equal("3:00", f.Disp.Text)
        Assert.Equal("10:00", f.AffP.Text)
        f.oBack.PerformClick()
        Assert.Equal("Aff Prep", f.Text)
        Assert.Equal("10:00", f.Disp.Text)
        Assert.Equal("10:00", f.AffP.Text)
        Assert.Equal(f.AffP.BackColor, f.Disp.ForeColor)
    End Sub

    <Fact>
    Public Sub SwitchProfile_ReloadsTimesAndKeepsMissingOnes()
        SaveSetting(d8, "Options", "p2c", "8")
        SaveSetting(d8, "Options", "p1c", "7")
        Dim f = Main()
        ' Only p2c exists, so bC becomes 8:00 while bR keeps its 6:00, and switching back reloads
        ' p1c.
        f.oSwitch.PerformClick()
        Assert.Equal("Switch to Primary Profile", f.oSwitch.Text)
        Assert.Equal("8:00", f.bC.Text)
        Assert.Equal("6:00", f.bR.Text)
        f.oSwitch.PerformClick()
        Assert.Equal("7:00", f.bC.Text)
    End Sub

    <Fact>
    Public Sub WindowModes_EnableAndClearInAChain()
        Dim f = Main()
        Assert.True(f.TopMost)
        ' oWS enables oWR, and unchecking oWS clears and disables oWR. Unchecking oWT does the
        ' same to oWS and drops TopMost.
        f.oWS.PerformClick()
        Assert.True(f.oWR.Enabled)
        f.oWR.PerformClick()
        f.oWS.PerformClick()
        Assert.False(f.oWR.Checked)
        Assert.False(f.oWR.Enabled)
        f.oWS.PerformClick()
        f.oWT.PerformClick()
        Assert.False(f.TopMost)
        Assert.False(f.oWS.Checked)
        Assert.False(f.oWS.Enabled)
    End Sub

    <Fact>
    Public Sub AutoShrink_ShrinksWhileRunningAndRestoresOnAPick()
        Dim f = Main()
        ' The width is kept because the window is square, so the starting height equals it.
        Dim size = f.Width
        f.oWS.PerformClick()
        f.Start.PerformClick()
        Assert.True(f.Height < size)
        f.bR.PerformClick()
        Assert.Equal(size, f.Height)
        Assert.Equal(size, f.Width)
    End Sub

    <Fact>
    Public Sub Transparent_HidesFrameAndControlsWhileRunningUntilThePointerComes()
        Dim f = Main()
        f.oWS.PerformClick()
        f.oWR.PerformClick()
        f.Start.PerformClick()
        ' With oWS and oWR on, running removes the border, hides the panels and dims the display
        ' until a mouse move.
        Assert.Equal(FormBorderStyle.None, f.FormBorderStyle)
        Assert.False(f.ControlPanel.Visible)
        Assert.False(f.Menubar.Visible)
        Assert.Equal(Color.DimGray, f.Disp.BackColor)
        Mouse(f.Disp, "OnMouseMove")
        Assert.Equal(FormBorderStyle.Sizable, f.FormBorderStyle)
        Assert.True(f.ControlPanel.Visible)
        Assert.Equal(Blue, f.Disp.BackColor)
    End Sub

    <Fact>
    Public Sub Resize_KeepsTheWindowSquareAndScalesControls()
        Dim f = Main()
        f.Width = 400
        Assert.Equal(400, f.Height)
        ' The display width and bC's left edge must lie within one pixel of 196 and 130 times
        ' scale. The font size must match 50 times scale to two decimals.
        Dim scale = f.ClientSize.Width / 194
        Assert.InRange(f.Disp.Width, 196 * scale - 1, 196 * scale + 1)
        Assert.InRange(f.bC.Left, 130 * scale - 1, 130 * scale + 1)
        Assert.Equal(CSng(50 * scale), f.Disp.Font.Size, 2)
    End Sub

    <Fact>
    Public Sub Close_SavesEveryOptionAndTheNextStartRestoresThem()
        Dim f = Main()
        f.c030.Checked = True
        f.oAV.Checked = True
        f.oWS.Checked = True
        f.bX.PerformClick()
        f.NegP.PerformClick()
        ' Close stores the options, the width as wS and the speech state, and the next Main
        ' restores Neg Prep at 4:10 with Cross-X as the back entry.
        f.Disp.Text = "4:10"
        f.Width = 300
        f.Close()
        Assert.Equal("True", GetSetting(d8, "Options", "c030"))
        Assert.Equal("300", GetSetting(d8, "Options", "wS"))
        ' A negative saved X position comes back as 0 on the next start.
        SaveSetting(d8, "Options", "wX", "-40")
        f = Main()
        Assert.True(f.c030.Checked)
        Assert.True(f.oAV.Checked)
        Assert.True(f.oWS.Checked)
        Assert.Equal("Neg Prep", f.Text)
        Assert.Equal("4:10", f.Disp.Text)
        Assert.Equal("4:10", f.NegP.Text)
        Assert.Equal("Back to Cross-X (3:00)", f.oBack.Text)
        Assert.Equal(f.NegP.BackColor, f.Disp.ForeColor)
        Assert.Equal(300, f.Width)
        Assert.Equal(0, f.Location.X)
    End Sub
End Class
