''' <summary>
''' Checks the Options dialog opened from Edit &gt; Options: OK saves and applies every choice at
''' once, and Cancel writes nothing. A chosen sound file shows in the sound list as a single
''' "&lt;File&gt;" entry and survives OK; Play and Stop work while the dialog is open. The pictures
''' dialog opened from Options is driven through PickOwl, which stores what it saw in the fields for
''' the test to check once both dialogs have closed. Dialogs are answered through nested Answering
''' calls, each acting on the newest modal window.
''' </summary>
Public Class OptionsTests
    Inherits ProgramTest

    ' Opens Options from Edit > Options, makes the same choices, and leaves with the given button.
    Private Shared Sub ChooseEverything(main As vtimermain, leave As Func(Of options, Button))
        Answering(Sub(f)
                      Dim o = DirectCast(f, options)
                      ' The built-in sound whose key is "moo"; First throws if the list has none.
                      o.comboSounds.SelectedItem = o.comboSounds.Items.Cast(Of soundlist).First(Function(s) s.ItemData = "moo")
                      o.chkloop.Checked = False
                      o.chkflash.Checked = True
                      o.rbttnusecircle.PerformClick()
                      o.chkgrad.Checked = True
                      o.chkratio.Checked = False
                      o.chkontop.Checked = True
                      o.chkautohide.Checked = False
                      ' The caller picks the button and can act in the dialog before it is
                      ' clicked.
                      leave(o).PerformClick()
                  End Sub, Sub() main.OptionsToolStripMenuItem.PerformClick())
    End Sub

    <Fact>
    Public Sub Options_OK_saves_every_choice_and_applies_it_to_the_main_window_at_once()
        Dim main = ShowMain()
        ChooseEverything(main, Function(o) o.OK_Button)
        Program.Settings.Reload()
        With Program.Settings
            ' The expected values follow the order of the list below: a built-in sound makes
            ' soundfromfile False, and the circle button makes useimage False.
            Assert.Equal({"moo", "False", "False", "True", "False", "True", "False", "True", "False"},
                         {.asound, .soundfromfile.ToString, .loopsound.ToString, .flashbg.ToString, .useimage.ToString,
                          .circlegradient.ToString, .maintainratio.ToString, .ontop.ToString, .autohide.ToString})
        End With
        Assert.True(main.TopMost)
        Assert.Equal(PictureBoxSizeMode.StretchImage, main.piccircle.SizeMode)
        ' With the gradient circle, the picture's back colour is the system Control colour.
        Assert.Equal(SystemColors.Control, main.piccircle.BackColor)
        Dim circle = DirectCast(main.piccircle.Image, Bitmap)
        Dim centre As Color = circle.GetPixel(circle.Width \ 2, circle.Height \ 2) ' yellow, the gradient's centre
        Assert.True(centre.R > 247 AndAlso centre.G > 247 AndAlso centre.B < 8)
    End Sub

    <Fact>
    Public Sub Options_Cancel_writes_nothing()
        Dim main = ShowMain()
        Dim circle As Color = Program.Settings.circlecolor
        ' Inside the options dialog, a nested Answering picks blue in the colour dialog and
        ' answers OK; Cancel then ends the options dialog.
        ChooseEverything(main, Function(o)
                                   Answering(Sub(c)
                                                 o.ColorDialog1.Color = Color.Blue
                                                 c.DialogResult = DialogResult.OK
                                             End Sub, Sub() o.bttnselcirclecolor.PerformClick())
                                   Return o.Cancel_Button
                               End Function)
        Program.Settings.Reload()
        With Program.Settings
            ' The defaults, unchanged: harp, loop on, no flash, picture on, auto-hide on.
            Assert.Equal({"harp", "True", "False", "True", "True"},
                         {.asound, .loopsound.ToString, .flashbg.ToString, .useimage.ToString, .autohide.ToString})
        End With
        Assert.False(main.TopMost)
        ' The cancelled colour is not brought back by the next opening's OK.
        Answering(Sub(f) DirectCast(f, options).OK_Button.PerformClick(), Sub() main.OptionsToolStripMenuItem.PerformClick())
        Assert.Equal(circle, Program.Settings.circlecolor)
    End Sub

    <Fact>
    Public Sub A_sound_file_stands_in_the_list_as_File_and_is_kept_by_OK()
        Dim file As String = Wav(1000, 800)
        Program.Settings.soundfromfile = True
        Program.Settings.asound = file
        Dim shown As String = Nothing, files As Integer
        ' Opened twice, each time on a newly shown main window; a single "<File>" entry after the
        ' second opening shows the file's entry is not added twice.
        For opening As Integer = 1 To 2
            Answering(Sub(f)
                          Dim o = DirectCast(f, options)
                          shown = o.comboSounds.Text
                          files = o.comboSounds.Items.Cast(Of Object).Count(Function(s) s.ToString() = "<File>")
                          o.OK_Button.PerformClick()
                      End Sub, Sub() ShowMain().OptionsToolStripMenuItem.PerformClick())
        Next
        Assert.Equal("<File>", shown)
        Assert.Equal(1, files)
        Assert.True(Program.Settings.soundfromfile)
        Assert.Equal(file, Program.Settings.asound)
    End Sub

    <Fact>
    Public Sub Play_in_Options_plays_the_chosen_sound_and_Stop_ends_it()
        IO.File.Delete(SoundFile)
        Dim main = ShowMain()
        Dim sound As Byte() = Nothing
        Answering(Sub(f)
                      Dim o = DirectCast(f, options)
                      o.bttnplay.PerformClick()
                      ' Read while the dialog is still open, before Stop.
                      sound = Played(8000)
                      o.bttnstop.PerformClick()
                      o.Cancel_Button.PerformClick()
                  End Sub, Sub() main.OptionsToolStripMenuItem.PerformClick())
        Assert.True(sound.Length >= 8000)
        Assert.True(SoundStops())
    End Sub

    ''' <summary>
    ''' Filled by PickOwl, which runs as the answer to the pictures dialog, and checked after both
    ''' dialogs have closed.
    ''' </summary>
    Private count, withImage As Integer, marked, previewLeft As Boolean, preview As Size, chosen As Object

    ' As a person would in the picture dialog: looks, rests the mouse on the owl, moves off and back, picks it, OK.
    Private Sub PickOwl(d As Form)
        Dim dialog = DirectCast(d, images)
        Dim buttons = dialog.Panel1.Controls.Cast(Of RadioButton)()
        ' Every radio button in Panel1 is one built-in picture.
        count = buttons.Count()
        withImage = buttons.Where(Function(b) b.Image IsNot Nothing).Count()
        marked = dialog.penguin.Checked
        Raise(dialog.owl, "OnMouseHover", EventArgs.Empty)
        ' An empty Size when no preview shows, so a missing preview fails the 128 by 128 check.
        preview = If(Program.Forms.picprev.Visible, Program.Forms.picprev.Size, New Size())
        Raise(dialog.owl, "OnMouseLeave", EventArgs.Empty)
        ' The preview's Close hides it, so Visible must be False here.
        previewLeft = Program.Forms.picprev.Visible
        Raise(dialog.owl, "OnMouseHover", EventArgs.Empty)
        dialog.owl.PerformClick()
        dialog.OK_Button.PerformClick()
    End Sub

    <Fact>
    Public Sub The_picture_dialog_shows_every_picture_marks_the_current_one_previews_and_hands_the_choice_on()
        Dim main = ShowMain()
        ' After a built-in picture is chosen, this missing file must be cleared from picfile.
        Program.Settings.picfile = "/tmp/moved-away.png" ' a picture file that is gone
        Answering(Sub(f)
                      Dim o = DirectCast(f, options)
                      Answering(AddressOf PickOwl, Sub() o.bttnselbuiltin.PerformClick())
                      chosen = o.pbimg.Tag
                      o.OK_Button.PerformClick()
                  End Sub, Sub() main.OptionsToolStripMenuItem.PerformClick())
        Assert.Equal(75, count)
        Assert.Equal(75, withImage)
        Assert.True(marked)
        ' The preview takes its image's size, 128 by 128.
        Assert.Equal(New Size(128, 128), preview)
        Assert.False(previewLeft)
        Pump()
        Assert.False(Program.Forms.picprev.Visible)
        Assert.Equal("owl", chosen)
        Assert.Equal("owl", Program.Settings.picimg)
        Assert.Equal("", Program.Settings.picfile)
    End Sub
End Class
