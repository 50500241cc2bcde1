''' <summary>
''' Runs a scoreboard for three groups, each with a score label changed by fixed-step buttons, its
''' own one-second countdown timer and a blinking winner label, plus one shared five-minute
''' countdown shown on all three time labels. Groups 1 to 3 use Timer1/Timer2, Timer3/Timer4 and
''' Timer5/Timer6 respectively, and Timer7 drives the shared countdown. The remaining time lives in
''' the min and sec arrays: slot 0 belongs to the shared countdown and slots 1 to 3 to the groups.
''' Each tick handler decrements its slot and reformats the label, while the start, pause and reset
''' buttons only set the slot and enable or disable the matching timer. The group timers and the
''' shared timer write to the same Time1 to Time3 labels, so while both run, whichever ticked last
''' is what is shown.
''' </summary>
Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

#Region " Globals "

    ''' <summary>
    ''' Shared, so a single array serves every Form1 instance; it stays empty until Form1_Load fills
    ''' it with one label per group.
    ''' </summary>
    Public Shared school(2) As Label
    ''' <summary>
    ''' Slot 0 of min and sec is the shared five-minute countdown and slots 1 to 3 are the group
    ''' timers. In the code, winnerlabel(i) mirrors whether group i+1's blinking label is currently
    ''' visible, and the tick handlers flip it each second.
    ''' </summary>
    Dim min(3) As Integer, sec(3) As Integer, winnerlabel(2) As Boolean 'read min[index] as the minutes of the (index+1)th timer. Same to sec[].
                                                                        'read winnerlabel[index] as whether the (index+1)th group is the winner.
#End Region

