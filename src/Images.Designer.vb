<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class images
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(images))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.meadow = New System.Windows.Forms.RadioButton()
        Me.peonies = New System.Windows.Forms.RadioButton()
        Me.oldcar = New System.Windows.Forms.RadioButton()
        Me.umbrella = New System.Windows.Forms.RadioButton()
        Me.flag = New System.Windows.Forms.RadioButton()
        Me.wheel = New System.Windows.Forms.RadioButton()
        Me.tree = New System.Windows.Forms.RadioButton()
        Me.fireworks = New System.Windows.Forms.RadioButton()
        Me.sunset = New System.Windows.Forms.RadioButton()
        Me.daisies = New System.Windows.Forms.RadioButton()
        Me.pelican = New System.Windows.Forms.RadioButton()
        Me.church = New System.Windows.Forms.RadioButton()
        Me.bonsai = New System.Windows.Forms.RadioButton()
        Me.blackeyedsusan = New System.Windows.Forms.RadioButton()
        Me.beach = New System.Windows.Forms.RadioButton()
        Me.triceratops = New System.Windows.Forms.RadioButton()
        Me.pumpkin = New System.Windows.Forms.RadioButton()
        Me.xmastree = New System.Windows.Forms.RadioButton()
        Me.trex = New System.Windows.Forms.RadioButton()
        Me.egg = New System.Windows.Forms.RadioButton()
        Me.elephant = New System.Windows.Forms.RadioButton()
        Me.peacock = New System.Windows.Forms.RadioButton()
        Me.smiley = New System.Windows.Forms.RadioButton()
        Me.goat = New System.Windows.Forms.RadioButton()
        Me.rhino = New System.Windows.Forms.RadioButton()
        Me.sheep1 = New System.Windows.Forms.RadioButton()
        Me.clover = New System.Windows.Forms.RadioButton()
        Me.star = New System.Windows.Forms.RadioButton()
        Me.moon = New System.Windows.Forms.RadioButton()
        Me.mouse = New System.Windows.Forms.RadioButton()
        Me.clock = New System.Windows.Forms.RadioButton()
        Me.teddy = New System.Windows.Forms.RadioButton()
        Me.dog = New System.Windows.Forms.RadioButton()
        Me.cat = New System.Windows.Forms.RadioButton()
        Me.leopard2 = New System.Windows.Forms.RadioButton()
        Me.bunny = New System.Windows.Forms.RadioButton()
        Me.bee = New System.Windows.Forms.RadioButton()
        Me.baseball = New System.Windows.Forms.RadioButton()
        Me.eightball = New System.Windows.Forms.RadioButton()
        Me.owl2 = New System.Windows.Forms.RadioButton()
        Me.giraffe = New System.Windows.Forms.RadioButton()
        Me.earth = New System.Windows.Forms.RadioButton()
        Me.coffee = New System.Windows.Forms.RadioButton()
        Me.turkey = New System.Windows.Forms.RadioButton()
        Me.chicken = New System.Windows.Forms.RadioButton()
        Me.butterfly2 = New System.Windows.Forms.RadioButton()
        Me.fish = New System.Windows.Forms.RadioButton()
        Me.soccerball = New System.Windows.Forms.RadioButton()
        Me.heart = New System.Windows.Forms.RadioButton()
        Me.basketball = New System.Windows.Forms.RadioButton()
        Me.cow = New System.Windows.Forms.RadioButton()
        Me.tiger = New System.Windows.Forms.RadioButton()
        Me.hippo = New System.Windows.Forms.RadioButton()
        Me.monkey = New System.Windows.Forms.RadioButton()
        Me.sun = New System.Windows.Forms.RadioButton()
        Me.beachball = New System.Windows.Forms.RadioButton()
        Me.muffin = New System.Windows.Forms.RadioButton()
        Me.ladybug = New System.Windows.Forms.RadioButton()
        Me.apple = New System.Windows.Forms.RadioButton()
        Me.sunflower = New System.Windows.Forms.RadioButton()
        Me.leopard = New System.Windows.Forms.RadioButton()
        Me.parrot = New System.Windows.Forms.RadioButton()
        Me.butterfly = New System.Windows.Forms.RadioButton()
        Me.frog = New System.Windows.Forms.RadioButton()
        Me.mushroom = New System.Windows.Forms.RadioButton()
        Me.bird = New System.Windows.Forms.RadioButton()
        Me.flower = New System.Windows.Forms.RadioButton()
        Me.deer = New System.Windows.Forms.RadioButton()
        Me.bear = New System.Windows.Forms.RadioButton()
        Me.owl = New System.Windows.Forms.RadioButton()
        Me.racoon = New System.Windows.Forms.RadioButton()
        Me.penguin = New System.Windows.Forms.RadioButton()
        Me.peppermint = New System.Windows.Forms.RadioButton()
        Me.pig = New System.Windows.Forms.RadioButton()
        Me.zebra = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(583, 703)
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
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "sm_racoon.png")
        Me.ImageList1.Images.SetKeyName(1, "sm_owl.png")
        Me.ImageList1.Images.SetKeyName(2, "sm_bear.png")
        Me.ImageList1.Images.SetKeyName(3, "sm_deer.png")
        Me.ImageList1.Images.SetKeyName(4, "sm_bird-orange.png")
        Me.ImageList1.Images.SetKeyName(5, "sm_flower_head.png")
        Me.ImageList1.Images.SetKeyName(6, "sm_mushroom-red.png")
        Me.ImageList1.Images.SetKeyName(7, "sm_butterfly.png")
        Me.ImageList1.Images.SetKeyName(8, "sm_frog.png")
        Me.ImageList1.Images.SetKeyName(9, "sm_leopard.png")
        Me.ImageList1.Images.SetKeyName(10, "sm_parrot.png")
        Me.ImageList1.Images.SetKeyName(11, "sm_tiger.png")
        Me.ImageList1.Images.SetKeyName(12, "sm_sunflower.png")
        Me.ImageList1.Images.SetKeyName(13, "sm_apple.png")
        Me.ImageList1.Images.SetKeyName(14, "sm_ladybug.png")
        Me.ImageList1.Images.SetKeyName(15, "sm_muffin.png")
        Me.ImageList1.Images.SetKeyName(16, "sm_sun.png")
        Me.ImageList1.Images.SetKeyName(17, "sm_beachball.png")
        Me.ImageList1.Images.SetKeyName(18, "sm_monkey.png")
        Me.ImageList1.Images.SetKeyName(19, "sm_hippo.png")
        Me.ImageList1.Images.SetKeyName(20, "sm_zebra.png")
        Me.ImageList1.Images.SetKeyName(21, "sm_penguin.png")
        Me.ImageList1.Images.SetKeyName(22, "sm_pig.png")
        Me.ImageList1.Images.SetKeyName(23, "sm_peppermint.png")
        Me.ImageList1.Images.SetKeyName(24, "sm_basketball.png")
        Me.ImageList1.Images.SetKeyName(25, "sm_cow.png")
        Me.ImageList1.Images.SetKeyName(26, "sm_heart.png")
        Me.ImageList1.Images.SetKeyName(27, "sm_soccerball.png")
        Me.ImageList1.Images.SetKeyName(28, "sm_butterfly2.png")
        Me.ImageList1.Images.SetKeyName(29, "sm_fish.png")
        Me.ImageList1.Images.SetKeyName(30, "sm_chicken.png")
        Me.ImageList1.Images.SetKeyName(31, "sm_turkey.png")
        Me.ImageList1.Images.SetKeyName(32, "sm_coffee.png")
        Me.ImageList1.Images.SetKeyName(33, "sm_earth.png")
        Me.ImageList1.Images.SetKeyName(34, "sm_giraffe.png")
        Me.ImageList1.Images.SetKeyName(35, "sm_owl2.png")
        Me.ImageList1.Images.SetKeyName(36, "sm_baseball.png")
        Me.ImageList1.Images.SetKeyName(37, "sm_8ball.png")
        Me.ImageList1.Images.SetKeyName(38, "sm_bee.png")
        Me.ImageList1.Images.SetKeyName(39, "sm_leopard2.png")
        Me.ImageList1.Images.SetKeyName(40, "sm_bunny.png")
        Me.ImageList1.Images.SetKeyName(41, "sm_dog.png")
        Me.ImageList1.Images.SetKeyName(42, "sm_cat.png")
        Me.ImageList1.Images.SetKeyName(43, "sm_elephant.png")
        Me.ImageList1.Images.SetKeyName(44, "sm_teddy.png")
        Me.ImageList1.Images.SetKeyName(45, "sm_clock.png")
        Me.ImageList1.Images.SetKeyName(46, "sm_mouse.png")
        Me.ImageList1.Images.SetKeyName(47, "sm_moon.png")
        Me.ImageList1.Images.SetKeyName(48, "sm_clover.png")
        Me.ImageList1.Images.SetKeyName(49, "sm_star.png")
        Me.ImageList1.Images.SetKeyName(50, "sm_sheep.png")
        Me.ImageList1.Images.SetKeyName(51, "sm_smiley.png")
        Me.ImageList1.Images.SetKeyName(52, "sm_egg.png")
        Me.ImageList1.Images.SetKeyName(53, "sm_xmastree.png")
        Me.ImageList1.Images.SetKeyName(54, "sm_pumpkin.png")
        Me.ImageList1.Images.SetKeyName(55, "sm_goat.png")
        Me.ImageList1.Images.SetKeyName(56, "sm_rhino.png")
        Me.ImageList1.Images.SetKeyName(57, "sm_peacock.png")
        Me.ImageList1.Images.SetKeyName(58, "sm_trex.png")
        Me.ImageList1.Images.SetKeyName(59, "sm_triceratops.png")
        Me.ImageList1.Images.SetKeyName(60, "sm_beach.jpg")
        Me.ImageList1.Images.SetKeyName(61, "sm_blackeyedsusan.jpg")
        Me.ImageList1.Images.SetKeyName(62, "sm_bonsai.jpg")
        Me.ImageList1.Images.SetKeyName(63, "sm_church.jpg")
        Me.ImageList1.Images.SetKeyName(64, "sm_daisies.jpg")
        Me.ImageList1.Images.SetKeyName(65, "sm_money.jpg")
        Me.ImageList1.Images.SetKeyName(66, "sm_pelican.jpg")
        Me.ImageList1.Images.SetKeyName(67, "sm_sunset.jpg")
        Me.ImageList1.Images.SetKeyName(68, "sm_tree.jpg")
        Me.ImageList1.Images.SetKeyName(69, "sm_wheel.jpg")
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.meadow)
        Me.Panel1.Controls.Add(Me.peonies)
        Me.Panel1.Controls.Add(Me.oldcar)
        Me.Panel1.Controls.Add(Me.umbrella)
        Me.Panel1.Controls.Add(Me.flag)
        Me.Panel1.Controls.Add(Me.wheel)
        Me.Panel1.Controls.Add(Me.tree)
        Me.Panel1.Controls.Add(Me.fireworks)
        Me.Panel1.Controls.Add(Me.sunset)
        Me.Panel1.Controls.Add(Me.daisies)
        Me.Panel1.Controls.Add(Me.pelican)
        Me.Panel1.Controls.Add(Me.church)
        Me.Panel1.Controls.Add(Me.bonsai)
        Me.Panel1.Controls.Add(Me.blackeyedsusan)
        Me.Panel1.Controls.Add(Me.beach)
        Me.Panel1.Controls.Add(Me.triceratops)
        Me.Panel1.Controls.Add(Me.pumpkin)
        Me.Panel1.Controls.Add(Me.xmastree)
        Me.Panel1.Controls.Add(Me.trex)
        Me.Panel1.Controls.Add(Me.egg)
        Me.Panel1.Controls.Add(Me.elephant)
        Me.Panel1.Controls.Add(Me.peacock)
        Me.Panel1.Controls.Add(Me.smiley)
        Me.Panel1.Controls.Add(Me.goat)
        Me.Panel1.Controls.Add(Me.rhino)
        Me.Panel1.Controls.Add(Me.sheep1)
        Me.Panel1.Controls.Add(Me.clover)
        Me.Panel1.Controls.Add(Me.star)
        Me.Panel1.Controls.Add(Me.moon)
        Me.Panel1.Controls.Add(Me.mouse)
        Me.Panel1.Controls.Add(Me.clock)
        Me.Panel1.Controls.Add(Me.teddy)
        Me.Panel1.Controls.Add(Me.dog)
        Me.Panel1.Controls.Add(Me.cat)
        Me.Panel1.Controls.Add(Me.leopard2)
        Me.Panel1.Controls.Add(Me.bunny)
        Me.Panel1.Controls.Add(Me.bee)
        Me.Panel1.Controls.Add(Me.baseball)
        Me.Panel1.Controls.Add(Me.eightball)
        Me.Panel1.Controls.Add(Me.owl2)
        Me.Panel1.Controls.Add(Me.giraffe)
        Me.Panel1.Controls.Add(Me.earth)
        Me.Panel1.Controls.Add(Me.coffee)
        Me.Panel1.Controls.Add(Me.turkey)
        Me.Panel1.Controls.Add(Me.chicken)
        Me.Panel1.Controls.Add(Me.butterfly2)
        Me.Panel1.Controls.Add(Me.fish)
        Me.Panel1.Controls.Add(Me.soccerball)
        Me.Panel1.Controls.Add(Me.heart)
        Me.Panel1.Controls.Add(Me.basketball)
        Me.Panel1.Controls.Add(Me.cow)
        Me.Panel1.Controls.Add(Me.tiger)
        Me.Panel1.Controls.Add(Me.hippo)
        Me.Panel1.Controls.Add(Me.monkey)
        Me.Panel1.Controls.Add(Me.sun)
        Me.Panel1.Controls.Add(Me.beachball)
        Me.Panel1.Controls.Add(Me.muffin)
        Me.Panel1.Controls.Add(Me.ladybug)
        Me.Panel1.Controls.Add(Me.apple)
        Me.Panel1.Controls.Add(Me.sunflower)
        Me.Panel1.Controls.Add(Me.leopard)
        Me.Panel1.Controls.Add(Me.parrot)
        Me.Panel1.Controls.Add(Me.butterfly)
        Me.Panel1.Controls.Add(Me.frog)
        Me.Panel1.Controls.Add(Me.mushroom)
        Me.Panel1.Controls.Add(Me.bird)
        Me.Panel1.Controls.Add(Me.flower)
        Me.Panel1.Controls.Add(Me.deer)
        Me.Panel1.Controls.Add(Me.bear)
        Me.Panel1.Controls.Add(Me.owl)
        Me.Panel1.Controls.Add(Me.racoon)
        Me.Panel1.Controls.Add(Me.penguin)
        Me.Panel1.Controls.Add(Me.peppermint)
        Me.Panel1.Controls.Add(Me.pig)
        Me.Panel1.Controls.Add(Me.zebra)
        Me.Panel1.Location = New System.Drawing.Point(5, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(729, 676)
        Me.Panel1.TabIndex = 1
        '
        'meadow
        '
        Me.meadow.Appearance = System.Windows.Forms.Appearance.Button
        Me.meadow.BackColor = System.Drawing.SystemColors.Control
        Me.meadow.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.meadow.FlatAppearance.BorderSize = 0
        Me.meadow.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.meadow.Image = CType(resources.GetObject("meadow.Image"), System.Drawing.Image)
        Me.meadow.Location = New System.Drawing.Point(568, 283)
        Me.meadow.Name = "meadow"
        Me.meadow.Size = New System.Drawing.Size(134, 134)
        Me.meadow.TabIndex = 141
        Me.meadow.TabStop = True
        Me.meadow.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.meadow.UseVisualStyleBackColor = True
        '
        'peonies
        '
        Me.peonies.Appearance = System.Windows.Forms.Appearance.Button
        Me.peonies.BackColor = System.Drawing.SystemColors.Control
        Me.peonies.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.peonies.FlatAppearance.BorderSize = 0
        Me.peonies.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.peonies.Image = CType(resources.GetObject("peonies.Image"), System.Drawing.Image)
        Me.peonies.Location = New System.Drawing.Point(7, 3)
        Me.peonies.Name = "peonies"
        Me.peonies.Size = New System.Drawing.Size(134, 134)
        Me.peonies.TabIndex = 140
        Me.peonies.TabStop = True
        Me.peonies.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.peonies.UseVisualStyleBackColor = True
        '
        'oldcar
        '
        Me.oldcar.Appearance = System.Windows.Forms.Appearance.Button
        Me.oldcar.BackColor = System.Drawing.SystemColors.Control
        Me.oldcar.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.oldcar.FlatAppearance.BorderSize = 0
        Me.oldcar.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oldcar.Image = CType(resources.GetObject("oldcar.Image"), System.Drawing.Image)
        Me.oldcar.Location = New System.Drawing.Point(8, 283)
        Me.oldcar.Name = "oldcar"
        Me.oldcar.Size = New System.Drawing.Size(134, 134)
        Me.oldcar.TabIndex = 139
        Me.oldcar.TabStop = True
        Me.oldcar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.oldcar.UseVisualStyleBackColor = True
        '
        'umbrella
        '
        Me.umbrella.Appearance = System.Windows.Forms.Appearance.Button
        Me.umbrella.BackColor = System.Drawing.SystemColors.Control
        Me.umbrella.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.umbrella.FlatAppearance.BorderSize = 0
        Me.umbrella.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.umbrella.Image = CType(resources.GetObject("umbrella.Image"), System.Drawing.Image)
        Me.umbrella.Location = New System.Drawing.Point(288, 283)
        Me.umbrella.Name = "umbrella"
        Me.umbrella.Size = New System.Drawing.Size(134, 134)
        Me.umbrella.TabIndex = 138
        Me.umbrella.TabStop = True
        Me.umbrella.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.umbrella.UseVisualStyleBackColor = True
        '
        'flag
        '
        Me.flag.Appearance = System.Windows.Forms.Appearance.Button
        Me.flag.BackColor = System.Drawing.SystemColors.Control
        Me.flag.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.flag.FlatAppearance.BorderSize = 0
        Me.flag.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.flag.Image = CType(resources.GetObject("flag.Image"), System.Drawing.Image)
        Me.flag.Location = New System.Drawing.Point(148, 283)
        Me.flag.Name = "flag"
        Me.flag.Size = New System.Drawing.Size(134, 134)
        Me.flag.TabIndex = 137
        Me.flag.TabStop = True
        Me.flag.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.flag.UseVisualStyleBackColor = True
        '
        'wheel
        '
        Me.wheel.Appearance = System.Windows.Forms.Appearance.Button
        Me.wheel.BackColor = System.Drawing.SystemColors.Control
        Me.wheel.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.wheel.FlatAppearance.BorderSize = 0
        Me.wheel.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.wheel.Image = CType(resources.GetObject("wheel.Image"), System.Drawing.Image)
        Me.wheel.Location = New System.Drawing.Point(568, 143)
        Me.wheel.Name = "wheel"
        Me.wheel.Size = New System.Drawing.Size(134, 134)
        Me.wheel.TabIndex = 136
        Me.wheel.TabStop = True
        Me.wheel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.wheel.UseVisualStyleBackColor = True
        '
        'tree
        '
        Me.tree.Appearance = System.Windows.Forms.Appearance.Button
        Me.tree.BackColor = System.Drawing.SystemColors.Control
        Me.tree.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.tree.FlatAppearance.BorderSize = 0
        Me.tree.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tree.Image = CType(resources.GetObject("tree.Image"), System.Drawing.Image)
        Me.tree.Location = New System.Drawing.Point(428, 143)
        Me.tree.Name = "tree"
        Me.tree.Size = New System.Drawing.Size(134, 134)
        Me.tree.TabIndex = 135
        Me.tree.TabStop = True
        Me.tree.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tree.UseVisualStyleBackColor = True
        '
        'fireworks
        '
        Me.fireworks.Appearance = System.Windows.Forms.Appearance.Button
        Me.fireworks.BackColor = System.Drawing.SystemColors.Control
        Me.fireworks.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.fireworks.FlatAppearance.BorderSize = 0
        Me.fireworks.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fireworks.Image = CType(resources.GetObject("fireworks.Image"), System.Drawing.Image)
        Me.fireworks.Location = New System.Drawing.Point(8, 143)
        Me.fireworks.Name = "fireworks"
        Me.fireworks.Size = New System.Drawing.Size(134, 134)
        Me.fireworks.TabIndex = 134
        Me.fireworks.TabStop = True
        Me.fireworks.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.fireworks.UseVisualStyleBackColor = True
        '
        'sunset
        '
        Me.sunset.Appearance = System.Windows.Forms.Appearance.Button
        Me.sunset.BackColor = System.Drawing.SystemColors.Control
        Me.sunset.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.sunset.FlatAppearance.BorderSize = 0
        Me.sunset.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sunset.Image = CType(resources.GetObject("sunset.Image"), System.Drawing.Image)
        Me.sunset.Location = New System.Drawing.Point(288, 143)
        Me.sunset.Name = "sunset"
        Me.sunset.Size = New System.Drawing.Size(134, 134)
        Me.sunset.TabIndex = 133
        Me.sunset.TabStop = True
        Me.sunset.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.sunset.UseVisualStyleBackColor = True
        '
        'daisies
        '
        Me.daisies.Appearance = System.Windows.Forms.Appearance.Button
        Me.daisies.BackColor = System.Drawing.SystemColors.Control
        Me.daisies.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.daisies.FlatAppearance.BorderSize = 0
        Me.daisies.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.daisies.Image = CType(resources.GetObject("daisies.Image"), System.Drawing.Image)
        Me.daisies.Location = New System.Drawing.Point(568, 3)
        Me.daisies.Name = "daisies"
        Me.daisies.Size = New System.Drawing.Size(134, 134)
        Me.daisies.TabIndex = 132
        Me.daisies.TabStop = True
        Me.daisies.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.daisies.UseVisualStyleBackColor = True
        '
        'pelican
        '
        Me.pelican.Appearance = System.Windows.Forms.Appearance.Button
        Me.pelican.BackColor = System.Drawing.SystemColors.Control
        Me.pelican.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.pelican.FlatAppearance.BorderSize = 0
        Me.pelican.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pelican.Image = CType(resources.GetObject("pelican.Image"), System.Drawing.Image)
        Me.pelican.Location = New System.Drawing.Point(148, 143)
        Me.pelican.Name = "pelican"
        Me.pelican.Size = New System.Drawing.Size(134, 134)
        Me.pelican.TabIndex = 131
        Me.pelican.TabStop = True
        Me.pelican.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.pelican.UseVisualStyleBackColor = True
        '
        'church
        '
        Me.church.Appearance = System.Windows.Forms.Appearance.Button
        Me.church.BackColor = System.Drawing.SystemColors.Control
        Me.church.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.church.FlatAppearance.BorderSize = 0
        Me.church.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.church.Image = CType(resources.GetObject("church.Image"), System.Drawing.Image)
        Me.church.Location = New System.Drawing.Point(428, 3)
        Me.church.Name = "church"
        Me.church.Size = New System.Drawing.Size(134, 134)
        Me.church.TabIndex = 130
        Me.church.TabStop = True
        Me.church.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.church.UseVisualStyleBackColor = True
        '
        'bonsai
        '
        Me.bonsai.Appearance = System.Windows.Forms.Appearance.Button
        Me.bonsai.FlatAppearance.BorderSize = 0
        Me.bonsai.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bonsai.Image = CType(resources.GetObject("bonsai.Image"), System.Drawing.Image)
        Me.bonsai.Location = New System.Drawing.Point(288, 3)
        Me.bonsai.Name = "bonsai"
        Me.bonsai.Size = New System.Drawing.Size(134, 134)
        Me.bonsai.TabIndex = 129
        Me.bonsai.TabStop = True
        Me.bonsai.UseVisualStyleBackColor = True
        '
        'blackeyedsusan
        '
        Me.blackeyedsusan.Appearance = System.Windows.Forms.Appearance.Button
        Me.blackeyedsusan.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.blackeyedsusan.FlatAppearance.BorderSize = 0
        Me.blackeyedsusan.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.blackeyedsusan.Image = CType(resources.GetObject("blackeyedsusan.Image"), System.Drawing.Image)
        Me.blackeyedsusan.Location = New System.Drawing.Point(148, 3)
        Me.blackeyedsusan.Name = "blackeyedsusan"
        Me.blackeyedsusan.Size = New System.Drawing.Size(134, 134)
        Me.blackeyedsusan.TabIndex = 128
        Me.blackeyedsusan.TabStop = True
        Me.blackeyedsusan.UseVisualStyleBackColor = True
        '
        'beach
        '
        Me.beach.Appearance = System.Windows.Forms.Appearance.Button
        Me.beach.BackColor = System.Drawing.SystemColors.Control
        Me.beach.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.beach.FlatAppearance.BorderSize = 0
        Me.beach.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.beach.Image = CType(resources.GetObject("beach.Image"), System.Drawing.Image)
        Me.beach.Location = New System.Drawing.Point(428, 283)
        Me.beach.Name = "beach"
        Me.beach.Size = New System.Drawing.Size(134, 134)
        Me.beach.TabIndex = 127
        Me.beach.TabStop = True
        Me.beach.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.beach.UseVisualStyleBackColor = True
        '
        'triceratops
        '
        Me.triceratops.Appearance = System.Windows.Forms.Appearance.Button
        Me.triceratops.AutoSize = True
        Me.triceratops.BackColor = System.Drawing.SystemColors.Control
        Me.triceratops.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.triceratops.FlatAppearance.BorderSize = 0
        Me.triceratops.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.triceratops.ImageIndex = 59
        Me.triceratops.ImageList = Me.ImageList1
        Me.triceratops.Location = New System.Drawing.Point(568, 1263)
        Me.triceratops.Name = "triceratops"
        Me.triceratops.Size = New System.Drawing.Size(134, 134)
        Me.triceratops.TabIndex = 126
        Me.triceratops.TabStop = True
        Me.triceratops.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.triceratops.UseVisualStyleBackColor = True
        '
        'pumpkin
        '
        Me.pumpkin.Appearance = System.Windows.Forms.Appearance.Button
        Me.pumpkin.AutoSize = True
        Me.pumpkin.BackColor = System.Drawing.SystemColors.Control
        Me.pumpkin.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.pumpkin.FlatAppearance.BorderSize = 0
        Me.pumpkin.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pumpkin.ImageIndex = 54
        Me.pumpkin.ImageList = Me.ImageList1
        Me.pumpkin.Location = New System.Drawing.Point(568, 1963)
        Me.pumpkin.Name = "pumpkin"
        Me.pumpkin.Size = New System.Drawing.Size(134, 134)
        Me.pumpkin.TabIndex = 121
        Me.pumpkin.TabStop = True
        Me.pumpkin.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.pumpkin.UseVisualStyleBackColor = True
        '
        'xmastree
        '
        Me.xmastree.Appearance = System.Windows.Forms.Appearance.Button
        Me.xmastree.AutoSize = True
        Me.xmastree.BackColor = System.Drawing.SystemColors.Control
        Me.xmastree.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.xmastree.FlatAppearance.BorderSize = 0
        Me.xmastree.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.xmastree.ImageIndex = 53
        Me.xmastree.ImageList = Me.ImageList1
        Me.xmastree.Location = New System.Drawing.Point(428, 1963)
        Me.xmastree.Name = "xmastree"
        Me.xmastree.Size = New System.Drawing.Size(134, 134)
        Me.xmastree.TabIndex = 120
        Me.xmastree.TabStop = True
        Me.xmastree.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.xmastree.UseVisualStyleBackColor = True
        '
        'trex
        '
        Me.trex.Appearance = System.Windows.Forms.Appearance.Button
        Me.trex.AutoSize = True
        Me.trex.BackColor = System.Drawing.SystemColors.Control
        Me.trex.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.trex.FlatAppearance.BorderSize = 0
        Me.trex.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.trex.ImageIndex = 58
        Me.trex.ImageList = Me.ImageList1
        Me.trex.Location = New System.Drawing.Point(428, 1263)
        Me.trex.Name = "trex"
        Me.trex.Size = New System.Drawing.Size(134, 134)
        Me.trex.TabIndex = 125
        Me.trex.TabStop = True
        Me.trex.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.trex.UseVisualStyleBackColor = True
        '
        'egg
        '
        Me.egg.Appearance = System.Windows.Forms.Appearance.Button
        Me.egg.AutoSize = True
        Me.egg.BackColor = System.Drawing.SystemColors.Control
        Me.egg.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.egg.FlatAppearance.BorderSize = 0
        Me.egg.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.egg.ImageIndex = 52
        Me.egg.ImageList = Me.ImageList1
        Me.egg.Location = New System.Drawing.Point(288, 1963)
        Me.egg.Name = "egg"
        Me.egg.Size = New System.Drawing.Size(134, 134)
        Me.egg.TabIndex = 119
        Me.egg.TabStop = True
        Me.egg.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.egg.UseVisualStyleBackColor = True
        '
        'elephant
        '
        Me.elephant.Appearance = System.Windows.Forms.Appearance.Button
        Me.elephant.AutoSize = True
        Me.elephant.BackColor = System.Drawing.SystemColors.Control
        Me.elephant.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.elephant.FlatAppearance.BorderSize = 0
        Me.elephant.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.elephant.ImageIndex = 43
        Me.elephant.ImageList = Me.ImageList1
        Me.elephant.Location = New System.Drawing.Point(568, 983)
        Me.elephant.Name = "elephant"
        Me.elephant.Size = New System.Drawing.Size(134, 134)
        Me.elephant.TabIndex = 118
        Me.elephant.TabStop = True
        Me.elephant.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.elephant.UseVisualStyleBackColor = True
        '
        'peacock
        '
        Me.peacock.Appearance = System.Windows.Forms.Appearance.Button
        Me.peacock.AutoSize = True
        Me.peacock.BackColor = System.Drawing.SystemColors.Control
        Me.peacock.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.peacock.FlatAppearance.BorderSize = 0
        Me.peacock.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.peacock.ImageIndex = 57
        Me.peacock.ImageList = Me.ImageList1
        Me.peacock.Location = New System.Drawing.Point(288, 1263)
        Me.peacock.Name = "peacock"
        Me.peacock.Size = New System.Drawing.Size(134, 134)
        Me.peacock.TabIndex = 124
        Me.peacock.TabStop = True
        Me.peacock.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.peacock.UseVisualStyleBackColor = True
        '
        'smiley
        '
        Me.smiley.Appearance = System.Windows.Forms.Appearance.Button
        Me.smiley.AutoSize = True
        Me.smiley.BackColor = System.Drawing.SystemColors.Control
        Me.smiley.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.smiley.FlatAppearance.BorderSize = 0
        Me.smiley.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.smiley.ImageIndex = 51
        Me.smiley.ImageList = Me.ImageList1
        Me.smiley.Location = New System.Drawing.Point(148, 1963)
        Me.smiley.Name = "smiley"
        Me.smiley.Size = New System.Drawing.Size(134, 134)
        Me.smiley.TabIndex = 117
        Me.smiley.TabStop = True
        Me.smiley.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.smiley.UseVisualStyleBackColor = True
        '
        'goat
        '
        Me.goat.Appearance = System.Windows.Forms.Appearance.Button
        Me.goat.AutoSize = True
        Me.goat.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.goat.FlatAppearance.BorderSize = 0
        Me.goat.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goat.ImageIndex = 55
        Me.goat.ImageList = Me.ImageList1
        Me.goat.Location = New System.Drawing.Point(8, 1263)
        Me.goat.Name = "goat"
        Me.goat.Size = New System.Drawing.Size(134, 134)
        Me.goat.TabIndex = 122
        Me.goat.TabStop = True
        Me.goat.UseVisualStyleBackColor = True
        '
        'rhino
        '
        Me.rhino.Appearance = System.Windows.Forms.Appearance.Button
        Me.rhino.AutoSize = True
        Me.rhino.BackColor = System.Drawing.SystemColors.Control
        Me.rhino.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.rhino.FlatAppearance.BorderSize = 0
        Me.rhino.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rhino.ImageIndex = 56
        Me.rhino.ImageList = Me.ImageList1
        Me.rhino.Location = New System.Drawing.Point(148, 1263)
        Me.rhino.Name = "rhino"
        Me.rhino.Size = New System.Drawing.Size(134, 134)
        Me.rhino.TabIndex = 123
        Me.rhino.TabStop = True
        Me.rhino.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rhino.UseVisualStyleBackColor = True
        '
        'sheep1
        '
        Me.sheep1.Appearance = System.Windows.Forms.Appearance.Button
        Me.sheep1.AutoSize = True
        Me.sheep1.BackColor = System.Drawing.SystemColors.Control
        Me.sheep1.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.sheep1.FlatAppearance.BorderSize = 0
        Me.sheep1.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sheep1.ImageIndex = 50
        Me.sheep1.ImageList = Me.ImageList1
        Me.sheep1.Location = New System.Drawing.Point(428, 1123)
        Me.sheep1.Name = "sheep1"
        Me.sheep1.Size = New System.Drawing.Size(134, 134)
        Me.sheep1.TabIndex = 116
        Me.sheep1.TabStop = True
        Me.sheep1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.sheep1.UseVisualStyleBackColor = True
        '
        'clover
        '
        Me.clover.Appearance = System.Windows.Forms.Appearance.Button
        Me.clover.AutoSize = True
        Me.clover.BackColor = System.Drawing.SystemColors.Control
        Me.clover.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.clover.FlatAppearance.BorderSize = 0
        Me.clover.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.clover.ImageIndex = 48
        Me.clover.ImageList = Me.ImageList1
        Me.clover.Location = New System.Drawing.Point(568, 1823)
        Me.clover.Name = "clover"
        Me.clover.Size = New System.Drawing.Size(134, 134)
        Me.clover.TabIndex = 115
        Me.clover.TabStop = True
        Me.clover.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.clover.UseVisualStyleBackColor = True
        '
        'star
        '
        Me.star.Appearance = System.Windows.Forms.Appearance.Button
        Me.star.AutoSize = True
        Me.star.BackColor = System.Drawing.SystemColors.Control
        Me.star.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.star.FlatAppearance.BorderSize = 0
        Me.star.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.star.ImageIndex = 49
        Me.star.ImageList = Me.ImageList1
        Me.star.Location = New System.Drawing.Point(428, 1823)
        Me.star.Name = "star"
        Me.star.Size = New System.Drawing.Size(134, 134)
        Me.star.TabIndex = 114
        Me.star.TabStop = True
        Me.star.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.star.UseVisualStyleBackColor = True
        '
        'moon
        '
        Me.moon.Appearance = System.Windows.Forms.Appearance.Button
        Me.moon.AutoSize = True
        Me.moon.BackColor = System.Drawing.SystemColors.Control
        Me.moon.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.moon.FlatAppearance.BorderSize = 0
        Me.moon.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.moon.ImageIndex = 47
        Me.moon.ImageList = Me.ImageList1
        Me.moon.Location = New System.Drawing.Point(148, 1823)
        Me.moon.Name = "moon"
        Me.moon.Size = New System.Drawing.Size(134, 134)
        Me.moon.TabIndex = 113
        Me.moon.TabStop = True
        Me.moon.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.moon.UseVisualStyleBackColor = True
        '
        'mouse
        '
        Me.mouse.Appearance = System.Windows.Forms.Appearance.Button
        Me.mouse.AutoSize = True
        Me.mouse.FlatAppearance.BorderSize = 0
        Me.mouse.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.mouse.ImageIndex = 46
        Me.mouse.ImageList = Me.ImageList1
        Me.mouse.Location = New System.Drawing.Point(568, 1123)
        Me.mouse.Name = "mouse"
        Me.mouse.Size = New System.Drawing.Size(134, 134)
        Me.mouse.TabIndex = 112
        Me.mouse.TabStop = True
        Me.mouse.UseVisualStyleBackColor = True
        '
        'clock
        '
        Me.clock.Appearance = System.Windows.Forms.Appearance.Button
        Me.clock.AutoSize = True
        Me.clock.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.clock.FlatAppearance.BorderSize = 0
        Me.clock.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.clock.ImageIndex = 45
        Me.clock.ImageList = Me.ImageList1
        Me.clock.Location = New System.Drawing.Point(8, 1963)
        Me.clock.Name = "clock"
        Me.clock.Size = New System.Drawing.Size(134, 134)
        Me.clock.TabIndex = 111
        Me.clock.TabStop = True
        Me.clock.UseVisualStyleBackColor = True
        '
        'teddy
        '
        Me.teddy.Appearance = System.Windows.Forms.Appearance.Button
        Me.teddy.AutoSize = True
        Me.teddy.BackColor = System.Drawing.SystemColors.Control
        Me.teddy.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.teddy.FlatAppearance.BorderSize = 0
        Me.teddy.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.teddy.ImageIndex = 44
        Me.teddy.ImageList = Me.ImageList1
        Me.teddy.Location = New System.Drawing.Point(428, 1403)
        Me.teddy.Name = "teddy"
        Me.teddy.Size = New System.Drawing.Size(134, 134)
        Me.teddy.TabIndex = 110
        Me.teddy.TabStop = True
        Me.teddy.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.teddy.UseVisualStyleBackColor = True
        '
        'dog
        '
        Me.dog.Appearance = System.Windows.Forms.Appearance.Button
        Me.dog.AutoSize = True
        Me.dog.BackColor = System.Drawing.SystemColors.Control
        Me.dog.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.dog.FlatAppearance.BorderSize = 0
        Me.dog.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dog.ImageIndex = 41
        Me.dog.ImageList = Me.ImageList1
        Me.dog.Location = New System.Drawing.Point(148, 1123)
        Me.dog.Name = "dog"
        Me.dog.Size = New System.Drawing.Size(134, 134)
        Me.dog.TabIndex = 109
        Me.dog.TabStop = True
        Me.dog.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.dog.UseVisualStyleBackColor = True
        '
        'cat
        '
        Me.cat.Appearance = System.Windows.Forms.Appearance.Button
        Me.cat.AutoSize = True
        Me.cat.BackColor = System.Drawing.SystemColors.Control
        Me.cat.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.cat.FlatAppearance.BorderSize = 0
        Me.cat.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cat.ImageIndex = 42
        Me.cat.ImageList = Me.ImageList1
        Me.cat.Location = New System.Drawing.Point(288, 1123)
        Me.cat.Name = "cat"
        Me.cat.Size = New System.Drawing.Size(134, 134)
        Me.cat.TabIndex = 108
        Me.cat.TabStop = True
        Me.cat.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.cat.UseVisualStyleBackColor = True
        '
        'leopard2
        '
        Me.leopard2.Appearance = System.Windows.Forms.Appearance.Button
        Me.leopard2.AutoSize = True
        Me.leopard2.BackColor = System.Drawing.SystemColors.Control
        Me.leopard2.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.leopard2.FlatAppearance.BorderSize = 0
        Me.leopard2.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.leopard2.ImageIndex = 39
        Me.leopard2.ImageList = Me.ImageList1
        Me.leopard2.Location = New System.Drawing.Point(428, 983)
        Me.leopard2.Name = "leopard2"
        Me.leopard2.Size = New System.Drawing.Size(134, 134)
        Me.leopard2.TabIndex = 107
        Me.leopard2.TabStop = True
        Me.leopard2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.leopard2.UseVisualStyleBackColor = True
        '
        'bunny
        '
        Me.bunny.Appearance = System.Windows.Forms.Appearance.Button
        Me.bunny.AutoSize = True
        Me.bunny.BackColor = System.Drawing.SystemColors.Control
        Me.bunny.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.bunny.FlatAppearance.BorderSize = 0
        Me.bunny.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bunny.ImageIndex = 40
        Me.bunny.ImageList = Me.ImageList1
        Me.bunny.Location = New System.Drawing.Point(8, 1123)
        Me.bunny.Name = "bunny"
        Me.bunny.Size = New System.Drawing.Size(134, 134)
        Me.bunny.TabIndex = 106
        Me.bunny.TabStop = True
        Me.bunny.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.bunny.UseVisualStyleBackColor = True
        '
        'bee
        '
        Me.bee.Appearance = System.Windows.Forms.Appearance.Button
        Me.bee.AutoSize = True
        Me.bee.BackColor = System.Drawing.SystemColors.Control
        Me.bee.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.bee.FlatAppearance.BorderSize = 0
        Me.bee.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bee.ImageIndex = 38
        Me.bee.ImageList = Me.ImageList1
        Me.bee.Location = New System.Drawing.Point(8, 1403)
        Me.bee.Name = "bee"
        Me.bee.Size = New System.Drawing.Size(134, 134)
        Me.bee.TabIndex = 105
        Me.bee.TabStop = True
        Me.bee.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.bee.UseVisualStyleBackColor = True
        '
        'baseball
        '
        Me.baseball.Appearance = System.Windows.Forms.Appearance.Button
        Me.baseball.AutoSize = True
        Me.baseball.BackColor = System.Drawing.SystemColors.Control
        Me.baseball.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.baseball.FlatAppearance.BorderSize = 0
        Me.baseball.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.baseball.ImageIndex = 36
        Me.baseball.ImageList = Me.ImageList1
        Me.baseball.Location = New System.Drawing.Point(288, 1543)
        Me.baseball.Name = "baseball"
        Me.baseball.Size = New System.Drawing.Size(134, 134)
        Me.baseball.TabIndex = 104
        Me.baseball.TabStop = True
        Me.baseball.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.baseball.UseVisualStyleBackColor = True
        '
        'eightball
        '
        Me.eightball.Appearance = System.Windows.Forms.Appearance.Button
        Me.eightball.AutoSize = True
        Me.eightball.BackColor = System.Drawing.SystemColors.Control
        Me.eightball.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.eightball.FlatAppearance.BorderSize = 0
        Me.eightball.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.eightball.ImageIndex = 37
        Me.eightball.ImageList = Me.ImageList1
        Me.eightball.Location = New System.Drawing.Point(428, 1543)
        Me.eightball.Name = "eightball"
        Me.eightball.Size = New System.Drawing.Size(134, 134)
        Me.eightball.TabIndex = 103
        Me.eightball.TabStop = True
        Me.eightball.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.eightball.UseVisualStyleBackColor = True
        '
        'owl2
        '
        Me.owl2.Appearance = System.Windows.Forms.Appearance.Button
        Me.owl2.AutoSize = True
        Me.owl2.BackColor = System.Drawing.SystemColors.Control
        Me.owl2.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.owl2.FlatAppearance.BorderSize = 0
        Me.owl2.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.owl2.ImageIndex = 35
        Me.owl2.ImageList = Me.ImageList1
        Me.owl2.Location = New System.Drawing.Point(148, 983)
        Me.owl2.Name = "owl2"
        Me.owl2.Size = New System.Drawing.Size(134, 134)
        Me.owl2.TabIndex = 102
        Me.owl2.TabStop = True
        Me.owl2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.owl2.UseVisualStyleBackColor = True
        '
        'giraffe
        '
        Me.giraffe.Appearance = System.Windows.Forms.Appearance.Button
        Me.giraffe.AutoSize = True
        Me.giraffe.FlatAppearance.BorderSize = 0
        Me.giraffe.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.giraffe.ImageIndex = 34
        Me.giraffe.ImageList = Me.ImageList1
        Me.giraffe.Location = New System.Drawing.Point(288, 983)
        Me.giraffe.Name = "giraffe"
        Me.giraffe.Size = New System.Drawing.Size(134, 134)
        Me.giraffe.TabIndex = 101
        Me.giraffe.TabStop = True
        Me.giraffe.UseVisualStyleBackColor = True
        '
        'earth
        '
        Me.earth.Appearance = System.Windows.Forms.Appearance.Button
        Me.earth.AutoSize = True
        Me.earth.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.earth.FlatAppearance.BorderSize = 0
        Me.earth.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.earth.ImageIndex = 33
        Me.earth.ImageList = Me.ImageList1
        Me.earth.Location = New System.Drawing.Point(8, 1823)
        Me.earth.Name = "earth"
        Me.earth.Size = New System.Drawing.Size(134, 134)
        Me.earth.TabIndex = 100
        Me.earth.TabStop = True
        Me.earth.UseVisualStyleBackColor = True
        '
        'coffee
        '
        Me.coffee.Appearance = System.Windows.Forms.Appearance.Button
        Me.coffee.AutoSize = True
        Me.coffee.BackColor = System.Drawing.SystemColors.Control
        Me.coffee.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.coffee.FlatAppearance.BorderSize = 0
        Me.coffee.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.coffee.ImageIndex = 32
        Me.coffee.ImageList = Me.ImageList1
        Me.coffee.Location = New System.Drawing.Point(428, 1683)
        Me.coffee.Name = "coffee"
        Me.coffee.Size = New System.Drawing.Size(134, 134)
        Me.coffee.TabIndex = 99
        Me.coffee.TabStop = True
        Me.coffee.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.coffee.UseVisualStyleBackColor = True
        '
        'turkey
        '
        Me.turkey.Appearance = System.Windows.Forms.Appearance.Button
        Me.turkey.AutoSize = True
        Me.turkey.BackColor = System.Drawing.SystemColors.Control
        Me.turkey.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.turkey.FlatAppearance.BorderSize = 0
        Me.turkey.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.turkey.ImageIndex = 31
        Me.turkey.ImageList = Me.ImageList1
        Me.turkey.Location = New System.Drawing.Point(8, 983)
        Me.turkey.Name = "turkey"
        Me.turkey.Size = New System.Drawing.Size(134, 134)
        Me.turkey.TabIndex = 98
        Me.turkey.TabStop = True
        Me.turkey.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.turkey.UseVisualStyleBackColor = True
        '
        'chicken
        '
        Me.chicken.Appearance = System.Windows.Forms.Appearance.Button
        Me.chicken.AutoSize = True
        Me.chicken.BackColor = System.Drawing.SystemColors.Control
        Me.chicken.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.chicken.FlatAppearance.BorderSize = 0
        Me.chicken.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.chicken.ImageIndex = 30
        Me.chicken.ImageList = Me.ImageList1
        Me.chicken.Location = New System.Drawing.Point(568, 843)
        Me.chicken.Name = "chicken"
        Me.chicken.Size = New System.Drawing.Size(134, 134)
        Me.chicken.TabIndex = 97
        Me.chicken.TabStop = True
        Me.chicken.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.chicken.UseVisualStyleBackColor = True
        '
        'butterfly2
        '
        Me.butterfly2.Appearance = System.Windows.Forms.Appearance.Button
        Me.butterfly2.AutoSize = True
        Me.butterfly2.BackColor = System.Drawing.SystemColors.Control
        Me.butterfly2.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.butterfly2.FlatAppearance.BorderSize = 0
        Me.butterfly2.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.butterfly2.ImageIndex = 28
        Me.butterfly2.ImageList = Me.ImageList1
        Me.butterfly2.Location = New System.Drawing.Point(288, 703)
        Me.butterfly2.Name = "butterfly2"
        Me.butterfly2.Size = New System.Drawing.Size(134, 134)
        Me.butterfly2.TabIndex = 96
        Me.butterfly2.TabStop = True
        Me.butterfly2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.butterfly2.UseVisualStyleBackColor = True
        '
        'fish
        '
        Me.fish.Appearance = System.Windows.Forms.Appearance.Button
        Me.fish.AutoSize = True
        Me.fish.BackColor = System.Drawing.SystemColors.Control
        Me.fish.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.fish.FlatAppearance.BorderSize = 0
        Me.fish.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fish.ImageIndex = 29
        Me.fish.ImageList = Me.ImageList1
        Me.fish.Location = New System.Drawing.Point(148, 1403)
        Me.fish.Name = "fish"
        Me.fish.Size = New System.Drawing.Size(134, 134)
        Me.fish.TabIndex = 95
        Me.fish.TabStop = True
        Me.fish.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.fish.UseVisualStyleBackColor = True
        '
        'soccerball
        '
        Me.soccerball.Appearance = System.Windows.Forms.Appearance.Button
        Me.soccerball.AutoSize = True
        Me.soccerball.BackColor = System.Drawing.SystemColors.Control
        Me.soccerball.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.soccerball.FlatAppearance.BorderSize = 0
        Me.soccerball.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.soccerball.ImageIndex = 27
        Me.soccerball.ImageList = Me.ImageList1
        Me.soccerball.Location = New System.Drawing.Point(568, 1543)
        Me.soccerball.Name = "soccerball"
        Me.soccerball.Size = New System.Drawing.Size(134, 134)
        Me.soccerball.TabIndex = 94
        Me.soccerball.TabStop = True
        Me.soccerball.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.soccerball.UseVisualStyleBackColor = True
        '
        'heart
        '
        Me.heart.Appearance = System.Windows.Forms.Appearance.Button
        Me.heart.AutoSize = True
        Me.heart.FlatAppearance.BorderSize = 0
        Me.heart.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.heart.ImageIndex = 26
        Me.heart.ImageList = Me.ImageList1
        Me.heart.Location = New System.Drawing.Point(568, 1683)
        Me.heart.Name = "heart"
        Me.heart.Size = New System.Drawing.Size(134, 134)
        Me.heart.TabIndex = 93
        Me.heart.TabStop = True
        Me.heart.UseVisualStyleBackColor = True
        '
        'basketball
        '
        Me.basketball.Appearance = System.Windows.Forms.Appearance.Button
        Me.basketball.AutoSize = True
        Me.basketball.BackColor = System.Drawing.SystemColors.Control
        Me.basketball.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.basketball.FlatAppearance.BorderSize = 0
        Me.basketball.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.basketball.ImageIndex = 24
        Me.basketball.ImageList = Me.ImageList1
        Me.basketball.Location = New System.Drawing.Point(148, 1543)
        Me.basketball.Name = "basketball"
        Me.basketball.Size = New System.Drawing.Size(134, 134)
        Me.basketball.TabIndex = 91
        Me.basketball.TabStop = True
        Me.basketball.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.basketball.UseVisualStyleBackColor = True
        '
        'cow
        '
        Me.cow.Appearance = System.Windows.Forms.Appearance.Button
        Me.cow.AutoSize = True
        Me.cow.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.cow.FlatAppearance.BorderSize = 0
        Me.cow.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cow.ImageIndex = 25
        Me.cow.ImageList = Me.ImageList1
        Me.cow.Location = New System.Drawing.Point(568, 703)
        Me.cow.Name = "cow"
        Me.cow.Size = New System.Drawing.Size(134, 134)
        Me.cow.TabIndex = 92
        Me.cow.TabStop = True
        Me.cow.UseVisualStyleBackColor = True
        '
        'tiger
        '
        Me.tiger.Appearance = System.Windows.Forms.Appearance.Button
        Me.tiger.AutoSize = True
        Me.tiger.BackColor = System.Drawing.SystemColors.Control
        Me.tiger.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.tiger.FlatAppearance.BorderSize = 0
        Me.tiger.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tiger.ImageIndex = 11
        Me.tiger.ImageList = Me.ImageList1
        Me.tiger.Location = New System.Drawing.Point(148, 703)
        Me.tiger.Name = "tiger"
        Me.tiger.Size = New System.Drawing.Size(134, 134)
        Me.tiger.TabIndex = 82
        Me.tiger.TabStop = True
        Me.tiger.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tiger.UseVisualStyleBackColor = True
        '
        'hippo
        '
        Me.hippo.Appearance = System.Windows.Forms.Appearance.Button
        Me.hippo.AutoSize = True
        Me.hippo.BackColor = System.Drawing.SystemColors.Control
        Me.hippo.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.hippo.FlatAppearance.BorderSize = 0
        Me.hippo.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.hippo.ImageIndex = 19
        Me.hippo.ImageList = Me.ImageList1
        Me.hippo.Location = New System.Drawing.Point(148, 843)
        Me.hippo.Name = "hippo"
        Me.hippo.Size = New System.Drawing.Size(134, 134)
        Me.hippo.TabIndex = 81
        Me.hippo.TabStop = True
        Me.hippo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.hippo.UseVisualStyleBackColor = True
        '
        'monkey
        '
        Me.monkey.Appearance = System.Windows.Forms.Appearance.Button
        Me.monkey.AutoSize = True
        Me.monkey.BackColor = System.Drawing.SystemColors.Control
        Me.monkey.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.monkey.FlatAppearance.BorderSize = 0
        Me.monkey.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.monkey.ImageIndex = 18
        Me.monkey.ImageList = Me.ImageList1
        Me.monkey.Location = New System.Drawing.Point(8, 843)
        Me.monkey.Name = "monkey"
        Me.monkey.Size = New System.Drawing.Size(134, 134)
        Me.monkey.TabIndex = 80
        Me.monkey.TabStop = True
        Me.monkey.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.monkey.UseVisualStyleBackColor = True
        '
        'sun
        '
        Me.sun.Appearance = System.Windows.Forms.Appearance.Button
        Me.sun.AutoSize = True
        Me.sun.BackColor = System.Drawing.SystemColors.Control
        Me.sun.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.sun.FlatAppearance.BorderSize = 0
        Me.sun.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sun.ImageIndex = 16
        Me.sun.ImageList = Me.ImageList1
        Me.sun.Location = New System.Drawing.Point(288, 1823)
        Me.sun.Name = "sun"
        Me.sun.Size = New System.Drawing.Size(134, 134)
        Me.sun.TabIndex = 79
        Me.sun.TabStop = True
        Me.sun.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.sun.UseVisualStyleBackColor = True
        '
        'beachball
        '
        Me.beachball.Appearance = System.Windows.Forms.Appearance.Button
        Me.beachball.AutoSize = True
        Me.beachball.BackColor = System.Drawing.SystemColors.Control
        Me.beachball.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.beachball.FlatAppearance.BorderSize = 0
        Me.beachball.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.beachball.ImageIndex = 17
        Me.beachball.ImageList = Me.ImageList1
        Me.beachball.Location = New System.Drawing.Point(8, 1543)
        Me.beachball.Name = "beachball"
        Me.beachball.Size = New System.Drawing.Size(134, 134)
        Me.beachball.TabIndex = 78
        Me.beachball.TabStop = True
        Me.beachball.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.beachball.UseVisualStyleBackColor = True
        '
        'muffin
        '
        Me.muffin.Appearance = System.Windows.Forms.Appearance.Button
        Me.muffin.AutoSize = True
        Me.muffin.BackColor = System.Drawing.SystemColors.Control
        Me.muffin.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.muffin.FlatAppearance.BorderSize = 0
        Me.muffin.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.muffin.ImageIndex = 15
        Me.muffin.ImageList = Me.ImageList1
        Me.muffin.Location = New System.Drawing.Point(288, 1683)
        Me.muffin.Name = "muffin"
        Me.muffin.Size = New System.Drawing.Size(134, 134)
        Me.muffin.TabIndex = 77
        Me.muffin.TabStop = True
        Me.muffin.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.muffin.UseVisualStyleBackColor = True
        '
        'ladybug
        '
        Me.ladybug.Appearance = System.Windows.Forms.Appearance.Button
        Me.ladybug.AutoSize = True
        Me.ladybug.FlatAppearance.BorderSize = 0
        Me.ladybug.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ladybug.ImageIndex = 14
        Me.ladybug.ImageList = Me.ImageList1
        Me.ladybug.Location = New System.Drawing.Point(288, 1403)
        Me.ladybug.Name = "ladybug"
        Me.ladybug.Size = New System.Drawing.Size(134, 134)
        Me.ladybug.TabIndex = 76
        Me.ladybug.TabStop = True
        Me.ladybug.UseVisualStyleBackColor = True
        '
        'apple
        '
        Me.apple.Appearance = System.Windows.Forms.Appearance.Button
        Me.apple.AutoSize = True
        Me.apple.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.apple.FlatAppearance.BorderSize = 0
        Me.apple.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.apple.ImageIndex = 13
        Me.apple.ImageList = Me.ImageList1
        Me.apple.Location = New System.Drawing.Point(148, 1683)
        Me.apple.Name = "apple"
        Me.apple.Size = New System.Drawing.Size(134, 134)
        Me.apple.TabIndex = 75
        Me.apple.TabStop = True
        Me.apple.UseVisualStyleBackColor = True
        '
        'sunflower
        '
        Me.sunflower.Appearance = System.Windows.Forms.Appearance.Button
        Me.sunflower.AutoSize = True
        Me.sunflower.BackColor = System.Drawing.SystemColors.Control
        Me.sunflower.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.sunflower.FlatAppearance.BorderSize = 0
        Me.sunflower.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sunflower.ImageIndex = 12
        Me.sunflower.ImageList = Me.ImageList1
        Me.sunflower.Location = New System.Drawing.Point(568, 1403)
        Me.sunflower.Name = "sunflower"
        Me.sunflower.Size = New System.Drawing.Size(134, 134)
        Me.sunflower.TabIndex = 74
        Me.sunflower.TabStop = True
        Me.sunflower.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.sunflower.UseVisualStyleBackColor = True
        '
        'leopard
        '
        Me.leopard.Appearance = System.Windows.Forms.Appearance.Button
        Me.leopard.AutoSize = True
        Me.leopard.BackColor = System.Drawing.SystemColors.Control
        Me.leopard.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.leopard.FlatAppearance.BorderSize = 0
        Me.leopard.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.leopard.ImageIndex = 9
        Me.leopard.ImageList = Me.ImageList1
        Me.leopard.Location = New System.Drawing.Point(568, 563)
        Me.leopard.Name = "leopard"
        Me.leopard.Size = New System.Drawing.Size(134, 134)
        Me.leopard.TabIndex = 73
        Me.leopard.TabStop = True
        Me.leopard.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.leopard.UseVisualStyleBackColor = True
        '
        'parrot
        '
        Me.parrot.Appearance = System.Windows.Forms.Appearance.Button
        Me.parrot.AutoSize = True
        Me.parrot.BackColor = System.Drawing.SystemColors.Control
        Me.parrot.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.parrot.FlatAppearance.BorderSize = 0
        Me.parrot.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.parrot.ImageIndex = 10
        Me.parrot.ImageList = Me.ImageList1
        Me.parrot.Location = New System.Drawing.Point(8, 703)
        Me.parrot.Name = "parrot"
        Me.parrot.Size = New System.Drawing.Size(134, 134)
        Me.parrot.TabIndex = 72
        Me.parrot.TabStop = True
        Me.parrot.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.parrot.UseVisualStyleBackColor = True
        '
        'butterfly
        '
        Me.butterfly.Appearance = System.Windows.Forms.Appearance.Button
        Me.butterfly.AutoSize = True
        Me.butterfly.BackColor = System.Drawing.SystemColors.Control
        Me.butterfly.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.butterfly.FlatAppearance.BorderSize = 0
        Me.butterfly.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.butterfly.ImageIndex = 7
        Me.butterfly.ImageList = Me.ImageList1
        Me.butterfly.Location = New System.Drawing.Point(428, 563)
        Me.butterfly.Name = "butterfly"
        Me.butterfly.Size = New System.Drawing.Size(134, 134)
        Me.butterfly.TabIndex = 71
        Me.butterfly.TabStop = True
        Me.butterfly.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.butterfly.UseVisualStyleBackColor = True
        '
        'frog
        '
        Me.frog.Appearance = System.Windows.Forms.Appearance.Button
        Me.frog.AutoSize = True
        Me.frog.BackColor = System.Drawing.SystemColors.Control
        Me.frog.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.frog.FlatAppearance.BorderSize = 0
        Me.frog.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.frog.ImageIndex = 8
        Me.frog.ImageList = Me.ImageList1
        Me.frog.Location = New System.Drawing.Point(8, 563)
        Me.frog.Name = "frog"
        Me.frog.Size = New System.Drawing.Size(134, 134)
        Me.frog.TabIndex = 70
        Me.frog.TabStop = True
        Me.frog.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.frog.UseVisualStyleBackColor = True
        '
        'mushroom
        '
        Me.mushroom.Appearance = System.Windows.Forms.Appearance.Button
        Me.mushroom.AutoSize = True
        Me.mushroom.BackColor = System.Drawing.SystemColors.Control
        Me.mushroom.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.mushroom.FlatAppearance.BorderSize = 0
        Me.mushroom.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.mushroom.ImageIndex = 6
        Me.mushroom.ImageList = Me.ImageList1
        Me.mushroom.Location = New System.Drawing.Point(288, 563)
        Me.mushroom.Name = "mushroom"
        Me.mushroom.Size = New System.Drawing.Size(134, 134)
        Me.mushroom.TabIndex = 69
        Me.mushroom.TabStop = True
        Me.mushroom.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.mushroom.UseVisualStyleBackColor = True
        '
        'bird
        '
        Me.bird.Appearance = System.Windows.Forms.Appearance.Button
        Me.bird.AutoSize = True
        Me.bird.BackColor = System.Drawing.SystemColors.Control
        Me.bird.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.bird.FlatAppearance.BorderSize = 0
        Me.bird.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bird.ImageIndex = 4
        Me.bird.ImageList = Me.ImageList1
        Me.bird.Location = New System.Drawing.Point(568, 423)
        Me.bird.Name = "bird"
        Me.bird.Size = New System.Drawing.Size(134, 134)
        Me.bird.TabIndex = 68
        Me.bird.TabStop = True
        Me.bird.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.bird.UseVisualStyleBackColor = True
        '
        'flower
        '
        Me.flower.Appearance = System.Windows.Forms.Appearance.Button
        Me.flower.AutoSize = True
        Me.flower.BackColor = System.Drawing.SystemColors.Control
        Me.flower.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.flower.FlatAppearance.BorderSize = 0
        Me.flower.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.flower.ImageIndex = 5
        Me.flower.ImageList = Me.ImageList1
        Me.flower.Location = New System.Drawing.Point(148, 563)
        Me.flower.Name = "flower"
        Me.flower.Size = New System.Drawing.Size(134, 134)
        Me.flower.TabIndex = 67
        Me.flower.TabStop = True
        Me.flower.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.flower.UseVisualStyleBackColor = True
        '
        'deer
        '
        Me.deer.Appearance = System.Windows.Forms.Appearance.Button
        Me.deer.AutoSize = True
        Me.deer.BackColor = System.Drawing.SystemColors.Control
        Me.deer.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.deer.FlatAppearance.BorderSize = 0
        Me.deer.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deer.ImageIndex = 3
        Me.deer.ImageList = Me.ImageList1
        Me.deer.Location = New System.Drawing.Point(428, 423)
        Me.deer.Name = "deer"
        Me.deer.Size = New System.Drawing.Size(134, 134)
        Me.deer.TabIndex = 66
        Me.deer.TabStop = True
        Me.deer.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.deer.UseVisualStyleBackColor = True
        '
        'bear
        '
        Me.bear.Appearance = System.Windows.Forms.Appearance.Button
        Me.bear.AutoSize = True
        Me.bear.FlatAppearance.BorderSize = 0
        Me.bear.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bear.ImageIndex = 2
        Me.bear.ImageList = Me.ImageList1
        Me.bear.Location = New System.Drawing.Point(288, 423)
        Me.bear.Name = "bear"
        Me.bear.Size = New System.Drawing.Size(134, 134)
        Me.bear.TabIndex = 65
        Me.bear.TabStop = True
        Me.bear.UseVisualStyleBackColor = True
        '
        'owl
        '
        Me.owl.Appearance = System.Windows.Forms.Appearance.Button
        Me.owl.AutoSize = True
        Me.owl.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.owl.FlatAppearance.BorderSize = 0
        Me.owl.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.owl.ImageIndex = 1
        Me.owl.ImageList = Me.ImageList1
        Me.owl.Location = New System.Drawing.Point(148, 423)
        Me.owl.Name = "owl"
        Me.owl.Size = New System.Drawing.Size(134, 134)
        Me.owl.TabIndex = 64
        Me.owl.TabStop = True
        Me.owl.UseVisualStyleBackColor = True
        '
        'racoon
        '
        Me.racoon.Appearance = System.Windows.Forms.Appearance.Button
        Me.racoon.AutoSize = True
        Me.racoon.BackColor = System.Drawing.SystemColors.Control
        Me.racoon.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.racoon.FlatAppearance.BorderSize = 0
        Me.racoon.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.racoon.ImageIndex = 0
        Me.racoon.ImageList = Me.ImageList1
        Me.racoon.Location = New System.Drawing.Point(8, 423)
        Me.racoon.Name = "racoon"
        Me.racoon.Size = New System.Drawing.Size(134, 134)
        Me.racoon.TabIndex = 63
        Me.racoon.TabStop = True
        Me.racoon.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.racoon.UseVisualStyleBackColor = True
        '
        'penguin
        '
        Me.penguin.Appearance = System.Windows.Forms.Appearance.Button
        Me.penguin.AutoSize = True
        Me.penguin.BackColor = System.Drawing.SystemColors.Control
        Me.penguin.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.penguin.FlatAppearance.BorderSize = 0
        Me.penguin.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.penguin.ImageIndex = 21
        Me.penguin.ImageList = Me.ImageList1
        Me.penguin.Location = New System.Drawing.Point(428, 703)
        Me.penguin.Name = "penguin"
        Me.penguin.Size = New System.Drawing.Size(134, 134)
        Me.penguin.TabIndex = 62
        Me.penguin.TabStop = True
        Me.penguin.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.penguin.UseVisualStyleBackColor = True
        '
        'peppermint
        '
        Me.peppermint.Appearance = System.Windows.Forms.Appearance.Button
        Me.peppermint.AutoSize = True
        Me.peppermint.BackColor = System.Drawing.SystemColors.Control
        Me.peppermint.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.peppermint.FlatAppearance.BorderSize = 0
        Me.peppermint.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.peppermint.ImageIndex = 23
        Me.peppermint.ImageList = Me.ImageList1
        Me.peppermint.Location = New System.Drawing.Point(8, 1683)
        Me.peppermint.Name = "peppermint"
        Me.peppermint.Size = New System.Drawing.Size(134, 134)
        Me.peppermint.TabIndex = 61
        Me.peppermint.TabStop = True
        Me.peppermint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.peppermint.UseVisualStyleBackColor = True
        '
        'pig
        '
        Me.pig.Appearance = System.Windows.Forms.Appearance.Button
        Me.pig.AutoSize = True
        Me.pig.BackColor = System.Drawing.SystemColors.Control
        Me.pig.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.pig.FlatAppearance.BorderSize = 0
        Me.pig.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pig.ImageIndex = 22
        Me.pig.ImageList = Me.ImageList1
        Me.pig.Location = New System.Drawing.Point(428, 843)
        Me.pig.Name = "pig"
        Me.pig.Size = New System.Drawing.Size(134, 134)
        Me.pig.TabIndex = 60
        Me.pig.TabStop = True
        Me.pig.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.pig.UseVisualStyleBackColor = True
        '
        'zebra
        '
        Me.zebra.Appearance = System.Windows.Forms.Appearance.Button
        Me.zebra.AutoSize = True
        Me.zebra.BackColor = System.Drawing.SystemColors.Control
        Me.zebra.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.zebra.FlatAppearance.BorderSize = 0
        Me.zebra.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.zebra.ImageIndex = 20
        Me.zebra.ImageList = Me.ImageList1
        Me.zebra.Location = New System.Drawing.Point(288, 843)
        Me.zebra.Name = "zebra"
        Me.zebra.Size = New System.Drawing.Size(134, 134)
        Me.zebra.TabIndex = 59
        Me.zebra.TabStop = True
        Me.zebra.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.zebra.UseVisualStyleBackColor = True
        '
        'images
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(741, 744)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "images"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Select an Image"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents tiger As System.Windows.Forms.RadioButton
    Friend WithEvents hippo As System.Windows.Forms.RadioButton
    Friend WithEvents monkey As System.Windows.Forms.RadioButton
    Friend WithEvents sun As System.Windows.Forms.RadioButton
    Friend WithEvents beachball As System.Windows.Forms.RadioButton
    Friend WithEvents muffin As System.Windows.Forms.RadioButton
    Friend WithEvents ladybug As System.Windows.Forms.RadioButton
    Friend WithEvents apple As System.Windows.Forms.RadioButton
    Friend WithEvents sunflower As System.Windows.Forms.RadioButton
    Friend WithEvents leopard As System.Windows.Forms.RadioButton
    Friend WithEvents parrot As System.Windows.Forms.RadioButton
    Friend WithEvents butterfly As System.Windows.Forms.RadioButton
    Friend WithEvents frog As System.Windows.Forms.RadioButton
    Friend WithEvents mushroom As System.Windows.Forms.RadioButton
    Friend WithEvents bird As System.Windows.Forms.RadioButton
    Friend WithEvents flower As System.Windows.Forms.RadioButton
    Friend WithEvents deer As System.Windows.Forms.RadioButton
    Friend WithEvents bear As System.Windows.Forms.RadioButton
    Friend WithEvents owl As System.Windows.Forms.RadioButton
    Friend WithEvents racoon As System.Windows.Forms.RadioButton
    Friend WithEvents penguin As System.Windows.Forms.RadioButton
    Friend WithEvents peppermint As System.Windows.Forms.RadioButton
    Friend WithEvents pig As System.Windows.Forms.RadioButton
    Friend WithEvents zebra As System.Windows.Forms.RadioButton
    Friend WithEvents turkey As System.Windows.Forms.RadioButton
    Friend WithEvents chicken As System.Windows.Forms.RadioButton
    Friend WithEvents butterfly2 As System.Windows.Forms.RadioButton
    Friend WithEvents fish As System.Windows.Forms.RadioButton
    Friend WithEvents soccerball As System.Windows.Forms.RadioButton
    Friend WithEvents heart As System.Windows.Forms.RadioButton
    Friend WithEvents basketball As System.Windows.Forms.RadioButton
    Friend WithEvents cow As System.Windows.Forms.RadioButton
    Friend WithEvents elephant As System.Windows.Forms.RadioButton
    Friend WithEvents smiley As System.Windows.Forms.RadioButton
    Friend WithEvents sheep1 As System.Windows.Forms.RadioButton
    Friend WithEvents clover As System.Windows.Forms.RadioButton
    Friend WithEvents star As System.Windows.Forms.RadioButton
    Friend WithEvents moon As System.Windows.Forms.RadioButton
    Friend WithEvents mouse As System.Windows.Forms.RadioButton
    Friend WithEvents clock As System.Windows.Forms.RadioButton
    Friend WithEvents teddy As System.Windows.Forms.RadioButton
    Friend WithEvents dog As System.Windows.Forms.RadioButton
    Friend WithEvents cat As System.Windows.Forms.RadioButton
    Friend WithEvents leopard2 As System.Windows.Forms.RadioButton
    Friend WithEvents bunny As System.Windows.Forms.RadioButton
    Friend WithEvents bee As System.Windows.Forms.RadioButton
    Friend WithEvents baseball As System.Windows.Forms.RadioButton
    Friend WithEvents eightball As System.Windows.Forms.RadioButton
    Friend WithEvents owl2 As System.Windows.Forms.RadioButton
    Friend WithEvents giraffe As System.Windows.Forms.RadioButton
    Friend WithEvents earth As System.Windows.Forms.RadioButton
    Friend WithEvents coffee As System.Windows.Forms.RadioButton
    Friend WithEvents pumpkin As System.Windows.Forms.RadioButton
    Friend WithEvents xmastree As System.Windows.Forms.RadioButton
    Friend WithEvents egg As System.Windows.Forms.RadioButton
    Friend WithEvents triceratops As System.Windows.Forms.RadioButton
    Friend WithEvents trex As System.Windows.Forms.RadioButton
    Friend WithEvents peacock As System.Windows.Forms.RadioButton
    Friend WithEvents goat As System.Windows.Forms.RadioButton
    Friend WithEvents rhino As System.Windows.Forms.RadioButton
    Friend WithEvents wheel As System.Windows.Forms.RadioButton
    Friend WithEvents tree As System.Windows.Forms.RadioButton
    Friend WithEvents fireworks As System.Windows.Forms.RadioButton
    Friend WithEvents sunset As System.Windows.Forms.RadioButton
    Friend WithEvents daisies As System.Windows.Forms.RadioButton
    Friend WithEvents pelican As System.Windows.Forms.RadioButton
    Friend WithEvents church As System.Windows.Forms.RadioButton
    Friend WithEvents bonsai As System.Windows.Forms.RadioButton
    Friend WithEvents blackeyedsusan As System.Windows.Forms.RadioButton
    Friend WithEvents beach As System.Windows.Forms.RadioButton
    Friend WithEvents meadow As System.Windows.Forms.RadioButton
    Friend WithEvents peonies As System.Windows.Forms.RadioButton
    Friend WithEvents oldcar As System.Windows.Forms.RadioButton
    Friend WithEvents umbrella As System.Windows.Forms.RadioButton
    Friend WithEvents flag As System.Windows.Forms.RadioButton
End Class
