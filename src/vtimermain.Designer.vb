<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class vtimermain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(vtimermain))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Labelhours = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbstart = New System.Windows.Forms.ToolStripButton()
        Me.tsbpause = New System.Windows.Forms.ToolStripButton()
        Me.tsbstop = New System.Windows.Forms.ToolStripButton()
        Me.tsbalarmoff = New System.Windows.Forms.ToolStripButton()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.addpreset = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnufilepreset = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.FeedbackToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContentsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.piccircle = New System.Windows.Forms.PictureBox()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.OptionsToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuhidewin = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.txtlblinst = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.bttnlbl = New System.Windows.Forms.Button()
        Me.OptionsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.helpp = New System.Windows.Forms.HelpProvider()
        Me.tray = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.traymenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator()
        Me.HelpToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnudonate = New System.Windows.Forms.ToolStripMenuItem()
        Me.nnudhour = New visitimer.nud()
        Me.nnudmin = New visitimer.nud()
        Me.nnudsec = New visitimer.nud()
        Me.ToolStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.piccircle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.traymenu.SuspendLayout()
        CType(Me.nnudhour, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nnudmin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nnudsec, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(95, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Minutes"
        '
        'Labelhours
        '
        Me.Labelhours.AutoSize = True
        Me.Labelhours.Location = New System.Drawing.Point(5, 5)
        Me.Labelhours.Name = "Labelhours"
        Me.Labelhours.Size = New System.Drawing.Size(35, 13)
        Me.Labelhours.TabIndex = 9
        Me.Labelhours.Text = "Hours"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(154, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Seconds"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.GripMargin = New System.Windows.Forms.Padding(0)
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbstart, Me.tsbpause, Me.tsbstop, Me.tsbalarmoff})
        Me.ToolStrip1.Location = New System.Drawing.Point(219, 15)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(0)
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(144, 45)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.TabStop = True
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsbstart
        '
        Me.tsbstart.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbstart.Image = CType(resources.GetObject("tsbstart.Image"), System.Drawing.Image)
        Me.tsbstart.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsbstart.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbstart.Name = "tsbstart"
        Me.tsbstart.Size = New System.Drawing.Size(36, 42)
        Me.tsbstart.Text = "tsbstart"
        Me.tsbstart.ToolTipText = "Start timer"
        '
        'tsbpause
        '
        Me.tsbpause.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbpause.Image = CType(resources.GetObject("tsbpause.Image"), System.Drawing.Image)
        Me.tsbpause.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsbpause.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbpause.Name = "tsbpause"
        Me.tsbpause.Size = New System.Drawing.Size(36, 42)
        Me.tsbpause.Text = "tsbpause"
        Me.tsbpause.ToolTipText = "Pause timer"
        '
        'tsbstop
        '
        Me.tsbstop.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbstop.Image = CType(resources.GetObject("tsbstop.Image"), System.Drawing.Image)
        Me.tsbstop.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsbstop.ImageTransparentColor = System.Drawing.SystemColors.ButtonFace
        Me.tsbstop.Name = "tsbstop"
        Me.tsbstop.Size = New System.Drawing.Size(36, 42)
        Me.tsbstop.Text = "tsbstop"
        Me.tsbstop.ToolTipText = "Stop timer"
        '
        'tsbalarmoff
        '
        Me.tsbalarmoff.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbalarmoff.Image = CType(resources.GetObject("tsbalarmoff.Image"), System.Drawing.Image)
        Me.tsbalarmoff.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsbalarmoff.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbalarmoff.Name = "tsbalarmoff"
        Me.tsbalarmoff.Size = New System.Drawing.Size(36, 42)
        Me.tsbalarmoff.Text = "ToolStripButton1"
        Me.tsbalarmoff.ToolTipText = "Stop alarm sound"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(372, 24)
        Me.MenuStrip1.TabIndex = 7
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.addpreset, Me.mnufilepreset, Me.ToolStripMenuItem5, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'addpreset
        '
        Me.addpreset.Image = CType(resources.GetObject("addpreset.Image"), System.Drawing.Image)
        Me.addpreset.Name = "addpreset"
        Me.addpreset.Size = New System.Drawing.Size(240, 22)
        Me.addpreset.Text = "Add currently set time as preset"
        '
        'mnufilepreset
        '
        Me.mnufilepreset.Image = CType(resources.GetObject("mnufilepreset.Image"), System.Drawing.Image)
        Me.mnufilepreset.Name = "mnufilepreset"
        Me.mnufilepreset.Size = New System.Drawing.Size(240, 22)
        Me.mnufilepreset.Text = "Preset times"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(237, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = CType(resources.GetObject("ExitToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Image = CType(resources.GetObject("OptionsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.OptionsToolStripMenuItem.Text = "Options..."
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem, Me.ToolStripMenuItem2, Me.FeedbackToolStripMenuItem1, Me.mnudonate, Me.AboutToolStripMenuItem1})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.Image = CType(resources.GetObject("ContentsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ContentsToolStripMenuItem.Text = "Contents"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(149, 6)
        '
        'FeedbackToolStripMenuItem1
        '
        Me.FeedbackToolStripMenuItem1.Image = CType(resources.GetObject("FeedbackToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.FeedbackToolStripMenuItem1.Name = "FeedbackToolStripMenuItem1"
        Me.FeedbackToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.FeedbackToolStripMenuItem1.Text = "Feedback"
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.Image = CType(resources.GetObject("AboutToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.AboutToolStripMenuItem1.Text = "About..."
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem1, Me.ToolStripMenuItem1, Me.AboutToolStripMenuItem, Me.FeedbackToolStripMenuItem})
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem1.Text = "Help"
        '
        'ContentsToolStripMenuItem1
        '
        Me.ContentsToolStripMenuItem1.Name = "ContentsToolStripMenuItem1"
        Me.ContentsToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.ContentsToolStripMenuItem1.Text = "Contents"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(121, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'FeedbackToolStripMenuItem
        '
        Me.FeedbackToolStripMenuItem.Name = "FeedbackToolStripMenuItem"
        Me.FeedbackToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.FeedbackToolStripMenuItem.Text = "Feedback"
        '
        'piccircle
        '
        Me.piccircle.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.piccircle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.piccircle.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.piccircle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.piccircle.ContextMenuStrip = Me.ContextMenuStrip2
        Me.piccircle.Location = New System.Drawing.Point(5, 26)
        Me.piccircle.Name = "piccircle"
        Me.piccircle.Size = New System.Drawing.Size(362, 301)
        Me.piccircle.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.piccircle.TabIndex = 13
        Me.piccircle.TabStop = False
        Me.ToolTip1.SetToolTip(Me.piccircle, "Left-click to hide/show controls. Middle-click to hide/show window. Right-click " & _
        "for menu.")
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem2, Me.mnuhidewin, Me.ToolStripMenuItem4, Me.AboutToolStripMenuItem3})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(145, 76)
        '
        'OptionsToolStripMenuItem2
        '
        Me.OptionsToolStripMenuItem2.Name = "OptionsToolStripMenuItem2"
        Me.OptionsToolStripMenuItem2.Size = New System.Drawing.Size(144, 22)
        Me.OptionsToolStripMenuItem2.Text = "Options..."
        '
        'mnuhidewin
        '
        Me.mnuhidewin.Name = "mnuhidewin"
        Me.mnuhidewin.Size = New System.Drawing.Size(144, 22)
        Me.mnuhidewin.Text = "Hide window"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(141, 6)
        '
        'AboutToolStripMenuItem3
        '
        Me.AboutToolStripMenuItem3.Name = "AboutToolStripMenuItem3"
        Me.AboutToolStripMenuItem3.Size = New System.Drawing.Size(144, 22)
        Me.AboutToolStripMenuItem3.Text = "About..."
        '
        'txtlblinst
        '
        Me.txtlblinst.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtlblinst.FormattingEnabled = True
        Me.txtlblinst.Location = New System.Drawing.Point(3, 2)
        Me.txtlblinst.MaxDropDownItems = 100
        Me.txtlblinst.Name = "txtlblinst"
        Me.txtlblinst.Size = New System.Drawing.Size(187, 21)
        Me.txtlblinst.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.txtlblinst, "Type anything here and click ""Label"" to label this instance of the timer in the titl" & _
        "e bar.")
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.nnudhour)
        Me.Panel1.Controls.Add(Me.nnudmin)
        Me.Panel1.Controls.Add(Me.nnudsec)
        Me.Panel1.Controls.Add(Me.Labelhours)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.ToolStrip1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 327)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(372, 62)
        Me.Panel1.TabIndex = 99
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.Controls.Add(Me.txtlblinst)
        Me.Panel2.Controls.Add(Me.bttnlbl)
        Me.Panel2.Location = New System.Drawing.Point(122, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(248, 24)
        Me.Panel2.TabIndex = 22
        '
        'bttnlbl
        '
        Me.bttnlbl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bttnlbl.Location = New System.Drawing.Point(196, 2)
        Me.bttnlbl.Name = "bttnlbl"
        Me.bttnlbl.Size = New System.Drawing.Size(48, 20)
        Me.bttnlbl.TabIndex = 3
        Me.bttnlbl.Text = "Label"
        Me.bttnlbl.UseVisualStyleBackColor = True
        '
        'OptionsToolStripMenuItem1
        '
        Me.OptionsToolStripMenuItem1.Name = "OptionsToolStripMenuItem1"
        Me.OptionsToolStripMenuItem1.Size = New System.Drawing.Size(125, 22)
        Me.OptionsToolStripMenuItem1.Text = "Options..."
        '
        'AboutToolStripMenuItem2
        '
        Me.AboutToolStripMenuItem2.Name = "AboutToolStripMenuItem2"
        Me.AboutToolStripMenuItem2.Size = New System.Drawing.Size(125, 22)
        Me.AboutToolStripMenuItem2.Text = "About..."
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(122, 6)
        '
        'Timer1
        '
        '
        'Timer2
        '
        Me.Timer2.Interval = 500
        '
        'Timer3
        '
        Me.Timer3.Interval = 500
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'helpp
        '
        Me.helpp.HelpNamespace = "vt.chm"
        '
        'tray
        '
        Me.tray.ContextMenuStrip = Me.traymenu
        Me.tray.Icon = CType(resources.GetObject("tray.Icon"), System.Drawing.Icon)
        Me.tray.Text = "VisiTimer"
        '
        'traymenu
        '
        Me.traymenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.OptionsToolStripMenuItem3, Me.ToolStripMenuItem6, Me.HelpToolStripMenuItem2, Me.AboutToolStripMenuItem4, Me.ToolStripMenuItem7, Me.ExitToolStripMenuItem1})
        Me.traymenu.Name = "traymenu"
        Me.traymenu.Size = New System.Drawing.Size(126, 126)
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'OptionsToolStripMenuItem3
        '
        Me.OptionsToolStripMenuItem3.Name = "OptionsToolStripMenuItem3"
        Me.OptionsToolStripMenuItem3.Size = New System.Drawing.Size(125, 22)
        Me.OptionsToolStripMenuItem3.Text = "Options..."
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(122, 6)
        '
        'HelpToolStripMenuItem2
        '
        Me.HelpToolStripMenuItem2.Name = "HelpToolStripMenuItem2"
        Me.HelpToolStripMenuItem2.Size = New System.Drawing.Size(125, 22)
        Me.HelpToolStripMenuItem2.Text = "Help"
        '
        'AboutToolStripMenuItem4
        '
        Me.AboutToolStripMenuItem4.Name = "AboutToolStripMenuItem4"
        Me.AboutToolStripMenuItem4.Size = New System.Drawing.Size(125, 22)
        Me.AboutToolStripMenuItem4.Text = "About.."
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(122, 6)
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        Me.ExitToolStripMenuItem1.Size = New System.Drawing.Size(125, 22)
        Me.ExitToolStripMenuItem1.Text = "Exit"
        '
        'mnudonate
        '
        Me.mnudonate.Image = CType(resources.GetObject("mnudonate.Image"), System.Drawing.Image)
        Me.mnudonate.Name = "mnudonate"
        Me.mnudonate.Size = New System.Drawing.Size(152, 22)
        Me.mnudonate.Text = "Donate"
        '
        'nnudhour
        '
        Me.nnudhour.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.nnudhour.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nnudhour.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.nnudhour.Location = New System.Drawing.Point(8, 21)
        Me.nnudhour.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.nnudhour.Maximum = New Decimal(New Integer() {44000, 0, 0, 0})
        Me.nnudhour.Name = "nnudhour"
        Me.nnudhour.Size = New System.Drawing.Size(83, 32)
        Me.nnudhour.TabIndex = 4
        '
        'nnudmin
        '
        Me.nnudmin.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.nnudmin.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nnudmin.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.nnudmin.Location = New System.Drawing.Point(97, 21)
        Me.nnudmin.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.nnudmin.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nnudmin.Name = "nnudmin"
        Me.nnudmin.Size = New System.Drawing.Size(57, 32)
        Me.nnudmin.TabIndex = 5
        '
        'nnudsec
        '
        Me.nnudsec.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.nnudsec.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nnudsec.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.nnudsec.Location = New System.Drawing.Point(160, 21)
        Me.nnudsec.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.nnudsec.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nnudsec.Name = "nnudsec"
        Me.nnudsec.Size = New System.Drawing.Size(56, 32)
        Me.nnudsec.TabIndex = 0
        '
        'vtimermain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(372, 389)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.piccircle)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(260, 320)
        Me.Name = "vtimermain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VisiTimer"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.piccircle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.traymenu.ResumeLayout(False)
        CType(Me.nnudhour, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nnudmin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nnudsec, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Labelhours As System.Windows.Forms.Label
    Friend WithEvents tsbstart As System.Windows.Forms.ToolStripButton
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditOpt As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents piccircle As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbpause As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbstop As System.Windows.Forms.ToolStripButton
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbalarmoff As System.Windows.Forms.ToolStripButton
    Friend WithEvents pictip As System.Windows.Forms.ToolTip
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContentsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FeedbackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FeedbackToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents bttnlbl As System.Windows.Forms.Button
    Friend WithEvents txtlblinst As System.Windows.Forms.ComboBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents OptionsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents nnudhour As visitimer.nud
    Friend WithEvents nnudmin As visitimer.nud
    Friend WithEvents nnudsec As visitimer.nud
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents OptionsToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnufilepreset As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents addpreset As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents mnuhidewin As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents helpp As System.Windows.Forms.HelpProvider
    Friend WithEvents tray As System.Windows.Forms.NotifyIcon
    Friend WithEvents traymenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnudonate As System.Windows.Forms.ToolStripMenuItem

End Class
