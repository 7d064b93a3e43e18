''' <summary>
''' Checks how the main window responds to the mouse, the tray and Exit. A left click on the picture
''' hides or shows the control panel, and the picture grows or shrinks by the same amount. A middle
''' click or Hide window leaves only the picture, which then drags the window. Minimizing moves the
''' window to the tray until the icon or Open brings it back. Exit saves size, place, presets and
''' labels for the next start.
''' </summary>
Public Class WindowTests
    Inherits ProgramTest

    <Fact>
    Public Sub A_left_click_on_the_picture_hides_and_shows_the_controls()
        Dim main = ShowMain()
        Dim height As Integer = main.piccircle.Height
        Click(main.piccircle, MouseButtons.Left)
        Assert.False(main.Panel1.Visible)
        ' Hiding the panel gives the picture 58 pixels more height, and showing it takes them
        ' back.
        Assert.Equal(height + 58, main.piccircle.Height)
        Click(main.piccircle, MouseButtons.Left)
        Assert.True(main.Panel1.Visible)
        Assert.Equal(height, main.piccircle.Height)
    End Sub

    <Fact>
    Public Sub A_middle_click_or_Hide_window_leaves_only_the_picture_which_drags_the_window()
        Dim main = ShowMain()
        ' A middle click removes the border, menu and Panel2, and the item then offers "Show
        ' window".
        Click(main.piccircle, MouseButtons.Middle)
        Assert.Equal(FormBorderStyle.None, main.FormBorderStyle)
        Assert.False(main.MenuStrip1.Visible)
        Assert.False(main.Panel2.Visible)
        Assert.Equal("Show window", main.mnuhidewin.Text)
        Raise(main.piccircle, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
        ' The window moves so the point grabbed at (10, 10) stays under the pointer, now at (30,
        ' 50) in the picture.
        Dim expected As Point = main.PointToScreen(New Point(30, 50)) - New Size(10, 10)
        Raise(main.piccircle, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 30, 50, 0))
        Assert.Equal(expected, main.Location)
        Click(main.piccircle, MouseButtons.Left) ' the end of the drag, not a click
        ' The panel is still shown, so that release did not count as a click.
        Assert.True(main.Panel1.Visible)
        main.mnuhidewin.PerformClick()
        Assert.Equal(FormBorderStyle.Sizable, main.FormBorderStyle)
        Assert.True(main.MenuStrip1.Visible)
        Assert.Equal("Hide window", main.mnuhidewin.Text)
    End Sub

    <Fact>
    Public Sub Minimizing_goes_to_the_tray_and_a_click_on_the_icon_or_Open_brings_the_window_back()
        Dim main = ShowMain()
        Dim restores As Action() = {
            Sub() Raise(main.tray, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)),
            Sub() main.OpenToolStripMenuItem.PerformClick()}
        ' The same round trip for each way back: tray icon click, then Open.
        For Each restore In restores
            main.WindowState = FormWindowState.Minimized
            ' Pump lets the minimize reach the window before its visibility is read.
            Pump()
            Assert.False(main.Visible)
            Assert.True(main.tray.Visible)
            restore()
            Pump()
            Assert.True(main.Visible)
            Assert.False(main.tray.Visible)
            Assert.Equal(FormWindowState.Normal, main.WindowState)
        Next
    End Sub

    <Fact>
    Public Sub Exit_closes_the_program_and_everything_is_there_at_the_next_start()
        Dim main = ShowMain()
        main.Size = New Size(450, 480)
        main.Location = New Point(60, 70)
        ' Two presets, 5 then 7 minutes, each answered OK.
        For Each minutes In {5, 7}
            main.nnudmin.Value = minutes
            Answering(DialogResult.OK, Sub() main.addpreset.PerformClick())
        Next
        main.txtlblinst.Text = "Tea"
        main.bttnlbl.PerformClick()
        main.ExitToolStripMenuItem.PerformClick()
        Assert.True(main.IsDisposed)
        ' What the application framework does when the program ends.
        Program.Application.GetType().GetMethod("OnShutdown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Program.Application, Nothing)
        ' Reload reads what the shutdown saved.
        Program.Settings.Reload()
        main = ShowMain()
        Assert.Equal(New Size(450, 480), main.Size)
        Assert.Equal(New Point(60, 70), main.Location)
        ' Newest first, as before the exit.
        Assert.Equal({"00:07:00", "00:05:00"}, main.mnufilepreset.DropDownItems.Cast(Of ToolStripItem).Select(Function(i) i.Text))
        Assert.Equal({"Tea"}, main.txtlblinst.Items.Cast(Of String))
        ' The second Exit item closes the window as well.
        main.ExitToolStripMenuItem1.PerformClick()
        Assert.True(main.IsDisposed)
    End Sub
End Class
