' Runs a countdown timer form that shows progress on a picture. piccircle holds either a drawn
' circle (drawcircle) or a loaded image (fixratio), and piccircle_Paint overlays a pie in the
' form's back colour whose angles Timer1_Tick advances. tsbstart_Click sets the per-tick angle
' step from the hour, minute and second inputs. Timer1_Tick takes one second off those inputs
' every tenth tick and, at zero, stops, plays the alarm and starts the flash timers until
' tsbalarmoff_Click stops them. The fields inc, newinc, startangle, tscount and paused are shared
' by start, pause, stop, tick and paint, and a resume depends on them keeping their values.
' Presets and labels live in My.Settings collections mirrored by menu and combo items.
Imports System.Drawing.Drawing2D
Imports System.Media
Imports System.IO

''' <summary>
''' Main timer window. Its fields hold the countdown's angle state and the current view modes
''' (enlarged, borderless, paused) that the event handlers below read and toggle.
''' </summary>
Public Class vtimermain
    Public Sub New()
        InitializeComponent()
        ' MouseDown is wired here rather than with Handles; it records the press point that
        ' piccircle_MouseMove uses for dragging the borderless window.
        AddHandler piccircle.MouseDown, AddressOf piccircle_MouseDown
    End Sub

    ''' <summary>
    ''' Draws a rectangle and the circle that passes through its four corners.
    ''' </summary>
    Private Sub DrawBoundingCircle(ByVal rect As Rectangle, ByVal g As Graphics)
        g.DrawRectangle(Pens.Black, rect)

        'calculate circle center and radius
        Dim c As New PointF(rect.X + rect.Width / 2, rect.Y + rect.Height / 2)
        ' Despite its name, r is the rectangle's diagonal and is used as the circle's diameter, so
        ' the circle touches every corner. For example, a 30 x 40 rectangle gives r = 50 and a 50
        ' x 50 square centred on the rectangle.
        Dim r As Single = Math.Sqrt((rect.Width ^ 2) + (rect.Height ^ 2))

        Dim bounding_rect As New RectangleF(c.X - (r / 2), c.Y - (r / 2), r, r)

        'draw the bounding circle
        g.DrawEllipse(Pens.Black, bounding_rect)
    End Sub
    ''' <summary>
    ''' Renders the solid or gradient circle into a bitmap and assigns it to piccircle.Image. It is
    ''' called on load, on resize and when the enlarged view toggles, so the circle always matches
    ''' the current box size.
    ''' </summary>
    Public Sub drawcircle()
        Dim scale As Double = 1
        'get the size of the output bitmap
        Dim clip_size As New Size
        clip_size.Width = piccircle.Width
        ' The output starts as a square as wide as the box; scale stays 1 unless the box is too
        ' short.
        clip_size.Height = clip_size.Width * scale

        'if the result won't fit, shrink it
        If clip_size.Height > piccircle.Height Then
            ' Shrinks the square to the box height. For example, a 300 x 200 box gives a 300 x 300
            ' square, scale 200 / 300, and a 200 x 200 result.
            scale = (piccircle.Height / clip_size.Height)
            clip_size.Width *= scale
            clip_size.Height *= scale
        End If

        ' The ellipse is inset 5 pixels at the top and left and 8 at the right and bottom. A 300 x
        ' 200 box gives an ellipse at (5, 5) sized 287 x 187.
        Dim clip_rect As New Rectangle(5, 5, (piccircle.Width - 13), piccircle.Height - 13)

        Dim stretched As New Bitmap(piccircle.Width, piccircle.Height)

        Dim g As Graphics = Graphics.FromImage(stretched)

        'specify interpolation of clipped part
        g.SmoothingMode = SmoothingMode.HighQuality
        g.InterpolationMode = InterpolationMode.HighQualityBicubic

        ' With circlegradient off the circle is one flat colour. Otherwise a path gradient runs
        ' from circlecolor at the box centre to outercirclecolor at the ellipse edge.
        If My.Settings.circlegradient = False Then
            Dim brush As New SolidBrush(My.Settings.circlecolor)
            g.FillEllipse(brush, clip_rect)
            brush.Dispose()
        Else
            Dim gradientBrush As PathGradientBrush
            Dim circlePath As New GraphicsPath()
            Dim boxCenter As Point = New Point(piccircle.Width / 2, piccircle.Height / 2)
            circlePath.AddEllipse(clip_rect)
            gradientBrush = New PathGradientBrush(circlePath)
            gradientBrush.CenterColor = My.Settings.circlecolor
            gradientBrush.SurroundColors = New Color() {My.Settings.outercirclecolor}
            gradientBrush.CenterPoint = boxCenter
            g.FillEllipse(gradientBrush, clip_rect)
            gradientBrush.Dispose()
            circlePath.Dispose()
        End If
        ' The ellipse is drawn at the full box size, and the whole bitmap is then rescaled into
        ' the square clip_size. The previous picture and the full-size bitmap are disposed.
        If piccircle.Image IsNot Nothing Then piccircle.Image.Dispose()
        ' How this square bitmap is shown depends on the SizeMode chosen in vtimermain_Load:
        ' centred when maintainratio is on, stretched to the box otherwise.
        piccircle.Image = New Bitmap(stretched, clip_size)
        g.Dispose()
        stretched.Dispose()
    End Sub
    ''' <summary>
    ''' Loads the user's picture, or the built-in resource named by picimg, and scales it to fit
    ''' piccircle with its aspect ratio kept.
    ''' </summary>
    Public Sub fixratio()
        Dim img As Image
        ' An empty picfile means no user picture is set, so the resource image is used directly.
        If String.IsNullOrEmpty(My.Settings.picfile) = False Then
            Try
                img = Image.FromFile(My.Settings.picfile)
            Catch ex As System.IO.FileNotFoundException
                ' A missing file is reported, and picfile is cleared and saved, so later calls go
                ' straight to the built-in image instead of failing again.
                MsgBox("Could not load the image file """ & My.Settings.picfile & """. Using built-in image instead.", MsgBoxStyle.Exclamation, "Error Loading Image")
                img = My.Resources.ResourceManager.GetObject(My.Settings.picimg)
                My.Settings.picfile = ""
                My.Settings.Save()
            Catch ex As Exception
                ' Any other load failure shows the raw exception message and falls back the same
                ' way.
                MsgBox(ex.Message)
                img = My.Resources.ResourceManager.GetObject(My.Settings.picimg)
                My.Settings.picfile = ""
                My.Settings.Save()
            Finally
            End Try
        Else
            img = My.Resources.ResourceManager.GetObject(My.Settings.picimg)
        End If
        ' Fits the image to the box width first, then shrinks it to the height. For example, a 400
        ' x 200 image in a 300 x 100 box gives ratio 0.5 and 300 x 150. Since 150 > 100, ratio
        ' becomes 100 / 150, and the result is 200 x 100.
        Dim ratio As Double = img.Height / img.Width
        Dim new_size As New Size
        new_size.Width = piccircle.Width
        new_size.Height = new_size.Width * ratio
        If new_size.Height > piccircle.Height Then
            ratio = (piccircle.Height / new_size.Height)
            new_size.Width *= ratio
            new_size.Height *= ratio
        End If
        ' A box with no area, as when the window is minimized, would give a zero size that the
        ' Bitmap constructor rejects. The old picture is then kept.
        If new_size.Width > 0 And new_size.Height > 0 Then
            If piccircle.Image IsNot Nothing Then piccircle.Image.Dispose()
            piccircle.Image = New Bitmap(img, new_size)
        End If
        ' The scaled Bitmap is a separate copy, so the source image can be disposed here; this
        ' also releases the file.
        img.Dispose()
    End Sub
    Private Sub ContentsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContentsToolStripMenuItem1.Click
        MsgBox("Help coming soon.", MsgBoxStyle.OkOnly, "Help")
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Starts the system's mail handler with a prefilled feedback subject. Any failure to launch it
    ''' is reported instead of raised.
    ''' </summary>
    Private Sub FeedbackToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FeedbackToolStripMenuItem1.Click
        Try
            System.Diagnostics.Process.Start("mailto:support@zaltaren.com?subject=VisiTimer Feedback")
        Catch ex As Exception
            MsgBox("Could not open your email program. To send feedback, please send an email to support@zaltaren.com.", vbExclamation, "Error")
        End Try


    End Sub

    Private Sub AboutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem1.Click
        ' The form stops being topmost before the modal About box opens.
        Me.TopMost = False
        AboutBox.ShowDialog()

    End Sub

    Private Sub AboutToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem2.Click
        Me.TopMost = False
        AboutBox.ShowDialog()

    End Sub
    ''' <summary>
    ''' Writes the preset menu back to settings on closing, and the window size and position too.
    ''' </summary>
    Private Sub vtimermain_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Dim presetout As System.Windows.Forms.ToolStripMenuItem
        With My.Settings.timepresets
            .Clear() 'avoid duplicates
            ' Presets are rebuilt from the menu items, so additions and deletions made in the menu
            ' are what gets saved, oldest first, as Load adds each one above the last.
            For Each presetout In mnufilepreset.DropDownItems
                .Insert(0, presetout.Text)
            Next
        End With
        ' While the form is hidden in the tray, its size and location are not saved.
        If Me.Visible = True Then
            My.Settings.windowsize = Me.Size
            My.Settings.windowloc = Me.Location
        End If
    End Sub

    ''' <summary>
    ''' Keyboard shortcuts: Space silences the alarm, Enter starts or pauses, and Escape stops. The
    ''' typed character codes 32, 13 and 27 equal the Keys values compared against.
    ''' </summary>
    Private Sub vtimermain_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        Select Case Asc(e.KeyChar)
            Case Keys.Space
                tsbalarmoff.PerformClick()
            Case Keys.Enter
                ' Enter starts the timer when it is stopped or paused, and pauses it while it
                ' runs.
                If Timer1.Enabled = False Then
                    tsbstart.PerformClick()
                Else
                    tsbpause.PerformClick()
                End If
            Case Keys.Escape
                tsbstop.PerformClick()
        End Select

    End Sub

    ''' <summary>
    ''' Restores window, presets, picture mode and saved labels from My.Settings.
    ''' </summary>
    Private Sub vtimermain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Size = My.Settings.windowsize
        ' A saved location with either coordinate at 0 counts as unset, and the form keeps its
        ' CenterScreen start. Otherwise the start is manual, or Mono centres the form after Load.
        If Not My.Settings.windowloc.X = 0 And Not My.Settings.windowloc.Y = 0 Then
            Me.StartPosition = FormStartPosition.Manual
            Me.Location = My.Settings.windowloc

        End If
        ToolStrip1.Renderer = New CustomRenderer


        Me.TopMost = My.Settings.ontop


        ' The collection may be Nothing when the setting was never saved, so an empty one is made
        ' before it is read here and in FormClosing.
        If My.Settings.timepresets Is Nothing Then
            My.Settings.timepresets = New System.Collections.Specialized.StringCollection
        End If

        Dim presetin As String
        ' addpresets puts each entry at the top, so the menu lists the saved entries in reverse
        ' order.
        For Each presetin In My.Settings.timepresets
            addpresets(presetin)
        Next
        If mnufilepreset.DropDownItems.Count = 0 Then
            mnufilepreset.Enabled = False
        End If
        ' CenterImage shows fixratio's aspect-fitted bitmap at its own size. StretchImage
        ' stretches the picture across the whole box.
        If My.Settings.maintainratio = True Then
            piccircle.SizeMode = PictureBoxSizeMode.CenterImage
        Else
            piccircle.SizeMode = PictureBoxSizeMode.StretchImage
        End If
        ' Image mode uses the picture's back colour around the image. Circle mode uses the control
        ' colour and draws the circle.
        If My.Settings.useimage = True Then
            fixratio()
            piccircle.BackColor = My.Settings.picbackcolor
        Else
            piccircle.BackColor = SystemColors.Control
            drawcircle()
        End If
        Dim savedlabel As String
        If My.Settings.labels Is Nothing Then
            My.Settings.labels = New System.Collections.Specialized.StringCollection
        End If

        For Each savedlabel In My.Settings.labels
            txtlblinst.Items.Add(savedlabel)

        Next

    End Sub

    ''' <summary>
    ''' Starts a fresh countdown or resumes a paused one.
    ''' </summary>
    Private Sub tsbstart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbstart.Click
        ' And binds tighter than Or, so this returns when all three inputs are zero or when the
        ' timer is already running.
        If nnudsec.Value = 0 And nnudmin.Value = 0 And nnudhour.Value = 0 Or Timer1.Enabled = True Then Return
        ' A resume after a pause keeps inc, startangle, newinc and tscount, so the sweep continues
        ' from where it stopped. Only a fresh start resets them.
        If paused = False Then
            newinc = 360
            tscount = 0
            ' An angle of -90 degrees is the top of the circle in GDI+, whose angles run clockwise
            ' from the positive x axis.
            startangle = -90
            ' One countdown second is ten ticks, so the whole sweep takes total seconds times ten
            ' steps. For example, 1 minute gives 600 ticks and an inc of 0.6 degrees per tick.
            inc = 360 / (((nnudhour.Value * 3600) + (nnudmin.Value * 60) + nnudsec.Value) * 10)
            Dim e1 As New System.Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 0, 0, 0, 0)
            ' With autohide on, a simulated left click switches to the enlarged picture when it is
            ' not already enlarged.
            If My.Settings.autohide = True And bigpic = False Then
                Me.piccircle_MouseClick(Nothing, e1)
            End If
            Timer1.Start()
        Else
            Timer1.Start()
            tsbpause.Checked = False
        End If
        tsbstart.Checked = True
        paused = False
    End Sub
    ''' <summary>
    ''' Degrees the pie's start angle moves per tick; tsbstop_Click resets it to 0.
    ''' </summary>
    Dim inc As Single 'this will be the size of a 'tick'
    ''' <summary>
    ''' Remaining sweep, in degrees, of the back-colour pie drawn by piccircle_Paint. It starts at
    ''' 360 and shrinks by inc each tick.
    ''' </summary>
    Dim newinc As Single
    Dim alarmTime As TimeSpan
    Dim esecs As Integer
    ''' <summary>
    ''' Ticks since the last one-second decrement, from 0 to 9.
    ''' </summary>
    Dim tscount As Integer
    Public alarmsound As System.IO.Stream
    Private ihold As Image
    ''' <summary>
    ''' Each tick moves the pie one step. Every tenth tick also takes a second off the inputs, and
    ''' the alarm fires when they all reach zero.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The inputs are locked and presets disabled while counting; the finish branch below and
        ' tsbstop_Click unlock them.
        nnudsec.ReadOnly = True
        nnudmin.ReadOnly = True
        nnudhour.ReadOnly = True
        mnufilepreset.Enabled = False
        ' The pie's end angle, startangle + newinc, stays at 270 (the top). So the covered part
        ' runs from startangle clockwise to the top, and the uncovered sector grows clockwise from
        ' the top.
        startangle += inc
        newinc -= inc
        tscount += 1
        If tscount = 10 Then
            ' This local shadows the field of the same name.
            Dim alarmTime As TimeSpan
            tscount = 0
            alarmTime = New TimeSpan(0, Convert.ToInt32(nnudhour.Value), Convert.ToInt32(nnudmin.Value), Convert.ToInt32(nnudsec.Value), 0)
            ' For example, 1:00:00 becomes 0:59:59. If all inputs were already 0 the result is
            ' negative, Seconds is below 0, and the inputs are left as they are.
            alarmTime = alarmTime.Subtract(TimeSpan.FromSeconds(1))
            If alarmTime.Seconds >= 0 Then

                nnudsec.Value = alarmTime.Seconds
                nnudmin.Value = alarmTime.Minutes
                ' Hours come from TotalHours so that values of 24 or more survive; the TimeSpan
                ' here has no day part set, so hours above 23 roll into days.
                nnudhour.Value = Math.Truncate(alarmTime.TotalHours)
                ' While the form is hidden in the tray, the icon's tooltip shows the remaining
                ' time after the title.
                If tray.Visible = True Then
                    tray.Text = Me.Text & " " & nnudhour.Value & ":" & nnudmin.Value & ":" & nnudsec.Value
                End If
            End If
        End If
        ' Finished: Timer1 is stopped before the refresh, so Paint draws no pie and the whole
        ' picture reappears.
        If nnudsec.Value = 0 And nnudmin.Value = 0 And nnudhour.Value = 0 Then
            Timer1.Stop()
            tsbstart.Checked = False
            paused = False
            nnudsec.ReadOnly = False
            nnudmin.ReadOnly = False
            nnudhour.ReadOnly = False
            mnufilepreset.Enabled = True
            piccircle.Refresh()
            ' An empty asound means no alarm sound. soundfromfile decides whether asound names a
            ' resource stream or a file path.
            If My.Settings.asound <> "" Then

                If My.Settings.soundfromfile = False Then
                    Dim s As Stream = My.Resources.ResourceManager.GetObject(My.Settings.asound)
                    If My.Settings.loopsound = True Then
                        Try
                            My.Computer.Audio.Play(s, AudioPlayMode.BackgroundLoop)
                            ' Timer2 blinks the alarm-off button while a looping sound plays,
                            ' until tsbalarmoff_Click stops it.
                            Timer2.Start()
                        Catch ex As Exception
                            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error")
                        End Try
                    Else
                        Try
                            My.Computer.Audio.Play(s, AudioPlayMode.Background)
                        Catch ex As Exception
                            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error")
                        Finally
                            s.Dispose()
                        End Try
                    End If
                Else

                    Dim s As String = My.Settings.asound
                    If My.Settings.loopsound = True Then
                        Try
                            My.Computer.Audio.Play(s, AudioPlayMode.BackgroundLoop)
                            Timer2.Start()
                        Catch ex As Exception
                            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error")
                        End Try
                    Else
                        Try
                            My.Computer.Audio.Play(s, AudioPlayMode.Background)
                        Catch ex As Exception
                            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error")
                        End Try
                    End If
                End If
            End If
            ' flashbg makes Timer3 alternate the picture background with red, and also blinks the
            ' alarm-off button.
            If My.Settings.flashbg = True Then
                Timer3.Start()
                Timer2.Start()
            End If
            If Me.WindowState = FormWindowState.Minimized Then
                ' The tray icon goes last: Mono shows a minimized window minimized, and Resize
                ' must not hide it again.
                Me.Show()
                Me.WindowState = FormWindowState.Normal
                tray.Visible = False
            End If
            Dim e1 As New System.Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 0, 0, 0, 0)
            ' The enlarged view is switched back so the controls are visible when the timer ends.
            If bigpic = True Then
                piccircle_MouseClick(Nothing, e1)
            End If
        Else
            ' Still counting: the refresh raises piccircle_Paint, which draws the pie at its new
            ' angles.
            piccircle.Refresh()

        End If

    End Sub
    ''' <summary>
    ''' True while the picture is enlarged by 58 pixels and Panel1 is hidden.
    ''' </summary>
    Private bigpic As Boolean
    ''' <summary>
    ''' Set by tsbpause_Click; it makes the next start a resume that keeps the angle state.
    ''' </summary>
    Private paused As Boolean
    ''' <summary>
    ''' True in the borderless view, where the form's back colour is made transparent.
    ''' </summary>
    Public invisible As Boolean
    Dim ClickedPoint As Point
    Dim mouse_offset As Point

    ''' <summary>
    ''' Left click toggles the enlarged picture; middle click toggles the borderless see-through
    ''' view. mnuhidewin, tsbstart_Click and Timer1_Tick also call this with simulated events and a
    ''' Nothing sender.
    ''' </summary>
    Private Sub piccircle_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles piccircle.MouseClick
        ' A click that ends a window drag is consumed here, so dragging does not also resize the
        ' picture.
        If IsDragging = True Then
            IsDragging = False
            Return
        End If
        IsDragging = False
        If e.Button = Windows.Forms.MouseButtons.Middle Then
            If invisible = False Then
                mnuhidewin.Text = "Show window"
                invisible = True
                ' The picture back colour is set to the same colour as TransparencyKey, so the box
                ' and the pie drawn in Me.BackColor become see-through, and only the circle or
                ' image shows.
                piccircle.BackColor = Me.BackColor
                Me.TransparencyKey = Me.BackColor
                Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                Me.MenuStrip1.Visible = False
                Me.piccircle.BorderStyle = Windows.Forms.BorderStyle.None
                Me.Panel2.Visible = False
            Else

                mnuhidewin.Text = "Hide window"
                invisible = False
                ' In image mode the picture's own back colour is restored; otherwise it is left as
                ' it is.
                If My.Settings.useimage = True Then piccircle.BackColor = My.Settings.picbackcolor

                Me.TransparencyKey = Color.Empty
                Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
                Me.MenuStrip1.Visible = True
                Me.piccircle.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
                Me.Panel2.Visible = True
            End If
            piccircle.Refresh()
        End If
        If e.Button = Windows.Forms.MouseButtons.Left Then
            If bigpic = False Then
                bigpic = True
                ' The 58 pixels freed by hiding Panel1 are added to the picture, then taken back
                ' when it shrinks.
                piccircle.Height = piccircle.Height + 58
                Panel1.Visible = False
            Else
                bigpic = False
                piccircle.Height = piccircle.Height - 58
                Panel1.Visible = True
            End If
            ' The picture is rebuilt at the new box size in whichever mode is active.
            If My.Settings.useimage = False Then
                drawcircle()
            Else
                fixratio()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Drags the window by its picture, but only in the borderless view. The new location keeps the
    ''' pressed point of the picture under the cursor.
    ''' </summary>
    Private Sub piccircle_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles piccircle.MouseMove
        If invisible = False Then Return
        If e.Button = Windows.Forms.MouseButtons.Left Then
            IsDragging = True
            Dim p1 As Point = Me.PointToScreen(New Point(e.X, e.Y))
            p1.Offset(ClickedPoint.X * (-1), ClickedPoint.Y * (-1))
            Me.Location = p1

        Else
            IsDragging = False
        End If

    End Sub

    Dim IsDragging As Boolean = False

    Private Sub piccircle_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Where on the picture the drag began, which piccircle_MouseMove keeps under the cursor.
        ClickedPoint = New Point(e.X, e.Y)
    End Sub

    ''' <summary>
    ''' Releasing the button always ends a drag, even if no click follows.
    ''' </summary>
    Private Sub piccircle_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles piccircle.MouseUp
        IsDragging = False
    End Sub
    Dim startangle As Single
    ''' <summary>
    ''' While the timer runs, paints over the uncovered picture a pie in the form's back colour
    ''' running from startangle clockwise through newinc degrees. When stopped or paused nothing is
    ''' drawn, so the full picture shows.
    ''' </summary>
    Private Sub piccircle_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles piccircle.Paint
        If Timer1.Enabled = True Then
            Dim g As Graphics = e.Graphics

            g.SmoothingMode = SmoothingMode.HighQuality
            Dim brush As New SolidBrush(Me.BackColor)

            Dim x As Single = 0
            Dim y As Single = 0
            Dim width As Single = piccircle.Width
            Dim height As Single = piccircle.Height
            ' Repeated Single subtraction can leave newinc slightly below zero after the last
            ' step; the pie is then skipped.
            If newinc >= 0 Then


                Dim centerPoint As New PointF(x + (width / 2), y + (height / 2))
                ' The diagonal is used as the side of the square, so the pie covers the corners
                ' of the box. For example, a 300 x 400 box gives a 500 x 500 square centred on it.
                Dim diagonal As Single = Math.Sqrt(Math.Pow(width, 2) + Math.Pow(height, 2))
                Dim bounded_rect As New Rectangle(centerPoint.X - (diagonal / 2), centerPoint.Y - (diagonal / 2), diagonal, diagonal)

                g.FillPie(brush, bounded_rect, startangle, newinc)
                brush.Dispose()
            End If

        End If
    End Sub
    Private Sub vtimermain_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint

    End Sub

    ''' <summary>
    ''' On resize, the picture is cleared or refreshed, rebuilt at the new size, and hidden to the
    ''' tray when minimized.
    ''' </summary>
    Private Sub vtimermain_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' While running, the picture is cleared straight to the back colour; the next tick's
        ' refresh paints the pie again.
        If Timer1.Enabled = True Then
            Using g As Graphics = piccircle.CreateGraphics
                g.Clear(Me.BackColor)
            End Using
        Else
            piccircle.Refresh()

        End If
        If My.Settings.useimage = False Then
            ' No circle is drawn while minimized, where the box may have no usable size. fixratio
            ' has its own zero-size check instead.
            If Me.WindowState <> FormWindowState.Minimized Then
                drawcircle()
            End If
        Else
            fixratio()
        End If
        ' Minimizing hides the form and leaves only the tray icon. tray_MouseClick or Open
        ' reverses this, and while it does the icon is still there.
        If Me.WindowState = FormWindowState.Minimized And tray.Visible = False Then
            Me.Hide()
            tray.Text = Me.Text
            tray.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Stops the ticks but keeps the angle state and the remaining time, so tsbstart_Click resumes
    ''' from here. It does nothing when already paused or not running.
    ''' </summary>
    Private Sub tsbpause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbpause.Click
        If Me.paused = True Or Timer1.Enabled = False Then Return
        Me.tsbpause.Checked = True
        Me.tsbstart.Checked = False
        Me.Timer1.Stop()
        Me.paused = True
    End Sub

    ''' <summary>
    ''' Cancels the countdown: the inputs go to 0 and are unlocked. paused is cleared, so the next
    ''' start recalculates all angle state.
    ''' </summary>
    Private Sub tsbstop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbstop.Click
        Timer1.Stop()
        nnudsec.Value = 0
        nnudmin.Value = 0
        nnudhour.Value = 0
        Using g As Graphics = piccircle.CreateGraphics
            g.Clear(Me.BackColor)
        End Using
        ' With Timer1 stopped, the repaint draws no pie and the whole picture shows again.
        piccircle.Invalidate()
        nnudsec.ReadOnly = False
        nnudmin.ReadOnly = False
        nnudhour.ReadOnly = False
        mnufilepreset.Enabled = True
        inc = 0
        paused = False
        tsbpause.Checked = False
        tsbstart.Checked = False

    End Sub

    ''' <summary>
    ''' Silences the alarm, stops both blink timers and restores the button icon.
    ''' </summary>
    Private Sub tsbalarmoff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbalarmoff.Click
        My.Computer.Audio.Stop()
        Timer2.Stop()
        Timer3.Stop()
        tsbalarmoff.Image = My.Resources.sound2
        ' In the borderless view the picture back colour must keep matching TransparencyKey, so it
        ' is only restored in the normal view.
        If Me.invisible = False Then
            If My.Settings.useimage = True Then
                piccircle.BackColor = My.Settings.picbackcolor
            Else
                piccircle.BackColor = SystemColors.Control
            End If
        End If
    End Sub

    ''' <summary>
    ''' Alternates the alarm-off button between two icons each tick. The Static flag keeps the state
    ''' between ticks.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Static tsBool As Boolean
        ' If the button has moved into the toolbar overflow, blinking stops and the plain icon is
        ' set.
        If tsbalarmoff.IsOnOverflow = False Then
            tsBool = Not tsBool
            If tsBool = True Then
                tsbalarmoff.Image = My.Resources.sound1
            Else
                tsbalarmoff.Image = My.Resources.sound2
            End If
            Me.ToolStrip1.Refresh()
        Else
            Timer2.Enabled = False
            tsbalarmoff.Image = My.Resources.sound2
        End If
    End Sub
    ''' <summary>
    ''' Toggles the picture background between red and its normal colour for the current mode.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick

        With piccircle
            If .BackColor <> Color.Red Then
                .BackColor = Color.Red
            Else
                If My.Settings.useimage = True Then
                    .BackColor = My.Settings.picbackcolor
                Else
                    .BackColor = Drawing.SystemColors.Control
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Applies the typed label to the window title, which also feeds the tray tooltip. A new label
    ''' is remembered in both the combo list and settings, with no duplicates, and saved at once. An
    ''' empty box resets the title to the plain name.
    ''' </summary>
    Private Sub bttnlbl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnlbl.Click
        If txtlblinst.Text = "" Then
            Me.Text = "VisiTimer"
        Else
            Me.Text = "VisiTimer - " & txtlblinst.Text
            If My.Settings.labels Is Nothing Then
                My.Settings.labels = New System.Collections.Specialized.StringCollection
            End If

            If Not txtlblinst.Items.Contains(txtlblinst.Text) Then
                txtlblinst.Items.Add(txtlblinst.Text)
            End If
            If My.Settings.labels.Contains(txtlblinst.Text) = False Then
                My.Settings.labels.Add(txtlblinst.Text)
            End If
            txtlblinst.Text = ""

            My.Settings.Save()
        End If

    End Sub

    Private Sub OptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem.Click
        Me.TopMost = False
        ' CenterParent is used from the main menu; the tray menu's copy below centres on the
        ' screen, since the form may be hidden there.
        options.StartPosition = FormStartPosition.CenterParent
        options.ShowDialog()
    End Sub

    Private Sub OptionsToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem2.Click
        Me.TopMost = False
        options.StartPosition = FormStartPosition.CenterParent
        options.ShowDialog()
    End Sub

    Private Sub AboutToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem3.Click
        Me.TopMost = False
        AboutBox.StartPosition = FormStartPosition.CenterParent
        AboutBox.ShowDialog()
    End Sub
    ''' <summary>
    ''' Adds a preset menu item keyed by its time text, newest at the top. The list is capped at 20,
    ''' and the bottom item is dropped when the cap is passed. fromclick only decides whether the
    ''' user is told the outcome; duplicates are skipped either way.
    ''' </summary>
    Private Sub addpresets(ByVal time As String, Optional ByVal fromclick As Boolean = False)
        Dim menuitem As System.Windows.Forms.ToolStripItem
        With mnufilepreset.DropDownItems
            ' Items are named after their time text, so ContainsKey finds an existing preset with
            ' the same time.
            If .ContainsKey(time) = False Then
                menuitem = New System.Windows.Forms.ToolStripMenuItem(time, Nothing, AddressOf loadpreset)
                .Insert(0, menuitem)
                ' Left click loads the preset through loadpreset; this MouseUp handler deals with
                ' right-click deletion.
                AddHandler .Item(0).MouseUp, AddressOf preset_mouseup
                .Item(0).Name = time
                .Item(0).ToolTipText = "Left-click to load. Right-click to delete."
                ' For example, adding a 21st preset removes the last item, which is the oldest.
                If .Count > 20 Then
                    .RemoveAt(.Count - 1)
                End If

                mnufilepreset.Enabled = True 'just to cover the first menu item
                If fromclick = True Then MsgBox("Preset successfully added." & vbCrLf & vbCrLf & "(Note: To delete saved presets, right-click them in the menu.)", MsgBoxStyle.Information, "Success")
            Else
                If fromclick = True Then MsgBox("Preset with that time was already added.", MsgBoxStyle.Exclamation, "Duplicate")
            End If
        End With
    End Sub
    ''' <summary>
    ''' Fills the inputs from the preset's text. TotalHours keeps a day part: "1.02:30:00" gives 26
    ''' hours, 30 minutes and 0 seconds.
    ''' </summary>
    Private Sub loadpreset(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim itemtime As TimeSpan = TimeSpan.Parse(CType(sender, System.Windows.Forms.ToolStripMenuItem).Text)
        Me.nnudhour.Value = Math.Truncate(itemtime.TotalHours)
        Me.nnudmin.Value = itemtime.Minutes
        Me.nnudsec.Value = itemtime.Seconds
    End Sub

    Private Sub addpreset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addpreset.Click

        ' TimeSpan.ToString gives text such as "01:30:00", or "1.02:00:00" for 26 hours.
        ' loadpreset parses this format back.
        Dim newtime As New TimeSpan(Convert.ToInt32(nnudhour.Value), Convert.ToInt32(nnudmin.Value), Convert.ToInt32(nnudsec.Value))
        Dim timestring As String = newtime.ToString
        addpresets(timestring, True)
    End Sub
    ''' <summary>
    ''' Right-clicking a preset asks for confirmation and then removes it. The submenu is disabled
    ''' once it is empty.
    ''' </summary>
    Private Sub preset_mouseup(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim ch As MsgBoxResult = MsgBox("Delete the selected preset?", MsgBoxStyle.YesNo Or vbQuestion, "Confirm Delete")
            If ch = MsgBoxResult.Yes Then
                mnufilepreset.DropDownItems.Remove(sender)
            End If
        End If
        If mnufilepreset.DropDownItems.Count = 0 Then mnufilepreset.Enabled = False
    End Sub

    ''' <summary>
    ''' Before the File menu opens, Add preset is enabled only for a nonzero time, and the preset
    ''' submenu only when it has items.
    ''' </summary>
    Private Sub FileToolStripMenuItem_DropDownOpening(ByVal sender As Object, ByVal e As System.EventArgs) Handles FileToolStripMenuItem.DropDownOpening
        If nnudhour.Value = 0 And nnudmin.Value = 0 And nnudsec.Value = 0 Then
            addpreset.Enabled = False
        Else
            addpreset.Enabled = True
        End If
        If mnufilepreset.DropDownItems.Count = 0 Then
            mnufilepreset.Enabled = False
        Else
            mnufilepreset.Enabled = True
        End If
    End Sub

    Private Sub ContentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContentsToolStripMenuItem.Click
        ' The compiled help file is looked up in the executable's own folder.
        Help.ShowHelp(Me, IO.Path.GetDirectoryName(Application.ExecutablePath) & "\vt.chm")
    End Sub

    Private Sub mnuhidewin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuhidewin.Click
        ' A simulated middle click toggles the borderless view from the menu.
        Dim e1 As New System.Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Middle, 0, 0, 0, 0)
        piccircle_MouseClick(Nothing, e1)
    End Sub

    ''' <summary>
    ''' Only a left click restores the window; other buttons are left to the icon's menu.
    ''' </summary>
    Private Sub tray_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tray.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' The tray icon goes last: Mono shows a minimized window minimized, and Resize
            ' must not hide it again.
            Me.Show()
            Me.WindowState = FormWindowState.Normal
            tray.Visible = False
        End If
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        ' The tray icon goes last: Mono shows a minimized window minimized, and Resize
        ' must not hide it again.
        Me.Show()
        Me.WindowState = FormWindowState.Normal
        tray.Visible = False
    End Sub

    ''' <summary>
    ''' Centred on the screen, because from the tray menu the main form may be hidden.
    ''' </summary>
    Private Sub OptionsToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem3.Click
        Me.TopMost = False
        options.StartPosition = FormStartPosition.CenterScreen
        options.ShowDialog()
    End Sub

    Private Sub HelpToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem2.Click
        Help.ShowHelp(Me, IO.Path.GetDirectoryName(Application.ExecutablePath) & "\vt.chm")
    End Sub

    Private Sub AboutToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem4.Click
        Me.TopMost = False
        AboutBox.StartPosition = FormStartPosition.CenterScreen
        AboutBox.ShowDialog()
    End Sub

    Private Sub ExitToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens a web page in the default browser, and reports any failure to launch it.
    ''' </summary>
    Private Sub mnudonate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnudonate.Click
        Try
            System.Diagnostics.Process.Start("http://www.zaltaren.com/thanks.php?name=VisiTimer")
        Catch ex As Exception
            MsgBox("Could not open your Web browser. To visit the site please go to ""http://www.zaltaren.com/thanks.php?name=VisiTimer.""", vbExclamation, "Error")
        End Try

    End Sub
End Class
