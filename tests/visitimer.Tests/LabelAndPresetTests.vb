''' <summary>
''' Checks window labels and time presets. A label button click titles the window, adds the label to
''' the list only once, and saves it at once. Presets are added from File while the menu is open;
''' each add answers a message box whose title says what happened. The menu lists presets newest
''' first, the saved settings oldest first, and only the newest twenty are kept.
''' </summary>
Public Class LabelAndPresetTests
    Inherits ProgramTest

    Private Shared Function Presets(main As vtimermain) As String()
        ' The menu items' texts, in menu order.
        Return main.mnufilepreset.DropDownItems.Cast(Of ToolStripItem).Select(Function(i) i.Text).ToArray()
    End Function

    ''' <summary>
    ''' The File menu is open while Add preset is clicked, as a person would click it; the message
    ''' box that follows is answered OK, and its title comes back, such as "Success" or "Duplicate".
    ''' </summary>
    Private Shared Function AddPreset(main As vtimermain, hours As Integer, minutes As Integer) As String
        main.nnudhour.Value = hours
        main.nnudmin.Value = minutes
        main.FileToolStripMenuItem.ShowDropDown()
        Dim title As String = Answering(DialogResult.OK, Sub() main.addpreset.PerformClick())
        main.FileToolStripMenuItem.HideDropDown()
        Return title
    End Function

    <Fact>
    Public Sub A_label_titles_the_window_is_kept_once_and_saved_and_an_empty_one_gives_the_plain_title()
        Dim main = ShowMain()
        ' The same label twice must leave one list entry.
        For i As Integer = 1 To 2
            main.txtlblinst.Text = "Tea"
            main.bttnlbl.PerformClick()
        Next
        Assert.Equal("VisiTimer - Tea", main.Text)
        Assert.Equal({"Tea"}, main.txtlblinst.Items.Cast(Of String))
        ' Reload reads the saved file, so this shows the label was saved at the click, without any
        ' exit.
        Program.Settings.Reload()
        Assert.Equal({"Tea"}, Program.Settings.labels.Cast(Of String))
        ' A further click, with nothing typed since, brings back the plain title.
        main.bttnlbl.PerformClick()
        Assert.Equal("VisiTimer", main.Text)
    End Sub

    <Fact>
    Public Sub Presets_are_added_loaded_deleted_and_saved_at_exit()
        Dim main = ShowMain()
        Assert.Equal("Success", AddPreset(main, 0, 5))
        AddPreset(main, 0, 7)
        Assert.Equal({"00:07:00", "00:05:00"}, Presets(main))
        main.nnudmin.Value = 0
        ' Item 1 is the 5-minute preset, since the newest, 7 minutes, comes first.
        main.mnufilepreset.DropDownItems(1).PerformClick()
        Assert.Equal(5D, main.nnudmin.Value)
        main.FileToolStripMenuItem.ShowDropDown()
        main.mnufilepreset.ShowDropDown()
        Dim right As New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0)
        ' A right mouse-up on an item asks to delete it; Yes removes it.
        Assert.Equal("Confirm Delete", Answering(DialogResult.Yes, Sub() Raise(main.mnufilepreset.DropDownItems(1), "OnMouseUp", right)))
        Assert.Equal({"00:07:00"}, Presets(main))
        AddPreset(main, 0, 9)
        main.Close()
        ' Saved at Close, in the reverse of the menu's order.
        Assert.Equal({"00:07:00", "00:09:00"}, Program.Settings.timepresets.Cast(Of String)) ' oldest first
    End Sub

    <Fact>
    Public Sub Presets_refuse_zero_and_duplicates_keep_the_newest_twenty_and_load_a_day_into_hours()
        Dim main = ShowMain()
        main.FileToolStripMenuItem.ShowDropDown()
        ' A zero time leaves Add preset disabled while the File menu is open.
        Assert.False(main.addpreset.Enabled)
        main.FileToolStripMenuItem.HideDropDown()
        main.nnudsec.Text = "5" ' typed, not yet left: it counts
        main.FileToolStripMenuItem.ShowDropDown()
        Assert.True(main.addpreset.Enabled)
        main.FileToolStripMenuItem.HideDropDown()
        main.nnudsec.Value = 0
        ' Twenty presets, 1 to 20 minutes; adding 20 again is refused, and 30 hours makes a
        ' twenty-first, which drops the oldest: 1 minute goes, 2 minutes is now last.
        For m As Integer = 1 To 20
            AddPreset(main, 0, m)
        Next
        Assert.Equal("Duplicate", AddPreset(main, 0, 20))
        AddPreset(main, 30, 0)
        Assert.Equal(20, Presets(main).Length)
        ' 30 hours shows as 1 day and 6 hours.
        Assert.Equal("1.06:00:00", Presets(main).First())
        Assert.Equal("00:02:00", Presets(main).Last())
        main.nnudhour.Value = 0
        main.mnufilepreset.DropDownItems(0).PerformClick()
        ' Loading that preset puts all 30 hours into the hours spinner, not 6.
        Assert.Equal(30D, main.nnudhour.Value)
    End Sub
End Class
