Imports System.Collections.Specialized

Public Class StartTests
    Inherits ProgramTest

    <Fact>
    Public Sub Start_opens_with_the_saved_window_presets_labels_and_picture()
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
        Assert.Equal({"01:00:00", "00:05:00"}, main.mnufilepreset.DropDownItems.Cast(Of ToolStripItem).Select(Function(i) i.Text))
        Assert.Equal({"Tea"}, main.txtlblinst.Items.Cast(Of String))
        Assert.Equal(PictureBoxSizeMode.StretchImage, main.piccircle.SizeMode)
        Assert.Equal(Color.Red, main.piccircle.BackColor)
        Assert.NotNull(main.piccircle.Image)
    End Sub
End Class
