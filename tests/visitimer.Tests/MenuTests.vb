''' <summary>
''' Checks the Help, picture and tray menus. Each About item opens the same About box, which is read
''' and closed with OK. Help items hand vt.chm beside the program to the viewer that
''' MONO_HELP_VIEWER names, and Opened reads back what that viewer received. Feedback and Donate,
''' with nothing able to open them, show an "Error" box.
''' </summary>
Public Class MenuTests
    Inherits ProgramTest

    <Fact>
    Public Sub About_opens_from_the_help_picture_and_tray_menus()
        Dim main = ShowMain()
        Dim shown As New List(Of String)
        ' Each item opens the About box modally; the answer records its texts and closes it.
        For Each item In {main.AboutToolStripMenuItem1, main.AboutToolStripMenuItem3, main.AboutToolStripMenuItem4}
            Answering(Sub(f)
                          Dim about = DirectCast(f, AboutBox)
                          shown.Add(about.Text & "|" & about.LabelProductName.Text & "|" & about.LabelVersion.Text)
                          about.OKButton.PerformClick()
                      End Sub, Sub() item.PerformClick())
        Next
        ' The version is the assembly's, which AboutBox_Load shows after "Version ".
        Assert.All(shown, Sub(s) Assert.Equal("About VisiTimer|VisiTimer|Version 1.0.0.0", s))
        ' The count also guards against Assert.All passing on an empty list.
        Assert.Equal(3, shown.Count)
    End Sub

    ' Mono opens a help file with the program that MONO_HELP_VIEWER names; this one notes what
    ' it was asked to open.
    Private Shared Function Opened(main As vtimermain, item As ToolStripMenuItem) As String
        Dim viewer As String = IO.Path.GetTempFileName()
        ' The script writes its first argument into a file named after itself plus ".opened".
        IO.File.WriteAllText(viewer, "#!/bin/sh" & vbLf & "echo ""$1"" > """ & viewer & ".opened""" & vbLf)
        Process.Start("chmod", "+x " & viewer).WaitForExit()
        Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", viewer)
        item.PerformClick()
        Dim until As Date = Now.AddSeconds(5)
        ' Up to five seconds for the viewer to run; if the file never appears, ReadAllText throws
        ' and the test fails.
        While Now < until AndAlso Not IO.File.Exists(viewer & ".opened")
            Threading.Thread.Sleep(50)
        End While
        Return IO.File.ReadAllText(viewer & ".opened").Trim()
    End Function

    <Fact>
    Public Sub Help_opens_vt_chm_beside_the_program_and_feedback_and_donate_tell_when_nothing_opens_them()
        Dim main = ShowMain()
        ' vt.chm must sit in the test output folder, or Help has nothing to open.
        Assert.True(IO.File.Exists(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "vt.chm"))) ' the build's copy
        Dim help As String = IO.Path.Combine(IO.Path.GetDirectoryName(Application.ExecutablePath), "vt.chm")
        Assert.Equal(help, Opened(main, main.ContentsToolStripMenuItem))
        Assert.Equal(help, Opened(main, main.HelpToolStripMenuItem2))
        ' This machine has no mail program or browser that Mono can hand the addresses to.
        Assert.Equal("Error", Answering(DialogResult.OK, Sub() main.FeedbackToolStripMenuItem1.PerformClick()))
        Assert.Equal("Error", Answering(DialogResult.OK, Sub() main.mnudonate.PerformClick()))
    End Sub
End Class
