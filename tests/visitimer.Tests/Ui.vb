Imports System.Reflection

' What the tests share: a settings folder of their own, the sound card stand-in from stubs/, and
' the means to raise what a person's mouse, keyboard and the clock raise in the program.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public MustInherit Class ProgramTest
    Implements IDisposable

    Friend Shared ReadOnly Root As String = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../.."))
    Friend Const SoundFile As String = "/tmp/visitimer-sound.raw"

    Shared Sub New()
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", IO.Path.Combine(IO.Path.GetTempPath(), "visitimer-tests-" & Process.GetCurrentProcess().Id))
        Environment.SetEnvironmentVariable("ALSA_CONFIG_PATH", "/usr/share/alsa/alsa.conf:" & Root & "/stubs/asound.conf")
        Environment.SetEnvironmentVariable("VISITIMER_STUBS", Root & "/stubs")
    End Sub

    Protected Sub New()
        Program.Settings.Reset()
    End Sub

    Friend Shared Function ShowMain() As vtimermain
        Program.Forms.vtimermain.Show()
        Return Program.Forms.vtimermain
    End Function

    ' Waits up to a few seconds for the sound card stand-in to have written at least that many
    ' bytes, and returns what it wrote.
    Friend Shared Function Played(Optional atLeast As Long = 1, Optional seconds As Double = 4) As Byte()
        Dim until As Date = Now.AddSeconds(seconds)
        While Now < until AndAlso Not (IO.File.Exists(SoundFile) AndAlso New IO.FileInfo(SoundFile).Length >= atLeast)
            Threading.Thread.Sleep(50)
        End While
        Return If(IO.File.Exists(SoundFile), IO.File.ReadAllBytes(SoundFile), New Byte() {})
    End Function

    ' Whether the stand-in stops writing within a few seconds; it still writes out what the
    ' player handed it ahead of the pace.
    Friend Shared Function SoundStops() As Boolean
        Dim last As Long = -1
        For i As Integer = 1 To 8
            Threading.Thread.Sleep(1000)
            Dim size As Long = If(IO.File.Exists(SoundFile), New IO.FileInfo(SoundFile).Length, 0)
            If size = last Then Return True
            last = size
        Next
        Return False
    End Function

    ' A short WAV file whose samples are all the given value: 8000 Hz, 16 bits, mono.
    Friend Shared Function Wav(sample As Short, count As Integer) As String
        Dim path As String = IO.Path.GetTempFileName() & ".wav"
        Using w As New IO.BinaryWriter(IO.File.Create(path))
            w.Write("RIFF".ToCharArray()) : w.Write(36 + count * 2) : w.Write("WAVEfmt ".ToCharArray())
            w.Write(16) : w.Write(1S) : w.Write(1S) : w.Write(8000) : w.Write(16000) : w.Write(2S) : w.Write(16S)
            w.Write("data".ToCharArray()) : w.Write(count * 2)
            For i As Integer = 1 To count
                w.Write(sample)
            Next
        End Using
        Return path
    End Function

    ' Every window the test left open is closed, so the next test gets new default forms.
    Public Sub Dispose() Implements IDisposable.Dispose
        Program.Computer.Audio.Stop()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
    End Sub

    ' Calls a protected On... method, which raises the event as the control itself would.
    Friend Shared Sub Raise(target As Object, method As String, e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    ' Lets the window manager's answers arrive, as the program's message loop would.
    Friend Shared Sub Pump(Optional milliseconds As Integer = 500)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    Friend Shared Sub Tick(timer As Timer, Optional times As Integer = 1)
        For i As Integer = 1 To times
            Raise(timer, "OnTick", EventArgs.Empty)
        Next
    End Sub

    Friend Shared Sub Key(form As Form, c As Char)
        Raise(form, "OnKeyPress", New KeyPressEventArgs(c))
    End Sub

    Friend Shared Sub Click(control As Control, button As MouseButtons)
        Raise(control, "OnMouseClick", New MouseEventArgs(button, 1, 10, 10, 0))
    End Sub

    ' Runs act; the newest modal window that opens meanwhile is handed to answer, as a person
    ' would answer it. Returns that window's title.
    Friend Shared Function Answering(answer As Action(Of Form), act As Action) As String
        Dim title As String = Nothing
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim f = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(o) o.Modal AndAlso o.Visible)
                               If f Is Nothing Then Return
                               t.Stop()
                               title = f.Text
                               answer(f)
                           End Sub
        t.Start()
        act()
        t.Dispose()
        Return title
    End Function

    Friend Shared Function Answering(result As DialogResult, act As Action) As String
        Return Answering(Sub(f) f.DialogResult = result, act)
    End Function
End Class
