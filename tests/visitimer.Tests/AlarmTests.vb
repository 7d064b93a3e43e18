''' <summary>
''' Runs countdowns out to zero and checks what the alarm then does. At zero the window comes back
''' from the tray, the hidden panel shows again, Timer2 and Timer3 run, the picture background
''' alternates with red, and sound bytes reach SoundFile until a space key press ends it all. RunOut
''' deletes SoundFile before each run, so Played reads only that run's sound; the second test covers
''' no loop, a chosen WAV file, and no sound at all.
''' </summary>
Public Class AlarmTests
    Inherits ProgramTest

    ''' <summary>
    ''' One second set and ten Timer1 ticks reach zero, since ten ticks take one second off, as
    ''' CountdownTests shows.
    ''' </summary>
    Private Shared Function RunOut(main As vtimermain) As vtimermain
        IO.File.Delete(SoundFile)
        main.nnudsec.Value = 1
        main.tsbstart.PerformClick()
        Tick(main.Timer1, 10)
        Return main
    End Function

    <Fact>
    Public Sub At_zero_the_alarm_sounds_blinks_flashes_and_brings_the_window_back_until_alarm_off()
        Program.Settings.flashbg = True
        Dim main = ShowMain()
        main.WindowState = FormWindowState.Minimized
        Pump()
        Assert.False(main.Visible)
        Assert.True(main.tray.Visible)
        RunOut(main)
        Assert.False(main.Timer1.Enabled)
        Pump()
        Assert.True(main.Visible)
        Assert.True(main.Panel1.Visible) ' hidden at the start, shown again
        Assert.True(main.Timer2.Enabled)
        Tick(main.Timer3)
        Dim flash As Color = main.piccircle.BackColor
        Tick(main.Timer3)
        ' The two ticks give different colours, one of them red, so the background alternates
        ' rather than holding a single colour.
        Assert.Contains(Color.Red, {flash, main.piccircle.BackColor})
        Assert.NotEqual(flash, main.piccircle.BackColor)
        Dim sound = Played(20000) ' the 16000-byte harp placeholder, looping
        Assert.True(sound.Length >= 20000 AndAlso sound.All(Function(b) b = 0))
        Key(main, " "c)
        Assert.False(main.Timer2.Enabled)
        Assert.False(main.Timer3.Enabled)
        Assert.Equal(Program.Settings.picbackcolor, main.piccircle.BackColor)
        Assert.True(SoundStops())
    End Sub

    <Fact>
    Public Sub The_alarm_plays_once_without_loop_a_chosen_file_and_nothing_for_no_sound()
        Program.Settings.loopsound = False
        RunOut(ShowMain())
        ' Once: no more than the harp placeholder's 16000 bytes (Mono's player drops the last
        ' buffer of a sound played in the background, so it may be less).
        Dim once As Integer = Played(16001, 2.5).Length
        Assert.InRange(once, 1, 16000)

        Dim file As String = Wav(1000, 8000)
        Program.Settings.loopsound = True
        Program.Settings.soundfromfile = True
        Program.Settings.asound = file
        RunOut(Program.Forms.vtimermain)
        Assert.Equal(IO.File.ReadAllBytes(file).Skip(44), Played(16000).Take(16000))
        Key(Program.Forms.vtimermain, " "c)
        Assert.True(SoundStops())

        Program.Settings.soundfromfile = False
        Program.Settings.asound = ""
        RunOut(Program.Forms.vtimermain)
        ' Played waits 1.5 s for even one byte; an empty result means no sound was played at all
        ' for an empty asound that is not from a file.
        Assert.Empty(Played(1, 1.5))
    End Sub
End Class
