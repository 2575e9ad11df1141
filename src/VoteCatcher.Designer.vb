Partial Class VoteCatcher
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VoteCatcher))
        Me.Logger = New System.Windows.Forms.RichTextBox()
        Me.HopzoneVotes = New System.Windows.Forms.Label()
        Me.LoadConfigsCheckbox = New System.Windows.Forms.CheckBox()
        Me.HopzoneCheckbox = New System.Windows.Forms.CheckBox()
        Me.itopzCheckbox = New System.Windows.Forms.CheckBox()
        Me.l2jbrasilCheckbox = New System.Windows.Forms.CheckBox()
        Me.L2NetworkCheckbox = New System.Windows.Forms.CheckBox()
        Me.SaveL2NetworkCheckbox = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.SaveHopzoneCheckbox = New System.Windows.Forms.CheckBox()
        Me.SaveItopzCheckbox = New System.Windows.Forms.CheckBox()
        Me.SaveL2jbrasilCheckbox = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GamesTop200Votes = New System.Windows.Forms.Label()
        Me.GamingTop100Votes = New System.Windows.Forms.Label()
        Me.PrivateServerVotes = New System.Windows.Forms.Label()
        Me.HotServersVotes = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.L2VotesVotes = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.L2JTopVotes = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.L2TopGameServerVotes = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.L2NetworkVotes = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.L2JBrasilVotes = New System.Windows.Forms.Label()
        Me.ItopzVotes = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.NewGamingTop100Votes = New System.Windows.Forms.Label()
        Me.NewPrivateServerVotes = New System.Windows.Forms.Label()
        Me.NewHotServersVotes = New System.Windows.Forms.Label()
        Me.NewGamesTop200Votes = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.NewL2VotesVotes = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.NewL2JTopVotes = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.NewL2TopGameServerVotes = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.NewL2NetworkVotes = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.NewL2JBrasilVotes = New System.Windows.Forms.Label()
        Me.NewItopzVotes = New System.Windows.Forms.Label()
        Me.NewHopzoneVotes = New System.Windows.Forms.Label()
        Me.percent = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.SaveGamingTop100Checkbox = New System.Windows.Forms.CheckBox()
        Me.SaveHotServersCheckBox = New System.Windows.Forms.CheckBox()
        Me.SaveGamesTop200Checkbox = New System.Windows.Forms.CheckBox()
        Me.SavePrivateServerCheckBox = New System.Windows.Forms.CheckBox()
        Me.GamesTop200Checkbox = New System.Windows.Forms.CheckBox()
        Me.GamingTop100CheckBox = New System.Windows.Forms.CheckBox()
        Me.HotServersCheckBox = New System.Windows.Forms.CheckBox()
        Me.PrivateServerCheckBox = New System.Windows.Forms.CheckBox()
        Me.SaveL2VotesCheckBox = New System.Windows.Forms.CheckBox()
        Me.L2VotesCheckBox = New System.Windows.Forms.CheckBox()
        Me.SaveL2JTopCheckBox = New System.Windows.Forms.CheckBox()
        Me.L2JTopCheckBox = New System.Windows.Forms.CheckBox()
        Me.SaveL2TopGameServerCheckbox = New System.Windows.Forms.CheckBox()
        Me.L2TopGameServerCheckbox = New System.Windows.Forms.CheckBox()
        Me.HopzoneRequiredVotes = New System.Windows.Forms.Label()
        Me.L2JBrasilRequiredVotes = New System.Windows.Forms.Label()
        Me.ItopzRequiredVotes = New System.Windows.Forms.Label()
        Me.L2NetworkRequiredVotes = New System.Windows.Forms.Label()
        Me.HopzoneInterval = New System.Windows.Forms.Label()
        Me.ItopzInterval = New System.Windows.Forms.Label()
        Me.L2JBrasilInterval = New System.Windows.Forms.Label()
        Me.L2NetworkInterval = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GamingTop100RequiredVotes = New System.Windows.Forms.Label()
        Me.PrivateServerRequiredVotes = New System.Windows.Forms.Label()
        Me.GamesTop200RequiredVotes = New System.Windows.Forms.Label()
        Me.HotServersRequiredVotes = New System.Windows.Forms.Label()
        Me.L2VotesRequiredVotes = New System.Windows.Forms.Label()
        Me.L2JTopRequiredVotes = New System.Windows.Forms.Label()
        Me.L2TopGameServerRequiredVotes = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GamingTop100Interval = New System.Windows.Forms.Label()
        Me.PrivateServerInterval = New System.Windows.Forms.Label()
        Me.GamesTop200Interval = New System.Windows.Forms.Label()
        Me.HotServersInterval = New System.Windows.Forms.Label()
        Me.L2VotesInterval = New System.Windows.Forms.Label()
        Me.L2JTopInterval = New System.Windows.Forms.Label()
        Me.L2TopGameServerInterval = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.EnableDebugMode = New System.Windows.Forms.CheckBox()
        Me.server_type = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'Logger
        '
        Me.Logger.Location = New System.Drawing.Point(359, 12)
        Me.Logger.Name = "Logger"
        Me.Logger.ReadOnly = True
        Me.Logger.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.Logger.Size = New System.Drawing.Size(346, 363)
        Me.Logger.TabIndex = 1
        Me.Logger.Text = ""
        '
        'HopzoneVotes
        '
        Me.HopzoneVotes.AutoSize = True
        Me.HopzoneVotes.ForeColor = System.Drawing.Color.DarkKhaki
        Me.HopzoneVotes.Location = New System.Drawing.Point(116, 15)
        Me.HopzoneVotes.Name = "HopzoneVotes"
        Me.HopzoneVotes.Size = New System.Drawing.Size(13, 13)
        Me.HopzoneVotes.TabIndex = 2
        Me.HopzoneVotes.Text = "0"
        '
        'LoadConfigsCheckbox
        '
        Me.LoadConfigsCheckbox.AutoSize = True
        Me.LoadConfigsCheckbox.Enabled = False
        Me.LoadConfigsCheckbox.ForeColor = System.Drawing.Color.Lavender
        Me.LoadConfigsCheckbox.Location = New System.Drawing.Point(5, 15)
        Me.LoadConfigsCheckbox.Name = "LoadConfigsCheckbox"
        Me.LoadConfigsCheckbox.Size = New System.Drawing.Size(88, 17)
        Me.LoadConfigsCheckbox.TabIndex = 3
        Me.LoadConfigsCheckbox.Text = "Load Configs"
        Me.LoadConfigsCheckbox.UseVisualStyleBackColor = True
        '
        'HopzoneCheckbox
        '
        Me.HopzoneCheckbox.AutoSize = True
        Me.HopzoneCheckbox.Enabled = False
        Me.HopzoneCheckbox.ForeColor = System.Drawing.Color.GhostWhite
        Me.HopzoneCheckbox.Location = New System.Drawing.Point(5, 35)
        Me.HopzoneCheckbox.Name = "HopzoneCheckbox"
        Me.HopzoneCheckbox.Size = New System.Drawing.Size(69, 17)
        Me.HopzoneCheckbox.TabIndex = 4
        Me.HopzoneCheckbox.Text = "Hopzone"
        Me.HopzoneCheckbox.UseVisualStyleBackColor = True
        '
        'itopzCheckbox
        '
        Me.itopzCheckbox.AutoSize = True
        Me.itopzCheckbox.Enabled = False
        Me.itopzCheckbox.ForeColor = System.Drawing.Color.GhostWhite
        Me.itopzCheckbox.Location = New System.Drawing.Point(5, 55)
        Me.itopzCheckbox.Name = "itopzCheckbox"
        Me.itopzCheckbox.Size = New System.Drawing.Size(54, 17)
        Me.itopzCheckbox.TabIndex = 5
        Me.itopzCheckbox.Text = "iTopZ"
        Me.itopzCheckbox.UseVisualStyleBackColor = True
        '
        'l2jbrasilCheckbox
        '
        Me.l2jbrasilCheckbox.AutoSize = True
        Me.l2jbrasilCheckbox.Enabled = False
        Me.l2jbrasilCheckbox.ForeColor = System.Drawing.Color.GhostWhite
        Me.l2jbrasilCheckbox.Location = New System.Drawing.Point(5, 75)
        Me.l2jbrasilCheckbox.Name = "l2jbrasilCheckbox"
        Me.l2jbrasilCheckbox.Size = New System.Drawing.Size(68, 17)
        Me.l2jbrasilCheckbox.TabIndex = 6
        Me.l2jbrasilCheckbox.Text = "L2JBrasil"
        Me.l2jbrasilCheckbox.UseVisualStyleBackColor = True
        '
        'L2NetworkCheckbox
        '
        Me.L2NetworkCheckbox.AutoSize = True
        Me.L2NetworkCheckbox.Enabled = False
        Me.L2NetworkCheckbox.ForeColor = System.Drawing.Color.GhostWhite
        Me.L2NetworkCheckbox.Location = New System.Drawing.Point(5, 95)
        Me.L2NetworkCheckbox.Name = "L2NetworkCheckbox"
        Me.L2NetworkCheckbox.Size = New System.Drawing.Size(78, 17)
        Me.L2NetworkCheckbox.TabIndex = 7
        Me.L2NetworkCheckbox.Text = "L2Network"
        Me.L2NetworkCheckbox.UseVisualStyleBackColor = True
        '
        'SaveL2NetworkCheckbox
        '
        Me.SaveL2NetworkCheckbox.AutoSize = True
        Me.SaveL2NetworkCheckbox.Enabled = False
        Me.SaveL2NetworkCheckbox.ForeColor = System.Drawing.Color.GhostWhite
        Me.SaveL2NetworkCheckbox.Location = New System.Drawing.Point(118, 95)
        Me.SaveL2NetworkCheckbox.Name = "SaveL2NetworkCheckbox"
        Me.SaveL2NetworkCheckbox.Size = New System.Drawing.Size(51, 17)
        Me.SaveL2NetworkCheckbox.TabIndex = 8
        Me.SaveL2NetworkCheckbox.Text = "Save"
        Me.SaveL2NetworkCheckbox.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label2.Location = New System.Drawing.Point(6, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Hopzone"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label3.Location = New System.Drawing.Point(6, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "ITopZ"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label4.Location = New System.Drawing.Point(6, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "L2JBrasil"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.ActiveLinkColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.ForeColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.Location = New System.Drawing.Point(625, 439)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(81, 13)
        Me.LinkLabel1.TabIndex = 13
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "LanroRex Designs"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(617, 381)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(96, 66)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(359, 437)
        Me.ProgressBar1.Maximum = 8
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(220, 18)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.TabIndex = 15
        '
        'SaveHopzoneCheckbox
        '
        Me.SaveHopzoneCheckbox.AutoSize = True
        Me.SaveHopzoneCheckbox.Enabled = False
        Me.SaveHopzoneCheckbox.ForeColor = System.Drawing.Color.GhostWhite
        Me.SaveHopzoneCheckbox.Location = New System.Drawing.Point(118, 35)
        Me.SaveHopzoneCheckbox.Name = "SaveHopzoneCheckbox"
        Me.SaveHopzoneCheckbox.Size = New System.Drawing.Size(51, 17)
        Me.SaveHopzoneCheckbox.TabIndex = 16
        Me.SaveHopzoneCheckbox.Text = "Save"
        Me.SaveHopzoneCheckbox.UseVisualStyleBackColor = True
        '
        'SaveItopzCheckbox
        '
        Me.SaveItopzCheckbox.AutoSize = True
        Me.SaveItopzCheckbox.Enabled = False
        Me.SaveItopzCheckbox.ForeColor = System.Drawing.Color.GhostWhite
        Me.SaveItopzCheckbox.Location = New System.Drawing.Point(118, 55)
        Me.SaveItopzCheckbox.Name = "SaveItopzCheckbox"
        Me.SaveItopzCheckbox.Size = New System.Drawing.Size(51, 17)
        Me.SaveItopzCheckbox.TabIndex = 17
        Me.SaveItopzCheckbox.Text = "Save"
        Me.SaveItopzCheckbox.UseVisualStyleBackColor = True
        '
        'SaveL2jbrasilCheckbox
        '
        Me.SaveL2jbrasilCheckbox.AutoSize = True
        Me.SaveL2jbrasilCheckbox.Enabled = False
        Me.SaveL2jbrasilCheckbox.ForeColor = System.Drawing.Color.GhostWhite
        Me.SaveL2jbrasilCheckbox.Location = New System.Drawing.Point(118, 75)
        Me.SaveL2jbrasilCheckbox.Name = "SaveL2jbrasilCheckbox"
        Me.SaveL2jbrasilCheckbox.Size = New System.Drawing.Size(51, 17)
        Me.SaveL2jbrasilCheckbox.TabIndex = 18
        Me.SaveL2jbrasilCheckbox.Text = "Save"
        Me.SaveL2jbrasilCheckbox.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(107, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(10, 13)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = ":"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(107, 45)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(10, 13)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = ":"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(107, 15)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(10, 13)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = ":"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.GamesTop200Votes)
        Me.GroupBox1.Controls.Add(Me.GamingTop100Votes)
        Me.GroupBox1.Controls.Add(Me.PrivateServerVotes)
        Me.GroupBox1.Controls.Add(Me.HotServersVotes)
        Me.GroupBox1.Controls.Add(Me.Label40)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.L2VotesVotes)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.L2JTopVotes)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.L2TopGameServerVotes)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.L2NetworkVotes)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.L2JBrasilVotes)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.ItopzVotes)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.HopzoneVotes)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.ForeColor = System.Drawing.Color.AntiqueWhite
        Me.GroupBox1.Location = New System.Drawing.Point(7, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(170, 183)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Current Votes"
        '
        'GamesTop200Votes
        '
        Me.GamesTop200Votes.AutoSize = True
        Me.GamesTop200Votes.ForeColor = System.Drawing.Color.DarkKhaki
        Me.GamesTop200Votes.Location = New System.Drawing.Point(116, 120)
        Me.GamesTop200Votes.Name = "GamesTop200Votes"
        Me.GamesTop200Votes.Size = New System.Drawing.Size(13, 13)
        Me.GamesTop200Votes.TabIndex = 44
        Me.GamesTop200Votes.Text = "0"
        '
        'GamingTop100Votes
        '
        Me.GamingTop100Votes.AutoSize = True
        Me.GamingTop100Votes.ForeColor = System.Drawing.Color.DarkKhaki
        Me.GamingTop100Votes.Location = New System.Drawing.Point(116, 165)
        Me.GamingTop100Votes.Name = "GamingTop100Votes"
        Me.GamingTop100Votes.Size = New System.Drawing.Size(13, 13)
        Me.GamingTop100Votes.TabIndex = 43
        Me.GamingTop100Votes.Text = "0"
        '
        'PrivateServerVotes
        '
        Me.PrivateServerVotes.AutoSize = True
        Me.PrivateServerVotes.ForeColor = System.Drawing.Color.DarkKhaki
        Me.PrivateServerVotes.Location = New System.Drawing.Point(116, 150)
        Me.PrivateServerVotes.Name = "PrivateServerVotes"
        Me.PrivateServerVotes.Size = New System.Drawing.Size(13, 13)
        Me.PrivateServerVotes.TabIndex = 42
        Me.PrivateServerVotes.Text = "0"
        '
        'HotServersVotes
        '
        Me.HotServersVotes.AutoSize = True
        Me.HotServersVotes.ForeColor = System.Drawing.Color.DarkKhaki
        Me.HotServersVotes.Location = New System.Drawing.Point(116, 135)
        Me.HotServersVotes.Name = "HotServersVotes"
        Me.HotServersVotes.Size = New System.Drawing.Size(13, 13)
        Me.HotServersVotes.TabIndex = 41
        Me.HotServersVotes.Text = "0"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(107, 120)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(10, 13)
        Me.Label40.TabIndex = 40
        Me.Label40.Text = ":"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(107, 135)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(10, 13)
        Me.Label39.TabIndex = 39
        Me.Label39.Text = ":"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(107, 150)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(10, 13)
        Me.Label38.TabIndex = 38
        Me.Label38.Text = ":"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(107, 165)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(10, 13)
        Me.Label37.TabIndex = 37
        Me.Label37.Text = ":"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label32.Location = New System.Drawing.Point(6, 165)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(80, 13)
        Me.Label32.TabIndex = 36
        Me.Label32.Text = "GamingTop100"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label31.Location = New System.Drawing.Point(6, 150)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(71, 13)
        Me.Label31.TabIndex = 35
        Me.Label31.Text = "PrivateServer"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label30.Location = New System.Drawing.Point(6, 135)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(60, 13)
        Me.Label30.TabIndex = 34
        Me.Label30.Text = "HotServers"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label27.Location = New System.Drawing.Point(6, 120)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(77, 13)
        Me.Label27.TabIndex = 33
        Me.Label27.Text = "GamesTop200"
        '
        'L2VotesVotes
        '
        Me.L2VotesVotes.AutoSize = True
        Me.L2VotesVotes.ForeColor = System.Drawing.Color.DarkKhaki
        Me.L2VotesVotes.Location = New System.Drawing.Point(116, 105)
        Me.L2VotesVotes.Name = "L2VotesVotes"
        Me.L2VotesVotes.Size = New System.Drawing.Size(13, 13)
        Me.L2VotesVotes.TabIndex = 32
        Me.L2VotesVotes.Text = "0"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(107, 105)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(10, 13)
        Me.Label26.TabIndex = 31
        Me.Label26.Text = ":"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label25.Location = New System.Drawing.Point(6, 105)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(46, 13)
        Me.Label25.TabIndex = 30
        Me.Label25.Text = "L2Votes"
        '
        'L2JTopVotes
        '
        Me.L2JTopVotes.AutoSize = True
        Me.L2JTopVotes.ForeColor = System.Drawing.Color.DarkKhaki
        Me.L2JTopVotes.Location = New System.Drawing.Point(116, 90)
        Me.L2JTopVotes.Name = "L2JTopVotes"
        Me.L2JTopVotes.Size = New System.Drawing.Size(13, 13)
        Me.L2JTopVotes.TabIndex = 29
        Me.L2JTopVotes.Text = "0"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(107, 90)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(10, 13)
        Me.Label18.TabIndex = 28
        Me.Label18.Text = ":"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label17.Location = New System.Drawing.Point(6, 90)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(43, 13)
        Me.Label17.TabIndex = 27
        Me.Label17.Text = "L2JTop"
        '
        'L2TopGameServerVotes
        '
        Me.L2TopGameServerVotes.AutoSize = True
        Me.L2TopGameServerVotes.ForeColor = System.Drawing.Color.DarkKhaki
        Me.L2TopGameServerVotes.Location = New System.Drawing.Point(116, 75)
        Me.L2TopGameServerVotes.Name = "L2TopGameServerVotes"
        Me.L2TopGameServerVotes.Size = New System.Drawing.Size(13, 13)
        Me.L2TopGameServerVotes.TabIndex = 26
        Me.L2TopGameServerVotes.Text = "0"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(107, 75)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(10, 13)
        Me.Label21.TabIndex = 25
        Me.Label21.Text = ":"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label19.Location = New System.Drawing.Point(6, 75)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(97, 13)
        Me.Label19.TabIndex = 24
        Me.Label19.Text = "L2TopGameServer"
        '
        'L2NetworkVotes
        '
        Me.L2NetworkVotes.AutoSize = True
        Me.L2NetworkVotes.ForeColor = System.Drawing.Color.DarkKhaki
        Me.L2NetworkVotes.Location = New System.Drawing.Point(116, 60)
        Me.L2NetworkVotes.Name = "L2NetworkVotes"
        Me.L2NetworkVotes.Size = New System.Drawing.Size(13, 13)
        Me.L2NetworkVotes.TabIndex = 23
        Me.L2NetworkVotes.Text = "0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(107, 60)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(10, 13)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = ":"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label1.Location = New System.Drawing.Point(6, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 13)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "L2Network"
        '
        'L2JBrasilVotes
        '
        Me.L2JBrasilVotes.AutoSize = True
        Me.L2JBrasilVotes.ForeColor = System.Drawing.Color.DarkKhaki
        Me.L2JBrasilVotes.Location = New System.Drawing.Point(116, 45)
        Me.L2JBrasilVotes.Name = "L2JBrasilVotes"
        Me.L2JBrasilVotes.Size = New System.Drawing.Size(13, 13)
        Me.L2JBrasilVotes.TabIndex = 4
        Me.L2JBrasilVotes.Text = "0"
        '
        'ItopzVotes
        '
        Me.ItopzVotes.AutoSize = True
        Me.ItopzVotes.ForeColor = System.Drawing.Color.DarkKhaki
        Me.ItopzVotes.Location = New System.Drawing.Point(116, 30)
        Me.ItopzVotes.Name = "ItopzVotes"
        Me.ItopzVotes.Size = New System.Drawing.Size(13, 13)
        Me.ItopzVotes.TabIndex = 3
        Me.ItopzVotes.Text = "0"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.NewGamingTop100Votes)
        Me.GroupBox2.Controls.Add(Me.NewPrivateServerVotes)
        Me.GroupBox2.Controls.Add(Me.NewHotServersVotes)
        Me.GroupBox2.Controls.Add(Me.NewGamesTop200Votes)
        Me.GroupBox2.Controls.Add(Me.Label48)
        Me.GroupBox2.Controls.Add(Me.Label47)
        Me.GroupBox2.Controls.Add(Me.Label46)
        Me.GroupBox2.Controls.Add(Me.Label45)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.Label34)
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Controls.Add(Me.NewL2VotesVotes)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.NewL2JTopVotes)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.NewL2TopGameServerVotes)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.NewL2NetworkVotes)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.NewL2JBrasilVotes)
        Me.GroupBox2.Controls.Add(Me.NewItopzVotes)
        Me.GroupBox2.Controls.Add(Me.NewHopzoneVotes)
        Me.GroupBox2.ForeColor = System.Drawing.Color.AntiqueWhite
        Me.GroupBox2.Location = New System.Drawing.Point(183, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(170, 183)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Updated Votes"
        '
        'NewGamingTop100Votes
        '
        Me.NewGamingTop100Votes.AutoSize = True
        Me.NewGamingTop100Votes.ForeColor = System.Drawing.Color.SpringGreen
        Me.NewGamingTop100Votes.Location = New System.Drawing.Point(116, 165)
        Me.NewGamingTop100Votes.Name = "NewGamingTop100Votes"
        Me.NewGamingTop100Votes.Size = New System.Drawing.Size(13, 13)
        Me.NewGamingTop100Votes.TabIndex = 48
        Me.NewGamingTop100Votes.Text = "0"
        '
        'NewPrivateServerVotes
        '
        Me.NewPrivateServerVotes.AutoSize = True
        Me.NewPrivateServerVotes.ForeColor = System.Drawing.Color.SpringGreen
        Me.NewPrivateServerVotes.Location = New System.Drawing.Point(116, 150)
        Me.NewPrivateServerVotes.Name = "NewPrivateServerVotes"
        Me.NewPrivateServerVotes.Size = New System.Drawing.Size(13, 13)
        Me.NewPrivateServerVotes.TabIndex = 47
        Me.NewPrivateServerVotes.Text = "0"
        '
        'NewHotServersVotes
        '
        Me.NewHotServersVotes.AutoSize = True
        Me.NewHotServersVotes.ForeColor = System.Drawing.Color.SpringGreen
        Me.NewHotServersVotes.Location = New System.Drawing.Point(116, 135)
        Me.NewHotServersVotes.Name = "NewHotServersVotes"
        Me.NewHotServersVotes.Size = New System.Drawing.Size(13, 13)
        Me.NewHotServersVotes.TabIndex = 46
        Me.NewHotServersVotes.Text = "0"
        '
        'NewGamesTop200Votes
        '
        Me.NewGamesTop200Votes.AutoSize = True
        Me.NewGamesTop200Votes.ForeColor = System.Drawing.Color.SpringGreen
        Me.NewGamesTop200Votes.Location = New System.Drawing.Point(116, 120)
        Me.NewGamesTop200Votes.Name = "NewGamesTop200Votes"
        Me.NewGamesTop200Votes.Size = New System.Drawing.Size(13, 13)
        Me.NewGamesTop200Votes.TabIndex = 45
        Me.NewGamesTop200Votes.Text = "0"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(108, 165)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(10, 13)
        Me.Label48.TabIndex = 44
        Me.Label48.Text = ":"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(108, 150)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(10, 13)
        Me.Label47.TabIndex = 43
        Me.Label47.Text = ":"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(108, 135)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(10, 13)
        Me.Label46.TabIndex = 42
        Me.Label46.Text = ":"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(108, 120)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(10, 13)
        Me.Label45.TabIndex = 41
        Me.Label45.Text = ":"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label36.Location = New System.Drawing.Point(7, 165)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(80, 13)
        Me.Label36.TabIndex = 40
        Me.Label36.Text = "GamingTop100"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label35.Location = New System.Drawing.Point(7, 150)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(71, 13)
        Me.Label35.TabIndex = 39
        Me.Label35.Text = "PrivateServer"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label34.Location = New System.Drawing.Point(7, 135)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(60, 13)
        Me.Label34.TabIndex = 38
        Me.Label34.Text = "HotServers"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label33.Location = New System.Drawing.Point(7, 120)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(77, 13)
        Me.Label33.TabIndex = 37
        Me.Label33.Text = "GamesTop200"
        '
        'NewL2VotesVotes
        '
        Me.NewL2VotesVotes.AutoSize = True
        Me.NewL2VotesVotes.ForeColor = System.Drawing.Color.SpringGreen
        Me.NewL2VotesVotes.Location = New System.Drawing.Point(116, 105)
        Me.NewL2VotesVotes.Name = "NewL2VotesVotes"
        Me.NewL2VotesVotes.Size = New System.Drawing.Size(13, 13)
        Me.NewL2VotesVotes.TabIndex = 36
        Me.NewL2VotesVotes.Text = "0"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(108, 105)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(10, 13)
        Me.Label29.TabIndex = 35
        Me.Label29.Text = ":"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label28.Location = New System.Drawing.Point(7, 105)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(46, 13)
        Me.Label28.TabIndex = 34
        Me.Label28.Text = "L2Votes"
        '
        'NewL2JTopVotes
        '
        Me.NewL2JTopVotes.AutoSize = True
        Me.NewL2JTopVotes.ForeColor = System.Drawing.Color.SpringGreen
        Me.NewL2JTopVotes.Location = New System.Drawing.Point(116, 90)
        Me.NewL2JTopVotes.Name = "NewL2JTopVotes"
        Me.NewL2JTopVotes.Size = New System.Drawing.Size(13, 13)
        Me.NewL2JTopVotes.TabIndex = 33
        Me.NewL2JTopVotes.Text = "0"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(108, 88)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(10, 13)
        Me.Label24.TabIndex = 32
        Me.Label24.Text = ":"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label22.Location = New System.Drawing.Point(7, 90)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(43, 13)
        Me.Label22.TabIndex = 31
        Me.Label22.Text = "L2JTop"
        '
        'NewL2TopGameServerVotes
        '
        Me.NewL2TopGameServerVotes.AutoSize = True
        Me.NewL2TopGameServerVotes.ForeColor = System.Drawing.Color.SpringGreen
        Me.NewL2TopGameServerVotes.Location = New System.Drawing.Point(116, 75)
        Me.NewL2TopGameServerVotes.Name = "NewL2TopGameServerVotes"
        Me.NewL2TopGameServerVotes.Size = New System.Drawing.Size(13, 13)
        Me.NewL2TopGameServerVotes.TabIndex = 30
        Me.NewL2TopGameServerVotes.Text = "0"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(108, 75)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(10, 13)
        Me.Label23.TabIndex = 29
        Me.Label23.Text = ":"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label20.Location = New System.Drawing.Point(7, 75)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(97, 13)
        Me.Label20.TabIndex = 28
        Me.Label20.Text = "L2TopGameServer"
        '
        'NewL2NetworkVotes
        '
        Me.NewL2NetworkVotes.AutoSize = True
        Me.NewL2NetworkVotes.ForeColor = System.Drawing.Color.SpringGreen
        Me.NewL2NetworkVotes.Location = New System.Drawing.Point(116, 60)
        Me.NewL2NetworkVotes.Name = "NewL2NetworkVotes"
        Me.NewL2NetworkVotes.Size = New System.Drawing.Size(13, 13)
        Me.NewL2NetworkVotes.TabIndex = 27
        Me.NewL2NetworkVotes.Text = "0"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(108, 60)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(10, 13)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = ":"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label9.Location = New System.Drawing.Point(7, 60)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(59, 13)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "L2Network"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label16.Location = New System.Drawing.Point(7, 45)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(49, 13)
        Me.Label16.TabIndex = 22
        Me.Label16.Text = "L2JBrasil"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label15.Location = New System.Drawing.Point(7, 30)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(36, 13)
        Me.Label15.TabIndex = 22
        Me.Label15.Text = "ITopZ"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(108, 15)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(10, 13)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = ":"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(108, 46)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(10, 13)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = ":"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label11.Location = New System.Drawing.Point(7, 15)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(50, 13)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "Hopzone"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(108, 30)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(10, 13)
        Me.Label14.TabIndex = 22
        Me.Label14.Text = ":"
        '
        'NewL2JBrasilVotes
        '
        Me.NewL2JBrasilVotes.AutoSize = True
        Me.NewL2JBrasilVotes.ForeColor = System.Drawing.Color.SpringGreen
        Me.NewL2JBrasilVotes.Location = New System.Drawing.Point(116, 46)
        Me.NewL2JBrasilVotes.Name = "NewL2JBrasilVotes"
        Me.NewL2JBrasilVotes.Size = New System.Drawing.Size(13, 13)
        Me.NewL2JBrasilVotes.TabIndex = 4
        Me.NewL2JBrasilVotes.Text = "0"
        '
        'NewItopzVotes
        '
        Me.NewItopzVotes.AutoSize = True
        Me.NewItopzVotes.ForeColor = System.Drawing.Color.SpringGreen
        Me.NewItopzVotes.Location = New System.Drawing.Point(116, 30)
        Me.NewItopzVotes.Name = "NewItopzVotes"
        Me.NewItopzVotes.Size = New System.Drawing.Size(13, 13)
        Me.NewItopzVotes.TabIndex = 3
        Me.NewItopzVotes.Text = "0"
        '
        'NewHopzoneVotes
        '
        Me.NewHopzoneVotes.AutoSize = True
        Me.NewHopzoneVotes.ForeColor = System.Drawing.Color.SpringGreen
        Me.NewHopzoneVotes.Location = New System.Drawing.Point(116, 15)
        Me.NewHopzoneVotes.Name = "NewHopzoneVotes"
        Me.NewHopzoneVotes.Size = New System.Drawing.Size(13, 13)
        Me.NewHopzoneVotes.TabIndex = 2
        Me.NewHopzoneVotes.Text = "0"
        '
        'percent
        '
        Me.percent.AutoSize = True
        Me.percent.BackColor = System.Drawing.Color.Transparent
        Me.percent.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.percent.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.percent.Location = New System.Drawing.Point(578, 437)
        Me.percent.Name = "percent"
        Me.percent.Size = New System.Drawing.Size(29, 18)
        Me.percent.TabIndex = 19
        Me.percent.Text = "0%"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.SaveGamingTop100Checkbox)
        Me.GroupBox3.Controls.Add(Me.SaveHotServersCheckBox)
        Me.GroupBox3.Controls.Add(Me.SaveGamesTop200Checkbox)
        Me.GroupBox3.Controls.Add(Me.SavePrivateServerCheckBox)
        Me.GroupBox3.Controls.Add(Me.GamesTop200Checkbox)
        Me.GroupBox3.Controls.Add(Me.GamingTop100CheckBox)
        Me.GroupBox3.Controls.Add(Me.HotServersCheckBox)
        Me.GroupBox3.Controls.Add(Me.PrivateServerCheckBox)
        Me.GroupBox3.Controls.Add(Me.SaveL2VotesCheckBox)
        Me.GroupBox3.Controls.Add(Me.L2VotesCheckBox)
        Me.GroupBox3.Controls.Add(Me.SaveL2JTopCheckBox)
        Me.GroupBox3.Controls.Add(Me.L2JTopCheckBox)
        Me.GroupBox3.Controls.Add(Me.SaveL2TopGameServerCheckbox)
        Me.GroupBox3.Controls.Add(Me.L2TopGameServerCheckbox)
        Me.GroupBox3.Controls.Add(Me.HopzoneCheckbox)
        Me.GroupBox3.Controls.Add(Me.LoadConfigsCheckbox)
        Me.GroupBox3.Controls.Add(Me.SaveL2NetworkCheckbox)
        Me.GroupBox3.Controls.Add(Me.SaveHopzoneCheckbox)
        Me.GroupBox3.Controls.Add(Me.itopzCheckbox)
        Me.GroupBox3.Controls.Add(Me.L2NetworkCheckbox)
        Me.GroupBox3.Controls.Add(Me.SaveL2jbrasilCheckbox)
        Me.GroupBox3.Controls.Add(Me.SaveItopzCheckbox)
        Me.GroupBox3.Controls.Add(Me.l2jbrasilCheckbox)
        Me.GroupBox3.ForeColor = System.Drawing.Color.AntiqueWhite
        Me.GroupBox3.Location = New System.Drawing.Point(7, 195)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(170, 260)
        Me.GroupBox3.TabIndex = 22
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Worker"
        '
        'SaveGamingTop100Checkbox
        '
        Me.SaveGamingTop100Checkbox.AutoSize = True
        Me.SaveGamingTop100Checkbox.Enabled = False
        Me.SaveGamingTop100Checkbox.ForeColor = System.Drawing.Color.GhostWhite
        Me.SaveGamingTop100Checkbox.Location = New System.Drawing.Point(118, 235)
        Me.SaveGamingTop100Checkbox.Name = "SaveGamingTop100Checkbox"
        Me.SaveGamingTop100Checkbox.Size = New System.Drawing.Size(51, 17)
        Me.SaveGamingTop100Checkbox.TabIndex = 32
        Me.SaveGamingTop100Checkbox.Text = "Save"
        Me.SaveGamingTop100Checkbox.UseVisualStyleBackColor = True
        '
        'SaveHotServersCheckBox
        '
        Me.SaveHotServersCheckBox.AutoSize = True
        Me.SaveHotServersCheckBox.Enabled = False
        Me.SaveHotServersCheckBox.ForeColor = System.Drawing.Color.GhostWhite
        Me.SaveHotServersCheckBox.Location = New System.Drawing.Point(118, 195)
        Me.SaveHotServersCheckBox.Name = "SaveHotServersCheckBox"
        Me.SaveHotServersCheckBox.Size = New System.Drawing.Size(51, 17)
        Me.SaveHotServersCheckBox.TabIndex = 31
        Me.SaveHotServersCheckBox.Text = "Save"
        Me.SaveHotServersCheckBox.UseVisualStyleBackColor = True
        '
        'SaveGamesTop200Checkbox
        '
        Me.SaveGamesTop200Checkbox.AutoSize = True
        Me.SaveGamesTop200Checkbox.Enabled = False
        Me.SaveGamesTop200Checkbox.ForeColor = System.Drawing.Color.GhostWhite
        Me.SaveGamesTop200Checkbox.Location = New System.Drawing.Point(118, 175)
        Me.SaveGamesTop200Checkbox.Name = "SaveGamesTop200Checkbox"
        Me.SaveGamesTop200Checkbox.Size = New System.Drawing.Size(51, 17)
        Me.SaveGamesTop200Checkbox.TabIndex = 30
        Me.SaveGamesTop200Checkbox.Text = "Save"
        Me.SaveGamesTop200Checkbox.UseVisualStyleBackColor = True
        '
        'SavePrivateServerCheckBox
        '
        Me.SavePrivateServerCheckBox.AutoSize = True
        Me.SavePrivateServerCheckBox.Enabled = False
        Me.SavePrivateServerCheckBox.ForeColor = System.Drawing.Color.GhostWhite
        Me.SavePrivateServerCheckBox.Location = New System.Drawing.Point(118, 215)
        Me.SavePrivateServerCheckBox.Name = "SavePrivateServerCheckBox"
        Me.SavePrivateServerCheckBox.Size = New System.Drawing.Size(51, 17)
        Me.SavePrivateServerCheckBox.TabIndex = 29
        Me.SavePrivateServerCheckBox.Text = "Save"
        Me.SavePrivateServerCheckBox.UseVisualStyleBackColor = True
        '
        'GamesTop200Checkbox
        '
        Me.GamesTop200Checkbox.AutoSize = True
        Me.GamesTop200Checkbox.Enabled = False
        Me.GamesTop200Checkbox.ForeColor = System.Drawing.Color.GhostWhite
        Me.GamesTop200Checkbox.Location = New System.Drawing.Point(5, 175)
        Me.GamesTop200Checkbox.Name = "GamesTop200Checkbox"
        Me.GamesTop200Checkbox.Size = New System.Drawing.Size(96, 17)
        Me.GamesTop200Checkbox.TabIndex = 28
        Me.GamesTop200Checkbox.Text = "GamesTop200"
        Me.GamesTop200Checkbox.UseVisualStyleBackColor = True
        '
        'GamingTop100CheckBox
        '
        Me.GamingTop100CheckBox.AutoSize = True
        Me.GamingTop100CheckBox.Enabled = False
        Me.GamingTop100CheckBox.ForeColor = System.Drawing.Color.GhostWhite
        Me.GamingTop100CheckBox.Location = New System.Drawing.Point(5, 235)
        Me.GamingTop100CheckBox.Name = "GamingTop100CheckBox"
        Me.GamingTop100CheckBox.Size = New System.Drawing.Size(99, 17)
        Me.GamingTop100CheckBox.TabIndex = 27
        Me.GamingTop100CheckBox.Text = "GamingTop100"
        Me.GamingTop100CheckBox.UseVisualStyleBackColor = True
        '
        'HotServersCheckBox
        '
        Me.HotServersCheckBox.AutoSize = True
        Me.HotServersCheckBox.Enabled = False
        Me.HotServersCheckBox.ForeColor = System.Drawing.Color.GhostWhite
        Me.HotServersCheckBox.Location = New System.Drawing.Point(5, 195)
        Me.HotServersCheckBox.Name = "HotServersCheckBox"
        Me.HotServersCheckBox.Size = New System.Drawing.Size(79, 17)
        Me.HotServersCheckBox.TabIndex = 26
        Me.HotServersCheckBox.Text = "HotServers"
        Me.HotServersCheckBox.UseVisualStyleBackColor = True
        '
        'PrivateServerCheckBox
        '
        Me.PrivateServerCheckBox.AutoSize = True
        Me.PrivateServerCheckBox.Enabled = False
        Me.PrivateServerCheckBox.ForeColor = System.Drawing.Color.GhostWhite
        Me.PrivateServerCheckBox.Location = New System.Drawing.Point(5, 215)
        Me.PrivateServerCheckBox.Name = "PrivateServerCheckBox"
        Me.PrivateServerCheckBox.Size = New System.Drawing.Size(90, 17)
        Me.PrivateServerCheckBox.TabIndex = 25
        Me.PrivateServerCheckBox.Text = "PrivateServer"
        Me.PrivateServerCheckBox.UseVisualStyleBackColor = True
        '
        'SaveL2VotesCheckBox
        '
        Me.SaveL2VotesCheckBox.AutoSize = True
        Me.SaveL2VotesCheckBox.Enabled = False
        Me.SaveL2VotesCheckBox.ForeColor = System.Drawing.Color.GhostWhite
        Me.SaveL2VotesCheckBox.Location = New System.Drawing.Point(118, 155)
        Me.SaveL2VotesCheckBox.Name = "SaveL2VotesCheckBox"
        Me.SaveL2VotesCheckBox.Size = New System.Drawing.Size(51, 17)
        Me.SaveL2VotesCheckBox.TabIndex = 24
        Me.SaveL2VotesCheckBox.Text = "Save"
        Me.SaveL2VotesCheckBox.UseVisualStyleBackColor = True
        '
        'L2VotesCheckBox
        '
        Me.L2VotesCheckBox.AutoSize = True
        Me.L2VotesCheckBox.Enabled = False
        Me.L2VotesCheckBox.ForeColor = System.Drawing.Color.GhostWhite
        Me.L2VotesCheckBox.Location = New System.Drawing.Point(5, 155)
        Me.L2VotesCheckBox.Name = "L2VotesCheckBox"
        Me.L2VotesCheckBox.Size = New System.Drawing.Size(65, 17)
        Me.L2VotesCheckBox.TabIndex = 23
        Me.L2VotesCheckBox.Text = "L2Votes"
        Me.L2VotesCheckBox.UseVisualStyleBackColor = True
        '
        'SaveL2JTopCheckBox
        '
        Me.SaveL2JTopCheckBox.AutoSize = True
        Me.SaveL2JTopCheckBox.Enabled = False
        Me.SaveL2JTopCheckBox.ForeColor = System.Drawing.Color.GhostWhite
        Me.SaveL2JTopCheckBox.Location = New System.Drawing.Point(118, 135)
        Me.SaveL2JTopCheckBox.Name = "SaveL2JTopCheckBox"
        Me.SaveL2JTopCheckBox.Size = New System.Drawing.Size(51, 17)
        Me.SaveL2JTopCheckBox.TabIndex = 22
        Me.SaveL2JTopCheckBox.Text = "Save"
        Me.SaveL2JTopCheckBox.UseVisualStyleBackColor = True
        '
        'L2JTopCheckBox
        '
        Me.L2JTopCheckBox.AutoSize = True
        Me.L2JTopCheckBox.Enabled = False
        Me.L2JTopCheckBox.ForeColor = System.Drawing.Color.GhostWhite
        Me.L2JTopCheckBox.Location = New System.Drawing.Point(5, 135)
        Me.L2JTopCheckBox.Name = "L2JTopCheckBox"
        Me.L2JTopCheckBox.Size = New System.Drawing.Size(62, 17)
        Me.L2JTopCheckBox.TabIndex = 21
        Me.L2JTopCheckBox.Text = "L2JTop"
        Me.L2JTopCheckBox.UseVisualStyleBackColor = True
        '
        'SaveL2TopGameServerCheckbox
        '
        Me.SaveL2TopGameServerCheckbox.AutoSize = True
        Me.SaveL2TopGameServerCheckbox.Enabled = False
        Me.SaveL2TopGameServerCheckbox.ForeColor = System.Drawing.Color.GhostWhite
        Me.SaveL2TopGameServerCheckbox.Location = New System.Drawing.Point(118, 115)
        Me.SaveL2TopGameServerCheckbox.Name = "SaveL2TopGameServerCheckbox"
        Me.SaveL2TopGameServerCheckbox.Size = New System.Drawing.Size(51, 17)
        Me.SaveL2TopGameServerCheckbox.TabIndex = 20
        Me.SaveL2TopGameServerCheckbox.Text = "Save"
        Me.SaveL2TopGameServerCheckbox.UseVisualStyleBackColor = True
        '
        'L2TopGameServerCheckbox
        '
        Me.L2TopGameServerCheckbox.AutoSize = True
        Me.L2TopGameServerCheckbox.Enabled = False
        Me.L2TopGameServerCheckbox.ForeColor = System.Drawing.Color.GhostWhite
        Me.L2TopGameServerCheckbox.Location = New System.Drawing.Point(5, 115)
        Me.L2TopGameServerCheckbox.Name = "L2TopGameServerCheckbox"
        Me.L2TopGameServerCheckbox.Size = New System.Drawing.Size(116, 17)
        Me.L2TopGameServerCheckbox.TabIndex = 19
        Me.L2TopGameServerCheckbox.Text = "L2TopGameServer"
        Me.L2TopGameServerCheckbox.UseVisualStyleBackColor = True
        '
        'HopzoneRequiredVotes
        '
        Me.HopzoneRequiredVotes.AutoSize = True
        Me.HopzoneRequiredVotes.ForeColor = System.Drawing.Color.GhostWhite
        Me.HopzoneRequiredVotes.Location = New System.Drawing.Point(3, 20)
        Me.HopzoneRequiredVotes.Name = "HopzoneRequiredVotes"
        Me.HopzoneRequiredVotes.Size = New System.Drawing.Size(43, 13)
        Me.HopzoneRequiredVotes.TabIndex = 2
        Me.HopzoneRequiredVotes.Text = "0 Votes"
        '
        'L2JBrasilRequiredVotes
        '
        Me.L2JBrasilRequiredVotes.AutoSize = True
        Me.L2JBrasilRequiredVotes.ForeColor = System.Drawing.Color.GhostWhite
        Me.L2JBrasilRequiredVotes.Location = New System.Drawing.Point(3, 60)
        Me.L2JBrasilRequiredVotes.Name = "L2JBrasilRequiredVotes"
        Me.L2JBrasilRequiredVotes.Size = New System.Drawing.Size(43, 13)
        Me.L2JBrasilRequiredVotes.TabIndex = 3
        Me.L2JBrasilRequiredVotes.Text = "0 Votes"
        '
        'ItopzRequiredVotes
        '
        Me.ItopzRequiredVotes.AutoSize = True
        Me.ItopzRequiredVotes.ForeColor = System.Drawing.Color.GhostWhite
        Me.ItopzRequiredVotes.Location = New System.Drawing.Point(3, 40)
        Me.ItopzRequiredVotes.Name = "ItopzRequiredVotes"
        Me.ItopzRequiredVotes.Size = New System.Drawing.Size(43, 13)
        Me.ItopzRequiredVotes.TabIndex = 4
        Me.ItopzRequiredVotes.Text = "0 Votes"
        '
        'L2NetworkRequiredVotes
        '
        Me.L2NetworkRequiredVotes.AutoSize = True
        Me.L2NetworkRequiredVotes.ForeColor = System.Drawing.Color.GhostWhite
        Me.L2NetworkRequiredVotes.Location = New System.Drawing.Point(3, 80)
        Me.L2NetworkRequiredVotes.Name = "L2NetworkRequiredVotes"
        Me.L2NetworkRequiredVotes.Size = New System.Drawing.Size(43, 13)
        Me.L2NetworkRequiredVotes.TabIndex = 5
        Me.L2NetworkRequiredVotes.Text = "0 Votes"
        '
        'HopzoneInterval
        '
        Me.HopzoneInterval.AutoSize = True
        Me.HopzoneInterval.ForeColor = System.Drawing.Color.GhostWhite
        Me.HopzoneInterval.Location = New System.Drawing.Point(3, 20)
        Me.HopzoneInterval.Name = "HopzoneInterval"
        Me.HopzoneInterval.Size = New System.Drawing.Size(56, 13)
        Me.HopzoneInterval.TabIndex = 6
        Me.HopzoneInterval.Text = "0 seconds"
        '
        'ItopzInterval
        '
        Me.ItopzInterval.AutoSize = True
        Me.ItopzInterval.ForeColor = System.Drawing.Color.GhostWhite
        Me.ItopzInterval.Location = New System.Drawing.Point(3, 40)
        Me.ItopzInterval.Name = "ItopzInterval"
        Me.ItopzInterval.Size = New System.Drawing.Size(56, 13)
        Me.ItopzInterval.TabIndex = 7
        Me.ItopzInterval.Text = "0 seconds"
        '
        'L2JBrasilInterval
        '
        Me.L2JBrasilInterval.AutoSize = True
        Me.L2JBrasilInterval.ForeColor = System.Drawing.Color.GhostWhite
        Me.L2JBrasilInterval.Location = New System.Drawing.Point(3, 60)
        Me.L2JBrasilInterval.Name = "L2JBrasilInterval"
        Me.L2JBrasilInterval.Size = New System.Drawing.Size(56, 13)
        Me.L2JBrasilInterval.TabIndex = 8
        Me.L2JBrasilInterval.Text = "0 seconds"
        '
        'L2NetworkInterval
        '
        Me.L2NetworkInterval.AutoSize = True
        Me.L2NetworkInterval.ForeColor = System.Drawing.Color.GhostWhite
        Me.L2NetworkInterval.Location = New System.Drawing.Point(3, 80)
        Me.L2NetworkInterval.Name = "L2NetworkInterval"
        Me.L2NetworkInterval.Size = New System.Drawing.Size(56, 13)
        Me.L2NetworkInterval.TabIndex = 9
        Me.L2NetworkInterval.Text = "0 seconds"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.GamingTop100RequiredVotes)
        Me.GroupBox4.Controls.Add(Me.PrivateServerRequiredVotes)
        Me.GroupBox4.Controls.Add(Me.GamesTop200RequiredVotes)
        Me.GroupBox4.Controls.Add(Me.HotServersRequiredVotes)
        Me.GroupBox4.Controls.Add(Me.L2VotesRequiredVotes)
        Me.GroupBox4.Controls.Add(Me.L2JTopRequiredVotes)
        Me.GroupBox4.Controls.Add(Me.L2TopGameServerRequiredVotes)
        Me.GroupBox4.Controls.Add(Me.L2JBrasilRequiredVotes)
        Me.GroupBox4.Controls.Add(Me.HopzoneRequiredVotes)
        Me.GroupBox4.Controls.Add(Me.ItopzRequiredVotes)
        Me.GroupBox4.Controls.Add(Me.L2NetworkRequiredVotes)
        Me.GroupBox4.ForeColor = System.Drawing.Color.AntiqueWhite
        Me.GroupBox4.Location = New System.Drawing.Point(6, 16)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(74, 244)
        Me.GroupBox4.TabIndex = 23
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Required"
        '
        'GamingTop100RequiredVotes
        '
        Me.GamingTop100RequiredVotes.AutoSize = True
        Me.GamingTop100RequiredVotes.ForeColor = System.Drawing.Color.GhostWhite
        Me.GamingTop100RequiredVotes.Location = New System.Drawing.Point(3, 220)
        Me.GamingTop100RequiredVotes.Name = "GamingTop100RequiredVotes"
        Me.GamingTop100RequiredVotes.Size = New System.Drawing.Size(43, 13)
        Me.GamingTop100RequiredVotes.TabIndex = 12
        Me.GamingTop100RequiredVotes.Text = "0 Votes"
        '
        'PrivateServerRequiredVotes
        '
        Me.PrivateServerRequiredVotes.AutoSize = True
        Me.PrivateServerRequiredVotes.ForeColor = System.Drawing.Color.GhostWhite
        Me.PrivateServerRequiredVotes.Location = New System.Drawing.Point(3, 200)
        Me.PrivateServerRequiredVotes.Name = "PrivateServerRequiredVotes"
        Me.PrivateServerRequiredVotes.Size = New System.Drawing.Size(43, 13)
        Me.PrivateServerRequiredVotes.TabIndex = 11
        Me.PrivateServerRequiredVotes.Text = "0 Votes"
        '
        'GamesTop200RequiredVotes
        '
        Me.GamesTop200RequiredVotes.AutoSize = True
        Me.GamesTop200RequiredVotes.ForeColor = System.Drawing.Color.GhostWhite
        Me.GamesTop200RequiredVotes.Location = New System.Drawing.Point(3, 160)
        Me.GamesTop200RequiredVotes.Name = "GamesTop200RequiredVotes"
        Me.GamesTop200RequiredVotes.Size = New System.Drawing.Size(43, 13)
        Me.GamesTop200RequiredVotes.TabIndex = 10
        Me.GamesTop200RequiredVotes.Text = "0 Votes"
        '
        'HotServersRequiredVotes
        '
        Me.HotServersRequiredVotes.AutoSize = True
        Me.HotServersRequiredVotes.ForeColor = System.Drawing.Color.GhostWhite
        Me.HotServersRequiredVotes.Location = New System.Drawing.Point(3, 180)
        Me.HotServersRequiredVotes.Name = "HotServersRequiredVotes"
        Me.HotServersRequiredVotes.Size = New System.Drawing.Size(43, 13)
        Me.HotServersRequiredVotes.TabIndex = 9
        Me.HotServersRequiredVotes.Text = "0 Votes"
        '
        'L2VotesRequiredVotes
        '
        Me.L2VotesRequiredVotes.AutoSize = True
        Me.L2VotesRequiredVotes.ForeColor = System.Drawing.Color.GhostWhite
        Me.L2VotesRequiredVotes.Location = New System.Drawing.Point(3, 140)
        Me.L2VotesRequiredVotes.Name = "L2VotesRequiredVotes"
        Me.L2VotesRequiredVotes.Size = New System.Drawing.Size(43, 13)
        Me.L2VotesRequiredVotes.TabIndex = 8
        Me.L2VotesRequiredVotes.Text = "0 Votes"
        '
        'L2JTopRequiredVotes
        '
        Me.L2JTopRequiredVotes.AutoSize = True
        Me.L2JTopRequiredVotes.ForeColor = System.Drawing.Color.GhostWhite
        Me.L2JTopRequiredVotes.Location = New System.Drawing.Point(3, 120)
        Me.L2JTopRequiredVotes.Name = "L2JTopRequiredVotes"
        Me.L2JTopRequiredVotes.Size = New System.Drawing.Size(43, 13)
        Me.L2JTopRequiredVotes.TabIndex = 7
        Me.L2JTopRequiredVotes.Text = "0 Votes"
        '
        'L2TopGameServerRequiredVotes
        '
        Me.L2TopGameServerRequiredVotes.AutoSize = True
        Me.L2TopGameServerRequiredVotes.ForeColor = System.Drawing.Color.GhostWhite
        Me.L2TopGameServerRequiredVotes.Location = New System.Drawing.Point(3, 100)
        Me.L2TopGameServerRequiredVotes.Name = "L2TopGameServerRequiredVotes"
        Me.L2TopGameServerRequiredVotes.Size = New System.Drawing.Size(43, 13)
        Me.L2TopGameServerRequiredVotes.TabIndex = 6
        Me.L2TopGameServerRequiredVotes.Text = "0 Votes"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.GamingTop100Interval)
        Me.GroupBox5.Controls.Add(Me.PrivateServerInterval)
        Me.GroupBox5.Controls.Add(Me.GamesTop200Interval)
        Me.GroupBox5.Controls.Add(Me.HotServersInterval)
        Me.GroupBox5.Controls.Add(Me.L2VotesInterval)
        Me.GroupBox5.Controls.Add(Me.L2JTopInterval)
        Me.GroupBox5.Controls.Add(Me.L2TopGameServerInterval)
        Me.GroupBox5.Controls.Add(Me.L2NetworkInterval)
        Me.GroupBox5.Controls.Add(Me.L2JBrasilInterval)
        Me.GroupBox5.Controls.Add(Me.HopzoneInterval)
        Me.GroupBox5.Controls.Add(Me.ItopzInterval)
        Me.GroupBox5.ForeColor = System.Drawing.Color.AntiqueWhite
        Me.GroupBox5.Location = New System.Drawing.Point(86, 16)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(78, 244)
        Me.GroupBox5.TabIndex = 10
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Interval"
        '
        'GamingTop100Interval
        '
        Me.GamingTop100Interval.AutoSize = True
        Me.GamingTop100Interval.ForeColor = System.Drawing.Color.GhostWhite
        Me.GamingTop100Interval.Location = New System.Drawing.Point(3, 220)
        Me.GamingTop100Interval.Name = "GamingTop100Interval"
        Me.GamingTop100Interval.Size = New System.Drawing.Size(56, 13)
        Me.GamingTop100Interval.TabIndex = 16
        Me.GamingTop100Interval.Text = "0 seconds"
        '
        'PrivateServerInterval
        '
        Me.PrivateServerInterval.AutoSize = True
        Me.PrivateServerInterval.ForeColor = System.Drawing.Color.GhostWhite
        Me.PrivateServerInterval.Location = New System.Drawing.Point(3, 200)
        Me.PrivateServerInterval.Name = "PrivateServerInterval"
        Me.PrivateServerInterval.Size = New System.Drawing.Size(56, 13)
        Me.PrivateServerInterval.TabIndex = 15
        Me.PrivateServerInterval.Text = "0 seconds"
        '
        'GamesTop200Interval
        '
        Me.GamesTop200Interval.AutoSize = True
        Me.GamesTop200Interval.ForeColor = System.Drawing.Color.GhostWhite
        Me.GamesTop200Interval.Location = New System.Drawing.Point(3, 160)
        Me.GamesTop200Interval.Name = "GamesTop200Interval"
        Me.GamesTop200Interval.Size = New System.Drawing.Size(56, 13)
        Me.GamesTop200Interval.TabIndex = 14
        Me.GamesTop200Interval.Text = "0 seconds"
        '
        'HotServersInterval
        '
        Me.HotServersInterval.AutoSize = True
        Me.HotServersInterval.ForeColor = System.Drawing.Color.GhostWhite
        Me.HotServersInterval.Location = New System.Drawing.Point(3, 180)
        Me.HotServersInterval.Name = "HotServersInterval"
        Me.HotServersInterval.Size = New System.Drawing.Size(56, 13)
        Me.HotServersInterval.TabIndex = 13
        Me.HotServersInterval.Text = "0 seconds"
        '
        'L2VotesInterval
        '
        Me.L2VotesInterval.AutoSize = True
        Me.L2VotesInterval.ForeColor = System.Drawing.Color.GhostWhite
        Me.L2VotesInterval.Location = New System.Drawing.Point(3, 140)
        Me.L2VotesInterval.Name = "L2VotesInterval"
        Me.L2VotesInterval.Size = New System.Drawing.Size(56, 13)
        Me.L2VotesInterval.TabIndex = 12
        Me.L2VotesInterval.Text = "0 seconds"
        '
        'L2JTopInterval
        '
        Me.L2JTopInterval.AutoSize = True
        Me.L2JTopInterval.ForeColor = System.Drawing.Color.GhostWhite
        Me.L2JTopInterval.Location = New System.Drawing.Point(3, 120)
        Me.L2JTopInterval.Name = "L2JTopInterval"
        Me.L2JTopInterval.Size = New System.Drawing.Size(56, 13)
        Me.L2JTopInterval.TabIndex = 11
        Me.L2JTopInterval.Text = "0 seconds"
        '
        'L2TopGameServerInterval
        '
        Me.L2TopGameServerInterval.AutoSize = True
        Me.L2TopGameServerInterval.ForeColor = System.Drawing.Color.GhostWhite
        Me.L2TopGameServerInterval.Location = New System.Drawing.Point(3, 100)
        Me.L2TopGameServerInterval.Name = "L2TopGameServerInterval"
        Me.L2TopGameServerInterval.Size = New System.Drawing.Size(56, 13)
        Me.L2TopGameServerInterval.TabIndex = 10
        Me.L2TopGameServerInterval.Text = "0 seconds"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.GroupBox4)
        Me.GroupBox6.Controls.Add(Me.GroupBox5)
        Me.GroupBox6.ForeColor = System.Drawing.Color.AntiqueWhite
        Me.GroupBox6.Location = New System.Drawing.Point(183, 195)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(170, 260)
        Me.GroupBox6.TabIndex = 10
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Settings"
        '
        'EnableDebugMode
        '
        Me.EnableDebugMode.AutoSize = True
        Me.EnableDebugMode.Location = New System.Drawing.Point(360, 383)
        Me.EnableDebugMode.Name = "EnableDebugMode"
        Me.EnableDebugMode.Size = New System.Drawing.Size(94, 17)
        Me.EnableDebugMode.TabIndex = 24
        Me.EnableDebugMode.Text = "Enable Debug"
        Me.EnableDebugMode.UseVisualStyleBackColor = True
        '
        'server_type
        '
        Me.server_type.AutoSize = True
        Me.server_type.Location = New System.Drawing.Point(359, 410)
        Me.server_type.Name = "server_type"
        Me.server_type.Size = New System.Drawing.Size(68, 13)
        Me.server_type.TabIndex = 25
        Me.server_type.Text = "Server Type:"
        '
        'VoteCatcher
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(710, 459)
        Me.Controls.Add(Me.server_type)
        Me.Controls.Add(Me.EnableDebugMode)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.percent)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Logger)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.Transparent
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "VoteCatcher"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vote Catcher"
        Me.TopMost = True
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
