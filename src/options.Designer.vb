<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class options
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(options))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.bttnselbuiltin = New System.Windows.Forms.Button()
        Me.pbimg = New System.Windows.Forms.PictureBox()
        Me.bttnselfile = New System.Windows.Forms.Button()
        Me.bttnselbgcolorimg = New System.Windows.Forms.Button()
        Me.gbAlarm = New System.Windows.Forms.GroupBox()
        Me.chkflash = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.chkloop = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.bttnstop = New System.Windows.Forms.Button()
        Me.bttnplay = New System.Windows.Forms.Button()
        Me.comboSounds = New System.Windows.Forms.ComboBox()
        Me.pbcircle = New System.Windows.Forms.PictureBox()
        Me.rbttnuseimage = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkratio = New System.Windows.Forms.CheckBox()
        Me.pnlcircle = New System.Windows.Forms.Panel()
        Me.bttnseccolor = New System.Windows.Forms.Button()
        Me.chkgrad = New System.Windows.Forms.CheckBox()
        Me.bttnselcirclecolor = New System.Windows.Forms.Button()
        Me.pnlimg = New System.Windows.Forms.Panel()
        Me.rbttnusecircle = New System.Windows.Forms.RadioButton()
        Me.openimage = New System.Windows.Forms.OpenFileDialog()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.chkontop = New System.Windows.Forms.CheckBox()
        Me.chkautohide = New System.Windows.Forms.CheckBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.pbimg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbAlarm.SuspendLayout()
        CType(Me.pbcircle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.pnlcircle.SuspendLayout()
        Me.pnlimg.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(181, 490)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'ColorDialog1
        '
        Me.ColorDialog1.AnyColor = True
        Me.ColorDialog1.FullOpen = True
        Me.ColorDialog1.SolidColorOnly = True
        '
        'bttnselbuiltin
        '
        Me.bttnselbuiltin.Location = New System.Drawing.Point(1, 5)
        Me.bttnselbuiltin.Name = "bttnselbuiltin"
        Me.bttnselbuiltin.Size = New System.Drawing.Size(128, 25)
        Me.bttnselbuiltin.TabIndex = 4
        Me.bttnselbuiltin.Text = "Select image"
        Me.bttnselbuiltin.UseVisualStyleBackColor = True
        '
        'pbimg
        '
        Me.pbimg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbimg.Location = New System.Drawing.Point(17, 43)
        Me.pbimg.Name = "pbimg"
        Me.pbimg.Size = New System.Drawing.Size(128, 128)
        Me.pbimg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbimg.TabIndex = 6
        Me.pbimg.TabStop = False
        '
        'bttnselfile
        '
        Me.bttnselfile.Location = New System.Drawing.Point(1, 35)
        Me.bttnselfile.Name = "bttnselfile"
        Me.bttnselfile.Size = New System.Drawing.Size(128, 25)
        Me.bttnselfile.TabIndex = 7
        Me.bttnselfile.Text = "Select image from file"
        Me.bttnselfile.UseVisualStyleBackColor = True
        '
        'bttnselbgcolorimg
        '
        Me.bttnselbgcolorimg.Location = New System.Drawing.Point(1, 65)
        Me.bttnselbgcolorimg.Name = "bttnselbgcolorimg"
        Me.bttnselbgcolorimg.Size = New System.Drawing.Size(128, 25)
        Me.bttnselbgcolorimg.TabIndex = 13
        Me.bttnselbgcolorimg.Text = "Background color"
        Me.bttnselbgcolorimg.UseVisualStyleBackColor = True
        '
        'gbAlarm
        '
        Me.gbAlarm.Controls.Add(Me.chkflash)
        Me.gbAlarm.Controls.Add(Me.Button1)
        Me.gbAlarm.Controls.Add(Me.chkloop)
        Me.gbAlarm.Controls.Add(Me.Label1)
        Me.gbAlarm.Controls.Add(Me.bttnstop)
        Me.gbAlarm.Controls.Add(Me.bttnplay)
        Me.gbAlarm.Controls.Add(Me.comboSounds)
        Me.gbAlarm.Location = New System.Drawing.Point(12, 12)
        Me.gbAlarm.Name = "gbAlarm"
        Me.gbAlarm.Size = New System.Drawing.Size(315, 82)
        Me.gbAlarm.TabIndex = 14
        Me.gbAlarm.TabStop = False
        Me.gbAlarm.Text = "Alarm Options:"
        '
        'chkflash
        '
        Me.chkflash.AutoSize = True
        Me.chkflash.Location = New System.Drawing.Point(16, 59)
        Me.chkflash.Name = "chkflash"
        Me.chkflash.Size = New System.Drawing.Size(201, 17)
        Me.chkflash.TabIndex = 12
        Me.chkflash.Text = "Flash background when time expires."
        Me.chkflash.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.AutoSize = True
        Me.Button1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(176, 30)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(22, 22)
        Me.Button1.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.Button1, "Select a Wav file to use as alarm.")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'chkloop
        '
        Me.chkloop.AutoSize = True
        Me.chkloop.Checked = True
        Me.chkloop.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkloop.Location = New System.Drawing.Point(261, 35)
        Me.chkloop.Name = "chkloop"
        Me.chkloop.Size = New System.Drawing.Size(50, 17)
        Me.chkloop.TabIndex = 10
        Me.chkloop.Text = "Loop"
        Me.chkloop.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 13)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Select sound:"
        '
        'bttnstop
        '
        Me.bttnstop.AutoSize = True
        Me.bttnstop.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bttnstop.FlatAppearance.BorderSize = 0
        Me.bttnstop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttnstop.Image = CType(resources.GetObject("bttnstop.Image"), System.Drawing.Image)
        Me.bttnstop.Location = New System.Drawing.Point(232, 30)
        Me.bttnstop.Name = "bttnstop"
        Me.bttnstop.Size = New System.Drawing.Size(22, 22)
        Me.bttnstop.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.bttnstop, "Stop playing sound")
        Me.bttnstop.UseVisualStyleBackColor = True
        '
        'bttnplay
        '
        Me.bttnplay.AutoSize = True
        Me.bttnplay.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bttnplay.FlatAppearance.BorderSize = 0
        Me.bttnplay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttnplay.Image = CType(resources.GetObject("bttnplay.Image"), System.Drawing.Image)
        Me.bttnplay.Location = New System.Drawing.Point(204, 30)
        Me.bttnplay.Name = "bttnplay"
        Me.bttnplay.Size = New System.Drawing.Size(22, 22)
        Me.bttnplay.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.bttnplay, "Play selected sound.")
        Me.bttnplay.UseVisualStyleBackColor = True
        '
        'comboSounds
        '
        Me.comboSounds.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboSounds.FormattingEnabled = True
        Me.comboSounds.Location = New System.Drawing.Point(16, 32)
        Me.comboSounds.Name = "comboSounds"
        Me.comboSounds.Size = New System.Drawing.Size(156, 21)
        Me.comboSounds.Sorted = True
        Me.comboSounds.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.comboSounds, "Select a built-in sound or click the folder button at right to choose a sound fil" & _
        "e to use as the alarm.")
        '
        'pbcircle
        '
        Me.pbcircle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbcircle.Location = New System.Drawing.Point(169, 43)
        Me.pbcircle.Name = "pbcircle"
        Me.pbcircle.Size = New System.Drawing.Size(128, 128)
        Me.pbcircle.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbcircle.TabIndex = 15
        Me.pbcircle.TabStop = False
        '
        'rbttnuseimage
        '
        Me.rbttnuseimage.AutoSize = True
        Me.rbttnuseimage.Location = New System.Drawing.Point(17, 19)
        Me.rbttnuseimage.Name = "rbttnuseimage"
        Me.rbttnuseimage.Size = New System.Drawing.Size(75, 17)
        Me.rbttnuseimage.TabIndex = 16
        Me.rbttnuseimage.TabStop = True
        Me.rbttnuseimage.Tag = "useimage"
        Me.rbttnuseimage.Text = "Use image"
        Me.rbttnuseimage.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkratio)
        Me.GroupBox1.Controls.Add(Me.pnlcircle)
        Me.GroupBox1.Controls.Add(Me.pnlimg)
        Me.GroupBox1.Controls.Add(Me.pbimg)
        Me.GroupBox1.Controls.Add(Me.rbttnusecircle)
        Me.GroupBox1.Controls.Add(Me.pbcircle)
        Me.GroupBox1.Controls.Add(Me.rbttnuseimage)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 100)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(315, 305)
        Me.GroupBox1.TabIndex = 17
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Graphic Options:"
        '
        'chkratio
        '
        Me.chkratio.AutoSize = True
        Me.chkratio.Location = New System.Drawing.Point(35, 278)
        Me.chkratio.Name = "chkratio"
        Me.chkratio.Size = New System.Drawing.Size(241, 17)
        Me.chkratio.TabIndex = 23
        Me.chkratio.Text = "Maintain aspect ratio when window is resized."
        Me.chkratio.UseVisualStyleBackColor = True
        '
        'pnlcircle
        '
        Me.pnlcircle.Controls.Add(Me.bttnseccolor)
        Me.pnlcircle.Controls.Add(Me.chkgrad)
        Me.pnlcircle.Controls.Add(Me.bttnselcirclecolor)
        Me.pnlcircle.Location = New System.Drawing.Point(169, 175)
        Me.pnlcircle.Name = "pnlcircle"
        Me.pnlcircle.Size = New System.Drawing.Size(128, 91)
        Me.pnlcircle.TabIndex = 22
        '
        'bttnseccolor
        '
        Me.bttnseccolor.Location = New System.Drawing.Point(0, 65)
        Me.bttnseccolor.Name = "bttnseccolor"
        Me.bttnseccolor.Size = New System.Drawing.Size(128, 26)
        Me.bttnseccolor.TabIndex = 20
        Me.bttnseccolor.Text = "Secondary color"
        Me.bttnseccolor.UseVisualStyleBackColor = True
        '
        'chkgrad
        '
        Me.chkgrad.AutoSize = True
        Me.chkgrad.Location = New System.Drawing.Point(17, 41)
        Me.chkgrad.Name = "chkgrad"
        Me.chkgrad.Size = New System.Drawing.Size(66, 17)
        Me.chkgrad.TabIndex = 19
        Me.chkgrad.Text = "Gradient"
        Me.chkgrad.UseVisualStyleBackColor = True
        '
        'bttnselcirclecolor
        '
        Me.bttnselcirclecolor.Location = New System.Drawing.Point(1, 5)
        Me.bttnselcirclecolor.Name = "bttnselcirclecolor"
        Me.bttnselcirclecolor.Size = New System.Drawing.Size(128, 26)
        Me.bttnselcirclecolor.TabIndex = 18
        Me.bttnselcirclecolor.Text = "Circle color"
        Me.bttnselcirclecolor.UseVisualStyleBackColor = True
        '
        'pnlimg
        '
        Me.pnlimg.Controls.Add(Me.bttnselbgcolorimg)
        Me.pnlimg.Controls.Add(Me.bttnselfile)
        Me.pnlimg.Controls.Add(Me.bttnselbuiltin)
        Me.pnlimg.Location = New System.Drawing.Point(16, 175)
        Me.pnlimg.Name = "pnlimg"
        Me.pnlimg.Size = New System.Drawing.Size(129, 90)
        Me.pnlimg.TabIndex = 21
        '
        'rbttnusecircle
        '
        Me.rbttnusecircle.AutoSize = True
        Me.rbttnusecircle.Location = New System.Drawing.Point(170, 19)
        Me.rbttnusecircle.Name = "rbttnusecircle"
        Me.rbttnusecircle.Size = New System.Drawing.Size(73, 17)
        Me.rbttnusecircle.TabIndex = 17
        Me.rbttnusecircle.TabStop = True
        Me.rbttnusecircle.Tag = "usecircle"
        Me.rbttnusecircle.Text = "Use Circle"
        Me.rbttnusecircle.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkontop)
        Me.GroupBox2.Controls.Add(Me.chkautohide)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 412)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(315, 69)
        Me.GroupBox2.TabIndex = 18
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "General:"
        '
        'chkontop
        '
        Me.chkontop.AutoSize = True
        Me.chkontop.Location = New System.Drawing.Point(14, 42)
        Me.chkontop.Name = "chkontop"
        Me.chkontop.Size = New System.Drawing.Size(183, 17)
        Me.chkontop.TabIndex = 1
        Me.chkontop.Text = "Keep window on top of all others."
        Me.chkontop.UseVisualStyleBackColor = True
        '
        'chkautohide
        '
        Me.chkautohide.AutoSize = True
        Me.chkautohide.Location = New System.Drawing.Point(14, 19)
        Me.chkautohide.Name = "chkautohide"
        Me.chkautohide.Size = New System.Drawing.Size(288, 17)
        Me.chkautohide.TabIndex = 0
        Me.chkautohide.Text = "Automatically hide controls when Start button is clicked."
        Me.chkautohide.UseVisualStyleBackColor = True
        '
        'options
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(339, 531)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.gbAlarm)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "options"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Options"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.pbimg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbAlarm.ResumeLayout(False)
        Me.gbAlarm.PerformLayout()
        CType(Me.pbcircle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pnlcircle.ResumeLayout(False)
        Me.pnlcircle.PerformLayout()
        Me.pnlimg.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents bttnselbuiltin As System.Windows.Forms.Button
    Friend WithEvents pbimg As System.Windows.Forms.PictureBox
    Friend WithEvents bttnselfile As System.Windows.Forms.Button
    Friend WithEvents bttnselbgcolorimg As System.Windows.Forms.Button
    Friend WithEvents gbAlarm As System.Windows.Forms.GroupBox
    Friend WithEvents chkloop As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents bttnstop As System.Windows.Forms.Button
    Friend WithEvents bttnplay As System.Windows.Forms.Button
    Friend WithEvents comboSounds As System.Windows.Forms.ComboBox
    Friend WithEvents pbcircle As System.Windows.Forms.PictureBox
    Friend WithEvents rbttnuseimage As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbttnusecircle As System.Windows.Forms.RadioButton
    Friend WithEvents bttnselcirclecolor As System.Windows.Forms.Button
    Friend WithEvents bttnseccolor As System.Windows.Forms.Button
    Friend WithEvents chkgrad As System.Windows.Forms.CheckBox
    Friend WithEvents pnlcircle As System.Windows.Forms.Panel
    Friend WithEvents pnlimg As System.Windows.Forms.Panel
    Friend WithEvents chkratio As System.Windows.Forms.CheckBox
    Friend WithEvents openimage As System.Windows.Forms.OpenFileDialog
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents chkautohide As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents chkflash As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents chkontop As System.Windows.Forms.CheckBox

End Class
