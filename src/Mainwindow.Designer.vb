Partial Class Mainwindow
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mainwindow))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.AboutTab = New System.Windows.Forms.Button()
        Me.AlgorithmSettingsTab = New System.Windows.Forms.Button()
        Me.DecryptionTab = New System.Windows.Forms.Button()
        Me.EncryptionTab = New System.Windows.Forms.Button()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.OpenTextFile = New System.Windows.Forms.Button()
        Me.SaveTextFile = New System.Windows.Forms.Button()
        Me.LoadAlgorithm = New System.Windows.Forms.Button()
        Me.EncryptionPanel = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.EncryptButton = New System.Windows.Forms.Button()
        Me.EncryptedBox = New System.Windows.Forms.RichTextBox()
        Me.PlainTextBox = New System.Windows.Forms.RichTextBox()
        Me.AlgorithmSettingsPanel = New System.Windows.Forms.Panel()
        Me.Use2ndAlgoKeys = New System.Windows.Forms.CheckBox()
        Me.AlgoBox2 = New System.Windows.Forms.GroupBox()
        Me.NumtoWord8 = New System.Windows.Forms.TextBox()
        Me.NumtoWord0 = New System.Windows.Forms.TextBox()
        Me.NumtoWord7 = New System.Windows.Forms.TextBox()
        Me.NumtoWord9 = New System.Windows.Forms.TextBox()
        Me.NumtoWord6 = New System.Windows.Forms.TextBox()
        Me.NumtoWord1 = New System.Windows.Forms.TextBox()
        Me.NumtoWord5 = New System.Windows.Forms.TextBox()
        Me.NumtoWord2 = New System.Windows.Forms.TextBox()
        Me.NumtoWord4 = New System.Windows.Forms.TextBox()
        Me.NumtoWord3 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.SaveKeyCheck = New System.Windows.Forms.CheckBox()
        Me.MasterKey = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Protectionlevel1 = New System.Windows.Forms.ProgressBar()
        Me.protectionlevel2 = New System.Windows.Forms.ProgressBar()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MD5HashPreview = New System.Windows.Forms.TextBox()
        Me.protectionlevel3 = New System.Windows.Forms.ProgressBar()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.PowerStatus = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Powerlevel = New System.Windows.Forms.TrackBar()
        Me.RefreshKeys = New System.Windows.Forms.Button()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.LoadedFileStats = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SpChar29 = New System.Windows.Forms.TextBox()
        Me.SpChar28 = New System.Windows.Forms.TextBox()
        Me.SpChar19 = New System.Windows.Forms.TextBox()
        Me.SpChar18 = New System.Windows.Forms.TextBox()
        Me.SpChar17 = New System.Windows.Forms.TextBox()
        Me.SpaceNumValue = New System.Windows.Forms.TextBox()
        Me.SpChar27 = New System.Windows.Forms.TextBox()
        Me.Number8Value = New System.Windows.Forms.TextBox()
        Me.r2NumValue = New System.Windows.Forms.TextBox()
        Me.SpChar26 = New System.Windows.Forms.TextBox()
        Me.Number7Value = New System.Windows.Forms.TextBox()
        Me.e2NumValue = New System.Windows.Forms.TextBox()
        Me.SpChar25 = New System.Windows.Forms.TextBox()
        Me.Number6Value = New System.Windows.Forms.TextBox()
        Me.w2NumValue = New System.Windows.Forms.TextBox()
        Me.SpChar24 = New System.Windows.Forms.TextBox()
        Me.Number5Value = New System.Windows.Forms.TextBox()
        Me.q2NumValue = New System.Windows.Forms.TextBox()
        Me.Number4Value = New System.Windows.Forms.TextBox()
        Me.mNumValue = New System.Windows.Forms.TextBox()
        Me.Number3Value = New System.Windows.Forms.TextBox()
        Me.nNumValue = New System.Windows.Forms.TextBox()
        Me.SpChar23 = New System.Windows.Forms.TextBox()
        Me.Number2Value = New System.Windows.Forms.TextBox()
        Me.bNumValue = New System.Windows.Forms.TextBox()
        Me.SpChar22 = New System.Windows.Forms.TextBox()
        Me.Number1Value = New System.Windows.Forms.TextBox()
        Me.vNumValue = New System.Windows.Forms.TextBox()
        Me.SpChar21 = New System.Windows.Forms.TextBox()
        Me.m2NumValue = New System.Windows.Forms.TextBox()
        Me.cNumValue = New System.Windows.Forms.TextBox()
        Me.n2NumValue = New System.Windows.Forms.TextBox()
        Me.xNumValue = New System.Windows.Forms.TextBox()
        Me.b2NumValue = New System.Windows.Forms.TextBox()
        Me.zNumValue = New System.Windows.Forms.TextBox()
        Me.SpChar20 = New System.Windows.Forms.TextBox()
        Me.v2NumValue = New System.Windows.Forms.TextBox()
        Me.lNumValue = New System.Windows.Forms.TextBox()
        Me.c2NumValue = New System.Windows.Forms.TextBox()
        Me.kNumValue = New System.Windows.Forms.TextBox()
        Me.SpChar16 = New System.Windows.Forms.TextBox()
        Me.x2NumValue = New System.Windows.Forms.TextBox()
        Me.jNumValue = New System.Windows.Forms.TextBox()
        Me.SpChar15 = New System.Windows.Forms.TextBox()
        Me.z2NumValue = New System.Windows.Forms.TextBox()
        Me.hNumValue = New System.Windows.Forms.TextBox()
        Me.SpChar14 = New System.Windows.Forms.TextBox()
        Me.l2NumValue = New System.Windows.Forms.TextBox()
        Me.gNumValue = New System.Windows.Forms.TextBox()
        Me.SpChar13 = New System.Windows.Forms.TextBox()
        Me.k2NumValue = New System.Windows.Forms.TextBox()
        Me.fNumValue = New System.Windows.Forms.TextBox()
        Me.SpChar12 = New System.Windows.Forms.TextBox()
        Me.j2NumValue = New System.Windows.Forms.TextBox()
        Me.dNumValue = New System.Windows.Forms.TextBox()
        Me.SpChar11 = New System.Windows.Forms.TextBox()
        Me.h2NumValue = New System.Windows.Forms.TextBox()
        Me.sNumValue = New System.Windows.Forms.TextBox()
        Me.SpChar10 = New System.Windows.Forms.TextBox()
        Me.g2NumValue = New System.Windows.Forms.TextBox()
        Me.aNumValue = New System.Windows.Forms.TextBox()
        Me.SpChar9 = New System.Windows.Forms.TextBox()
        Me.f2NumValue = New System.Windows.Forms.TextBox()
        Me.pNumValue = New System.Windows.Forms.TextBox()
        Me.SpChar7 = New System.Windows.Forms.TextBox()
        Me.d2NumValue = New System.Windows.Forms.TextBox()
        Me.oNumValue = New System.Windows.Forms.TextBox()
        Me.SpChar6 = New System.Windows.Forms.TextBox()
        Me.s2NumValue = New System.Windows.Forms.TextBox()
        Me.iNumValue = New System.Windows.Forms.TextBox()
        Me.SpChar5 = New System.Windows.Forms.TextBox()
        Me.a2NumValue = New System.Windows.Forms.TextBox()
        Me.uNumValue = New System.Windows.Forms.TextBox()
        Me.SpChar4 = New System.Windows.Forms.TextBox()
        Me.p2NumValue = New System.Windows.Forms.TextBox()
        Me.yNumValue = New System.Windows.Forms.TextBox()
        Me.SpChar3 = New System.Windows.Forms.TextBox()
        Me.o2NumValue = New System.Windows.Forms.TextBox()
        Me.tNumValue = New System.Windows.Forms.TextBox()
        Me.SpChar2 = New System.Windows.Forms.TextBox()
        Me.i2NumValue = New System.Windows.Forms.TextBox()
        Me.rNumValue = New System.Windows.Forms.TextBox()
        Me.SpChar01 = New System.Windows.Forms.TextBox()
        Me.u2NumValue = New System.Windows.Forms.TextBox()
        Me.eNumValue = New System.Windows.Forms.TextBox()
        Me.Number0Value = New System.Windows.Forms.TextBox()
        Me.y2NumValue = New System.Windows.Forms.TextBox()
        Me.wNumValue = New System.Windows.Forms.TextBox()
        Me.Number9Value = New System.Windows.Forms.TextBox()
        Me.t2NumValue = New System.Windows.Forms.TextBox()
        Me.qNumValue = New System.Windows.Forms.TextBox()
        Me.SaveAlgorithm = New System.Windows.Forms.Button()
        Me.AboutPanel = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DonateLink = New System.Windows.Forms.LinkLabel()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.DecryptionPanel = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.DecryptButton = New System.Windows.Forms.Button()
        Me.DecryptedText = New System.Windows.Forms.RichTextBox()
        Me.EncryptedText = New System.Windows.Forms.RichTextBox()
        Me.OpenFileWindow = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileWindow = New System.Windows.Forms.SaveFileDialog()
        Me.SaveTextFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.OpenTextFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.MainStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.EncryptionTime = New System.Windows.Forms.Timer(Me.components)
        Me.DecryptionTime = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.MinimizeButton = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.EncryptionPanel.SuspendLayout()
        Me.AlgorithmSettingsPanel.SuspendLayout()
        Me.AlgoBox2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Powerlevel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.AboutPanel.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DecryptionPanel.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.AboutTab)
        Me.Panel1.Controls.Add(Me.AlgorithmSettingsTab)
        Me.Panel1.Controls.Add(Me.DecryptionTab)
        Me.Panel1.Controls.Add(Me.EncryptionTab)
        Me.Panel1.Location = New System.Drawing.Point(-1, 23)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(155, 397)
        Me.Panel1.TabIndex = 0
        '
        'AboutTab
        '
        Me.AboutTab.BackgroundImage = My.Resources.Resources.Button12
        Me.AboutTab.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.AboutTab.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AboutTab.FlatAppearance.BorderSize = 0
        Me.AboutTab.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.AboutTab.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.AboutTab.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AboutTab.Font = New System.Drawing.Font("Consolas", 8.25!, System.Drawing.FontStyle.Bold)
        Me.AboutTab.ForeColor = System.Drawing.Color.Aqua
        Me.AboutTab.Location = New System.Drawing.Point(0, 334)
        Me.AboutTab.Name = "AboutTab"
        Me.AboutTab.Size = New System.Drawing.Size(149, 61)
        Me.AboutTab.TabIndex = 21
        Me.AboutTab.Text = "About "
        Me.AboutTab.UseVisualStyleBackColor = True
        '
        'AlgorithmSettingsTab
        '
        Me.AlgorithmSettingsTab.BackgroundImage = My.Resources.Resources.Button12
        Me.AlgorithmSettingsTab.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.AlgorithmSettingsTab.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AlgorithmSettingsTab.FlatAppearance.BorderSize = 0
        Me.AlgorithmSettingsTab.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.AlgorithmSettingsTab.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.AlgorithmSettingsTab.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AlgorithmSettingsTab.Font = New System.Drawing.Font("Consolas", 8.25!, System.Drawing.FontStyle.Bold)
        Me.AlgorithmSettingsTab.ForeColor = System.Drawing.Color.Aqua
        Me.AlgorithmSettingsTab.Image = My.Resources.Resources.gnome_settings
        Me.AlgorithmSettingsTab.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AlgorithmSettingsTab.Location = New System.Drawing.Point(1, 5)
        Me.AlgorithmSettingsTab.Name = "AlgorithmSettingsTab"
        Me.AlgorithmSettingsTab.Size = New System.Drawing.Size(146, 58)
        Me.AlgorithmSettingsTab.TabIndex = 2
        Me.AlgorithmSettingsTab.Text = "Settings"
        Me.AlgorithmSettingsTab.UseVisualStyleBackColor = True
        '
        'DecryptionTab
        '
        Me.DecryptionTab.BackgroundImage = My.Resources.Resources.Button12
        Me.DecryptionTab.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DecryptionTab.FlatAppearance.BorderSize = 0
        Me.DecryptionTab.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.DecryptionTab.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.DecryptionTab.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DecryptionTab.Font = New System.Drawing.Font("Consolas", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DecryptionTab.ForeColor = System.Drawing.Color.Lime
        Me.DecryptionTab.Image = My.Resources.Resources.dfb2d89dgg41c2
        Me.DecryptionTab.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DecryptionTab.Location = New System.Drawing.Point(1, 131)
        Me.DecryptionTab.Name = "DecryptionTab"
        Me.DecryptionTab.Size = New System.Drawing.Size(146, 58)
        Me.DecryptionTab.TabIndex = 3
        Me.DecryptionTab.Text = "Decryption"
        Me.DecryptionTab.UseVisualStyleBackColor = True
        '
        'EncryptionTab
        '
        Me.EncryptionTab.BackgroundImage = My.Resources.Resources.Button12
        Me.EncryptionTab.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EncryptionTab.FlatAppearance.BorderSize = 0
        Me.EncryptionTab.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.EncryptionTab.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.EncryptionTab.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EncryptionTab.Font = New System.Drawing.Font("Consolas", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EncryptionTab.ForeColor = System.Drawing.Color.Yellow
        Me.EncryptionTab.Image = My.Resources.Resources.dfb2d89d41c
        Me.EncryptionTab.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EncryptionTab.Location = New System.Drawing.Point(1, 69)
        Me.EncryptionTab.Name = "EncryptionTab"
        Me.EncryptionTab.Size = New System.Drawing.Size(146, 58)
        Me.EncryptionTab.TabIndex = 1
        Me.EncryptionTab.Text = "Encryption"
        Me.EncryptionTab.UseVisualStyleBackColor = True
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label93.Font = New System.Drawing.Font("Consolas", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.SystemColors.Control
        Me.Label93.Location = New System.Drawing.Point(603, 389)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(105, 15)
        Me.Label93.TabIndex = 22
        Me.Label93.Text = "© Jordan Fairweather"
        '
        'OpenTextFile
        '
        Me.OpenTextFile.BackColor = System.Drawing.Color.Transparent
        Me.OpenTextFile.BackgroundImage = My.Resources.Resources.Button12
        Me.OpenTextFile.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OpenTextFile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OpenTextFile.FlatAppearance.BorderSize = 0
        Me.OpenTextFile.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.OpenTextFile.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.OpenTextFile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OpenTextFile.Font = New System.Drawing.Font("Segoe UI Symbol", 9.0!, System.Drawing.FontStyle.Bold)
        Me.OpenTextFile.Location = New System.Drawing.Point(248, 350)
        Me.OpenTextFile.Name = "OpenTextFile"
        Me.OpenTextFile.Size = New System.Drawing.Size(190, 37)
        Me.OpenTextFile.TabIndex = 23
        Me.OpenTextFile.Text = "Open Encrypted Text"
        Me.OpenTextFile.UseVisualStyleBackColor = False
        '
        'SaveTextFile
        '
        Me.SaveTextFile.BackColor = System.Drawing.Color.Transparent
        Me.SaveTextFile.BackgroundImage = My.Resources.Resources.Button12
        Me.SaveTextFile.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SaveTextFile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveTextFile.FlatAppearance.BorderSize = 0
        Me.SaveTextFile.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.SaveTextFile.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.SaveTextFile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveTextFile.Font = New System.Drawing.Font("Segoe UI Symbol", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SaveTextFile.Location = New System.Drawing.Point(248, 350)
        Me.SaveTextFile.Name = "SaveTextFile"
        Me.SaveTextFile.Size = New System.Drawing.Size(186, 37)
        Me.SaveTextFile.TabIndex = 22
        Me.SaveTextFile.Text = "Save Encrypted Text"
        Me.SaveTextFile.UseVisualStyleBackColor = False
        '
        'LoadAlgorithm
        '
        Me.LoadAlgorithm.BackColor = System.Drawing.Color.Transparent
        Me.LoadAlgorithm.BackgroundImage = My.Resources.Resources.Button12
        Me.LoadAlgorithm.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LoadAlgorithm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadAlgorithm.FlatAppearance.BorderSize = 0
        Me.LoadAlgorithm.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.LoadAlgorithm.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.LoadAlgorithm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadAlgorithm.Font = New System.Drawing.Font("Consolas", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LoadAlgorithm.ForeColor = System.Drawing.Color.PaleTurquoise
        Me.LoadAlgorithm.Location = New System.Drawing.Point(432, 6)
        Me.LoadAlgorithm.Name = "LoadAlgorithm"
        Me.LoadAlgorithm.Size = New System.Drawing.Size(119, 28)
        Me.LoadAlgorithm.TabIndex = 7
        Me.LoadAlgorithm.Text = "Load Algorithm"
        Me.LoadAlgorithm.UseVisualStyleBackColor = False
        '
        'EncryptionPanel
        '
        Me.EncryptionPanel.BackColor = System.Drawing.Color.Transparent
        Me.EncryptionPanel.Controls.Add(Me.Label2)
        Me.EncryptionPanel.Controls.Add(Me.SaveTextFile)
        Me.EncryptionPanel.Controls.Add(Me.Label1)
        Me.EncryptionPanel.Controls.Add(Me.EncryptButton)
        Me.EncryptionPanel.Controls.Add(Me.EncryptedBox)
        Me.EncryptionPanel.Controls.Add(Me.PlainTextBox)
        Me.EncryptionPanel.Location = New System.Drawing.Point(153, 22)
        Me.EncryptionPanel.Name = "EncryptionPanel"
        Me.EncryptionPanel.Size = New System.Drawing.Size(574, 397)
        Me.EncryptionPanel.TabIndex = 15
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Symbol", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.PaleTurquoise
        Me.Label2.Location = New System.Drawing.Point(8, 183)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(121, 20)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Encrypted Text"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Symbol", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.PaleTurquoise
        Me.Label1.Location = New System.Drawing.Point(8, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 20)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Plain Text"
        '
        'EncryptButton
        '
        Me.EncryptButton.BackgroundImage = My.Resources.Resources.Button12
        Me.EncryptButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.EncryptButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EncryptButton.FlatAppearance.BorderSize = 0
        Me.EncryptButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.EncryptButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.EncryptButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EncryptButton.Font = New System.Drawing.Font("Segoe UI Symbol", 9.0!, System.Drawing.FontStyle.Bold)
        Me.EncryptButton.Location = New System.Drawing.Point(135, 350)
        Me.EncryptButton.Name = "EncryptButton"
        Me.EncryptButton.Size = New System.Drawing.Size(118, 37)
        Me.EncryptButton.TabIndex = 4
        Me.EncryptButton.Text = "Encrypt"
        Me.EncryptButton.UseVisualStyleBackColor = True
        '
        'EncryptedBox
        '
        Me.EncryptedBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(3, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.EncryptedBox.ForeColor = System.Drawing.Color.Lime
        Me.EncryptedBox.Location = New System.Drawing.Point(29, 206)
        Me.EncryptedBox.Name = "EncryptedBox"
        Me.EncryptedBox.ReadOnly = True
        Me.EncryptedBox.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.EncryptedBox.Size = New System.Drawing.Size(502, 138)
        Me.EncryptedBox.TabIndex = 1
        Me.EncryptedBox.Text = ""
        '
        'PlainTextBox
        '
        Me.PlainTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(3, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.PlainTextBox.ForeColor = System.Drawing.Color.Lime
        Me.PlainTextBox.Location = New System.Drawing.Point(29, 35)
        Me.PlainTextBox.Name = "PlainTextBox"
        Me.PlainTextBox.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.PlainTextBox.Size = New System.Drawing.Size(502, 131)
        Me.PlainTextBox.TabIndex = 0
        Me.PlainTextBox.Text = ""
        '
        'AlgorithmSettingsPanel
        '
        Me.AlgorithmSettingsPanel.BackColor = System.Drawing.Color.Transparent
        Me.AlgorithmSettingsPanel.Controls.Add(Me.Use2ndAlgoKeys)
        Me.AlgorithmSettingsPanel.Controls.Add(Me.AlgoBox2)
        Me.AlgorithmSettingsPanel.Controls.Add(Me.GroupBox2)
        Me.AlgorithmSettingsPanel.Controls.Add(Me.GroupBox4)
        Me.AlgorithmSettingsPanel.Controls.Add(Me.Label65)
        Me.AlgorithmSettingsPanel.Controls.Add(Me.LoadedFileStats)
        Me.AlgorithmSettingsPanel.Controls.Add(Me.GroupBox1)
        Me.AlgorithmSettingsPanel.Controls.Add(Me.SaveAlgorithm)
        Me.AlgorithmSettingsPanel.Controls.Add(Me.LoadAlgorithm)
        Me.AlgorithmSettingsPanel.Font = New System.Drawing.Font("Consolas", 9.75!, System.Drawing.FontStyle.Bold)
        Me.AlgorithmSettingsPanel.Location = New System.Drawing.Point(157, 23)
        Me.AlgorithmSettingsPanel.Name = "AlgorithmSettingsPanel"
        Me.AlgorithmSettingsPanel.Size = New System.Drawing.Size(574, 397)
        Me.AlgorithmSettingsPanel.TabIndex = 17
        '
        'Use2ndAlgoKeys
        '
        Me.Use2ndAlgoKeys.AutoSize = True
        Me.Use2ndAlgoKeys.Location = New System.Drawing.Point(41, 234)
        Me.Use2ndAlgoKeys.Name = "Use2ndAlgoKeys"
        Me.Use2ndAlgoKeys.Size = New System.Drawing.Size(15, 14)
        Me.Use2ndAlgoKeys.TabIndex = 16
        Me.Use2ndAlgoKeys.UseVisualStyleBackColor = True
        '
        'AlgoBox2
        '
        Me.AlgoBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AlgoBox2.Controls.Add(Me.NumtoWord8)
        Me.AlgoBox2.Controls.Add(Me.NumtoWord0)
        Me.AlgoBox2.Controls.Add(Me.NumtoWord7)
        Me.AlgoBox2.Controls.Add(Me.NumtoWord9)
        Me.AlgoBox2.Controls.Add(Me.NumtoWord6)
        Me.AlgoBox2.Controls.Add(Me.NumtoWord1)
        Me.AlgoBox2.Controls.Add(Me.NumtoWord5)
        Me.AlgoBox2.Controls.Add(Me.NumtoWord2)
        Me.AlgoBox2.Controls.Add(Me.NumtoWord4)
        Me.AlgoBox2.Controls.Add(Me.NumtoWord3)
        Me.AlgoBox2.Enabled = False
        Me.AlgoBox2.ForeColor = System.Drawing.Color.White
        Me.AlgoBox2.Location = New System.Drawing.Point(49, 235)
        Me.AlgoBox2.Name = "AlgoBox2"
        Me.AlgoBox2.Size = New System.Drawing.Size(425, 73)
        Me.AlgoBox2.TabIndex = 15
        Me.AlgoBox2.TabStop = False
        Me.AlgoBox2.Text = "Algorithm Subs"
        '
        'NumtoWord8
        '
        Me.NumtoWord8.BackColor = System.Drawing.Color.FromArgb(CType(CType(3, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.NumtoWord8.ForeColor = System.Drawing.Color.PaleTurquoise
        Me.NumtoWord8.Location = New System.Drawing.Point(258, 30)
        Me.NumtoWord8.MaxLength = 1
        Me.NumtoWord8.Name = "NumtoWord8"
        Me.NumtoWord8.Size = New System.Drawing.Size(32, 23)
        Me.NumtoWord8.TabIndex = 223
        '
        'NumtoWord0
        '
        Me.NumtoWord0.BackColor = System.Drawing.Color.FromArgb(CType(CType(3, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.NumtoWord0.ForeColor = System.Drawing.Color.PaleTurquoise
        Me.NumtoWord0.Location = New System.Drawing.Point(30, 30)
        Me.NumtoWord0.MaxLength = 1
        Me.NumtoWord0.Name = "NumtoWord0"
        Me.NumtoWord0.Size = New System.Drawing.Size(32, 23)
        Me.NumtoWord0.TabIndex = 207
        '
        'NumtoWord7
        '
        Me.NumtoWord7.BackColor = System.Drawing.Color.FromArgb(CType(CType(3, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.NumtoWord7.ForeColor = System.Drawing.Color.PaleTurquoise
        Me.NumtoWord7.Location = New System.Drawing.Point(220, 30)
        Me.NumtoWord7.MaxLength = 1
        Me.NumtoWord7.Name = "NumtoWord7"
        Me.NumtoWord7.Size = New System.Drawing.Size(32, 23)
        Me.NumtoWord7.TabIndex = 221
        '
        'NumtoWord9
        '
        Me.NumtoWord9.BackColor = System.Drawing.Color.FromArgb(CType(CType(3, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.NumtoWord9.ForeColor = System.Drawing.Color.PaleTurquoise
        Me.NumtoWord9.Location = New System.Drawing.Point(334, 30)
        Me.NumtoWord9.MaxLength = 1
        Me.NumtoWord9.Name = "NumtoWord9"
        Me.NumtoWord9.Size = New System.Drawing.Size(32, 23)
        Me.NumtoWord9.TabIndex = 205
        '
        'NumtoWord6
        '
        Me.NumtoWord6.BackColor = System.Drawing.Color.FromArgb(CType(CType(3, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.NumtoWord6.ForeColor = System.Drawing.Color.PaleTurquoise
        Me.NumtoWord6.Location = New System.Drawing.Point(106, 30)
        Me.NumtoWord6.MaxLength = 1
        Me.NumtoWord6.Name = "NumtoWord6"
        Me.NumtoWord6.Size = New System.Drawing.Size(32, 23)
        Me.NumtoWord6.TabIndex = 219
        '
        'NumtoWord1
        '
        Me.NumtoWord1.BackColor = System.Drawing.Color.FromArgb(CType(CType(3, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.NumtoWord1.ForeColor = System.Drawing.Color.PaleTurquoise
        Me.NumtoWord1.Location = New System.Drawing.Point(144, 30)
        Me.NumtoWord1.MaxLength = 1
        Me.NumtoWord1.Name = "NumtoWord1"
        Me.NumtoWord1.Size = New System.Drawing.Size(32, 23)
        Me.NumtoWord1.TabIndex = 209
        '
        'NumtoWord5
        '
        Me.NumtoWord5.BackColor = System.Drawing.Color.FromArgb(CType(CType(3, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.NumtoWord5.ForeColor = System.Drawing.Color.PaleTurquoise
        Me.NumtoWord5.Location = New System.Drawing.Point(68, 30)
        Me.NumtoWord5.MaxLength = 1
        Me.NumtoWord5.Name = "NumtoWord5"
        Me.NumtoWord5.Size = New System.Drawing.Size(32, 23)
        Me.NumtoWord5.TabIndex = 217
        '
        'NumtoWord2
        '
        Me.NumtoWord2.BackColor = System.Drawing.Color.FromArgb(CType(CType(3, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.NumtoWord2.ForeColor = System.Drawing.Color.PaleTurquoise
        Me.NumtoWord2.Location = New System.Drawing.Point(182, 30)
        Me.NumtoWord2.MaxLength = 1
        Me.NumtoWord2.Name = "NumtoWord2"
        Me.NumtoWord2.Size = New System.Drawing.Size(32, 23)
        Me.NumtoWord2.TabIndex = 211
        '
        'NumtoWord4
        '
        Me.NumtoWord4.BackColor = System.Drawing.Color.FromArgb(CType(CType(3, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.NumtoWord4.ForeColor = System.Drawing.Color.PaleTurquoise
        Me.NumtoWord4.Location = New System.Drawing.Point(372, 30)
        Me.NumtoWord4.MaxLength = 1
        Me.NumtoWord4.Name = "NumtoWord4"
        Me.NumtoWord4.Size = New System.Drawing.Size(32, 23)
        Me.NumtoWord4.TabIndex = 215
        '
        'NumtoWord3
        '
        Me.NumtoWord3.BackColor = System.Drawing.Color.FromArgb(CType(CType(3, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.NumtoWord3.ForeColor = System.Drawing.Color.PaleTurquoise
        Me.NumtoWord3.Location = New System.Drawing.Point(296, 30)
        Me.NumtoWord3.MaxLength = 1
        Me.NumtoWord3.Name = "NumtoWord3"
        Me.NumtoWord3.Size = New System.Drawing.Size(32, 23)
        Me.NumtoWord3.TabIndex = 213
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.SaveKeyCheck)
        Me.GroupBox2.Controls.Add(Me.MasterKey)
        Me.GroupBox2.Font = New System.Drawing.Font("Consolas", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupBox2.ForeColor = System.Drawing.Color.PaleTurquoise
        Me.GroupBox2.Location = New System.Drawing.Point(393, 51)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(160, 127)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Master Key"
        '
        'SaveKeyCheck
        '
        Me.SaveKeyCheck.AutoSize = True
        Me.SaveKeyCheck.Location = New System.Drawing.Point(18, 85)
        Me.SaveKeyCheck.Name = "SaveKeyCheck"
        Me.SaveKeyCheck.Size = New System.Drawing.Size(131, 19)
        Me.SaveKeyCheck.TabIndex = 13
        Me.SaveKeyCheck.Text = "Save Master Key"
        Me.SaveKeyCheck.UseVisualStyleBackColor = True
        '
        'MasterKey
        '
        Me.MasterKey.BackColor = System.Drawing.Color.FromArgb(CType(CType(3, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.MasterKey.ForeColor = System.Drawing.Color.PaleTurquoise
        Me.MasterKey.Location = New System.Drawing.Point(20, 38)
        Me.MasterKey.MaxLength = 6
        Me.MasterKey.Name = "MasterKey"
        Me.MasterKey.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.MasterKey.Size = New System.Drawing.Size(123, 23)
        Me.MasterKey.TabIndex = 3
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox4.Controls.Add(Me.Protectionlevel1)
        Me.GroupBox4.Controls.Add(Me.protectionlevel2)
        Me.GroupBox4.Controls.Add(Me.Label98)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.MD5HashPreview)
        Me.GroupBox4.Controls.Add(Me.protectionlevel3)
        Me.GroupBox4.Controls.Add(Me.Label99)
        Me.GroupBox4.Controls.Add(Me.PowerStatus)
        Me.GroupBox4.Controls.Add(Me.Label97)
        Me.GroupBox4.Controls.Add(Me.Powerlevel)
        Me.GroupBox4.Controls.Add(Me.RefreshKeys)
        Me.GroupBox4.Font = New System.Drawing.Font("Consolas", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupBox4.ForeColor = System.Drawing.Color.PaleTurquoise
        Me.GroupBox4.Location = New System.Drawing.Point(12, 51)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(383, 127)
        Me.GroupBox4.TabIndex = 12
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Algorithm Level"
        '
        'Protectionlevel1
        '
        Me.Protectionlevel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Protectionlevel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Protectionlevel1.Location = New System.Drawing.Point(43, 47)
        Me.Protectionlevel1.MarqueeAnimationSpeed = 6000
        Me.Protectionlevel1.Maximum = 113778
        Me.Protectionlevel1.Minimum = 3000
        Me.Protectionlevel1.Name = "Protectionlevel1"
        Me.Protectionlevel1.Size = New System.Drawing.Size(36, 16)
        Me.Protectionlevel1.Step = 1
        Me.Protectionlevel1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Protectionlevel1.TabIndex = 9
        Me.Protectionlevel1.Tag = ""
        Me.Protectionlevel1.Value = 3000
        '
        'protectionlevel2
        '
        Me.protectionlevel2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.protectionlevel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.protectionlevel2.Location = New System.Drawing.Point(78, 47)
        Me.protectionlevel2.MarqueeAnimationSpeed = 6000
        Me.protectionlevel2.Maximum = 481951
        Me.protectionlevel2.Minimum = 113778
        Me.protectionlevel2.Name = "protectionlevel2"
        Me.protectionlevel2.Size = New System.Drawing.Size(114, 16)
        Me.protectionlevel2.Step = 1
        Me.protectionlevel2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.protectionlevel2.TabIndex = 24
        Me.protectionlevel2.Tag = ""
        Me.protectionlevel2.Value = 113778
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label98.ForeColor = System.Drawing.Color.PaleTurquoise
        Me.Label98.Location = New System.Drawing.Point(44, 60)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(35, 15)
        Me.Label98.TabIndex = 27
        Me.Label98.Text = "Weak"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.LawnGreen
        Me.Label3.Location = New System.Drawing.Point(6, 89)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 15)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Hashed Key"
        '
        'MD5HashPreview
        '
        Me.MD5HashPreview.BackColor = System.Drawing.Color.FromArgb(CType(CType(3, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.MD5HashPreview.ForeColor = System.Drawing.Color.PaleTurquoise
        Me.MD5HashPreview.Location = New System.Drawing.Point(85, 85)
        Me.MD5HashPreview.Name = "MD5HashPreview"
        Me.MD5HashPreview.ReadOnly = True
        Me.MD5HashPreview.Size = New System.Drawing.Size(219, 23)
        Me.MD5HashPreview.TabIndex = 17
        '
        'protectionlevel3
        '
        Me.protectionlevel3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.protectionlevel3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.protectionlevel3.Location = New System.Drawing.Point(191, 47)
        Me.protectionlevel3.MarqueeAnimationSpeed = 6000
        Me.protectionlevel3.Maximum = 999999
        Me.protectionlevel3.Minimum = 481951
        Me.protectionlevel3.Name = "protectionlevel3"
        Me.protectionlevel3.Size = New System.Drawing.Size(163, 16)
        Me.protectionlevel3.Step = 250
        Me.protectionlevel3.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.protectionlevel3.TabIndex = 25
        Me.protectionlevel3.Tag = ""
        Me.protectionlevel3.Value = 481951
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.ForeColor = System.Drawing.Color.PaleTurquoise
        Me.Label99.Location = New System.Drawing.Point(243, 60)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(49, 15)
        Me.Label99.TabIndex = 28
        Me.Label99.Text = "Strong"
        '
        'PowerStatus
        '
        Me.PowerStatus.AutoSize = True
        Me.PowerStatus.BackColor = System.Drawing.Color.Transparent
        Me.PowerStatus.Font = New System.Drawing.Font("Consolas", 9.75!, System.Drawing.FontStyle.Bold)
        Me.PowerStatus.Location = New System.Drawing.Point(11, 80)
        Me.PowerStatus.Name = "PowerStatus"
        Me.PowerStatus.Size = New System.Drawing.Size(0, 15)
        Me.PowerStatus.TabIndex = 11
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.Color.Transparent
        Me.Label97.ForeColor = System.Drawing.Color.PaleTurquoise
        Me.Label97.Location = New System.Drawing.Point(114, 60)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(49, 15)
        Me.Label97.TabIndex = 26
        Me.Label97.Text = "Medium"
        '
        'Powerlevel
        '
        Me.Powerlevel.BackColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.Powerlevel.LargeChange = 1
        Me.Powerlevel.Location = New System.Drawing.Point(32, 23)
        Me.Powerlevel.Maximum = 999999
        Me.Powerlevel.Minimum = 3000
        Me.Powerlevel.Name = "Powerlevel"
        Me.Powerlevel.Size = New System.Drawing.Size(333, 45)
        Me.Powerlevel.TabIndex = 8
        Me.Powerlevel.TickStyle = System.Windows.Forms.TickStyle.None
        Me.Powerlevel.Value = 3000
        '
        'RefreshKeys
        '
        Me.RefreshKeys.BackgroundImage = My.Resources.Resources.Button12
        Me.RefreshKeys.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RefreshKeys.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RefreshKeys.FlatAppearance.BorderSize = 0
        Me.RefreshKeys.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.RefreshKeys.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.RefreshKeys.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RefreshKeys.Font = New System.Drawing.Font("Consolas", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RefreshKeys.Location = New System.Drawing.Point(305, 81)
        Me.RefreshKeys.Name = "RefreshKeys"
        Me.RefreshKeys.Size = New System.Drawing.Size(74, 29)
        Me.RefreshKeys.TabIndex = 23
        Me.RefreshKeys.Text = "Refresh"
        Me.RefreshKeys.UseVisualStyleBackColor = True
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.ForeColor = System.Drawing.Color.PaleTurquoise
        Me.Label65.Location = New System.Drawing.Point(8, 12)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(112, 15)
        Me.Label65.TabIndex = 14
        Me.Label65.Text = "Algorithm File:"
        '
        'LoadedFileStats
        '
        Me.LoadedFileStats.BackColor = System.Drawing.Color.FromArgb(CType(CType(3, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.LoadedFileStats.ForeColor = System.Drawing.Color.PaleTurquoise
        Me.LoadedFileStats.Location = New System.Drawing.Point(121, 8)
        Me.LoadedFileStats.Name = "LoadedFileStats"
        Me.LoadedFileStats.ReadOnly = True
        Me.LoadedFileStats.Size = New System.Drawing.Size(195, 23)
        Me.LoadedFileStats.TabIndex = 13
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.SpChar29)
        Me.GroupBox1.Controls.Add(Me.SpChar28)
        Me.GroupBox1.Controls.Add(Me.SpChar19)
        Me.GroupBox1.Controls.Add(Me.SpChar18)
        Me.GroupBox1.Controls.Add(Me.SpChar17)
        Me.GroupBox1.Controls.Add(Me.SpaceNumValue)
        Me.GroupBox1.Controls.Add(Me.SpChar27)
        Me.GroupBox1.Controls.Add(Me.Number8Value)
        Me.GroupBox1.Controls.Add(Me.r2NumValue)
        Me.GroupBox1.Controls.Add(Me.SpChar26)
        Me.GroupBox1.Controls.Add(Me.Number7Value)
        Me.GroupBox1.Controls.Add(Me.e2NumValue)
        Me.GroupBox1.Controls.Add(Me.SpChar25)
        Me.GroupBox1.Controls.Add(Me.Number6Value)
        Me.GroupBox1.Controls.Add(Me.w2NumValue)
        Me.GroupBox1.Controls.Add(Me.SpChar24)
        Me.GroupBox1.Controls.Add(Me.Number5Value)
        Me.GroupBox1.Controls.Add(Me.q2NumValue)
        Me.GroupBox1.Controls.Add(Me.Number4Value)
        Me.GroupBox1.Controls.Add(Me.mNumValue)
        Me.GroupBox1.Controls.Add(Me.Number3Value)
        Me.GroupBox1.Controls.Add(Me.nNumValue)
        Me.GroupBox1.Controls.Add(Me.SpChar23)
        Me.GroupBox1.Controls.Add(Me.Number2Value)
        Me.GroupBox1.Controls.Add(Me.bNumValue)
        Me.GroupBox1.Controls.Add(Me.SpChar22)
        Me.GroupBox1.Controls.Add(Me.Number1Value)
        Me.GroupBox1.Controls.Add(Me.vNumValue)
        Me.GroupBox1.Controls.Add(Me.SpChar21)
        Me.GroupBox1.Controls.Add(Me.m2NumValue)
        Me.GroupBox1.Controls.Add(Me.cNumValue)
        Me.GroupBox1.Controls.Add(Me.n2NumValue)
        Me.GroupBox1.Controls.Add(Me.xNumValue)
        Me.GroupBox1.Controls.Add(Me.b2NumValue)
        Me.GroupBox1.Controls.Add(Me.zNumValue)
        Me.GroupBox1.Controls.Add(Me.SpChar20)
        Me.GroupBox1.Controls.Add(Me.v2NumValue)
        Me.GroupBox1.Controls.Add(Me.lNumValue)
        Me.GroupBox1.Controls.Add(Me.c2NumValue)
        Me.GroupBox1.Controls.Add(Me.kNumValue)
        Me.GroupBox1.Controls.Add(Me.SpChar16)
        Me.GroupBox1.Controls.Add(Me.x2NumValue)
        Me.GroupBox1.Controls.Add(Me.jNumValue)
        Me.GroupBox1.Controls.Add(Me.SpChar15)
        Me.GroupBox1.Controls.Add(Me.z2NumValue)
        Me.GroupBox1.Controls.Add(Me.hNumValue)
        Me.GroupBox1.Controls.Add(Me.SpChar14)
        Me.GroupBox1.Controls.Add(Me.l2NumValue)
        Me.GroupBox1.Controls.Add(Me.gNumValue)
        Me.GroupBox1.Controls.Add(Me.SpChar13)
        Me.GroupBox1.Controls.Add(Me.k2NumValue)
        Me.GroupBox1.Controls.Add(Me.fNumValue)
        Me.GroupBox1.Controls.Add(Me.SpChar12)
        Me.GroupBox1.Controls.Add(Me.j2NumValue)
        Me.GroupBox1.Controls.Add(Me.dNumValue)
        Me.GroupBox1.Controls.Add(Me.SpChar11)
        Me.GroupBox1.Controls.Add(Me.h2NumValue)
        Me.GroupBox1.Controls.Add(Me.sNumValue)
        Me.GroupBox1.Controls.Add(Me.SpChar10)
        Me.GroupBox1.Controls.Add(Me.g2NumValue)
        Me.GroupBox1.Controls.Add(Me.aNumValue)
        Me.GroupBox1.Controls.Add(Me.SpChar9)
        Me.GroupBox1.Controls.Add(Me.f2NumValue)
        Me.GroupBox1.Controls.Add(Me.pNumValue)
        Me.GroupBox1.Controls.Add(Me.SpChar7)
        Me.GroupBox1.Controls.Add(Me.d2NumValue)
        Me.GroupBox1.Controls.Add(Me.oNumValue)
        Me.GroupBox1.Controls.Add(Me.SpChar6)
        Me.GroupBox1.Controls.Add(Me.s2NumValue)
        Me.GroupBox1.Controls.Add(Me.iNumValue)
        Me.GroupBox1.Controls.Add(Me.SpChar5)
        Me.GroupBox1.Controls.Add(Me.a2NumValue)
        Me.GroupBox1.Controls.Add(Me.uNumValue)
        Me.GroupBox1.Controls.Add(Me.SpChar4)
        Me.GroupBox1.Controls.Add(Me.p2NumValue)
        Me.GroupBox1.Controls.Add(Me.yNumValue)
        Me.GroupBox1.Controls.Add(Me.SpChar3)
        Me.GroupBox1.Controls.Add(Me.o2NumValue)
        Me.GroupBox1.Controls.Add(Me.tNumValue)
        Me.GroupBox1.Controls.Add(Me.SpChar2)
        Me.GroupBox1.Controls.Add(Me.i2NumValue)
        Me.GroupBox1.Controls.Add(Me.rNumValue)
        Me.GroupBox1.Controls.Add(Me.SpChar01)
        Me.GroupBox1.Controls.Add(Me.u2NumValue)
        Me.GroupBox1.Controls.Add(Me.eNumValue)
        Me.GroupBox1.Controls.Add(Me.Number0Value)
        Me.GroupBox1.Controls.Add(Me.y2NumValue)
        Me.GroupBox1.Controls.Add(Me.wNumValue)
        Me.GroupBox1.Controls.Add(Me.Number9Value)
        Me.GroupBox1.Controls.Add(Me.t2NumValue)
        Me.GroupBox1.Controls.Add(Me.qNumValue)
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Font = New System.Drawing.Font("Consolas", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 376)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(366, 692)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "1st Algorithm Keys "
        Me.GroupBox1.Visible = False
        '
        'SpChar29
        '
        Me.SpChar29.Location = New System.Drawing.Point(284, 604)
        Me.SpChar29.MaxLength = 6
        Me.SpChar29.Name = "SpChar29"
        Me.SpChar29.Size = New System.Drawing.Size(51, 23)
        Me.SpChar29.TabIndex = 203
        '
        'SpChar28
        '
        Me.SpChar28.Location = New System.Drawing.Point(206, 429)
        Me.SpChar28.MaxLength = 6
        Me.SpChar28.Name = "SpChar28"
        Me.SpChar28.Size = New System.Drawing.Size(51, 23)
        Me.SpChar28.TabIndex = 201
        '
        'SpChar19
        '
        Me.SpChar19.Location = New System.Drawing.Point(284, 575)
        Me.SpChar19.MaxLength = 6
        Me.SpChar19.Name = "SpChar19"
        Me.SpChar19.Size = New System.Drawing.Size(51, 23)
        Me.SpChar19.TabIndex = 196
        '
        'SpChar18
        '
        Me.SpChar18.Location = New System.Drawing.Point(284, 546)
        Me.SpChar18.MaxLength = 6
        Me.SpChar18.Name = "SpChar18"
        Me.SpChar18.Size = New System.Drawing.Size(51, 23)
        Me.SpChar18.TabIndex = 195
        '
        'SpChar17
        '
        Me.SpChar17.Location = New System.Drawing.Point(284, 517)
        Me.SpChar17.MaxLength = 6
        Me.SpChar17.Name = "SpChar17"
        Me.SpChar17.Size = New System.Drawing.Size(51, 23)
        Me.SpChar17.TabIndex = 194
        '
        'SpaceNumValue
        '
        Me.SpaceNumValue.Location = New System.Drawing.Point(123, 458)
        Me.SpaceNumValue.MaxLength = 6
        Me.SpaceNumValue.Name = "SpaceNumValue"
        Me.SpaceNumValue.Size = New System.Drawing.Size(51, 23)
        Me.SpaceNumValue.TabIndex = 192
        '
        'SpChar27
        '
        Me.SpChar27.Location = New System.Drawing.Point(205, 605)
        Me.SpChar27.MaxLength = 6
        Me.SpChar27.Name = "SpChar27"
        Me.SpChar27.Size = New System.Drawing.Size(51, 23)
        Me.SpChar27.TabIndex = 180
        '
        'Number8Value
        '
        Me.Number8Value.Location = New System.Drawing.Point(124, 429)
        Me.Number8Value.MaxLength = 6
        Me.Number8Value.Name = "Number8Value"
        Me.Number8Value.Size = New System.Drawing.Size(51, 23)
        Me.Number8Value.TabIndex = 178
        '
        'r2NumValue
        '
        Me.r2NumValue.Location = New System.Drawing.Point(41, 429)
        Me.r2NumValue.MaxLength = 6
        Me.r2NumValue.Name = "r2NumValue"
        Me.r2NumValue.Size = New System.Drawing.Size(51, 23)
        Me.r2NumValue.TabIndex = 176
        '
        'SpChar26
        '
        Me.SpChar26.Location = New System.Drawing.Point(123, 661)
        Me.SpChar26.MaxLength = 6
        Me.SpChar26.Name = "SpChar26"
        Me.SpChar26.Size = New System.Drawing.Size(51, 23)
        Me.SpChar26.TabIndex = 174
        '
        'Number7Value
        '
        Me.Number7Value.Location = New System.Drawing.Point(284, 632)
        Me.Number7Value.MaxLength = 6
        Me.Number7Value.Name = "Number7Value"
        Me.Number7Value.Size = New System.Drawing.Size(51, 23)
        Me.Number7Value.TabIndex = 172
        '
        'e2NumValue
        '
        Me.e2NumValue.Location = New System.Drawing.Point(285, 255)
        Me.e2NumValue.MaxLength = 6
        Me.e2NumValue.Name = "e2NumValue"
        Me.e2NumValue.Size = New System.Drawing.Size(51, 23)
        Me.e2NumValue.TabIndex = 170
        '
        'SpChar25
        '
        Me.SpChar25.Location = New System.Drawing.Point(123, 632)
        Me.SpChar25.MaxLength = 6
        Me.SpChar25.Name = "SpChar25"
        Me.SpChar25.Size = New System.Drawing.Size(51, 23)
        Me.SpChar25.TabIndex = 168
        '
        'Number6Value
        '
        Me.Number6Value.Location = New System.Drawing.Point(41, 661)
        Me.Number6Value.MaxLength = 6
        Me.Number6Value.Name = "Number6Value"
        Me.Number6Value.Size = New System.Drawing.Size(51, 23)
        Me.Number6Value.TabIndex = 166
        '
        'w2NumValue
        '
        Me.w2NumValue.Location = New System.Drawing.Point(285, 226)
        Me.w2NumValue.MaxLength = 6
        Me.w2NumValue.Name = "w2NumValue"
        Me.w2NumValue.Size = New System.Drawing.Size(51, 23)
        Me.w2NumValue.TabIndex = 164
        '
        'SpChar24
        '
        Me.SpChar24.Location = New System.Drawing.Point(123, 603)
        Me.SpChar24.MaxLength = 6
        Me.SpChar24.Name = "SpChar24"
        Me.SpChar24.Size = New System.Drawing.Size(51, 23)
        Me.SpChar24.TabIndex = 162
        '
        'Number5Value
        '
        Me.Number5Value.Location = New System.Drawing.Point(41, 632)
        Me.Number5Value.MaxLength = 6
        Me.Number5Value.Name = "Number5Value"
        Me.Number5Value.Size = New System.Drawing.Size(51, 23)
        Me.Number5Value.TabIndex = 160
        '
        'q2NumValue
        '
        Me.q2NumValue.Location = New System.Drawing.Point(285, 197)
        Me.q2NumValue.MaxLength = 6
        Me.q2NumValue.Name = "q2NumValue"
        Me.q2NumValue.Size = New System.Drawing.Size(51, 23)
        Me.q2NumValue.TabIndex = 158
        '
        'Number4Value
        '
        Me.Number4Value.Location = New System.Drawing.Point(41, 603)
        Me.Number4Value.MaxLength = 6
        Me.Number4Value.Name = "Number4Value"
        Me.Number4Value.Size = New System.Drawing.Size(51, 23)
        Me.Number4Value.TabIndex = 154
        '
        'mNumValue
        '
        Me.mNumValue.Location = New System.Drawing.Point(285, 168)
        Me.mNumValue.MaxLength = 6
        Me.mNumValue.Name = "mNumValue"
        Me.mNumValue.Size = New System.Drawing.Size(51, 23)
        Me.mNumValue.TabIndex = 152
        '
        'Number3Value
        '
        Me.Number3Value.Location = New System.Drawing.Point(41, 574)
        Me.Number3Value.MaxLength = 6
        Me.Number3Value.Name = "Number3Value"
        Me.Number3Value.Size = New System.Drawing.Size(51, 23)
        Me.Number3Value.TabIndex = 148
        '
        'nNumValue
        '
        Me.nNumValue.Location = New System.Drawing.Point(285, 139)
        Me.nNumValue.MaxLength = 6
        Me.nNumValue.Name = "nNumValue"
        Me.nNumValue.Size = New System.Drawing.Size(51, 23)
        Me.nNumValue.TabIndex = 146
        '
        'SpChar23
        '
        Me.SpChar23.Location = New System.Drawing.Point(123, 575)
        Me.SpChar23.MaxLength = 6
        Me.SpChar23.Name = "SpChar23"
        Me.SpChar23.Size = New System.Drawing.Size(51, 23)
        Me.SpChar23.TabIndex = 144
        '
        'Number2Value
        '
        Me.Number2Value.Location = New System.Drawing.Point(41, 545)
        Me.Number2Value.MaxLength = 6
        Me.Number2Value.Name = "Number2Value"
        Me.Number2Value.Size = New System.Drawing.Size(51, 23)
        Me.Number2Value.TabIndex = 142
        '
        'bNumValue
        '
        Me.bNumValue.Location = New System.Drawing.Point(285, 110)
        Me.bNumValue.MaxLength = 6
        Me.bNumValue.Name = "bNumValue"
        Me.bNumValue.Size = New System.Drawing.Size(51, 23)
        Me.bNumValue.TabIndex = 140
        '
        'SpChar22
        '
        Me.SpChar22.Location = New System.Drawing.Point(123, 546)
        Me.SpChar22.MaxLength = 6
        Me.SpChar22.Name = "SpChar22"
        Me.SpChar22.Size = New System.Drawing.Size(51, 23)
        Me.SpChar22.TabIndex = 138
        '
        'Number1Value
        '
        Me.Number1Value.Location = New System.Drawing.Point(41, 516)
        Me.Number1Value.MaxLength = 6
        Me.Number1Value.Name = "Number1Value"
        Me.Number1Value.Size = New System.Drawing.Size(51, 23)
        Me.Number1Value.TabIndex = 136
        '
        'vNumValue
        '
        Me.vNumValue.Location = New System.Drawing.Point(285, 81)
        Me.vNumValue.MaxLength = 6
        Me.vNumValue.Name = "vNumValue"
        Me.vNumValue.Size = New System.Drawing.Size(51, 23)
        Me.vNumValue.TabIndex = 134
        '
        'SpChar21
        '
        Me.SpChar21.Location = New System.Drawing.Point(123, 517)
        Me.SpChar21.MaxLength = 6
        Me.SpChar21.Name = "SpChar21"
        Me.SpChar21.Size = New System.Drawing.Size(51, 23)
        Me.SpChar21.TabIndex = 132
        '
        'm2NumValue
        '
        Me.m2NumValue.Location = New System.Drawing.Point(41, 487)
        Me.m2NumValue.MaxLength = 6
        Me.m2NumValue.Name = "m2NumValue"
        Me.m2NumValue.Size = New System.Drawing.Size(51, 23)
        Me.m2NumValue.TabIndex = 130
        '
        'cNumValue
        '
        Me.cNumValue.Location = New System.Drawing.Point(285, 52)
        Me.cNumValue.MaxLength = 6
        Me.cNumValue.Name = "cNumValue"
        Me.cNumValue.Size = New System.Drawing.Size(51, 23)
        Me.cNumValue.TabIndex = 128
        '
        'n2NumValue
        '
        Me.n2NumValue.Location = New System.Drawing.Point(41, 458)
        Me.n2NumValue.MaxLength = 6
        Me.n2NumValue.Name = "n2NumValue"
        Me.n2NumValue.Size = New System.Drawing.Size(51, 23)
        Me.n2NumValue.TabIndex = 124
        '
        'xNumValue
        '
        Me.xNumValue.Location = New System.Drawing.Point(285, 23)
        Me.xNumValue.MaxLength = 6
        Me.xNumValue.Name = "xNumValue"
        Me.xNumValue.Size = New System.Drawing.Size(51, 23)
        Me.xNumValue.TabIndex = 122
        '
        'b2NumValue
        '
        Me.b2NumValue.Location = New System.Drawing.Point(205, 574)
        Me.b2NumValue.MaxLength = 6
        Me.b2NumValue.Name = "b2NumValue"
        Me.b2NumValue.Size = New System.Drawing.Size(51, 23)
        Me.b2NumValue.TabIndex = 118
        '
        'zNumValue
        '
        Me.zNumValue.Location = New System.Drawing.Point(285, 428)
        Me.zNumValue.MaxLength = 6
        Me.zNumValue.Name = "zNumValue"
        Me.zNumValue.Size = New System.Drawing.Size(51, 23)
        Me.zNumValue.TabIndex = 116
        '
        'SpChar20
        '
        Me.SpChar20.Location = New System.Drawing.Point(123, 487)
        Me.SpChar20.MaxLength = 6
        Me.SpChar20.Name = "SpChar20"
        Me.SpChar20.Size = New System.Drawing.Size(51, 23)
        Me.SpChar20.TabIndex = 114
        '
        'v2NumValue
        '
        Me.v2NumValue.Location = New System.Drawing.Point(205, 545)
        Me.v2NumValue.MaxLength = 6
        Me.v2NumValue.Name = "v2NumValue"
        Me.v2NumValue.Size = New System.Drawing.Size(51, 23)
        Me.v2NumValue.TabIndex = 112
        '
        'lNumValue
        '
        Me.lNumValue.Location = New System.Drawing.Point(285, 399)
        Me.lNumValue.MaxLength = 6
        Me.lNumValue.Name = "lNumValue"
        Me.lNumValue.Size = New System.Drawing.Size(51, 23)
        Me.lNumValue.TabIndex = 110
        '
        'c2NumValue
        '
        Me.c2NumValue.Location = New System.Drawing.Point(205, 516)
        Me.c2NumValue.MaxLength = 6
        Me.c2NumValue.Name = "c2NumValue"
        Me.c2NumValue.Size = New System.Drawing.Size(51, 23)
        Me.c2NumValue.TabIndex = 106
        '
        'kNumValue
        '
        Me.kNumValue.Location = New System.Drawing.Point(285, 370)
        Me.kNumValue.MaxLength = 6
        Me.kNumValue.Name = "kNumValue"
        Me.kNumValue.Size = New System.Drawing.Size(51, 23)
        Me.kNumValue.TabIndex = 104
        '
        'SpChar16
        '
        Me.SpChar16.Location = New System.Drawing.Point(284, 487)
        Me.SpChar16.MaxLength = 6
        Me.SpChar16.Name = "SpChar16"
        Me.SpChar16.Size = New System.Drawing.Size(51, 23)
        Me.SpChar16.TabIndex = 102
        '
        'x2NumValue
        '
        Me.x2NumValue.Location = New System.Drawing.Point(205, 487)
        Me.x2NumValue.MaxLength = 6
        Me.x2NumValue.Name = "x2NumValue"
        Me.x2NumValue.Size = New System.Drawing.Size(51, 23)
        Me.x2NumValue.TabIndex = 100
        '
        'jNumValue
        '
        Me.jNumValue.Location = New System.Drawing.Point(285, 341)
        Me.jNumValue.MaxLength = 6
        Me.jNumValue.Name = "jNumValue"
        Me.jNumValue.Size = New System.Drawing.Size(51, 23)
        Me.jNumValue.TabIndex = 98
        '
        'SpChar15
        '
        Me.SpChar15.Location = New System.Drawing.Point(284, 458)
        Me.SpChar15.MaxLength = 6
        Me.SpChar15.Name = "SpChar15"
        Me.SpChar15.Size = New System.Drawing.Size(51, 23)
        Me.SpChar15.TabIndex = 96
        '
        'z2NumValue
        '
        Me.z2NumValue.Location = New System.Drawing.Point(205, 458)
        Me.z2NumValue.MaxLength = 6
        Me.z2NumValue.Name = "z2NumValue"
        Me.z2NumValue.Size = New System.Drawing.Size(51, 23)
        Me.z2NumValue.TabIndex = 94
        '
        'hNumValue
        '
        Me.hNumValue.Location = New System.Drawing.Point(285, 312)
        Me.hNumValue.MaxLength = 6
        Me.hNumValue.Name = "hNumValue"
        Me.hNumValue.Size = New System.Drawing.Size(51, 23)
        Me.hNumValue.TabIndex = 92
        '
        'SpChar14
        '
        Me.SpChar14.Location = New System.Drawing.Point(205, 633)
        Me.SpChar14.MaxLength = 6
        Me.SpChar14.Name = "SpChar14"
        Me.SpChar14.Size = New System.Drawing.Size(51, 23)
        Me.SpChar14.TabIndex = 90
        '
        'l2NumValue
        '
        Me.l2NumValue.Location = New System.Drawing.Point(205, 664)
        Me.l2NumValue.MaxLength = 6
        Me.l2NumValue.Name = "l2NumValue"
        Me.l2NumValue.Size = New System.Drawing.Size(51, 23)
        Me.l2NumValue.TabIndex = 88
        '
        'gNumValue
        '
        Me.gNumValue.Location = New System.Drawing.Point(285, 283)
        Me.gNumValue.MaxLength = 6
        Me.gNumValue.Name = "gNumValue"
        Me.gNumValue.Size = New System.Drawing.Size(51, 23)
        Me.gNumValue.TabIndex = 86
        '
        'SpChar13
        '
        Me.SpChar13.Location = New System.Drawing.Point(206, 399)
        Me.SpChar13.MaxLength = 6
        Me.SpChar13.Name = "SpChar13"
        Me.SpChar13.Size = New System.Drawing.Size(51, 23)
        Me.SpChar13.TabIndex = 84
        '
        'k2NumValue
        '
        Me.k2NumValue.Location = New System.Drawing.Point(124, 399)
        Me.k2NumValue.MaxLength = 6
        Me.k2NumValue.Name = "k2NumValue"
        Me.k2NumValue.Size = New System.Drawing.Size(51, 23)
        Me.k2NumValue.TabIndex = 82
        '
        'fNumValue
        '
        Me.fNumValue.Location = New System.Drawing.Point(41, 399)
        Me.fNumValue.MaxLength = 6
        Me.fNumValue.Name = "fNumValue"
        Me.fNumValue.Size = New System.Drawing.Size(51, 23)
        Me.fNumValue.TabIndex = 80
        '
        'SpChar12
        '
        Me.SpChar12.Location = New System.Drawing.Point(206, 370)
        Me.SpChar12.MaxLength = 6
        Me.SpChar12.Name = "SpChar12"
        Me.SpChar12.Size = New System.Drawing.Size(51, 23)
        Me.SpChar12.TabIndex = 78
        '
        'j2NumValue
        '
        Me.j2NumValue.Location = New System.Drawing.Point(124, 370)
        Me.j2NumValue.MaxLength = 6
        Me.j2NumValue.Name = "j2NumValue"
        Me.j2NumValue.Size = New System.Drawing.Size(51, 23)
        Me.j2NumValue.TabIndex = 76
        '
        'dNumValue
        '
        Me.dNumValue.Location = New System.Drawing.Point(41, 370)
        Me.dNumValue.MaxLength = 6
        Me.dNumValue.Name = "dNumValue"
        Me.dNumValue.Size = New System.Drawing.Size(51, 23)
        Me.dNumValue.TabIndex = 74
        '
        'SpChar11
        '
        Me.SpChar11.Location = New System.Drawing.Point(206, 341)
        Me.SpChar11.MaxLength = 6
        Me.SpChar11.Name = "SpChar11"
        Me.SpChar11.Size = New System.Drawing.Size(51, 23)
        Me.SpChar11.TabIndex = 72
        '
        'h2NumValue
        '
        Me.h2NumValue.Location = New System.Drawing.Point(124, 341)
        Me.h2NumValue.MaxLength = 6
        Me.h2NumValue.Name = "h2NumValue"
        Me.h2NumValue.Size = New System.Drawing.Size(51, 23)
        Me.h2NumValue.TabIndex = 70
        '
        'sNumValue
        '
        Me.sNumValue.Location = New System.Drawing.Point(41, 341)
        Me.sNumValue.MaxLength = 6
        Me.sNumValue.Name = "sNumValue"
        Me.sNumValue.Size = New System.Drawing.Size(51, 23)
        Me.sNumValue.TabIndex = 68
        '
        'SpChar10
        '
        Me.SpChar10.Location = New System.Drawing.Point(206, 312)
        Me.SpChar10.MaxLength = 6
        Me.SpChar10.Name = "SpChar10"
        Me.SpChar10.Size = New System.Drawing.Size(51, 23)
        Me.SpChar10.TabIndex = 66
        '
        'g2NumValue
        '
        Me.g2NumValue.Location = New System.Drawing.Point(124, 312)
        Me.g2NumValue.MaxLength = 6
        Me.g2NumValue.Name = "g2NumValue"
        Me.g2NumValue.Size = New System.Drawing.Size(51, 23)
        Me.g2NumValue.TabIndex = 64
        '
        'aNumValue
        '
        Me.aNumValue.Location = New System.Drawing.Point(41, 312)
        Me.aNumValue.MaxLength = 6
        Me.aNumValue.Name = "aNumValue"
        Me.aNumValue.Size = New System.Drawing.Size(51, 23)
        Me.aNumValue.TabIndex = 62
        '
        'SpChar9
        '
        Me.SpChar9.Location = New System.Drawing.Point(206, 283)
        Me.SpChar9.MaxLength = 6
        Me.SpChar9.Name = "SpChar9"
        Me.SpChar9.Size = New System.Drawing.Size(51, 23)
        Me.SpChar9.TabIndex = 60
        '
        'f2NumValue
        '
        Me.f2NumValue.Location = New System.Drawing.Point(124, 283)
        Me.f2NumValue.MaxLength = 6
        Me.f2NumValue.Name = "f2NumValue"
        Me.f2NumValue.Size = New System.Drawing.Size(51, 23)
        Me.f2NumValue.TabIndex = 58
        '
        'pNumValue
        '
        Me.pNumValue.Location = New System.Drawing.Point(41, 283)
        Me.pNumValue.MaxLength = 6
        Me.pNumValue.Name = "pNumValue"
        Me.pNumValue.Size = New System.Drawing.Size(51, 23)
        Me.pNumValue.TabIndex = 56
        '
        'SpChar7
        '
        Me.SpChar7.Location = New System.Drawing.Point(206, 254)
        Me.SpChar7.MaxLength = 6
        Me.SpChar7.Name = "SpChar7"
        Me.SpChar7.Size = New System.Drawing.Size(51, 23)
        Me.SpChar7.TabIndex = 54
        '
        'd2NumValue
        '
        Me.d2NumValue.Location = New System.Drawing.Point(124, 254)
        Me.d2NumValue.MaxLength = 6
        Me.d2NumValue.Name = "d2NumValue"
        Me.d2NumValue.Size = New System.Drawing.Size(51, 23)
        Me.d2NumValue.TabIndex = 52
        '
        'oNumValue
        '
        Me.oNumValue.Location = New System.Drawing.Point(41, 254)
        Me.oNumValue.MaxLength = 6
        Me.oNumValue.Name = "oNumValue"
        Me.oNumValue.Size = New System.Drawing.Size(51, 23)
        Me.oNumValue.TabIndex = 50
        '
        'SpChar6
        '
        Me.SpChar6.Location = New System.Drawing.Point(206, 225)
        Me.SpChar6.MaxLength = 6
        Me.SpChar6.Name = "SpChar6"
        Me.SpChar6.Size = New System.Drawing.Size(51, 23)
        Me.SpChar6.TabIndex = 48
        '
        's2NumValue
        '
        Me.s2NumValue.Location = New System.Drawing.Point(124, 225)
        Me.s2NumValue.MaxLength = 6
        Me.s2NumValue.Name = "s2NumValue"
        Me.s2NumValue.Size = New System.Drawing.Size(51, 23)
        Me.s2NumValue.TabIndex = 46
        '
        'iNumValue
        '
        Me.iNumValue.Location = New System.Drawing.Point(41, 225)
        Me.iNumValue.MaxLength = 6
        Me.iNumValue.Name = "iNumValue"
        Me.iNumValue.Size = New System.Drawing.Size(51, 23)
        Me.iNumValue.TabIndex = 44
        '
        'SpChar5
        '
        Me.SpChar5.Location = New System.Drawing.Point(206, 196)
        Me.SpChar5.MaxLength = 6
        Me.SpChar5.Name = "SpChar5"
        Me.SpChar5.Size = New System.Drawing.Size(51, 23)
        Me.SpChar5.TabIndex = 42
        '
        'a2NumValue
        '
        Me.a2NumValue.Location = New System.Drawing.Point(124, 196)
        Me.a2NumValue.MaxLength = 6
        Me.a2NumValue.Name = "a2NumValue"
        Me.a2NumValue.Size = New System.Drawing.Size(51, 23)
        Me.a2NumValue.TabIndex = 40
        '
        'uNumValue
        '
        Me.uNumValue.Location = New System.Drawing.Point(41, 196)
        Me.uNumValue.MaxLength = 6
        Me.uNumValue.Name = "uNumValue"
        Me.uNumValue.Size = New System.Drawing.Size(51, 23)
        Me.uNumValue.TabIndex = 38
        '
        'SpChar4
        '
        Me.SpChar4.Location = New System.Drawing.Point(206, 167)
        Me.SpChar4.MaxLength = 6
        Me.SpChar4.Name = "SpChar4"
        Me.SpChar4.Size = New System.Drawing.Size(51, 23)
        Me.SpChar4.TabIndex = 36
        '
        'p2NumValue
        '
        Me.p2NumValue.Location = New System.Drawing.Point(124, 167)
        Me.p2NumValue.MaxLength = 6
        Me.p2NumValue.Name = "p2NumValue"
        Me.p2NumValue.Size = New System.Drawing.Size(51, 23)
        Me.p2NumValue.TabIndex = 34
        '
        'yNumValue
        '
        Me.yNumValue.Location = New System.Drawing.Point(41, 167)
        Me.yNumValue.MaxLength = 6
        Me.yNumValue.Name = "yNumValue"
        Me.yNumValue.Size = New System.Drawing.Size(51, 23)
        Me.yNumValue.TabIndex = 32
        '
        'SpChar3
        '
        Me.SpChar3.Location = New System.Drawing.Point(206, 138)
        Me.SpChar3.MaxLength = 6
        Me.SpChar3.Name = "SpChar3"
        Me.SpChar3.Size = New System.Drawing.Size(51, 23)
        Me.SpChar3.TabIndex = 30
        '
        'o2NumValue
        '
        Me.o2NumValue.Location = New System.Drawing.Point(124, 138)
        Me.o2NumValue.MaxLength = 6
        Me.o2NumValue.Name = "o2NumValue"
        Me.o2NumValue.Size = New System.Drawing.Size(51, 23)
        Me.o2NumValue.TabIndex = 28
        '
        'tNumValue
        '
        Me.tNumValue.Location = New System.Drawing.Point(41, 138)
        Me.tNumValue.MaxLength = 6
        Me.tNumValue.Name = "tNumValue"
        Me.tNumValue.Size = New System.Drawing.Size(51, 23)
        Me.tNumValue.TabIndex = 26
        '
        'SpChar2
        '
        Me.SpChar2.Location = New System.Drawing.Point(206, 109)
        Me.SpChar2.MaxLength = 6
        Me.SpChar2.Name = "SpChar2"
        Me.SpChar2.Size = New System.Drawing.Size(51, 23)
        Me.SpChar2.TabIndex = 24
        '
        'i2NumValue
        '
        Me.i2NumValue.Location = New System.Drawing.Point(124, 109)
        Me.i2NumValue.MaxLength = 6
        Me.i2NumValue.Name = "i2NumValue"
        Me.i2NumValue.Size = New System.Drawing.Size(51, 23)
        Me.i2NumValue.TabIndex = 22
        '
        'rNumValue
        '
        Me.rNumValue.Location = New System.Drawing.Point(41, 109)
        Me.rNumValue.MaxLength = 6
        Me.rNumValue.Name = "rNumValue"
        Me.rNumValue.Size = New System.Drawing.Size(51, 23)
        Me.rNumValue.TabIndex = 20
        '
        'SpChar01
        '
        Me.SpChar01.Location = New System.Drawing.Point(206, 80)
        Me.SpChar01.MaxLength = 6
        Me.SpChar01.Name = "SpChar01"
        Me.SpChar01.Size = New System.Drawing.Size(51, 23)
        Me.SpChar01.TabIndex = 18
        '
        'u2NumValue
        '
        Me.u2NumValue.Location = New System.Drawing.Point(124, 80)
        Me.u2NumValue.MaxLength = 6
        Me.u2NumValue.Name = "u2NumValue"
        Me.u2NumValue.Size = New System.Drawing.Size(51, 23)
        Me.u2NumValue.TabIndex = 16
        '
        'eNumValue
        '
        Me.eNumValue.Location = New System.Drawing.Point(41, 80)
        Me.eNumValue.MaxLength = 6
        Me.eNumValue.Name = "eNumValue"
        Me.eNumValue.Size = New System.Drawing.Size(51, 23)
        Me.eNumValue.TabIndex = 14
        '
        'Number0Value
        '
        Me.Number0Value.Location = New System.Drawing.Point(206, 51)
        Me.Number0Value.MaxLength = 6
        Me.Number0Value.Name = "Number0Value"
        Me.Number0Value.Size = New System.Drawing.Size(51, 23)
        Me.Number0Value.TabIndex = 12
        '
        'y2NumValue
        '
        Me.y2NumValue.Location = New System.Drawing.Point(124, 51)
        Me.y2NumValue.MaxLength = 6
        Me.y2NumValue.Name = "y2NumValue"
        Me.y2NumValue.Size = New System.Drawing.Size(51, 23)
        Me.y2NumValue.TabIndex = 10
        '
        'wNumValue
        '
        Me.wNumValue.Location = New System.Drawing.Point(41, 51)
        Me.wNumValue.MaxLength = 6
        Me.wNumValue.Name = "wNumValue"
        Me.wNumValue.Size = New System.Drawing.Size(51, 23)
        Me.wNumValue.TabIndex = 8
        '
        'Number9Value
        '
        Me.Number9Value.Location = New System.Drawing.Point(206, 22)
        Me.Number9Value.MaxLength = 6
        Me.Number9Value.Name = "Number9Value"
        Me.Number9Value.Size = New System.Drawing.Size(51, 23)
        Me.Number9Value.TabIndex = 6
        '
        't2NumValue
        '
        Me.t2NumValue.Location = New System.Drawing.Point(124, 22)
        Me.t2NumValue.MaxLength = 6
        Me.t2NumValue.Name = "t2NumValue"
        Me.t2NumValue.Size = New System.Drawing.Size(51, 23)
        Me.t2NumValue.TabIndex = 4
        '
        'qNumValue
        '
        Me.qNumValue.Location = New System.Drawing.Point(41, 22)
        Me.qNumValue.MaxLength = 6
        Me.qNumValue.Name = "qNumValue"
        Me.qNumValue.Size = New System.Drawing.Size(51, 23)
        Me.qNumValue.TabIndex = 2
        '
        'SaveAlgorithm
        '
        Me.SaveAlgorithm.BackColor = System.Drawing.Color.Transparent
        Me.SaveAlgorithm.BackgroundImage = My.Resources.Resources.Button12
        Me.SaveAlgorithm.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SaveAlgorithm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveAlgorithm.FlatAppearance.BorderSize = 0
        Me.SaveAlgorithm.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.SaveAlgorithm.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.SaveAlgorithm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveAlgorithm.Font = New System.Drawing.Font("Consolas", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SaveAlgorithm.ForeColor = System.Drawing.Color.PaleTurquoise
        Me.SaveAlgorithm.Location = New System.Drawing.Point(321, 6)
        Me.SaveAlgorithm.Name = "SaveAlgorithm"
        Me.SaveAlgorithm.Size = New System.Drawing.Size(119, 28)
        Me.SaveAlgorithm.TabIndex = 5
        Me.SaveAlgorithm.Text = "Save Algorithm"
        Me.SaveAlgorithm.UseVisualStyleBackColor = False
        '
        'AboutPanel
        '
        Me.AboutPanel.BackColor = System.Drawing.Color.Transparent
        Me.AboutPanel.Controls.Add(Me.Label4)
        Me.AboutPanel.Controls.Add(Me.DonateLink)
        Me.AboutPanel.Controls.Add(Me.Label96)
        Me.AboutPanel.Controls.Add(Me.Label95)
        Me.AboutPanel.Controls.Add(Me.Label94)
        Me.AboutPanel.Controls.Add(Me.PictureBox1)
        Me.AboutPanel.ForeColor = System.Drawing.Color.White
        Me.AboutPanel.Location = New System.Drawing.Point(147, 23)
        Me.AboutPanel.Name = "AboutPanel"
        Me.AboutPanel.Size = New System.Drawing.Size(584, 397)
        Me.AboutPanel.TabIndex = 21
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Consolas", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(68, 358)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(337, 13)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "This will help me build better programs for the future!"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DonateLink
        '
        Me.DonateLink.AutoSize = True
        Me.DonateLink.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DonateLink.LinkColor = System.Drawing.Color.White
        Me.DonateLink.Location = New System.Drawing.Point(28, 330)
        Me.DonateLink.Name = "DonateLink"
        Me.DonateLink.Size = New System.Drawing.Size(435, 13)
        Me.DonateLink.TabIndex = 4
        Me.DonateLink.TabStop = True
        Me.DonateLink.Text = "Click here to Donate money. Send to jfairweather@mail.example (PayPal)"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(398, 62)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(181, 208)
        Me.Label96.TabIndex = 3
        Me.Label96.Text = resources.GetString("Label96.Text")
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Consolas", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label95.Location = New System.Drawing.Point(9, 95)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(385, 195)
        Me.Label95.TabIndex = 2
        Me.Label95.Text = resources.GetString("Label95.Text")
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Consolas", 15.75!)
        Me.Label94.ForeColor = System.Drawing.Color.Yellow
        Me.Label94.Location = New System.Drawing.Point(87, 36)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(274, 24)
        Me.Label94.TabIndex = 1
        Me.Label94.Text = "About ""Halogen Cipher"""
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.gdfg2d
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(15, 15)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(63, 62)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'DecryptionPanel
        '
        Me.DecryptionPanel.BackColor = System.Drawing.Color.Transparent
        Me.DecryptionPanel.Controls.Add(Me.Label12)
        Me.DecryptionPanel.Controls.Add(Me.Label90)
        Me.DecryptionPanel.Controls.Add(Me.DecryptButton)
        Me.DecryptionPanel.Controls.Add(Me.DecryptedText)
        Me.DecryptionPanel.Controls.Add(Me.EncryptedText)
        Me.DecryptionPanel.Controls.Add(Me.OpenTextFile)
        Me.DecryptionPanel.Location = New System.Drawing.Point(153, 22)
        Me.DecryptionPanel.Name = "DecryptionPanel"
        Me.DecryptionPanel.Size = New System.Drawing.Size(574, 397)
        Me.DecryptionPanel.TabIndex = 18
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI Symbol", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.PaleTurquoise
        Me.Label12.Location = New System.Drawing.Point(8, 183)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(124, 20)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "Decrypted Text"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Segoe UI Symbol", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label90.ForeColor = System.Drawing.Color.PaleTurquoise
        Me.Label90.Location = New System.Drawing.Point(8, 13)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(121, 20)
        Me.Label90.TabIndex = 10
        Me.Label90.Text = "Encrypted Text"
        '
        'DecryptButton
        '
        Me.DecryptButton.BackgroundImage = My.Resources.Resources.Button12
        Me.DecryptButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DecryptButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DecryptButton.FlatAppearance.BorderSize = 0
        Me.DecryptButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.DecryptButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.DecryptButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DecryptButton.Font = New System.Drawing.Font("Segoe UI Symbol", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DecryptButton.Location = New System.Drawing.Point(135, 350)
        Me.DecryptButton.Name = "DecryptButton"
        Me.DecryptButton.Size = New System.Drawing.Size(118, 37)
        Me.DecryptButton.TabIndex = 9
        Me.DecryptButton.Text = "Decrypt"
        Me.DecryptButton.UseVisualStyleBackColor = True
        '
        'DecryptedText
        '
        Me.DecryptedText.BackColor = System.Drawing.Color.FromArgb(CType(CType(3, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.DecryptedText.ForeColor = System.Drawing.Color.Lime
        Me.DecryptedText.Location = New System.Drawing.Point(29, 206)
        Me.DecryptedText.Name = "DecryptedText"
        Me.DecryptedText.ReadOnly = True
        Me.DecryptedText.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.DecryptedText.Size = New System.Drawing.Size(502, 138)
        Me.DecryptedText.TabIndex = 8
        Me.DecryptedText.Text = ""
        '
        'EncryptedText
        '
        Me.EncryptedText.BackColor = System.Drawing.Color.FromArgb(CType(CType(3, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.EncryptedText.ForeColor = System.Drawing.Color.Lime
        Me.EncryptedText.Location = New System.Drawing.Point(29, 35)
        Me.EncryptedText.Name = "EncryptedText"
        Me.EncryptedText.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.EncryptedText.Size = New System.Drawing.Size(502, 131)
        Me.EncryptedText.TabIndex = 7
        Me.EncryptedText.Text = ""
        '
        'OpenFileWindow
        '
        Me.OpenFileWindow.Filter = "Algorithm Keys|*.alke"
        Me.OpenFileWindow.Title = "Load Algorithm Keys"
        '
        'SaveFileWindow
        '
        Me.SaveFileWindow.Filter = "Algorithm Keys|*.alke"
        Me.SaveFileWindow.Title = "Save Algorithm Keys"
        '
        'SaveTextFileDialog
        '
        Me.SaveTextFileDialog.Filter = "Text File|*.txt"
        '
        'OpenTextFileDialog
        '
        Me.OpenTextFileDialog.Filter = "Text File|*.txt"
        '
        'StatusStrip
        '
        Me.StatusStrip.BackColor = System.Drawing.Color.Transparent
        Me.StatusStrip.BackgroundImage = My.Resources.Resources.frame81
        Me.StatusStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MainStatus})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 418)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(730, 22)
        Me.StatusStrip.SizingGrip = False
        Me.StatusStrip.TabIndex = 22
        Me.StatusStrip.Text = "StatusStrip1"
        '
        'MainStatus
        '
        Me.MainStatus.Font = New System.Drawing.Font("Consolas", 8.25!, System.Drawing.FontStyle.Bold)
        Me.MainStatus.ForeColor = System.Drawing.Color.Yellow
        Me.MainStatus.Name = "MainStatus"
        Me.MainStatus.Size = New System.Drawing.Size(175, 17)
        Me.MainStatus.Text = "Program loaded successfully."
        '
        'EncryptionTime
        '
        Me.EncryptionTime.Interval = 1250
        '
        'DecryptionTime
        '
        Me.DecryptionTime.Interval = 1250
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = My.Resources.Resources._414004g61
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox2.Location = New System.Drawing.Point(2, 1)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox2.TabIndex = 24
        Me.PictureBox2.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Square721 BT", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(28, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(114, 16)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Halogen Cipher"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("Square721 BT", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(135, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(74, 14)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "(version 1.1)"
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.DarkSlateGray
        Me.CloseButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Firebrick
        Me.CloseButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.IndianRed
        Me.CloseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseButton.Location = New System.Drawing.Point(706, 0)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(24, 24)
        Me.CloseButton.TabIndex = 27
        Me.CloseButton.Text = "X"
        Me.CloseButton.UseVisualStyleBackColor = False
        '
        'MinimizeButton
        '
        Me.MinimizeButton.BackColor = System.Drawing.Color.DarkSlateGray
        Me.MinimizeButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.MinimizeButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.MinimizeButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MinimizeButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimizeButton.Location = New System.Drawing.Point(683, 0)
        Me.MinimizeButton.Name = "MinimizeButton"
        Me.MinimizeButton.Size = New System.Drawing.Size(24, 24)
        Me.MinimizeButton.TabIndex = 28
        Me.MinimizeButton.Text = "-"
        Me.MinimizeButton.UseVisualStyleBackColor = False
        '
        'Mainwindow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BackgroundImage = My.Resources.Resources.frame11
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(730, 440)
        Me.Controls.Add(Me.MinimizeButton)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.Label93)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.AboutPanel)
        Me.Controls.Add(Me.AlgorithmSettingsPanel)
        Me.Controls.Add(Me.DecryptionPanel)
        Me.Controls.Add(Me.EncryptionPanel)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Mainwindow"
        Me.Text = "Halogen Cipher"
        Me.Panel1.ResumeLayout(False)
        Me.EncryptionPanel.ResumeLayout(False)
        Me.EncryptionPanel.PerformLayout()
        Me.AlgorithmSettingsPanel.ResumeLayout(False)
        Me.AlgorithmSettingsPanel.PerformLayout()
        Me.AlgoBox2.ResumeLayout(False)
        Me.AlgoBox2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.Powerlevel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.AboutPanel.ResumeLayout(False)
        Me.AboutPanel.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DecryptionPanel.ResumeLayout(False)
        Me.DecryptionPanel.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
