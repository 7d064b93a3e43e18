' Stand-in for one member of Visual Basic's run-time library that fails under Mono:
' My.Computer.Audio.Play(Stream, AudioPlayMode). Mono's player reads the stream only once it
' starts playing, on a thread of its own, after the caller may have disposed of it, so a sound
' played once was never heard. Here the stream is read before the call returns, as on Windows;
' the run-time library plays it. Compiled into the program by src/visitimer.vbproj.
Namespace My

    Partial Friend Class MyComputer
        Private ReadOnly audioStandIn As New Audio()

        Public Shadows ReadOnly Property Audio() As Audio
            Get
                Return audioStandIn
            End Get
        End Property
    End Class

    Friend Class Audio
        Inherits Microsoft.VisualBasic.Devices.Audio

        Public Overloads Sub Play(ByVal stream As System.IO.Stream, ByVal playMode As AudioPlayMode)
            Dim copy As New System.IO.MemoryStream()
            stream.CopyTo(copy)
            copy.Position = 0
            MyBase.Play(copy, playMode)
        End Sub
    End Class
End Namespace
