''' <summary>
''' Drives a shown Form1 the way a user does: buttons through PerformClick, and timers through
''' their own Tick path, so the Handles wiring of each school's copy of the handlers is what runs.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' The Form1 under test, built and shown anew each time this class is constructed.
    ''' </summary>
    Private ReadOnly f As Form1

    ' The controls of one school's panel.
    Private Class School
        Public Score As TextBox, Time As TextBox, Banner As Label, Clock As Timer, Blink As Timer
        ''' <summary>
        ''' Each school has the same eleven buttons, so the tests name them by role and run every
        ''' check once per school.
        ''' </summary>
        Public Plus10, Minus10, Plus20, Minus20, StopPlus20, StopMinus20, Min3, Pause, [Stop], W, Sec5 As Button
    End Class

    ''' <summary>
    ''' Index 0 to 2 follows schools 1 to 3; in schools 2 and 3 the button numbers run in reverse
    ''' order to the roles (Button22 down to Button12, Button33 down to Button23).
    ''' </summary>
    Private ReadOnly schools As School()

    Public Sub New()
        f = New Form1
        ' Showing the form runs its Load handler, and PerformClick only raises Click on a control
        ' that can be selected, which a hidden form's buttons cannot be.
        f.Show()
        schools = New School() {
            New School With {.Score = f.Score1, .Time = f.Time1, .Banner = f.Label3, .Clock = f.Timer1, .Blink = f.Timer2,
                .Plus10 = f.Button1, .Minus10 = f.Button2, .Plus20 = f.Button3, .Minus20 = f.Button4, .StopPlus20 = f.Button5,
                .StopMinus20 = f.Button6, .Min3 = f.Button7, .Pause = f.Button8, .Stop = f.Button9, .W = f.Button10, .Sec5 = f.Button11},
            New School With {.Score = f.Score2, .Time = f.Time2, .Banner = f.Label6, .Clock = f.Timer3, .Blink = f.Timer4,
                .Plus10 = f.Button22, .Minus10 = f.Button21, .Plus20 = f.Button20, .Minus20 = f.Button19, .StopPlus20 = f.Button18,
                .StopMinus20 = f.Button17, .Min3 = f.Button16, .Pause = f.Button15, .Stop = f.Button14, .W = f.Button13, .Sec5 = f.Button12},
            New School With {.Score = f.Score3, .Time = f.Time3, .Banner = f.Label9, .Clock = f.Timer5, .Blink = f.Timer6,
                .Plus10 = f.Button33, .Minus10 = f.Button32, .Plus20 = f.Button31, .Minus20 = f.Button30, .StopPlus20 = f.Button29,
                .StopMinus20 = f.Button28, .Min3 = f.Button27, .Pause = f.Button26, .Stop = f.Button25, .W = f.Button24, .Sec5 = f.Button23}}
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToArray takes a copy because disposing a form removes it from OpenForms while the loop
        ' runs; this also disposes any Form2 a test left open.
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToArray()
            form.Dispose()
        Next
    End Sub

    Private Shared Sub Tick(ByVal clock As Timer)
        ' Calling the protected OnTick raises Tick at once and on this thread, so one call is one
        ' second of countdown or one blink step, with no real interval to wait for.
        GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(clock, New Object() {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub ScoreButtonsChangeOnlyTheirSchool()
        For i = 0 To 2
            Dim s = schools(i)
            s.Score.Text = "abc"
            ' Snapshot of the other two scores, taken before the clicks and compared once they are
            ' done.
            Dim others = schools.Where(Function(o) o IsNot s).Select(Function(o) o.Score.Text).ToArray()
            ' Non-numeric text counts as zero, so the trace is abc, 10, 30, 20, 40, 20, 0, -10,
            ' with the last step showing that scores may go negative.
            s.Plus10.PerformClick() : Assert.Equal("10", s.Score.Text)
            s.Plus20.PerformClick() : Assert.Equal("30", s.Score.Text)
            s.Minus10.PerformClick() : Assert.Equal("20", s.Score.Text)
            s.StopPlus20.PerformClick() : Assert.Equal("40", s.Score.Text)
            s.Minus20.PerformClick() : Assert.Equal("20", s.Score.Text)
            s.StopMinus20.PerformClick() : Assert.Equal("0", s.Score.Text)
            s.Minus10.PerformClick() : Assert.Equal("-10", s.Score.Text)
            Assert.Equal(others, schools.Where(Function(o) o IsNot s).Select(Function(o) o.Score.Text).ToArray())
        Next
    End Sub

    <Fact>
    Public Sub ThirdRowScoreButtonsStopTheClockForGood()
        For Each s In schools
            For Each b In {s.StopPlus20, s.StopMinus20}
                ' Min3 starts the clock first, so the assertions after the click show that the
                ' stop button itself turned the clock off.
                s.Min3.PerformClick()
                Assert.True(s.Clock.Enabled)
                b.PerformClick()
                Assert.False(s.Clock.Enabled)
                ' Pause must not restart a clock that a stop button halted; the time stays 03:00
                ' because nothing ticked.
                s.Pause.PerformClick()
                Assert.False(s.Clock.Enabled)
                Assert.Equal("03:00", s.Time.Text)
            Next
        Next
    End Sub

    <Fact>
    Public Sub ClocksCountDownAndStopAtZero()
        For Each s In schools
            s.Min3.PerformClick()
            Assert.Equal("03:00", s.Time.Text)
            Assert.True(s.Time.Visible)
            ' One tick takes 03:00 to 02:59; Sec5 then sets 00:05, four ticks reach 00:01 with the
            ' clock still running, and the fifth reaches 00:00 and disables it.
            Tick(s.Clock)
            Assert.Equal("02:59", s.Time.Text)
            s.Sec5.PerformClick()
            Assert.Equal("00:05", s.Time.Text)
            For n = 1 To 4
                Tick(s.Clock)
            Next
            Assert.Equal("00:01", s.Time.Text)
            Assert.True(s.Clock.Enabled)
            Tick(s.Clock)
            Assert.Equal("00:00", s.Time.Text)
            Assert.False(s.Clock.Enabled)
        Next
    End Sub

    <Fact>
    Public Sub PauseTogglesAndStopResets()
        For Each s In schools
            s.Min3.PerformClick()
            s.Pause.PerformClick()
            Assert.False(s.Clock.Enabled)
            s.Pause.PerformClick()
            Assert.True(s.Clock.Enabled)
            s.Stop.PerformClick()
            Assert.Equal("00:00", s.Time.Text)
            Assert.False(s.Time.Visible)
            Assert.False(s.Clock.Enabled)
            ' After Stop, Pause no longer toggles the clock back on.
            s.Pause.PerformClick()
            Assert.False(s.Clock.Enabled)
        Next
    End Sub

    <Fact>
    Public Sub WinnerBannerBlinksUntilPressedAgain()
        For Each s In schools
            s.W.PerformClick()
            Assert.True(s.Banner.Visible)
            ' Each blink tick flips the banner's visibility; the second W click hides it and stops
            ' the blink timer.
            Tick(s.Blink)
            Assert.False(s.Banner.Visible)
            Tick(s.Blink)
            Assert.True(s.Banner.Visible)
            s.W.PerformClick()
            Assert.False(s.Banner.Visible)
            Assert.False(s.Blink.Enabled)
        Next
    End Sub

    <Fact>
    Public Sub SharedClockDrivesAllThreeBoxes()
        ' Button34 sets all three boxes together, Timer7 counts them down together, Button35
        ' toggles Timer7, and Button36 zeroes and hides all of them.
        f.Button34.PerformClick()
        Assert.All(schools, Sub(s) Assert.Equal("05:00", s.Time.Text))
        Tick(f.Timer7)
        Assert.All(schools, Sub(s) Assert.Equal("04:59", s.Time.Text))
        f.Button35.PerformClick()
        Assert.False(f.Timer7.Enabled)
        f.Button35.PerformClick()
        Assert.True(f.Timer7.Enabled)
        f.Button36.PerformClick()
        Assert.All(schools, Sub(s) Assert.Equal("00:00", s.Time.Text))
        Assert.All(schools, Sub(s) Assert.False(s.Time.Visible))
        f.Button35.PerformClick()
        Assert.False(f.Timer7.Enabled)
    End Sub

    <Fact>
    Public Sub QuitClosesTheWindow()
        f.Button37.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub Form2WritesTheNamesOntoTheSchools()
        f.Button38.PerformClick()
        ' Single also checks that exactly one Form2 opened; its boxes start from the school names,
        ' shown here by the second one.
        Dim names = Application.OpenForms.OfType(Of Form2).Single()
        Assert.Equal("第二間學校", names.TextBox2.Text)
        names.TextBox1.Text = "North"
        names.TextBox2.Text = "South"
        names.TextBox3.Text = "East"
        names.Button1.PerformClick()
        ' Label1, Label4 and Label7 carry the names of schools 1, 2 and 3; closing the modeless
        ' Form2 disposes it.
        Assert.Equal({"North", "South", "East"}, {f.Label1.Text, f.Label4.Text, f.Label7.Text})
        Assert.True(names.IsDisposed)
    End Sub

End Class
