''' <summary>
''' The larger preview of a built-in picture that the images dialog shows while the mouse rests
''' on one. The picture box takes the size of its image, and the form the size of the box.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class picprev
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pb = New System.Windows.Forms.PictureBox()
        CType(Me.pb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pb
        '
        Me.pb.Location = New System.Drawing.Point(0, 0)
        Me.pb.Margin = New System.Windows.Forms.Padding(0)
        Me.pb.Name = "pb"
        Me.pb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        '
        'picprev
        '
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Controls.Add(Me.pb)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "picprev"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TopMost = True
        CType(Me.pb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pb As System.Windows.Forms.PictureBox

    ' The images dialog calls Close when the mouse leaves a picture and when the dialog closes.
    ' Mono ignores Close on a form shown while a modal dialog runs, so the preview stayed on
    ' screen; hiding it takes it away, and the next Show brings it back.
    Public Shadows Sub Close()
        Me.Hide()
    End Sub

End Class
