''' <summary>
''' Lets the user pick an image from the radio buttons in Panel1 and hands the choice to
''' options.pbimg, with the button name as Tag and the button image as Image. A floating picprev
''' window previews each image while the mouse is over its button. On load, every button gets hover,
''' move and leave handlers, and the button named in My.Settings.picimg is preselected. Closing the
''' form by either button closes the preview and disposes the form.
''' </summary>
Public Class images

    Private selimg As String
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        ' Every control in Panel1 must be a RadioButton for this cast to succeed. If none is
        ' checked, options.pbimg keeps its old Tag and Image.
        For Each rbttn As RadioButton In Panel1.Controls
            If rbttn.Checked Then
                options.pbimg.Tag = rbttn.Name
                options.pbimg.Image = rbttn.Image
                Exit For
            End If
        Next
        ' Set after the choice is handed on: Mono closes, and so disposes, the dialog at once.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click

        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    Private Sub images_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        picprev.Close()
        Me.Dispose()
    End Sub

    Private Sub images_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Panel1.VerticalScroll.SmallChange = 30
        For Each rbttn As RadioButton In Panel1.Controls
            AddHandler rbttn.MouseHover, AddressOf rbttn_mousehover
            AddHandler rbttn.MouseMove, AddressOf rbttn_mousemove
            AddHandler rbttn.MouseLeave, AddressOf rbttn_mouseleave
            If rbttn.Name = My.Settings.picimg Then
                ' PerformClick checks the saved choice, and scrolling brings it into view even
                ' when it is far down the list.
                rbttn.PerformClick()
                Panel1.ScrollControlIntoView(rbttn)
            End If
        Next
    End Sub

    Private Sub rbttn_mousehover(sender As System.Object, e As System.EventArgs)
        ' The preview is fetched as a resource named after the button, so each button name must
        ' match a resource name.
        picprev.pb.Image = My.Resources.ResourceManager.GetObject(sender.Name)
        picprev.pb.Location = New Point(0, 0)
        picprev.Size = picprev.pb.Size
        Dim x As Integer = Cursor.Position.X
        Dim y As Integer = Cursor.Position.Y
        With picprev
            ' If the cursor is closer to the left edge than the preview is wide, the preview goes
            ' to the right of the cursor, otherwise to its left. For example, with a width of 300
            ' and x = 100, x becomes 120, while with x = 800 it becomes 480.
            If .Width > x Then
                x = x + 20
            Else
                x = x - .Width - 20
            End If
            If .Height > y Then
                y = y + 20
            Else
                y = y - .Height - 20
            End If
        End With

        picprev.Location = New Point(x, y)
        picprev.Show()
    End Sub

    Private Sub rbttn_mouseleave(sender As System.Object, e As System.EventArgs)
        picprev.Close()
    End Sub


    Private Sub rbttn_mousemove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs)

        ' This repeats the hover placement without reloading the image, so the preview follows the
        ' cursor.
        Dim x As Integer
        Dim y As Integer

        With picprev
            If .Width > Cursor.Position.X Then
                x = Cursor.Position.X + 20
            Else
                x = Cursor.Position.X - picprev.Width - 20
            End If
            If .Height > Cursor.Position.Y Then
                y = Cursor.Position.Y + 20
            Else
                y = Cursor.Position.Y - picprev.Height - 20
            End If
        End With

        picprev.Location = New Point(x, y)
    End Sub

    Private Sub rbttn_mouseclick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs)
        picprev.Close()
    End Sub

End Class