#Region " Form & Controls "

    ''' <summary>
    ''' Fills the shared school array with the first label of each group block, in group order 1 to
    ''' 3.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        school(0) = Label1
        school(1) = Label4
        school(2) = Label7
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Val reads the label's leading number, so an empty or non-numeric text counts as 0; for
        ' example, "30" becomes "40". Scores may go negative, and Val("-10") reads the result back
        ' correctly.
        Score1.Text = Val(Score1.Text) + 10
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Score1.Text = Val(Score1.Text) - 10
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Score1.Text = Val(Score1.Text) + 20
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Score1.Text = Val(Score1.Text) - 20
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Score1.Text = Val(Score1.Text) + 20
        ' Zeroing the slot as well as disabling the timer makes Button8's pause toggle refuse to
        ' restart this countdown.
        min(1) = 0 : sec(1) = 0
        Timer1.Enabled = False
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Score1.Text = Val(Score1.Text) - 20
        min(1) = 0 : sec(1) = 0
        Timer1.Enabled = False
    End Sub


    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Sets up a three-minute run in slot 1. This overwrites any five-second run from Button11,
        ' because both share the same slot and Timer1.
        min(1) = 3 : sec(1) = 0
        Time1.Text = "03:00" : Time1.Visible = True
        Timer1.Enabled = True : Timer1.Interval = 1000
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Decrements first, then checks for zero before borrowing a minute. From 00:01 a tick
        ' gives min 0, sec 0, stops the timer and shows "00:00". From 01:00 sec becomes -1, there
        ' is no stop, and the borrow gives 00:59.
        sec(1) -= 1
        If min(1) = 0 And sec(1) = 0 Then Timer1.Enabled = False
        If sec(1) < 0 Then
            min(1) -= 1
            sec(1) = 59
        End If

        ' Pads only the seconds; minutes get a fixed leading "0", which holds because no start
        ' button here sets more than five minutes. For example, min 2, sec 7 gives "02:07".
        If sec(1) < 10 Then
            Time1.Text = "0" & min(1) & ":0" & sec(1)
        Else
            Time1.Text = "0" & min(1) & ":" & sec(1)
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Only a countdown with time left can be paused or resumed. Resumed at 00:00, a tick would
        ' make sec -1, miss the stop check, borrow to min -1, sec 59 and show "0-1:59", then keep
        ' counting.
        If min(1) <> 0 Or sec(1) <> 0 Then
            If Timer1.Enabled = True Then
                Timer1.Enabled = False
            ElseIf Timer1.Enabled = False Then
                Timer1.Enabled = True
            End If
        End If
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Reset hides the time label and zeroes the slot, which also locks out the pause toggle
        ' until a start button is pressed.
        Time1.Text = "00:00" : Time1.Visible = False
        Timer1.Enabled = False
        min(1) = 0 : sec(1) = 0
    End Sub


    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Timer2's enabled state decides whether blinking is on. Starting shows the label
        ' immediately, and stopping always leaves it hidden with winnerlabel(0) False, so the next
        ' start begins from a known state.
        If Timer2.Enabled = False Then
            Label3.Visible = True
            winnerlabel(0) = True
            Timer2.Enabled = True : Timer2.Interval = 1000
        ElseIf Timer2.Enabled = True Then
            Label3.Visible = False
            winnerlabel(0) = False
            Timer2.Enabled = False
        End If
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Each tick inverts both the label's visibility and winnerlabel(0) together, giving a
        ' one-second on/off blink.
        If winnerlabel(0) = True Then
            Label3.Visible = False
            winnerlabel(0) = False
        ElseIf winnerlabel(0) = False Then
            Label3.Visible = True
            winnerlabel(0) = True
        End If
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' Five-second countdown in slot 1; Timer1_Tick stops it once it reaches 00:00.
        min(1) = 0 : sec(1) = 5
        Time1.Text = "00:05" : Time1.Visible = True
        Timer1.Enabled = True : Timer1.Interval = 1000
    End Sub


    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        ' Group 2 score buttons use the same Val-based arithmetic as group 1, applied to Score2.
        Score2.Text = Val(Score2.Text) + 10
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        Score2.Text = Val(Score2.Text) - 10
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Score2.Text = Val(Score2.Text) + 20
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Score2.Text = Val(Score2.Text) - 20
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Score2.Text = Val(Score2.Text) + 20
        ' Zeroing slot 2 keeps Button15 from resuming this timer after the score change stops it.
        min(2) = 0 : sec(2) = 0
        Timer3.Enabled = False
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Score2.Text = Val(Score2.Text) - 20
        min(2) = 0 : sec(2) = 0
        Timer3.Enabled = False
    End Sub


    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        min(2) = 3 : sec(2) = 0
        Time2.Text = "03:00" : Time2.Visible = True
        Timer3.Enabled = True : Timer3.Interval = 1000
    End Sub

    ''' <summary>
    ''' Same decrement, stop and borrow sequence as Timer1_Tick, using slot 2 and the Time2 label.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        sec(2) -= 1
        If min(2) = 0 And sec(2) = 0 Then Timer3.Enabled = False
        If sec(2) < 0 Then
            min(2) -= 1
            sec(2) = 59
        End If

        If sec(2) < 10 Then
            Time2.Text = "0" & min(2) & ":0" & sec(2)
        Else
            Time2.Text = "0" & min(2) & ":" & sec(2)
        End If
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ' Same guard as Button8: a timer at 00:00 stays stopped.
        If min(2) <> 0 Or sec(2) <> 0 Then
            If Timer3.Enabled = True Then
                Timer3.Enabled = False
            ElseIf Timer3.Enabled = False Then
                Timer3.Enabled = True
            End If
        End If
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Time2.Text = "00:00" : Time2.Visible = False
        Timer3.Enabled = False
        min(2) = 0 : sec(2) = 0
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' Toggles group 2's blink through Timer4, with winnerlabel(1) tracking Label6's
        ' visibility.
        If Timer4.Enabled = False Then
            Label6.Visible = True
            winnerlabel(1) = True
            Timer4.Enabled = True : Timer4.Interval = 1000
        ElseIf Timer4.Enabled = True Then
            Label6.Visible = False
            winnerlabel(1) = False
            Timer4.Enabled = False
        End If
    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        If winnerlabel(1) = True Then
            Label6.Visible = False
            winnerlabel(1) = False
        ElseIf winnerlabel(1) = False Then
            Label6.Visible = True
            winnerlabel(1) = True
        End If
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' Five-second run in slot 2; it replaces any three-minute run on Timer3.
        min(2) = 0 : sec(2) = 5
        Time2.Text = "00:05" : Time2.Visible = True
        Timer3.Enabled = True : Timer3.Interval = 1000
    End Sub


    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        ' Group 3 score buttons repeat the pattern on Score3.
        Score3.Text = Val(Score3.Text) + 10
    End Sub

    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        Score3.Text = Val(Score3.Text) - 10
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        Score3.Text = Val(Score3.Text) + 20
    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        Score3.Text = Val(Score3.Text) - 20
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        Score3.Text = Val(Score3.Text) + 20
        ' Zeroing slot 3 blocks Button26 from resuming Timer5 afterwards.
        min(3) = 0 : sec(3) = 0
        Timer5.Enabled = False
    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        Score3.Text = Val(Score3.Text) - 20
        min(3) = 0 : sec(3) = 0
        Timer5.Enabled = False
    End Sub


    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        min(3) = 3 : sec(3) = 0
        Time3.Text = "03:00" : Time3.Visible = True
        Timer5.Enabled = True : Timer5.Interval = 1000
    End Sub

    ''' <summary>
    ''' Same countdown logic for slot 3 and Time3. From 03:00 the first tick borrows to min 2, sec
    ''' 59 and shows "02:59".
    ''' </summary>
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        sec(3) -= 1
        If min(3) = 0 And sec(3) = 0 Then Timer5.Enabled = False
        If sec(3) < 0 Then
            min(3) -= 1
            sec(3) = 59
        End If

        If sec(3) < 10 Then
            Time3.Text = "0" & min(3) & ":0" & sec(3)
        Else
            Time3.Text = "0" & min(3) & ":" & sec(3)
        End If
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        ' Pause and resume for group 3, ignored once the slot reaches 00:00.
        If min(3) <> 0 Or sec(3) <> 0 Then
            If Timer5.Enabled = True Then
                Timer5.Enabled = False
            ElseIf Timer5.Enabled = False Then
                Timer5.Enabled = True
            End If
        End If
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        Time3.Text = "00:00"
        Time3.Visible = False : Timer5.Enabled = False
        min(3) = 0 : sec(3) = 0
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        ' Blink toggle for group 3: Timer6 drives it and winnerlabel(2) tracks Label9.
        If Timer6.Enabled = False Then
            Label9.Visible = True
            winnerlabel(2) = True
            Timer6.Enabled = True : Timer6.Interval = 1000
        ElseIf Timer6.Enabled = True Then
            Label9.Visible = False
            winnerlabel(2) = False
            Timer6.Enabled = False
        End If
    End Sub

    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        If winnerlabel(2) = True Then
            Label9.Visible = False
            winnerlabel(2) = False
        ElseIf winnerlabel(2) = False Then
            Label9.Visible = True
            winnerlabel(2) = True
        End If
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        ' Five-second run in slot 3 for group 3.
        min(3) = 0 : sec(3) = 5
        Time3.Text = "00:05" : Time3.Visible = True
        Timer5.Enabled = True : Timer5.Interval = 1000
    End Sub


    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        ' Starts the shared five-minute countdown in slot 0. It sets all three time labels and
        ' makes them visible, but leaves the group timers' slots and timers untouched.
        min(0) = 5 : sec(0) = 0
        Time1.Text = "05:00"
        Time2.Text = "05:00"
        Time3.Text = "05:00"
        Time1.Visible = True
        Time2.Visible = True
        Time3.Visible = True
        Timer7.Enabled = True : Timer7.Interval = 1000
    End Sub


    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer7.Tick
        ' Same countdown sequence as the group timers, but one slot 0 value is written to all
        ' three labels on each tick. For example, 05:00 becomes "04:59" on every label.
        sec(0) -= 1
        If min(0) = 0 And sec(0) = 0 Then Timer7.Enabled = False
        If sec(0) < 0 Then
            min(0) -= 1
            sec(0) = 59
        End If

        If sec(0) < 10 Then
            Time1.Text = "0" & min(0) & ":0" & sec(0)
            Time2.Text = "0" & min(0) & ":0" & sec(0)
            Time3.Text = "0" & min(0) & ":0" & sec(0)
        Else
            Time1.Text = "0" & min(0) & ":" & sec(0)
            Time2.Text = "0" & min(0) & ":" & sec(0)
            Time3.Text = "0" & min(0) & ":" & sec(0)
        End If
    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        ' Pause and resume for the shared countdown, with the same zero guard as the group
        ' buttons.
        If min(0) <> 0 Or sec(0) <> 0 Then
            If Timer7.Enabled = True Then
                Timer7.Enabled = False
            ElseIf Timer7.Enabled = False Then
                Timer7.Enabled = True
            End If
        End If
    End Sub

    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        ' Resets only the shared countdown, but it hides all three time labels even if a group
        ' timer is still running on one of them.
        Time1.Text = "00:00"
        Time2.Text = "00:00"
        Time3.Text = "00:00"
        Time1.Visible = False
        Time2.Visible = False
        Time3.Visible = False
        Timer7.Enabled = False
        min(0) = 0 : sec(0) = 0
    End Sub


    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        ' Closing this form ends the application only if it is the startup form.
        Me.Close()
    End Sub

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        ' Each click creates and shows a new Form2 instance, so repeated clicks open several
        ' windows.
        Dim secondForm As Form2 = New Form2
        secondForm.Show()
    End Sub

    Private Sub Form1_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Runs every time this form becomes active, for example when returning from a Form2
        ' window, and moves keyboard focus back to Button38.
        Button38.Focus()
    End Sub

#End Region

End Class
