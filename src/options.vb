''' <summary>
''' Options dialog that loads the saved settings into its controls, lets the user edit the timer's
''' look and alarm sound with live previews, and on OK writes everything to My.Settings, saves it
''' and applies it to vtimermain. Edits live only in the working fields, in pbimg.Tag and in the
''' controls until OK_Button_Click copies them out, so Cancel or closing discards them. Colour
''' buttons and the gradient box feed drawcircle, which rebuilds the circle preview bitmap. The two
''' radio buttons switch which settings panel is enabled, and the Paint handlers draw the unchosen
''' preview greyed out.
''' </summary>
Public Class options

    ''' <summary>
    ''' These fields are working copies of the saved colours. Load takes them from the settings
    ''' again, they are edited while the dialog is open and written back only in OK_Button_Click.
    ''' </summary>
    Private bgcolor As Color = My.Settings.picbackcolor
    Private ccolor As Color = My.Settings.circlecolor
    Private ocolor As Color = My.Settings.outercirclecolor
    ''' <summary>
    ''' Path of a picture file chosen by the user, or empty when a built-in picture is used; Load
    ''' and bttnselbuiltin_Click clear it, bttnselfile_Click sets it, and OK saves it as picfile and
    ''' uses it to pick how the main picture is loaded.
    ''' </summary>
    Private imgfname As String
    Private wavfname As String

    ''' <summary>
    ''' Nothing is written here, because only OK_Button_Click copies the working values to
    ''' My.Settings, so the saved settings stay as they were.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stops any preview started by bttnplay, including a looping one, however the dialog is
    ''' closed.
    ''' </summary>
    Private Sub options_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        My.Computer.Audio.Stop()
    End Sub

    ''' <summary>
    ''' The code is built to run again on the same instance: the sound list is filled only when
    ''' empty, stale file entries are removed and every working value is reloaded from the settings.
    ''' </summary>
    Private Sub options_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        bgcolor = My.Settings.picbackcolor
        ccolor = My.Settings.circlecolor
        ocolor = My.Settings.outercirclecolor

        Me.chkontop.Checked = My.Settings.ontop
        Me.chkflash.Checked = My.Settings.flashbg
        Me.chkratio.Checked = My.Settings.maintainratio

        Me.chkgrad.Checked = My.Settings.circlegradient
        ' The second colour is only used by the gradient brush in drawcircle, so its button
        ' follows the gradient box.
        Me.bttnseccolor.Enabled = My.Settings.circlegradient

        Me.chkloop.Checked = My.Settings.loopsound

        Me.pbimg.BackColor = My.Settings.picbackcolor
        ' Tag carries the name of the built-in picture, which OK_Button_Click saves as picimg.
        Me.pbimg.Tag = My.Settings.picimg

        Me.chkautohide.Checked = My.Settings.autohide

        With Me.comboSounds
            If (.Items.Count = 0) Then
                ' Each entry pairs display text with ItemData, which is a resource name looked up
                ' when playing, or empty for the no-sound entry; the saved asound is matched
                ' against ItemData.
                .Items.Add(New soundlist("<No Sound>", ""))
                .Items.Add(New soundlist("Alarm Beep 1", "beepalarm"))
                .Items.Add(New soundlist("Alarm Beep 2", "beepalarm2"))
                .Items.Add(New soundlist("Alarm Beep 3", "beepalarm3"))
                .Items.Add(New soundlist("Alarm Clock", "alarmclock"))
                .Items.Add(New soundlist("Birds", "birds"))
                .Items.Add(New soundlist("Boing", "boing"))
                .Items.Add(New soundlist("Bubbles", "bubbles"))
                .Items.Add(New soundlist("Church Bell", "churchbell"))
                .Items.Add(New soundlist("Crickets", "crickets"))
                .Items.Add(New soundlist("Cuckoo", "cuckoo"))
                .Items.Add(New soundlist("Dog Bark", "dogbark"))
                .Items.Add(New soundlist("Doom", "doom"))
                .Items.Add(New soundlist("Fog Horn", "foghorn"))
                .Items.Add(New soundlist("Frog", "frog1"))
                .Items.Add(New soundlist("Turkey Gobble", "gobble"))
                .Items.Add(New soundlist("Harley", "harley"))
                .Items.Add(New soundlist("Harp", "harp"))
                .Items.Add(New soundlist("Machine Gun", "machinegun"))
                .Items.Add(New soundlist("Moo", "moo"))
                .Items.Add(New soundlist("Monkey", "monkey1"))
                .Items.Add(New soundlist("Nuclear Alarm", "nuclear"))
                .Items.Add(New soundlist("Old Car Horn", "oldhorn"))
                .Items.Add(New soundlist("Old Telephone", "telephone"))
                .Items.Add(New soundlist("Owl", "owl1"))
                .Items.Add(New soundlist("Panther", "panther"))
                .Items.Add(New soundlist("Police Siren", "police"))
                .Items.Add(New soundlist("Rooster", "rooster"))
                .Items.Add(New soundlist("School Bell", "schoolbell"))
                .Items.Add(New soundlist("Sheep", "sheep"))
                .Items.Add(New soundlist("Ship Bell", "shipbell"))
                .Items.Add(New soundlist("Star Trek", "startrek"))
                .Items.Add(New soundlist("Thunder Storm", "thunder"))
                .Items.Add(New soundlist("Big Truck Horn", "truckhorn"))
                .Items.Add(New soundlist("Wind Chimes", "windchimes"))
                .Items.Add(New soundlist("Buzzer", "buzzer"))
                .Items.Add(New soundlist("Jingle Bells", "jinglebells"))
                .Items.Add(New soundlist("Ocean", "ocean"))
                .Items.Add(New soundlist("Whistle", "whistle"))
                .Items.Add(New soundlist("Door Bell", "doorbell"))
            End If
            ' File entries from an earlier showing are dropped. Only the saved file is added again.
            For i As Integer = .Items.Count - 1 To 0 Step -1
                ' Walking from the last index down means RemoveAt(i) only shifts items that have
                ' already been checked.
                If (.Items(i).ToString() = "<File>") Then .Items.RemoveAt(i)
            Next

            ' For a built-in sound the entry whose ItemData equals the saved name is selected; if
            ' none matches, this loop selects nothing.
            If (Not My.Settings.soundfromfile) Then

                Dim asoundfile As String = My.Settings.asound

                For Each currentsound As soundlist In .Items
                    If (currentsound.ItemData = asoundfile) Then
                        .SelectedItem = currentsound
                        Exit For
                    End If
                Next
            Else
                ' For a file sound the saved asound is a full path, so it gets its own "<File>"
                ' entry; selecting it fires comboSounds_SelectedIndexChanged, which sets the
                ' tooltip and the button states.
                Dim idx As Integer = .Items.Add(New soundlist("<File>", My.Settings.asound))
                .SelectedIndex = idx
            End If

        End With

        imgfname = My.Settings.picfile
        ' A picture file that was moved or deleted gives way to the built-in picture.
        If (Not IO.File.Exists(imgfname)) Then imgfname = ""

        ' use a built-in image for the picture box
        If (String.IsNullOrEmpty(imgfname)) Then
            Dim img As String = My.Settings.picimg

            ' The built-in pictures are found by name among the controls of the images dialog's
            ' panel; the loop casts each control to RadioButton, so that panel is expected to hold
            ' only radio buttons.
            For Each btn As RadioButton In images.Panel1.Controls
                If (btn.Name = img) Then
                    Me.pbimg.Image = btn.Image
                    Exit For
                End If
            Next
        Else ' use an image from a file
            ' The source is disposed right after a 128 by 128 thumbnail is made, so the file is
            ' not held open; the thumbnail is always that size, whatever the source's proportions.
            Dim srcimage As Image = Image.FromFile(imgfname)
            Dim thumb As Image = srcimage.GetThumbnailImage(128, 128, Nothing, Nothing)
            srcimage.Dispose()
            Me.pbimg.Image = thumb
        End If

        ' The circle bitmap must exist before the radio click below, because pbcircle_Paint draws
        ' pbcircle.Image greyed when the circle is not chosen.
        Me.drawcircle()
        If (My.Settings.useimage) Then
            ' PerformClick checks the radio button and runs its Click handler, which enables the
            ' matching panel and repaints both previews.
            Me.rbttnuseimage.PerformClick()
        Else
            Me.rbttnusecircle.PerformClick()
        End If

        ' The colour dialog's custom colours take a Win32 colour value, so the system control
        ' colour is converted with ToWin32.
        ColorDialog1.CustomColors = {ColorTranslator.ToWin32(SystemColors.Control)}
    End Sub

    Private Sub bttnselbuiltin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnselbuiltin.Click
        Dim dlgres As System.Windows.Forms.DialogResult = images.ShowDialog()
        If (dlgres = DialogResult.OK) Then
            ' Clearing the file name makes OK load the built-in picture named by picimg instead of
            ' a file.
            imgfname = ""
        End If
    End Sub

    Private Sub bttnselbgcolor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnselbgcolorimg.Click
        ' The dialog opens at the current preview background; only on OK is bgcolor changed, and
        ' bgcolor is what OK_Button_Click saves.
        ColorDialog1.Color = Me.pbimg.BackColor
        Dim res As DialogResult = Me.ColorDialog1.ShowDialog()
        If (res = DialogResult.OK) Then
            Me.pbimg.BackColor = Me.ColorDialog1.Color
            bgcolor = Me.pbimg.BackColor
        End If
    End Sub

    Private Sub bttnplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnplay.Click
        Dim sound As Object

        ' A file entry's ItemData is a path and is played from disk; any other entry's ItemData is
        ' a resource name turned into a sound object by the resource manager.
        If (Me.comboSounds.Text = "<File>") Then
            sound = Me.comboSounds.Items(Me.comboSounds.SelectedIndex).ItemData
        Else
            sound = My.Resources.ResourceManager.GetObject(Me.comboSounds.Items(Me.comboSounds.SelectedIndex).ItemData)
        End If

        ' BackgroundLoop keeps playing until Audio.Stop is called by bttnstop or when the form
        ' closes; playback errors are shown in a message box instead of being thrown.
        If (Me.chkloop.Checked) Then
            Try
                My.Computer.Audio.Play(sound, AudioPlayMode.BackgroundLoop)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error")
            End Try
        Else
            Try
                My.Computer.Audio.Play(sound, AudioPlayMode.Background)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error")
            Finally
                If TypeOf sound Is IDisposable Then
                    sound.Dispose()
                End If
            End Try
        End If

    End Sub

    Private Sub bttnstop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnstop.Click
        My.Computer.Audio.Stop()
    End Sub

    Private Sub bttnselcirclecolor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnselcirclecolor.Click
        ' Starts at the working centre colour; choosing a colour changes only ccolor and the
        ' preview, not the settings.
        ColorDialog1.Color = ccolor
        ColorDialog1.CustomColors = {ColorTranslator.ToWin32(SystemColors.Control)}
        Dim res As DialogResult = Me.ColorDialog1.ShowDialog()

        If (res = DialogResult.OK) Then
            ccolor = ColorDialog1.Color
            drawcircle()
        End If

    End Sub

    Private Sub chkgrad_CheckedChanged(sender As Object, e As EventArgs) Handles chkgrad.CheckedChanged
        ' Redrawing is needed because drawcircle picks a solid or a gradient fill from this box.
        Me.bttnseccolor.Enabled = Me.chkgrad.Checked
        Me.drawcircle()
    End Sub

    Private Sub rbttnusecircle_Click(sender As Object, e As EventArgs) Handles rbttnusecircle.Click
        ' Both previews are refreshed, not only the chosen one, so the other one is repainted
        ' greyed by its Paint handler.
        If (rbttnusecircle.Checked) Then
            pnlcircle.Enabled = True
            pnlimg.Enabled = False
        End If
        pbcircle.Refresh()
        pbimg.Refresh()
    End Sub

    Private Sub rbttnuseimage_Click(sender As Object, e As EventArgs) Handles rbttnuseimage.Click
        If (rbttnuseimage.Checked) Then
            ' The real background is put back from bgcolor, because pbimg_Paint replaces it with a
            ' grey while the image option is off.
            pbimg.BackColor = bgcolor
            pnlcircle.Enabled = False
            pnlimg.Enabled = True
        End If
        pbcircle.Refresh()
        pbimg.Refresh()
    End Sub

    Private Sub pbcircle_Paint(sender As Object, e As PaintEventArgs) Handles pbcircle.Paint
        ' When the circle option is off, the preview is wiped to the form colour and the bitmap is
        ' drawn in its disabled style over it.
        If (Not rbttnusecircle.Checked) Then
            e.Graphics.Clear(Me.BackColor)
            ControlPaint.DrawImageDisabled(e.Graphics, Me.pbcircle.Image, 0, 0, Color.Transparent)
        End If
    End Sub

    Private Sub pbimg_Paint(sender As Object, e As PaintEventArgs) Handles pbimg.Paint
        If (Not rbttnuseimage.Checked) Then
            ' The background is turned grey through disclr before the picture is drawn disabled.
            pbimg.BackColor = Me.disclr(pbimg.BackColor)
            ControlPaint.DrawImageDisabled(e.Graphics, Me.pbimg.Image, 0, 0, Color.Transparent)
        End If
    End Sub

    Private Function disclr(clr As Color) As Color
        ' The grey level is the integer mean of the three channels, e.g. R 255, G 128, B 0 gives
        ' 383 \ 3 = 127; the result is opaque because FromArgb with three values sets alpha to
        ' 255.
        Dim grey As Integer = (CInt(clr.R) + CInt(clr.G) + CInt(clr.B)) \ 3
        Return Color.FromArgb(grey, grey, grey)
    End Function

    Private Sub drawcircle()
        ' The circle is inset 5 pixels at the left and top and 8 at the right and bottom; for a
        ' 100 by 100 box the rectangle is (5, 5, 87, 87).
        Dim circleRect As Rectangle = New Rectangle(5, 5, pbcircle.Width - 13, pbcircle.Height - 13)

        Dim mybitmap As Bitmap = New Bitmap(pbcircle.Width, pbcircle.Height)
        Dim gr As Graphics = Graphics.FromImage(mybitmap)
        gr.SmoothingMode = Drawing2D.SmoothingMode.HighQuality

        If Not chkgrad.Checked Then
            Dim mybrush As SolidBrush = New SolidBrush(ccolor)
            ' A pie from -90 degrees sweeping 360 fills the whole ellipse.
            gr.FillPie(mybrush, circleRect, -90, 360)
            mybrush.Dispose()

        Else
            Dim gPath As System.Drawing.Drawing2D.GraphicsPath = New System.Drawing.Drawing2D.GraphicsPath()
            ' The halves are Doubles rounded to Integer to even, e.g. width 87 gives 43.5 + 5 =
            ' 48.5, which becomes 48.
            Dim centerPoint As Point = New Point(circleRect.Width / 2 + circleRect.X, circleRect.Height / 2 + circleRect.Y)
            Dim pgbrush As Drawing2D.PathGradientBrush

            gPath.AddPie(circleRect, -90, 360)
            pgbrush = New System.Drawing.Drawing2D.PathGradientBrush(gPath)
            pgbrush.CenterColor = ccolor
            ' The fill blends from the centre colour at the middle to the outer colour at the edge
            ' of the path.
            pgbrush.SurroundColors = {ocolor}
            pgbrush.CenterPoint = centerPoint
            gr.FillPie(pgbrush, circleRect, -90, 360)
            pgbrush.Dispose()
            gPath.Dispose()
        End If

        ' A new bitmap is built on every call and replaces the previous preview, which is disposed.
        If pbcircle.Image IsNot Nothing Then pbcircle.Image.Dispose()
        pbcircle.Image = mybitmap
        gr.Dispose()
    End Sub

    Private Sub bttnseccolor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnseccolor.Click
        ColorDialog1.Color = ocolor
        ColorDialog1.CustomColors = {ColorTranslator.ToWin32(SystemColors.Control)}
        Dim res As DialogResult = Me.ColorDialog1.ShowDialog()
        If (res = DialogResult.OK) Then
            ocolor = ColorDialog1.Color
            drawcircle()
        End If
    End Sub

    Private Sub bttnselfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnselfile.Click
        ' The filter is set on every use because the same open dialog is also used for wav files
        ' in Button1_Click.
        openimage.Filter = "Image Files|*.gif;*.jpg;*.jpeg;*.bmp;*.png;*.wmf"
        Dim res As DialogResult = openimage.ShowDialog()
        If (res = DialogResult.OK) Then
            ' The full path is kept for OK, which saves it and loads the whole image into the main
            ' window; only the preview uses the thumbnail.
            imgfname = openimage.FileName
            Dim srcimage As Image = Image.FromFile(imgfname)
            Dim thumb As Image = srcimage.GetThumbnailImage(128, 128, Nothing, Nothing)
            srcimage.Dispose()
            Me.pbimg.Image = thumb
        End If
    End Sub

    Private Sub pbimg_Click(sender As Object, e As EventArgs) Handles pbimg.Click
        ' Clicking a preview selects its option exactly as clicking the radio button does.
        rbttnuseimage.PerformClick()
    End Sub

    Private Sub pbcircle_Click(sender As Object, e As EventArgs) Handles pbcircle.Click
        rbttnusecircle.PerformClick()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Each chosen file adds another "<File>" entry; Load removes them all the next time it
        ' runs and adds back only the saved one.
        openimage.Filter = "Wav Files|*.wav"
        Dim res As DialogResult = openimage.ShowDialog()
        If (res = DialogResult.OK) Then
            wavfname = openimage.FileName
            Dim idx As Integer = Me.comboSounds.Items.Add(New soundlist("<File>", openimage.FileName))
            comboSounds.SelectedIndex = idx
        End If
    End Sub

    Private Sub chkflash_CheckedChanged(sender As Object, e As EventArgs) Handles chkflash.CheckedChanged
        ' This is a warning only; the box stays checked, and it shows only when a picture file is
        ' in use.
        If (chkflash.Checked AndAlso Not String.IsNullOrEmpty(imgfname)) Then
            MsgBox("Since you are using an image file, if your image covers the whole background, and has no transparent areas, you won't see the flashing. Consider using one of the built-in images if you select this option.", MsgBoxStyle.Exclamation, "Attention")
        End If
    End Sub

    Private Sub comboSounds_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboSounds.SelectedIndexChanged
        If (Me.comboSounds.Text = "<File>") Then
            ' For a file entry the tooltip shows the full path held in ItemData; for any other
            ' entry it is cleared.
            Me.ToolTip1.SetToolTip(Me.comboSounds, Me.comboSounds.Items(Me.comboSounds.SelectedIndex).ItemData)
        Else
            Me.ToolTip1.SetToolTip(Me.comboSounds, "")
        End If

        ' Play, stop and loop have nothing to act on for the no-sound entry, so they are disabled
        ' for it.
        Me.bttnplay.Enabled = (Not Me.comboSounds.Text = "<No Sound>")
        Me.bttnstop.Enabled = (Not Me.comboSounds.Text = "<No Sound>")
        Me.chkloop.Enabled = (Not Me.comboSounds.Text = "<No Sound>")
    End Sub

    ''' <summary>
    ''' The settings are written and saved first, and the main window is updated afterwards, partly
    ''' by reading the just-saved values.
    ''' </summary>
    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        With My.Settings
            .ontop = Me.chkontop.Checked
            .picbackcolor = bgcolor
            .soundfromfile = (Me.comboSounds.Text = "<File>")
            .asound = Me.comboSounds.Items(Me.comboSounds.SelectedIndex).ItemData
            .flashbg = Me.chkflash.Checked
            .picimg = Me.pbimg.Tag
            .loopsound = Me.chkloop.Checked
            .useimage = Me.rbttnuseimage.Checked
            .circlegradient = Me.chkgrad.Checked
            .circlecolor = ccolor
            .outercirclecolor = ocolor
            .maintainratio = Me.chkratio.Checked
            .picfile = imgfname
            .autohide = Me.chkautohide.Checked
            .Save()

            ' In image mode the main picture comes from the resource named by picimg when no file
            ' is set, otherwise from the file at full size; the background is copied only while
            ' the main window's invisible flag is off.
            If (.useimage) Then
                If (String.IsNullOrEmpty(imgfname)) Then
                    vtimermain.piccircle.Image = My.Resources.ResourceManager.GetObject(.picimg)
                Else
                    vtimermain.piccircle.Image = Image.FromFile(imgfname)
                End If
                If Not vtimermain.invisible Then
                    vtimermain.piccircle.BackColor = Me.pbimg.BackColor
                End If
            Else
                ' In circle mode the picture is cleared, the background reset to the control
                ' colour and the main window asked to draw its circle.
                vtimermain.piccircle.Image = Nothing
                vtimermain.piccircle.BackColor = SystemColors.Control
                vtimermain.drawcircle()
            End If
        End With

        vtimermain.alarmsound = My.Resources.ResourceManager.GetObject(Me.comboSounds.Items(Me.comboSounds.SelectedIndex).ItemData)
        vtimermain.TopMost = My.Settings.ontop
        ' With ratio kept the picture is centred and fixratio runs only in image mode; otherwise
        ' the picture is stretched to fill the box.
        If (My.Settings.maintainratio) Then
            vtimermain.piccircle.SizeMode = PictureBoxSizeMode.CenterImage
            If (My.Settings.useimage) Then
                vtimermain.fixratio()
            End If
        Else
            vtimermain.piccircle.SizeMode = PictureBoxSizeMode.StretchImage
        End If

        ' Setting DialogResult to OK tells the caller of ShowDialog that the settings were saved.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub
End Class
