Imports System.Collections.Specialized

Public Class StartTests
    Inherits ProgramTest

    <Fact>
    Public Sub Start_opens_with_the_saved_window_presets_labels_and_picture()
        ' These are set before the form is first shown, and the window is expected to take them as
        ' it opens.
        With Program.Settings
            .windowsize = New Size(420, 460)
            .windowloc = New Point(30, 40)
            .ontop = True
            .timepresets = New StringCollection From {"00:05:00", "01:00:00"}
            .labels = New StringCollection From {"Tea"}
            .picimg = "owl"
            .picbackcolor = Color.Red
            .maintainratio = False
        End With
        Dim main = Program.Forms.vtimermain
        main.Show()
        Assert.Equal(New Size(420, 460), main.Size)
        Assert.Equal(New Point(30, 40), main.Location)
        Assert.True(main.TopMost)
        ' The menu shows the presets in reverse of their saved order.
        Assert.Equal({"01:00:00", "00:05:00"}, main.mnufilepreset.DropDownItems.Cast(Of ToolStripItem).Select(Function(i) i.Text))
        Assert.Equal({"Tea"}, main.txtlblinst.Items.Cast(Of String))
        ' With maintainratio off, the picture stretches.
        Assert.Equal(PictureBoxSizeMode.StretchImage, main.piccircle.SizeMode)
        Assert.Equal(Color.Red, main.piccircle.BackColor)
        Assert.NotNull(main.piccircle.Image)
    End Sub

    <Fact>
    Public Sub The_circle_is_drawn_plain_or_as_a_gradient()
        ' With useimage off, the program draws a circle; the centre and a point 12 pixels below
        ' the top are plain yellow.
        Program.Settings.useimage = False
        Dim plain = DirectCast(ShowMain().piccircle.Image, Bitmap)
        Assert.Equal(Color.Yellow.ToArgb, plain.GetPixel(plain.Width \ 2, plain.Height \ 2).ToArgb)
        Assert.Equal(Color.Yellow.ToArgb, plain.GetPixel(plain.Width \ 2, 12).ToArgb)
        ' Disposed so that the next ShowMain builds a new window that reads the changed settings.
        Program.Forms.vtimermain.Dispose()
        Program.Settings.circlegradient = True
        Dim gradient = DirectCast(ShowMain().piccircle.Image, Bitmap)
        Dim edge As Color = gradient.GetPixel(gradient.Width \ 2, 12) ' near the edge: mostly the outer dark orange
        ' The colour is the failure message.
        Assert.True(edge.G < 200 AndAlso edge.B < 40, edge.ToString)
        Assert.Equal(SystemColors.Control, Program.Forms.vtimermain.piccircle.BackColor)
    End Sub

    <Fact>
    Public Sub A_picture_file_is_shown_in_ratio_and_one_that_cannot_load_falls_back_to_the_built_in_picture()
        ' 200 by 100 pixels, so the shown picture must keep a width to height ratio of 2.
        Dim file As String = IO.Path.GetTempFileName() & ".png"
        Using red As New Bitmap(200, 100)
            Graphics.FromImage(red).Clear(Color.Red)
            red.Save(file, Imaging.ImageFormat.Png)
        End Using
        Program.Settings.picfile = file
        Dim shown = ShowMain().piccircle.Image
        Assert.Equal(2.0, shown.Width / shown.Height, 1)
        Assert.Equal(Color.Red.ToArgb, DirectCast(shown, Bitmap).GetPixel(shown.Width \ 2, shown.Height \ 2).ToArgb)
        Program.Forms.vtimermain.Dispose()
        Program.Settings.picfile = file & ".gone"
        ' A picture file that cannot load brings up a message box, answered OK; a title shows it
        ' appeared, and then picfile is cleared and the built-in picture shown.
        Assert.NotNull(Answering(DialogResult.OK, Sub() ShowMain()))
        Assert.Equal("", Program.Settings.picfile)
        Assert.NotNull(Program.Forms.vtimermain.piccircle.Image)
    End Sub
End Class
