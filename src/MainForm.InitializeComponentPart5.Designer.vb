Partial Class MainForm
    Inherits System.Windows.Forms.Form

	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart5()
		Me.ButtonPlay01.FlatAppearance.BorderColor = System.Drawing.Color.Black
		Me.ButtonPlay01.FlatAppearance.BorderSize = 2
		Me.ButtonPlay01.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonPlay01.ForeColor = System.Drawing.Color.Black
		Me.ButtonPlay01.Image = My.Resources.Resources.Play
		Me.ButtonPlay01.Location = New System.Drawing.Point(317, 67)
		Me.ButtonPlay01.Name = "ButtonPlay01"
		Me.ButtonPlay01.Size = New System.Drawing.Size(23, 23)
		Me.ButtonPlay01.TabIndex = 26
		Me.ToolTip1.SetToolTip(Me.ButtonPlay01, "Start or resume from pause.")
		Me.ButtonPlay01.UseVisualStyleBackColor = False
		'
		'PanelPlayer02
		'
		Me.PanelPlayer02.BackColor = System.Drawing.Color.Gainsboro
		Me.PanelPlayer02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PanelPlayer02.Controls.Add(Me.ButtonMetaData02)
		Me.PanelPlayer02.Controls.Add(Me.ButtonLoadFavorite02)
		Me.PanelPlayer02.Controls.Add(Me.PanelTime02)
		Me.PanelPlayer02.Controls.Add(Me.PanelCartEmpty02)
		Me.PanelPlayer02.Controls.Add(Me.ButtonEject02)
		Me.PanelPlayer02.Controls.Add(Me.LabelDeck02)
		Me.PanelPlayer02.Controls.Add(Me.CheckBoxChain02)
		Me.PanelPlayer02.Controls.Add(Me.ButtonLoad02)
		Me.PanelPlayer02.Controls.Add(Me.ButtonStop02)
		Me.PanelPlayer02.Controls.Add(Me.ButtonPause02)
		Me.PanelPlayer02.Controls.Add(Me.ButtonPlay02)
		Me.PanelPlayer02.Dock = System.Windows.Forms.DockStyle.Fill
		Me.PanelPlayer02.Location = New System.Drawing.Point(0, 0)
		Me.PanelPlayer02.Name = "PanelPlayer02"
		Me.PanelPlayer02.Size = New System.Drawing.Size(415, 100)
		Me.PanelPlayer02.TabIndex = 61
		'
		'ButtonMetaData02
		'
		Me.ButtonMetaData02.BackColor = System.Drawing.Color.WhiteSmoke
		Me.ButtonMetaData02.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.ButtonMetaData02.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonMetaData02.Enabled = False
		Me.ButtonMetaData02.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonMetaData02.ForeColor = System.Drawing.Color.Black
		Me.ButtonMetaData02.Location = New System.Drawing.Point(278, 67)
		Me.ButtonMetaData02.Name = "ButtonMetaData02"
		Me.ButtonMetaData02.Size = New System.Drawing.Size(31, 23)
		Me.ButtonMetaData02.TabIndex = 80
		Me.ButtonMetaData02.UseVisualStyleBackColor = False
		'
		'ButtonLoadFavorite02
		'
		Me.ButtonLoadFavorite02.BackColor = System.Drawing.Color.WhiteSmoke
		Me.ButtonLoadFavorite02.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.ButtonLoadFavorite02.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonLoadFavorite02.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonLoadFavorite02.ForeColor = System.Drawing.Color.Black
		Me.ButtonLoadFavorite02.Location = New System.Drawing.Point(140, 67)
		Me.ButtonLoadFavorite02.Name = "ButtonLoadFavorite02"
		Me.ButtonLoadFavorite02.Size = New System.Drawing.Size(86, 23)
		Me.ButtonLoadFavorite02.TabIndex = 79
		Me.ButtonLoadFavorite02.Text = "Load Favorite"
		Me.ToolTip1.SetToolTip(Me.ButtonLoadFavorite02, "Load new audio file from favorite folders.")
		Me.ButtonLoadFavorite02.UseVisualStyleBackColor = False
		'
		'PanelTime02
		'
		Me.PanelTime02.BackColor = System.Drawing.Color.Black
		Me.PanelTime02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PanelTime02.Controls.Add(Me.LabelTimeRemaining02)
		Me.PanelTime02.Controls.Add(Me.LabelTimeElapsed02)
		Me.PanelTime02.Controls.Add(Me.LabelTimeTotal02)
		Me.PanelTime02.Location = New System.Drawing.Point(317, 8)
		Me.PanelTime02.Name = "PanelTime02"
		Me.PanelTime02.Size = New System.Drawing.Size(87, 50)
		Me.PanelTime02.TabIndex = 78
		'
		'ButtonStop02
		'
		Me.ButtonStop02.BackColor = System.Drawing.Color.Red
		Me.ButtonStop02.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonStop02.FlatAppearance.BorderColor = System.Drawing.Color.Black
		Me.ButtonStop02.FlatAppearance.BorderSize = 2
		Me.ButtonStop02.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonStop02.ForeColor = System.Drawing.Color.Black
		Me.ButtonStop02.Image = My.Resources.Resources._Stop
		Me.ButtonStop02.Location = New System.Drawing.Point(381, 67)
		Me.ButtonStop02.Name = "ButtonStop02"
		Me.ButtonStop02.Size = New System.Drawing.Size(23, 23)
		Me.ButtonStop02.TabIndex = 28
		Me.ToolTip1.SetToolTip(Me.ButtonStop02, "Stop playback.")
		Me.ButtonStop02.UseVisualStyleBackColor = False
		'
		'ButtonPause02
		'
		Me.ButtonPause02.BackColor = System.Drawing.Color.Yellow
		Me.ButtonPause02.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonPause02.FlatAppearance.BorderColor = System.Drawing.Color.Black
		Me.ButtonPause02.FlatAppearance.BorderSize = 2
		Me.ButtonPause02.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonPause02.ForeColor = System.Drawing.Color.Black
		Me.ButtonPause02.Image = My.Resources.Resources.Pause
		Me.ButtonPause02.Location = New System.Drawing.Point(349, 67)
		Me.ButtonPause02.Name = "ButtonPause02"
		Me.ButtonPause02.Size = New System.Drawing.Size(23, 23)
		Me.ButtonPause02.TabIndex = 27
		Me.ToolTip1.SetToolTip(Me.ButtonPause02, "Pause or resume from pause.")
		Me.ButtonPause02.UseVisualStyleBackColor = False
		'
		'ButtonPlay02
		'
		Me.ButtonPlay02.BackColor = System.Drawing.Color.LimeGreen
		Me.ButtonPlay02.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonPlay02.FlatAppearance.BorderColor = System.Drawing.Color.Black
		Me.ButtonPlay02.FlatAppearance.BorderSize = 2
		Me.ButtonPlay02.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonPlay02.ForeColor = System.Drawing.Color.Black
		Me.ButtonPlay02.Image = My.Resources.Resources.Play
		Me.ButtonPlay02.Location = New System.Drawing.Point(317, 67)
		Me.ButtonPlay02.Name = "ButtonPlay02"
		Me.ButtonPlay02.Size = New System.Drawing.Size(23, 23)
		Me.ButtonPlay02.TabIndex = 26
		Me.ToolTip1.SetToolTip(Me.ButtonPlay02, "Start or resume from pause.")
		Me.ButtonPlay02.UseVisualStyleBackColor = False
		'
		'PanelPlayer03
		'
		Me.PanelPlayer03.BackColor = System.Drawing.Color.Gainsboro
		Me.PanelPlayer03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PanelPlayer03.Controls.Add(Me.ButtonMetaData03)
		Me.PanelPlayer03.Controls.Add(Me.ButtonLoadFavorite03)
		Me.PanelPlayer03.Controls.Add(Me.PanelTime03)
		Me.PanelPlayer03.Controls.Add(Me.ButtonEject03)
		Me.PanelPlayer03.Controls.Add(Me.LabelDeck03)
		Me.PanelPlayer03.Controls.Add(Me.PanelCartEmpty03)
		Me.PanelPlayer03.Controls.Add(Me.CheckBoxChain03)
		Me.PanelPlayer03.Controls.Add(Me.ButtonLoad03)
		Me.PanelPlayer03.Controls.Add(Me.ButtonStop03)
		Me.PanelPlayer03.Controls.Add(Me.ButtonPause03)
		Me.PanelPlayer03.Controls.Add(Me.ButtonPlay03)
		Me.PanelPlayer03.Dock = System.Windows.Forms.DockStyle.Fill
		Me.PanelPlayer03.Location = New System.Drawing.Point(0, 0)
		Me.PanelPlayer03.Name = "PanelPlayer03"
		Me.PanelPlayer03.Size = New System.Drawing.Size(415, 100)
		Me.PanelPlayer03.TabIndex = 61
		'
		'ButtonMetaData03
		'
		Me.ButtonMetaData03.BackColor = System.Drawing.Color.WhiteSmoke
		Me.ButtonMetaData03.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.ButtonMetaData03.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonMetaData03.Enabled = False
		Me.ButtonMetaData03.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonMetaData03.ForeColor = System.Drawing.Color.Black
		Me.ButtonMetaData03.Location = New System.Drawing.Point(278, 67)
		Me.ButtonMetaData03.Name = "ButtonMetaData03"
		Me.ButtonMetaData03.Size = New System.Drawing.Size(31, 23)
		Me.ButtonMetaData03.TabIndex = 80
		Me.ButtonMetaData03.UseVisualStyleBackColor = False
		'
		'ButtonLoadFavorite03
		'
		Me.ButtonLoadFavorite03.BackColor = System.Drawing.Color.WhiteSmoke
		Me.ButtonLoadFavorite03.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.ButtonLoadFavorite03.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonLoadFavorite03.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonLoadFavorite03.ForeColor = System.Drawing.Color.Black
		Me.ButtonLoadFavorite03.Location = New System.Drawing.Point(140, 67)
		Me.ButtonLoadFavorite03.Name = "ButtonLoadFavorite03"
		Me.ButtonLoadFavorite03.Size = New System.Drawing.Size(86, 23)
		Me.ButtonLoadFavorite03.TabIndex = 79
		Me.ButtonLoadFavorite03.Text = "Load Favorite"
		Me.ToolTip1.SetToolTip(Me.ButtonLoadFavorite03, "Load new audio file from favorite folders.")
		Me.ButtonLoadFavorite03.UseVisualStyleBackColor = False
		'
		'PanelTime03
		'
		Me.PanelTime03.BackColor = System.Drawing.Color.Black
		Me.PanelTime03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PanelTime03.Controls.Add(Me.LabelTimeRemaining03)
		Me.PanelTime03.Controls.Add(Me.LabelTimeElapsed03)
		Me.PanelTime03.Controls.Add(Me.LabelTimeTotal03)
		Me.PanelTime03.Location = New System.Drawing.Point(317, 8)
		Me.PanelTime03.Name = "PanelTime03"
		Me.PanelTime03.Size = New System.Drawing.Size(87, 50)
		Me.PanelTime03.TabIndex = 78
		'
		'ButtonStop03
		'
		Me.ButtonStop03.BackColor = System.Drawing.Color.Red
		Me.ButtonStop03.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonStop03.FlatAppearance.BorderColor = System.Drawing.Color.Black
		Me.ButtonStop03.FlatAppearance.BorderSize = 2
		Me.ButtonStop03.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonStop03.ForeColor = System.Drawing.Color.Black
		Me.ButtonStop03.Image = My.Resources.Resources._Stop
		Me.ButtonStop03.Location = New System.Drawing.Point(381, 67)
		Me.ButtonStop03.Name = "ButtonStop03"
		Me.ButtonStop03.Size = New System.Drawing.Size(23, 23)
		Me.ButtonStop03.TabIndex = 28
		Me.ToolTip1.SetToolTip(Me.ButtonStop03, "Stop playback.")
		Me.ButtonStop03.UseVisualStyleBackColor = False
		'
		'ButtonPause03
		'
		Me.ButtonPause03.BackColor = System.Drawing.Color.Yellow
		Me.ButtonPause03.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonPause03.FlatAppearance.BorderColor = System.Drawing.Color.Black
		Me.ButtonPause03.FlatAppearance.BorderSize = 2
		Me.ButtonPause03.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonPause03.ForeColor = System.Drawing.Color.Black
		Me.ButtonPause03.Image = My.Resources.Resources.Pause
		Me.ButtonPause03.Location = New System.Drawing.Point(349, 67)
		Me.ButtonPause03.Name = "ButtonPause03"
		Me.ButtonPause03.Size = New System.Drawing.Size(23, 23)
		Me.ButtonPause03.TabIndex = 27
		Me.ToolTip1.SetToolTip(Me.ButtonPause03, "Pause or resume from pause.")
		Me.ButtonPause03.UseVisualStyleBackColor = False
		'
		'ButtonPlay03
		'
		Me.ButtonPlay03.BackColor = System.Drawing.Color.LimeGreen
		Me.ButtonPlay03.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonPlay03.FlatAppearance.BorderColor = System.Drawing.Color.Black
		Me.ButtonPlay03.FlatAppearance.BorderSize = 2
		Me.ButtonPlay03.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonPlay03.ForeColor = System.Drawing.Color.Black
		Me.ButtonPlay03.Image = My.Resources.Resources.Play
		Me.ButtonPlay03.Location = New System.Drawing.Point(317, 67)
		Me.ButtonPlay03.Name = "ButtonPlay03"
		Me.ButtonPlay03.Size = New System.Drawing.Size(23, 23)
		Me.ButtonPlay03.TabIndex = 26
		Me.ToolTip1.SetToolTip(Me.ButtonPlay03, "Start or resume from pause.")
		Me.ButtonPlay03.UseVisualStyleBackColor = False
		'
		'PanelPlayer04
		'
		Me.PanelPlayer04.BackColor = System.Drawing.Color.Gainsboro
		Me.PanelPlayer04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PanelPlayer04.Controls.Add(Me.ButtonMetaData04)
		Me.PanelPlayer04.Controls.Add(Me.ButtonLoadFavorite04)
		Me.PanelPlayer04.Controls.Add(Me.PanelTime04)
		Me.PanelPlayer04.Controls.Add(Me.ButtonEject04)
		Me.PanelPlayer04.Controls.Add(Me.LabelDeck04)
		Me.PanelPlayer04.Controls.Add(Me.PanelCartEmpty04)
		Me.PanelPlayer04.Controls.Add(Me.CheckBoxChain04)
		Me.PanelPlayer04.Controls.Add(Me.ButtonLoad04)
		Me.PanelPlayer04.Controls.Add(Me.ButtonStop04)
		Me.PanelPlayer04.Controls.Add(Me.ButtonPause04)
		Me.PanelPlayer04.Controls.Add(Me.ButtonPlay04)
		Me.PanelPlayer04.Dock = System.Windows.Forms.DockStyle.Fill
		Me.PanelPlayer04.Location = New System.Drawing.Point(0, 0)
		Me.PanelPlayer04.Name = "PanelPlayer04"
		Me.PanelPlayer04.Size = New System.Drawing.Size(415, 100)
		Me.PanelPlayer04.TabIndex = 61
		'
		'ButtonMetaData04
		'
		Me.ButtonMetaData04.BackColor = System.Drawing.Color.WhiteSmoke
		Me.ButtonMetaData04.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.ButtonMetaData04.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonMetaData04.Enabled = False
		Me.ButtonMetaData04.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonMetaData04.ForeColor = System.Drawing.Color.Black
		Me.ButtonMetaData04.Location = New System.Drawing.Point(278, 67)
		Me.ButtonMetaData04.Name = "ButtonMetaData04"
		Me.ButtonMetaData04.Size = New System.Drawing.Size(31, 23)
		Me.ButtonMetaData04.TabIndex = 80
		Me.ButtonMetaData04.UseVisualStyleBackColor = False
		'
		'ButtonLoadFavorite04
		'
		Me.ButtonLoadFavorite04.BackColor = System.Drawing.Color.WhiteSmoke
		Me.ButtonLoadFavorite04.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.ButtonLoadFavorite04.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonLoadFavorite04.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonLoadFavorite04.ForeColor = System.Drawing.Color.Black
		Me.ButtonLoadFavorite04.Location = New System.Drawing.Point(140, 67)
		Me.ButtonLoadFavorite04.Name = "ButtonLoadFavorite04"
		Me.ButtonLoadFavorite04.Size = New System.Drawing.Size(86, 23)
		Me.ButtonLoadFavorite04.TabIndex = 79
		Me.ButtonLoadFavorite04.Text = "Load Favorite"
		Me.ToolTip1.SetToolTip(Me.ButtonLoadFavorite04, "Load new audio file from favorite folders.")
		Me.ButtonLoadFavorite04.UseVisualStyleBackColor = False
		'
		'PanelTime04
		'
		Me.PanelTime04.BackColor = System.Drawing.Color.Black
		Me.PanelTime04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PanelTime04.Controls.Add(Me.LabelTimeRemaining04)
		Me.PanelTime04.Controls.Add(Me.LabelTimeElapsed04)
		Me.PanelTime04.Controls.Add(Me.LabelTimeTotal04)
		Me.PanelTime04.Location = New System.Drawing.Point(317, 8)
		Me.PanelTime04.Name = "PanelTime04"
		Me.PanelTime04.Size = New System.Drawing.Size(87, 50)
		Me.PanelTime04.TabIndex = 78
		'
		'ButtonStop04
		'
		Me.ButtonStop04.BackColor = System.Drawing.Color.Red
		Me.ButtonStop04.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonStop04.FlatAppearance.BorderColor = System.Drawing.Color.Black
		Me.ButtonStop04.FlatAppearance.BorderSize = 2
		Me.ButtonStop04.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonStop04.ForeColor = System.Drawing.Color.Black
		Me.ButtonStop04.Image = My.Resources.Resources._Stop
		Me.ButtonStop04.Location = New System.Drawing.Point(381, 67)
		Me.ButtonStop04.Name = "ButtonStop04"
		Me.ButtonStop04.Size = New System.Drawing.Size(23, 23)
		Me.ButtonStop04.TabIndex = 28
		Me.ToolTip1.SetToolTip(Me.ButtonStop04, "Stop playback.")
		Me.ButtonStop04.UseVisualStyleBackColor = False
		'
		'ButtonPause04
		'
		Me.ButtonPause04.BackColor = System.Drawing.Color.Yellow
		Me.ButtonPause04.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonPause04.FlatAppearance.BorderColor = System.Drawing.Color.Black
		Me.ButtonPause04.FlatAppearance.BorderSize = 2
		Me.ButtonPause04.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonPause04.ForeColor = System.Drawing.Color.Black
		Me.ButtonPause04.Image = My.Resources.Resources.Pause
		Me.ButtonPause04.Location = New System.Drawing.Point(349, 67)
		Me.ButtonPause04.Name = "ButtonPause04"
		Me.ButtonPause04.Size = New System.Drawing.Size(23, 23)
		Me.ButtonPause04.TabIndex = 27
		Me.ToolTip1.SetToolTip(Me.ButtonPause04, "Pause or resume from pause.")
		Me.ButtonPause04.UseVisualStyleBackColor = False
		'
		'ButtonPlay04
		'
		Me.ButtonPlay04.BackColor = System.Drawing.Color.LimeGreen
		Me.ButtonPlay04.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonPlay04.FlatAppearance.BorderColor = System.Drawing.Color.Black
		Me.ButtonPlay04.FlatAppearance.BorderSize = 2
		Me.ButtonPlay04.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonPlay04.ForeColor = System.Drawing.Color.Black
		Me.ButtonPlay04.Image = My.Resources.Resources.Play
		Me.ButtonPlay04.Location = New System.Drawing.Point(317, 67)
		Me.ButtonPlay04.Name = "ButtonPlay04"
		Me.ButtonPlay04.Size = New System.Drawing.Size(23, 23)
		Me.ButtonPlay04.TabIndex = 26
		Me.ToolTip1.SetToolTip(Me.ButtonPlay04, "Start or resume from pause.")
		Me.ButtonPlay04.UseVisualStyleBackColor = False
		'
		'PanelPlayer05
		'
		Me.PanelPlayer05.BackColor = System.Drawing.Color.Gainsboro
		Me.PanelPlayer05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PanelPlayer05.Controls.Add(Me.ButtonMetaData05)
		Me.PanelPlayer05.Controls.Add(Me.ButtonLoadFavorite05)
		Me.PanelPlayer05.Controls.Add(Me.PanelTime05)
		Me.PanelPlayer05.Controls.Add(Me.ButtonEject05)
		Me.PanelPlayer05.Controls.Add(Me.LabelDeck05)
		Me.PanelPlayer05.Controls.Add(Me.PanelCartEmpty05)
		Me.PanelPlayer05.Controls.Add(Me.CheckBoxChain05)
		Me.PanelPlayer05.Controls.Add(Me.ButtonLoad05)
		Me.PanelPlayer05.Controls.Add(Me.ButtonStop05)
		Me.PanelPlayer05.Controls.Add(Me.ButtonPause05)
		Me.PanelPlayer05.Controls.Add(Me.ButtonPlay05)
		Me.PanelPlayer05.Dock = System.Windows.Forms.DockStyle.Fill
		Me.PanelPlayer05.Location = New System.Drawing.Point(0, 0)
		Me.PanelPlayer05.Name = "PanelPlayer05"
		Me.PanelPlayer05.Size = New System.Drawing.Size(415, 100)
		Me.PanelPlayer05.TabIndex = 61
		'
		'ButtonMetaData05
		'
		Me.ButtonMetaData05.BackColor = System.Drawing.Color.WhiteSmoke
		Me.ButtonMetaData05.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.ButtonMetaData05.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonMetaData05.Enabled = False
		Me.ButtonMetaData05.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonMetaData05.ForeColor = System.Drawing.Color.Black
		Me.ButtonMetaData05.Location = New System.Drawing.Point(278, 67)
		Me.ButtonMetaData05.Name = "ButtonMetaData05"
		Me.ButtonMetaData05.Size = New System.Drawing.Size(31, 23)
		Me.ButtonMetaData05.TabIndex = 80
		Me.ButtonMetaData05.UseVisualStyleBackColor = False
		'
		'ButtonLoadFavorite05
		'
		Me.ButtonLoadFavorite05.BackColor = System.Drawing.Color.WhiteSmoke
		Me.ButtonLoadFavorite05.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.ButtonLoadFavorite05.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonLoadFavorite05.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonLoadFavorite05.ForeColor = System.Drawing.Color.Black
		Me.ButtonLoadFavorite05.Location = New System.Drawing.Point(140, 67)
		Me.ButtonLoadFavorite05.Name = "ButtonLoadFavorite05"
		Me.ButtonLoadFavorite05.Size = New System.Drawing.Size(86, 23)
		Me.ButtonLoadFavorite05.TabIndex = 79
		Me.ButtonLoadFavorite05.Text = "Load Favorite"
		Me.ToolTip1.SetToolTip(Me.ButtonLoadFavorite05, "Load new audio file from favorite folders.")
		Me.ButtonLoadFavorite05.UseVisualStyleBackColor = False
		'
		'PanelTime05
		'
		Me.PanelTime05.BackColor = System.Drawing.Color.Black
		Me.PanelTime05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PanelTime05.Controls.Add(Me.LabelTimeRemaining05)
		Me.PanelTime05.Controls.Add(Me.LabelTimeElapsed05)
		Me.PanelTime05.Controls.Add(Me.LabelTimeTotal05)
		Me.PanelTime05.Location = New System.Drawing.Point(317, 8)
		Me.PanelTime05.Name = "PanelTime05"
		Me.PanelTime05.Size = New System.Drawing.Size(87, 50)
		Me.PanelTime05.TabIndex = 78
		'
		'ButtonStop05
		'
		Me.ButtonStop05.BackColor = System.Drawing.Color.Red
		Me.ButtonStop05.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonStop05.FlatAppearance.BorderColor = System.Drawing.Color.Black
		Me.ButtonStop05.FlatAppearance.BorderSize = 2
		Me.ButtonStop05.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonStop05.ForeColor = System.Drawing.Color.Black
		Me.ButtonStop05.Image = My.Resources.Resources._Stop
		Me.ButtonStop05.Location = New System.Drawing.Point(381, 67)
		Me.ButtonStop05.Name = "ButtonStop05"
		Me.ButtonStop05.Size = New System.Drawing.Size(23, 23)
		Me.ButtonStop05.TabIndex = 28
		Me.ToolTip1.SetToolTip(Me.ButtonStop05, "Stop playback.")
		Me.ButtonStop05.UseVisualStyleBackColor = False
		'
		'ButtonPause05
		'
		Me.ButtonPause05.BackColor = System.Drawing.Color.Yellow
		Me.ButtonPause05.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonPause05.FlatAppearance.BorderColor = System.Drawing.Color.Black
		Me.ButtonPause05.FlatAppearance.BorderSize = 2
		Me.ButtonPause05.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonPause05.ForeColor = System.Drawing.Color.Black
		Me.ButtonPause05.Image = My.Resources.Resources.Pause
		Me.ButtonPause05.Location = New System.Drawing.Point(349, 67)
		Me.ButtonPause05.Name = "ButtonPause05"
		Me.ButtonPause05.Size = New System.Drawing.Size(23, 23)
		Me.ButtonPause05.TabIndex = 27
		Me.ToolTip1.SetToolTip(Me.ButtonPause05, "Pause or resume from pause.")
		Me.ButtonPause05.UseVisualStyleBackColor = False
		'
		'ButtonPlay05
		'
		Me.ButtonPlay05.BackColor = System.Drawing.Color.LimeGreen
		Me.ButtonPlay05.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonPlay05.FlatAppearance.BorderColor = System.Drawing.Color.Black
		Me.ButtonPlay05.FlatAppearance.BorderSize = 2
		Me.ButtonPlay05.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonPlay05.ForeColor = System.Drawing.Color.Black
		Me.ButtonPlay05.Image = My.Resources.Resources.Play
		Me.ButtonPlay05.Location = New System.Drawing.Point(317, 67)
		Me.ButtonPlay05.Name = "ButtonPlay05"
		Me.ButtonPlay05.Size = New System.Drawing.Size(23, 23)
		Me.ButtonPlay05.TabIndex = 26
		Me.ToolTip1.SetToolTip(Me.ButtonPlay05, "Start or resume from pause.")
		Me.ButtonPlay05.UseVisualStyleBackColor = False
		'
		'PanelPlayer06
		'
		Me.PanelPlayer06.BackColor = System.Drawing.Color.Gainsboro
		Me.PanelPlayer06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PanelPlayer06.Controls.Add(Me.ButtonMetaData06)
		Me.PanelPlayer06.Controls.Add(Me.ButtonLoadFavorite06)
		Me.PanelPlayer06.Controls.Add(Me.PanelTime06)
		Me.PanelPlayer06.Controls.Add(Me.ButtonEject06)
		Me.PanelPlayer06.Controls.Add(Me.LabelDeck06)
		Me.PanelPlayer06.Controls.Add(Me.PanelCartEmpty06)
		Me.PanelPlayer06.Controls.Add(Me.CheckBoxChain06)
		Me.PanelPlayer06.Controls.Add(Me.ButtonLoad06)
		Me.PanelPlayer06.Controls.Add(Me.ButtonStop06)
		Me.PanelPlayer06.Controls.Add(Me.ButtonPause06)
		Me.PanelPlayer06.Controls.Add(Me.ButtonPlay06)
		Me.PanelPlayer06.Dock = System.Windows.Forms.DockStyle.Fill
		Me.PanelPlayer06.Location = New System.Drawing.Point(0, 0)
		Me.PanelPlayer06.Name = "PanelPlayer06"
		Me.PanelPlayer06.Size = New System.Drawing.Size(415, 100)
		Me.PanelPlayer06.TabIndex = 61
		'
		'ButtonMetaData06
		'
		Me.ButtonMetaData06.BackColor = System.Drawing.Color.WhiteSmoke
		Me.ButtonMetaData06.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.ButtonMetaData06.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonMetaData06.Enabled = False
		Me.ButtonMetaData06.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonMetaData06.ForeColor = System.Drawing.Color.Black
		Me.ButtonMetaData06.Location = New System.Drawing.Point(278, 67)
		Me.ButtonMetaData06.Name = "ButtonMetaData06"
		Me.ButtonMetaData06.Size = New System.Drawing.Size(31, 23)
		Me.ButtonMetaData06.TabIndex = 80
		Me.ButtonMetaData06.UseVisualStyleBackColor = False
		'
		'ButtonLoadFavorite06
		'
		Me.ButtonLoadFavorite06.BackColor = System.Drawing.Color.WhiteSmoke
		Me.ButtonLoadFavorite06.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.ButtonLoadFavorite06.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonLoadFavorite06.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonLoadFavorite06.ForeColor = System.Drawing.Color.Black
		Me.ButtonLoadFavorite06.Location = New System.Drawing.Point(140, 67)
		Me.ButtonLoadFavorite06.Name = "ButtonLoadFavorite06"
		Me.ButtonLoadFavorite06.Size = New System.Drawing.Size(86, 23)
		Me.ButtonLoadFavorite06.TabIndex = 79
		Me.ButtonLoadFavorite06.Text = "Load Favorite"
		Me.ToolTip1.SetToolTip(Me.ButtonLoadFavorite06, "Load new audio file from favorite folders.")
		Me.ButtonLoadFavorite06.UseVisualStyleBackColor = False
		'
		'PanelTime06
		'
		Me.PanelTime06.BackColor = System.Drawing.Color.Black
		Me.PanelTime06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PanelTime06.Controls.Add(Me.LabelTimeRemaining06)
		Me.PanelTime06.Controls.Add(Me.LabelTimeElapsed06)
		Me.PanelTime06.Controls.Add(Me.LabelTimeTotal06)
		Me.PanelTime06.Location = New System.Drawing.Point(317, 8)
		Me.PanelTime06.Name = "PanelTime06"
		Me.PanelTime06.Size = New System.Drawing.Size(87, 50)
		Me.PanelTime06.TabIndex = 78
		'
		'ButtonStop06
		'
		Me.ButtonStop06.BackColor = System.Drawing.Color.Red
		Me.ButtonStop06.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonStop06.FlatAppearance.BorderColor = System.Drawing.Color.Black
		Me.ButtonStop06.FlatAppearance.BorderSize = 2
		Me.ButtonStop06.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonStop06.ForeColor = System.Drawing.Color.Black
		Me.ButtonStop06.Image = My.Resources.Resources._Stop
		Me.ButtonStop06.Location = New System.Drawing.Point(381, 67)
		Me.ButtonStop06.Name = "ButtonStop06"
		Me.ButtonStop06.Size = New System.Drawing.Size(23, 23)
		Me.ButtonStop06.TabIndex = 28
		Me.ToolTip1.SetToolTip(Me.ButtonStop06, "Stop playback.")
		Me.ButtonStop06.UseVisualStyleBackColor = False
		'
		'ButtonPause06
		'
		Me.ButtonPause06.BackColor = System.Drawing.Color.Yellow
		Me.ButtonPause06.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonPause06.FlatAppearance.BorderColor = System.Drawing.Color.Black
		Me.ButtonPause06.FlatAppearance.BorderSize = 2
		Me.ButtonPause06.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonPause06.ForeColor = System.Drawing.Color.Black
		Me.ButtonPause06.Image = My.Resources.Resources.Pause
		Me.ButtonPause06.Location = New System.Drawing.Point(349, 67)
		Me.ButtonPause06.Name = "ButtonPause06"
		Me.ButtonPause06.Size = New System.Drawing.Size(23, 23)
		Me.ButtonPause06.TabIndex = 27
		Me.ToolTip1.SetToolTip(Me.ButtonPause06, "Pause or resume from pause.")
		Me.ButtonPause06.UseVisualStyleBackColor = False
		'
		'ButtonPlay06
		'
		Me.ButtonPlay06.BackColor = System.Drawing.Color.LimeGreen
		Me.ButtonPlay06.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonPlay06.FlatAppearance.BorderColor = System.Drawing.Color.Black
		Me.ButtonPlay06.FlatAppearance.BorderSize = 2
		Me.ButtonPlay06.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonPlay06.ForeColor = System.Drawing.Color.Black
		Me.ButtonPlay06.Image = My.Resources.Resources.Play
		Me.ButtonPlay06.Location = New System.Drawing.Point(317, 67)
		Me.ButtonPlay06.Name = "ButtonPlay06"
		Me.ButtonPlay06.Size = New System.Drawing.Size(23, 23)
		Me.ButtonPlay06.TabIndex = 26
		Me.ToolTip1.SetToolTip(Me.ButtonPlay06, "Start or resume from pause.")
		Me.ButtonPlay06.UseVisualStyleBackColor = False
		'
		'PanelPlayer07
		'
		Me.PanelPlayer07.BackColor = System.Drawing.Color.Gainsboro
		Me.PanelPlayer07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PanelPlayer07.Controls.Add(Me.ButtonMetaData07)
		Me.PanelPlayer07.Controls.Add(Me.ButtonLoadFavorite07)
		Me.PanelPlayer07.Controls.Add(Me.PanelTime07)
		Me.PanelPlayer07.Controls.Add(Me.PanelCartEmpty07)
		Me.PanelPlayer07.Controls.Add(Me.LabelDeck07)
		Me.PanelPlayer07.Controls.Add(Me.ButtonEject07)
		Me.PanelPlayer07.Controls.Add(Me.CheckBoxChain07)
		Me.PanelPlayer07.Controls.Add(Me.ButtonLoad07)
		Me.PanelPlayer07.Controls.Add(Me.ButtonStop07)
		Me.PanelPlayer07.Controls.Add(Me.ButtonPause07)
		Me.PanelPlayer07.Controls.Add(Me.ButtonPlay07)
		Me.PanelPlayer07.Dock = System.Windows.Forms.DockStyle.Fill
		Me.PanelPlayer07.Location = New System.Drawing.Point(0, 0)
		Me.PanelPlayer07.Name = "PanelPlayer07"
		Me.PanelPlayer07.Size = New System.Drawing.Size(415, 100)
		Me.PanelPlayer07.TabIndex = 61
		'
		'ButtonMetaData07
		'
		Me.ButtonMetaData07.BackColor = System.Drawing.Color.WhiteSmoke
		Me.ButtonMetaData07.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.ButtonMetaData07.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonMetaData07.Enabled = False
		Me.ButtonMetaData07.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonMetaData07.ForeColor = System.Drawing.Color.Black
		Me.ButtonMetaData07.Location = New System.Drawing.Point(278, 67)
		Me.ButtonMetaData07.Name = "ButtonMetaData07"
		Me.ButtonMetaData07.Size = New System.Drawing.Size(31, 23)
		Me.ButtonMetaData07.TabIndex = 78
		Me.ButtonMetaData07.UseVisualStyleBackColor = False
		'
		'ButtonLoadFavorite07
		'
		Me.ButtonLoadFavorite07.BackColor = System.Drawing.Color.WhiteSmoke
		Me.ButtonLoadFavorite07.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.ButtonLoadFavorite07.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonLoadFavorite07.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonLoadFavorite07.ForeColor = System.Drawing.Color.Black
		Me.ButtonLoadFavorite07.Location = New System.Drawing.Point(140, 67)
		Me.ButtonLoadFavorite07.Name = "ButtonLoadFavorite07"
		Me.ButtonLoadFavorite07.Size = New System.Drawing.Size(86, 23)
		Me.ButtonLoadFavorite07.TabIndex = 77
		Me.ButtonLoadFavorite07.Text = "Load Favorite"
		Me.ToolTip1.SetToolTip(Me.ButtonLoadFavorite07, "Load new audio file from favorite folders.")
		Me.ButtonLoadFavorite07.UseVisualStyleBackColor = False
		'
		'PanelTime07
		'
		Me.PanelTime07.BackColor = System.Drawing.Color.Black
		Me.PanelTime07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PanelTime07.Controls.Add(Me.LabelTimeRemaining07)
		Me.PanelTime07.Controls.Add(Me.LabelTimeElapsed07)
		Me.PanelTime07.Controls.Add(Me.LabelTimeTotal07)
		Me.PanelTime07.Location = New System.Drawing.Point(317, 8)
		Me.PanelTime07.Name = "PanelTime07"
		Me.PanelTime07.Size = New System.Drawing.Size(87, 50)
		Me.PanelTime07.TabIndex = 74
		'
		'ButtonStop07
		'
		Me.ButtonStop07.BackColor = System.Drawing.Color.Red
		Me.ButtonStop07.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonStop07.FlatAppearance.BorderColor = System.Drawing.Color.Black
		Me.ButtonStop07.FlatAppearance.BorderSize = 2
		Me.ButtonStop07.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonStop07.ForeColor = System.Drawing.Color.Black
		Me.ButtonStop07.Image = My.Resources.Resources._Stop
		Me.ButtonStop07.Location = New System.Drawing.Point(381, 67)
		Me.ButtonStop07.Name = "ButtonStop07"
		Me.ButtonStop07.Size = New System.Drawing.Size(23, 23)
		Me.ButtonStop07.TabIndex = 28
		Me.ToolTip1.SetToolTip(Me.ButtonStop07, "Stop playback.")
		Me.ButtonStop07.UseVisualStyleBackColor = False
		'
		'ButtonPause07
		'
		Me.ButtonPause07.BackColor = System.Drawing.Color.Yellow
		Me.ButtonPause07.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonPause07.FlatAppearance.BorderColor = System.Drawing.Color.Black
		Me.ButtonPause07.FlatAppearance.BorderSize = 2
		Me.ButtonPause07.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonPause07.ForeColor = System.Drawing.Color.Black
		Me.ButtonPause07.Image = My.Resources.Resources.Pause
		Me.ButtonPause07.Location = New System.Drawing.Point(349, 67)
		Me.ButtonPause07.Name = "ButtonPause07"
		Me.ButtonPause07.Size = New System.Drawing.Size(23, 23)
		Me.ButtonPause07.TabIndex = 27
		Me.ToolTip1.SetToolTip(Me.ButtonPause07, "Pause or resume from pause.")
		Me.ButtonPause07.UseVisualStyleBackColor = False
		'
		'ButtonPlay07
		'
		Me.ButtonPlay07.BackColor = System.Drawing.Color.LimeGreen
		Me.ButtonPlay07.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonPlay07.FlatAppearance.BorderColor = System.Drawing.Color.Black
		Me.ButtonPlay07.FlatAppearance.BorderSize = 2
		Me.ButtonPlay07.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonPlay07.ForeColor = System.Drawing.Color.Black
		Me.ButtonPlay07.Image = My.Resources.Resources.Play
		Me.ButtonPlay07.Location = New System.Drawing.Point(317, 67)
		Me.ButtonPlay07.Name = "ButtonPlay07"
		Me.ButtonPlay07.Size = New System.Drawing.Size(23, 23)
		Me.ButtonPlay07.TabIndex = 26
		Me.ToolTip1.SetToolTip(Me.ButtonPlay07, "Start or resume from pause.")
		Me.ButtonPlay07.UseVisualStyleBackColor = False
		'
		'PanelPlayer08
		'
		Me.PanelPlayer08.BackColor = System.Drawing.Color.Gainsboro
		Me.PanelPlayer08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PanelPlayer08.Controls.Add(Me.ButtonMetaData08)
		Me.PanelPlayer08.Controls.Add(Me.ButtonLoadFavorite08)
		Me.PanelPlayer08.Controls.Add(Me.PanelTime08)
		Me.PanelPlayer08.Controls.Add(Me.PanelCartEmpty08)
		Me.PanelPlayer08.Controls.Add(Me.ButtonEject08)
		Me.PanelPlayer08.Controls.Add(Me.LabelDeck08)
		Me.PanelPlayer08.Controls.Add(Me.CheckBoxChain08)
		Me.PanelPlayer08.Controls.Add(Me.ButtonLoad08)
		Me.PanelPlayer08.Controls.Add(Me.ButtonStop08)
		Me.PanelPlayer08.Controls.Add(Me.ButtonPause08)
		Me.PanelPlayer08.Controls.Add(Me.ButtonPlay08)
		Me.PanelPlayer08.Dock = System.Windows.Forms.DockStyle.Fill
		Me.PanelPlayer08.Location = New System.Drawing.Point(0, 0)
		Me.PanelPlayer08.Name = "PanelPlayer08"
		Me.PanelPlayer08.Size = New System.Drawing.Size(415, 100)
		Me.PanelPlayer08.TabIndex = 61
		'
		'ButtonMetaData08
		'
		Me.ButtonMetaData08.BackColor = System.Drawing.Color.WhiteSmoke
		Me.ButtonMetaData08.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.ButtonMetaData08.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonMetaData08.Enabled = False
		Me.ButtonMetaData08.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonMetaData08.ForeColor = System.Drawing.Color.Black
		Me.ButtonMetaData08.Location = New System.Drawing.Point(278, 67)
		Me.ButtonMetaData08.Name = "ButtonMetaData08"
		Me.ButtonMetaData08.Size = New System.Drawing.Size(31, 23)
		Me.ButtonMetaData08.TabIndex = 80
		Me.ButtonMetaData08.UseVisualStyleBackColor = False
		'
		'ButtonLoadFavorite08
		'
		Me.ButtonLoadFavorite08.BackColor = System.Drawing.Color.WhiteSmoke
		Me.ButtonLoadFavorite08.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.ButtonLoadFavorite08.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonLoadFavorite08.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonLoadFavorite08.ForeColor = System.Drawing.Color.Black
		Me.ButtonLoadFavorite08.Location = New System.Drawing.Point(140, 67)
		Me.ButtonLoadFavorite08.Name = "ButtonLoadFavorite08"
		Me.ButtonLoadFavorite08.Size = New System.Drawing.Size(86, 23)
		Me.ButtonLoadFavorite08.TabIndex = 79
		Me.ButtonLoadFavorite08.Text = "Load Favorite"
		Me.ToolTip1.SetToolTip(Me.ButtonLoadFavorite08, "Load new audio file from favorite folders.")
		Me.ButtonLoadFavorite08.UseVisualStyleBackColor = False
		'
		'PanelTime08
		'
		Me.PanelTime08.BackColor = System.Drawing.Color.Black
		Me.PanelTime08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PanelTime08.Controls.Add(Me.LabelTimeRemaining08)
		Me.PanelTime08.Controls.Add(Me.LabelTimeElapsed08)
		Me.PanelTime08.Controls.Add(Me.LabelTimeTotal08)
		Me.PanelTime08.Location = New System.Drawing.Point(317, 8)
		Me.PanelTime08.Name = "PanelTime08"
		Me.PanelTime08.Size = New System.Drawing.Size(87, 50)
		Me.PanelTime08.TabIndex = 78
		'
		'ButtonStop08
		'
		Me.ButtonStop08.BackColor = System.Drawing.Color.Red
		Me.ButtonStop08.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonStop08.FlatAppearance.BorderColor = System.Drawing.Color.Black
		Me.ButtonStop08.FlatAppearance.BorderSize = 2
		Me.ButtonStop08.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonStop08.ForeColor = System.Drawing.Color.Black
		Me.ButtonStop08.Image = My.Resources.Resources._Stop
		Me.ButtonStop08.Location = New System.Drawing.Point(381, 67)
		Me.ButtonStop08.Name = "ButtonStop08"
		Me.ButtonStop08.Size = New System.Drawing.Size(23, 23)
		Me.ButtonStop08.TabIndex = 28
		Me.ToolTip1.SetToolTip(Me.ButtonStop08, "Stop playback.")
		Me.ButtonStop08.UseVisualStyleBackColor = False
		'
		'ButtonPause08
		'
		Me.ButtonPause08.BackColor = System.Drawing.Color.Yellow
		Me.ButtonPause08.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonPause08.FlatAppearance.BorderColor = System.Drawing.Color.Black
		Me.ButtonPause08.FlatAppearance.BorderSize = 2
		Me.ButtonPause08.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonPause08.ForeColor = System.Drawing.Color.Black
		Me.ButtonPause08.Image = My.Resources.Resources.Pause
		Me.ButtonPause08.Location = New System.Drawing.Point(349, 67)
		Me.ButtonPause08.Name = "ButtonPause08"
		Me.ButtonPause08.Size = New System.Drawing.Size(23, 23)
		Me.ButtonPause08.TabIndex = 27
		Me.ToolTip1.SetToolTip(Me.ButtonPause08, "Pause or resume from pause.")
		Me.ButtonPause08.UseVisualStyleBackColor = False
		'
		'ButtonPlay08
		'
		Me.ButtonPlay08.BackColor = System.Drawing.Color.LimeGreen
		Me.ButtonPlay08.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonPlay08.FlatAppearance.BorderColor = System.Drawing.Color.Black
		Me.ButtonPlay08.FlatAppearance.BorderSize = 2
		Me.ButtonPlay08.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonPlay08.ForeColor = System.Drawing.Color.Black
		Me.ButtonPlay08.Image = My.Resources.Resources.Play
		Me.ButtonPlay08.Location = New System.Drawing.Point(317, 67)
		Me.ButtonPlay08.Name = "ButtonPlay08"
		Me.ButtonPlay08.Size = New System.Drawing.Size(23, 23)
		Me.ButtonPlay08.TabIndex = 26
		Me.ToolTip1.SetToolTip(Me.ButtonPlay08, "Start or resume from pause.")
		Me.ButtonPlay08.UseVisualStyleBackColor = False
		'
		'PanelPlayer09
		'
		Me.PanelPlayer09.BackColor = System.Drawing.Color.Gainsboro
		Me.PanelPlayer09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PanelPlayer09.Controls.Add(Me.ButtonMetaData09)
		Me.PanelPlayer09.Controls.Add(Me.ButtonLoadFavorite09)
		Me.PanelPlayer09.Controls.Add(Me.PanelTime09)
		Me.PanelPlayer09.Controls.Add(Me.ButtonEject09)
		Me.PanelPlayer09.Controls.Add(Me.LabelDeck09)
		Me.PanelPlayer09.Controls.Add(Me.PanelCartEmpty09)
		Me.PanelPlayer09.Controls.Add(Me.CheckBoxChain09)
		Me.PanelPlayer09.Controls.Add(Me.ButtonLoad09)
		Me.PanelPlayer09.Controls.Add(Me.ButtonStop09)
		Me.PanelPlayer09.Controls.Add(Me.ButtonPause09)
		Me.PanelPlayer09.Controls.Add(Me.ButtonPlay09)
		Me.PanelPlayer09.Dock = System.Windows.Forms.DockStyle.Fill
		Me.PanelPlayer09.Location = New System.Drawing.Point(0, 0)
		Me.PanelPlayer09.Name = "PanelPlayer09"
		Me.PanelPlayer09.Size = New System.Drawing.Size(415, 100)
		Me.PanelPlayer09.TabIndex = 61
		'
		'ButtonMetaData09
		'
		Me.ButtonMetaData09.BackColor = System.Drawing.Color.WhiteSmoke
		Me.ButtonMetaData09.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.ButtonMetaData09.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonMetaData09.Enabled = False
		Me.ButtonMetaData09.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonMetaData09.ForeColor = System.Drawing.Color.Black
		Me.ButtonMetaData09.Location = New System.Drawing.Point(278, 67)
		Me.ButtonMetaData09.Name = "ButtonMetaData09"
		Me.ButtonMetaData09.Size = New System.Drawing.Size(31, 23)
		Me.ButtonMetaData09.TabIndex = 80
		Me.ButtonMetaData09.UseVisualStyleBackColor = False
		'
		'ButtonLoadFavorite09
		'
		Me.ButtonLoadFavorite09.BackColor = System.Drawing.Color.WhiteSmoke
		Me.ButtonLoadFavorite09.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.ButtonLoadFavorite09.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonLoadFavorite09.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonLoadFavorite09.ForeColor = System.Drawing.Color.Black
		Me.ButtonLoadFavorite09.Location = New System.Drawing.Point(140, 67)
		Me.ButtonLoadFavorite09.Name = "ButtonLoadFavorite09"
		Me.ButtonLoadFavorite09.Size = New System.Drawing.Size(86, 23)
		Me.ButtonLoadFavorite09.TabIndex = 79
		Me.ButtonLoadFavorite09.Text = "Load Favorite"
		Me.ToolTip1.SetToolTip(Me.ButtonLoadFavorite09, "Load new audio file from favorite folders.")
		Me.ButtonLoadFavorite09.UseVisualStyleBackColor = False
		'
		'PanelTime09
		'
		Me.PanelTime09.BackColor = System.Drawing.Color.Black
		Me.PanelTime09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PanelTime09.Controls.Add(Me.LabelTimeRemaining09)
		Me.PanelTime09.Controls.Add(Me.LabelTimeElapsed09)
		Me.PanelTime09.Controls.Add(Me.LabelTimeTotal09)
		Me.PanelTime09.Location = New System.Drawing.Point(317, 8)
		Me.PanelTime09.Name = "PanelTime09"
		Me.PanelTime09.Size = New System.Drawing.Size(87, 50)
		Me.PanelTime09.TabIndex = 78
		'
		'ButtonStop09
		'
		Me.ButtonStop09.BackColor = System.Drawing.Color.Red
		Me.ButtonStop09.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonStop09.FlatAppearance.BorderColor = System.Drawing.Color.Black
		Me.ButtonStop09.FlatAppearance.BorderSize = 2
		Me.ButtonStop09.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonStop09.ForeColor = System.Drawing.Color.Black
		Me.ButtonStop09.Image = My.Resources.Resources._Stop
		Me.ButtonStop09.Location = New System.Drawing.Point(381, 67)
		Me.ButtonStop09.Name = "ButtonStop09"
		Me.ButtonStop09.Size = New System.Drawing.Size(23, 23)
		Me.ButtonStop09.TabIndex = 28
		Me.ToolTip1.SetToolTip(Me.ButtonStop09, "Stop playback.")
		Me.ButtonStop09.UseVisualStyleBackColor = False
		'
		'ButtonPause09
		'
		Me.ButtonPause09.BackColor = System.Drawing.Color.Yellow
		Me.ButtonPause09.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonPause09.FlatAppearance.BorderColor = System.Drawing.Color.Black
		Me.ButtonPause09.FlatAppearance.BorderSize = 2
		Me.ButtonPause09.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonPause09.ForeColor = System.Drawing.Color.Black
		Me.ButtonPause09.Image = My.Resources.Resources.Pause
		Me.ButtonPause09.Location = New System.Drawing.Point(349, 67)
		Me.ButtonPause09.Name = "ButtonPause09"
		Me.ButtonPause09.Size = New System.Drawing.Size(23, 23)
		Me.ButtonPause09.TabIndex = 27
		Me.ToolTip1.SetToolTip(Me.ButtonPause09, "Pause or resume from pause.")
		Me.ButtonPause09.UseVisualStyleBackColor = False
		'
		'ButtonPlay09
		'
		Me.ButtonPlay09.BackColor = System.Drawing.Color.LimeGreen
		Me.ButtonPlay09.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonPlay09.FlatAppearance.BorderColor = System.Drawing.Color.Black
		Me.ButtonPlay09.FlatAppearance.BorderSize = 2
		Me.ButtonPlay09.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonPlay09.ForeColor = System.Drawing.Color.Black
		Me.ButtonPlay09.Image = My.Resources.Resources.Play
		Me.ButtonPlay09.Location = New System.Drawing.Point(317, 67)
		Me.ButtonPlay09.Name = "ButtonPlay09"
		Me.ButtonPlay09.Size = New System.Drawing.Size(23, 23)
		Me.ButtonPlay09.TabIndex = 26
		Me.ToolTip1.SetToolTip(Me.ButtonPlay09, "Start or resume from pause.")
		Me.ButtonPlay09.UseVisualStyleBackColor = False
		'
		'PanelPlayer10
		'
		Me.PanelPlayer10.BackColor = System.Drawing.Color.Gainsboro
		Me.PanelPlayer10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PanelPlayer10.Controls.Add(Me.ButtonMetaData10)
		Me.PanelPlayer10.Controls.Add(Me.ButtonLoadFavorite10)
		Me.PanelPlayer10.Controls.Add(Me.PanelTime10)
		Me.PanelPlayer10.Controls.Add(Me.ButtonEject10)
		Me.PanelPlayer10.Controls.Add(Me.LabelDeck10)
		Me.PanelPlayer10.Controls.Add(Me.PanelCartEmpty10)
		Me.PanelPlayer10.Controls.Add(Me.CheckBoxChain10)
		Me.PanelPlayer10.Controls.Add(Me.ButtonLoad10)
		Me.PanelPlayer10.Controls.Add(Me.ButtonStop10)
		Me.PanelPlayer10.Controls.Add(Me.ButtonPause10)
		Me.PanelPlayer10.Controls.Add(Me.ButtonPlay10)
		Me.PanelPlayer10.Dock = System.Windows.Forms.DockStyle.Fill
		Me.PanelPlayer10.Location = New System.Drawing.Point(0, 0)
		Me.PanelPlayer10.Name = "PanelPlayer10"
		Me.PanelPlayer10.Size = New System.Drawing.Size(415, 100)
		Me.PanelPlayer10.TabIndex = 61
		'
		'ButtonMetaData10
		'
		Me.ButtonMetaData10.BackColor = System.Drawing.Color.WhiteSmoke
		Me.ButtonMetaData10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.ButtonMetaData10.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonMetaData10.Enabled = False
		Me.ButtonMetaData10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ButtonMetaData10.ForeColor = System.Drawing.Color.Black
		Me.ButtonMetaData10.Location = New System.Drawing.Point(278, 67)
		Me.ButtonMetaData10.Name = "ButtonMetaData10"
	End Sub
End Class
