''' <summary>
''' Drives the countdown through Timer1 ticks and keys, and checks the spinners, the tray text and
''' the pie drawn over the picture. Ten ticks take one second off the time. Enter starts a run or
''' pauses a running one, and Escape stops it. Seen captures the picture box as painted, so the
''' sweep can be read from pixel colours against the form's BackColor.
''' </summary>
Public Class CountdownTests
    Inherits ProgramTest

    ' The colour of the picture box as drawn, the pie included, at a point given as a fraction of
    ' its size.
    Private Shared Function Seen(main As vtimermain, x As Double, y As Double) As Color
        Dim b As New Bitmap(main.piccircle.Width, main.piccircle.Height)
        main.piccircle.DrawToBitmap(b, New Rectangle(0, 0, b.Width, b.Height))
        ' The fractions must stay below 1: x = 1 would ask for column Width, one past the last.
        Return b.GetPixel(CInt(b.Width * x), CInt(b.Height * y))
    End Function

    <Fact>
    Public Sub Count_down_sweeps_the_pie_and_counts_each_second()
        Dim main = ShowMain()
        main.tray.Visible = True
        main.nnudmin.Value = 1
        main.nnudsec.Value = 1
        ' ChrW(13) is Enter; with a nonzero time it starts the count as the Start button does.
        Key(main, ChrW(13))
        Assert.True(main.Timer1.Enabled)
        Assert.False(main.Panel1.Visible) ' auto-hide is on by default
        ' Ten ticks make one second: 1:01 becomes 1:00.
        Tick(main.Timer1, 10)
        Assert.Equal({0D, 1D, 0D}, {main.nnudhour.Value, main.nnudmin.Value, main.nnudsec.Value})
        Assert.Equal("VisiTimer 0:1:0", main.tray.Text)
        ' 10 + 295 = 305 ticks of the 610 that 61 s take, so the pie has swept exactly half.
        Tick(main.Timer1, 295) ' half of 61 s: the right half is uncovered, the left still covered
        Assert.NotEqual(main.BackColor.ToArgb, Seen(main, 0.75, 0.5).ToArgb)
        Assert.Equal(main.BackColor.ToArgb, Seen(main, 0.25, 0.5).ToArgb)
    End Sub

    <Fact>
    Public Sub A_second_off_carries_across_minutes_and_hours_past_a_day()
        Dim main = ShowMain()
        ' 25 hours minus one second gives 24:59:59, so the hours spinner holds more than a day.
        main.nnudhour.Value = 25
        main.tsbstart.PerformClick()
        Tick(main.Timer1, 10)
        Assert.Equal({24D, 59D, 59D}, {main.nnudhour.Value, main.nnudmin.Value, main.nnudsec.Value})
    End Sub

    <Fact>
    Public Sub A_zero_time_does_not_start()
        Dim main = ShowMain()
        main.tsbstart.PerformClick()
        Assert.False(main.Timer1.Enabled)
        Assert.True(main.Panel1.Visible)
    End Sub

    <Fact>
    Public Sub Pause_holds_time_and_sweep_and_start_goes_on()
        Dim main = ShowMain()
        main.nnudsec.Value = 4
        main.tsbstart.PerformClick()
        ' 20 ticks are two seconds: 4 becomes 2, then Enter pauses.
        Tick(main.Timer1, 20)
        Key(main, ChrW(13))
        Assert.False(main.Timer1.Enabled)
        Assert.True(main.tsbpause.Checked)
        Assert.Equal(2D, main.nnudsec.Value)
        main.tsbstart.PerformClick()
        Assert.True(main.Timer1.Enabled)
        Assert.False(main.tsbpause.Checked)
        ' A single tick does not reach the next second, yet the right half is already uncovered,
        ' so resuming kept the sweep's place.
        Tick(main.Timer1) ' the sweep goes on from the half, not from the start
        Assert.NotEqual(main.BackColor.ToArgb, Seen(main, 0.75, 0.5).ToArgb)
        Assert.Equal(2D, main.nnudsec.Value)
    End Sub

    <Fact>
    Public Sub Stop_ends_the_run_and_clears_the_spinners()
        Dim main = ShowMain()
        main.nnudhour.Value = 1
        main.nnudmin.Value = 2
        main.nnudsec.Value = 3
        main.tsbstart.PerformClick()
        Tick(main.Timer1, 10)
        ' ChrW(27) is Escape.
        Key(main, ChrW(27))
        Assert.False(main.Timer1.Enabled)
        Assert.Equal({0D, 0D, 0D}, {main.nnudhour.Value, main.nnudmin.Value, main.nnudsec.Value})
        Assert.False(main.nnudsec.ReadOnly)
    End Sub
End Class
