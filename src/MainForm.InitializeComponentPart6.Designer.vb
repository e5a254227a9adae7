Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Me.ButtonMetaData10.Size = New System.Drawing.Size(31, 23)
        Me.ButtonMetaData10.TabIndex = 80
        Me.ButtonMetaData10.UseVisualStyleBackColor = False
        '
        'ButtonLoadFavorite10
        '
        Me.ButtonLoadFavorite10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonLoadFavorite10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonLoadFavorite10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonLoadFavorite10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonLoadFavorite10.ForeColor = System.Drawing.Color.Black
        Me.ButtonLoadFavorite10.Location = New System.Drawing.Point(140, 67)
        Me.ButtonLoadFavorite10.Name = "ButtonLoadFavorite10"
        Me.ButtonLoadFavorite10.Size = New System.Drawing.Size(86, 23)
        Me.ButtonLoadFavorite10.TabIndex = 79
        Me.ButtonLoadFavorite10.Text = "Load Favorite"
        Me.ToolTip1.SetToolTip(Me.ButtonLoadFavorite10, "Load new audio file from favorite folders.")
        Me.ButtonLoadFavorite10.UseVisualStyleBackColor = False
        '
        'PanelTime10
        '
        Me.PanelTime10.BackColor = System.Drawing.Color.Black
        Me.PanelTime10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelTime10.Controls.Add(Me.LabelTimeRemaining10)
        Me.PanelTime10.Controls.Add(Me.LabelTimeElapsed10)
        Me.PanelTime10.Controls.Add(Me.LabelTimeTotal10)
        Me.PanelTime10.Location = New System.Drawing.Point(317, 8)
        Me.PanelTime10.Name = "PanelTime10"
        Me.PanelTime10.Size = New System.Drawing.Size(87, 50)
        Me.PanelTime10.TabIndex = 78
        '
        'ButtonStop10
        '
        Me.ButtonStop10.BackColor = System.Drawing.Color.Red
        Me.ButtonStop10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonStop10.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ButtonStop10.FlatAppearance.BorderSize = 2
        Me.ButtonStop10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonStop10.ForeColor = System.Drawing.Color.Black
        Me.ButtonStop10.Image = My.Resources.Resources._Stop
        Me.ButtonStop10.Location = New System.Drawing.Point(381, 67)
        Me.ButtonStop10.Name = "ButtonStop10"
        Me.ButtonStop10.Size = New System.Drawing.Size(23, 23)
        Me.ButtonStop10.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.ButtonStop10, "Stop playback.")
        Me.ButtonStop10.UseVisualStyleBackColor = False
        '
        'ButtonPause10
        '
        Me.ButtonPause10.BackColor = System.Drawing.Color.Yellow
        Me.ButtonPause10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonPause10.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ButtonPause10.FlatAppearance.BorderSize = 2
        Me.ButtonPause10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonPause10.ForeColor = System.Drawing.Color.Black
        Me.ButtonPause10.Image = My.Resources.Resources.Pause
        Me.ButtonPause10.Location = New System.Drawing.Point(349, 67)
        Me.ButtonPause10.Name = "ButtonPause10"
        Me.ButtonPause10.Size = New System.Drawing.Size(23, 23)
        Me.ButtonPause10.TabIndex = 27
        Me.ToolTip1.SetToolTip(Me.ButtonPause10, "Pause or resume from pause.")
        Me.ButtonPause10.UseVisualStyleBackColor = False
        '
        'ButtonPlay10
        '
        Me.ButtonPlay10.BackColor = System.Drawing.Color.LimeGreen
        Me.ButtonPlay10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonPlay10.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ButtonPlay10.FlatAppearance.BorderSize = 2
        Me.ButtonPlay10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonPlay10.ForeColor = System.Drawing.Color.Black
        Me.ButtonPlay10.Image = My.Resources.Resources.Play
        Me.ButtonPlay10.Location = New System.Drawing.Point(317, 67)
        Me.ButtonPlay10.Name = "ButtonPlay10"
        Me.ButtonPlay10.Size = New System.Drawing.Size(23, 23)
        Me.ButtonPlay10.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.ButtonPlay10, "Start or resume from pause.")
        Me.ButtonPlay10.UseVisualStyleBackColor = False
        '
        'PanelPlayer11
        '
        Me.PanelPlayer11.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelPlayer11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelPlayer11.Controls.Add(Me.ButtonMetaData11)
        Me.PanelPlayer11.Controls.Add(Me.ButtonLoadFavorite11)
        Me.PanelPlayer11.Controls.Add(Me.PanelTime11)
        Me.PanelPlayer11.Controls.Add(Me.ButtonEject11)
        Me.PanelPlayer11.Controls.Add(Me.LabelDeck11)
        Me.PanelPlayer11.Controls.Add(Me.PanelCartEmpty11)
        Me.PanelPlayer11.Controls.Add(Me.CheckBoxChain11)
        Me.PanelPlayer11.Controls.Add(Me.ButtonLoad11)
        Me.PanelPlayer11.Controls.Add(Me.ButtonStop11)
        Me.PanelPlayer11.Controls.Add(Me.ButtonPause11)
        Me.PanelPlayer11.Controls.Add(Me.ButtonPlay11)
        Me.PanelPlayer11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelPlayer11.Location = New System.Drawing.Point(0, 0)
        Me.PanelPlayer11.Name = "PanelPlayer11"
        Me.PanelPlayer11.Size = New System.Drawing.Size(415, 100)
        Me.PanelPlayer11.TabIndex = 61
        '
        'ButtonMetaData11
        '
        Me.ButtonMetaData11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonMetaData11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonMetaData11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonMetaData11.Enabled = False
        Me.ButtonMetaData11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonMetaData11.ForeColor = System.Drawing.Color.Black
        Me.ButtonMetaData11.Location = New System.Drawing.Point(278, 67)
        Me.ButtonMetaData11.Name = "ButtonMetaData11"
        Me.ButtonMetaData11.Size = New System.Drawing.Size(31, 23)
        Me.ButtonMetaData11.TabIndex = 80
        Me.ButtonMetaData11.UseVisualStyleBackColor = False
        '
        'ButtonLoadFavorite11
        '
        Me.ButtonLoadFavorite11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonLoadFavorite11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonLoadFavorite11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonLoadFavorite11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonLoadFavorite11.ForeColor = System.Drawing.Color.Black
        Me.ButtonLoadFavorite11.Location = New System.Drawing.Point(140, 67)
        Me.ButtonLoadFavorite11.Name = "ButtonLoadFavorite11"
        Me.ButtonLoadFavorite11.Size = New System.Drawing.Size(86, 23)
        Me.ButtonLoadFavorite11.TabIndex = 79
        Me.ButtonLoadFavorite11.Text = "Load Favorite"
        Me.ToolTip1.SetToolTip(Me.ButtonLoadFavorite11, "Load new audio file from favorite folders.")
        Me.ButtonLoadFavorite11.UseVisualStyleBackColor = False
        '
        'PanelTime11
        '
        Me.PanelTime11.BackColor = System.Drawing.Color.Black
        Me.PanelTime11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelTime11.Controls.Add(Me.LabelTimeRemaining11)
        Me.PanelTime11.Controls.Add(Me.LabelTimeElapsed11)
        Me.PanelTime11.Controls.Add(Me.LabelTimeTotal11)
        Me.PanelTime11.Location = New System.Drawing.Point(317, 8)
        Me.PanelTime11.Name = "PanelTime11"
        Me.PanelTime11.Size = New System.Drawing.Size(87, 50)
        Me.PanelTime11.TabIndex = 78
        '
        'ButtonStop11
        '
        Me.ButtonStop11.BackColor = System.Drawing.Color.Red
        Me.ButtonStop11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonStop11.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ButtonStop11.FlatAppearance.BorderSize = 2
        Me.ButtonStop11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonStop11.ForeColor = System.Drawing.Color.Black
        Me.ButtonStop11.Image = My.Resources.Resources._Stop
        Me.ButtonStop11.Location = New System.Drawing.Point(381, 67)
        Me.ButtonStop11.Name = "ButtonStop11"
        Me.ButtonStop11.Size = New System.Drawing.Size(23, 23)
        Me.ButtonStop11.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.ButtonStop11, "Stop playback.")
        Me.ButtonStop11.UseVisualStyleBackColor = False
        '
        'ButtonPause11
        '
        Me.ButtonPause11.BackColor = System.Drawing.Color.Yellow
        Me.ButtonPause11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonPause11.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ButtonPause11.FlatAppearance.BorderSize = 2
        Me.ButtonPause11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonPause11.ForeColor = System.Drawing.Color.Black
        Me.ButtonPause11.Image = My.Resources.Resources.Pause
        Me.ButtonPause11.Location = New System.Drawing.Point(349, 67)
        Me.ButtonPause11.Name = "ButtonPause11"
        Me.ButtonPause11.Size = New System.Drawing.Size(23, 23)
        Me.ButtonPause11.TabIndex = 27
        Me.ToolTip1.SetToolTip(Me.ButtonPause11, "Pause or resume from pause.")
        Me.ButtonPause11.UseVisualStyleBackColor = False
        '
        'ButtonPlay11
        '
        Me.ButtonPlay11.BackColor = System.Drawing.Color.LimeGreen
        Me.ButtonPlay11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonPlay11.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ButtonPlay11.FlatAppearance.BorderSize = 2
        Me.ButtonPlay11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonPlay11.ForeColor = System.Drawing.Color.Black
        Me.ButtonPlay11.Image = My.Resources.Resources.Play
        Me.ButtonPlay11.Location = New System.Drawing.Point(317, 67)
        Me.ButtonPlay11.Name = "ButtonPlay11"
        Me.ButtonPlay11.Size = New System.Drawing.Size(23, 23)
        Me.ButtonPlay11.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.ButtonPlay11, "Start or resume from pause.")
        Me.ButtonPlay11.UseVisualStyleBackColor = False
        '
        'PanelPlayer12
        '
        Me.PanelPlayer12.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelPlayer12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelPlayer12.Controls.Add(Me.ButtonMetaData12)
        Me.PanelPlayer12.Controls.Add(Me.ButtonLoadFavorite12)
        Me.PanelPlayer12.Controls.Add(Me.PanelTime12)
        Me.PanelPlayer12.Controls.Add(Me.ButtonEject12)
        Me.PanelPlayer12.Controls.Add(Me.LabelDeck12)
        Me.PanelPlayer12.Controls.Add(Me.PanelCartEmpty12)
        Me.PanelPlayer12.Controls.Add(Me.CheckBoxChain12)
        Me.PanelPlayer12.Controls.Add(Me.ButtonLoad12)
        Me.PanelPlayer12.Controls.Add(Me.ButtonStop12)
        Me.PanelPlayer12.Controls.Add(Me.ButtonPause12)
        Me.PanelPlayer12.Controls.Add(Me.ButtonPlay12)
        Me.PanelPlayer12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelPlayer12.Location = New System.Drawing.Point(0, 0)
        Me.PanelPlayer12.Name = "PanelPlayer12"
        Me.PanelPlayer12.Size = New System.Drawing.Size(415, 100)
        Me.PanelPlayer12.TabIndex = 61
        '
        'ButtonMetaData12
        '
        Me.ButtonMetaData12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonMetaData12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonMetaData12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonMetaData12.Enabled = False
        Me.ButtonMetaData12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonMetaData12.ForeColor = System.Drawing.Color.Black
        Me.ButtonMetaData12.Location = New System.Drawing.Point(278, 67)
        Me.ButtonMetaData12.Name = "ButtonMetaData12"
        Me.ButtonMetaData12.Size = New System.Drawing.Size(31, 23)
        Me.ButtonMetaData12.TabIndex = 80
        Me.ButtonMetaData12.UseVisualStyleBackColor = False
        '
        'ButtonLoadFavorite12
        '
        Me.ButtonLoadFavorite12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonLoadFavorite12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonLoadFavorite12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonLoadFavorite12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonLoadFavorite12.ForeColor = System.Drawing.Color.Black
        Me.ButtonLoadFavorite12.Location = New System.Drawing.Point(140, 67)
        Me.ButtonLoadFavorite12.Name = "ButtonLoadFavorite12"
        Me.ButtonLoadFavorite12.Size = New System.Drawing.Size(86, 23)
        Me.ButtonLoadFavorite12.TabIndex = 79
        Me.ButtonLoadFavorite12.Text = "Load Favorite"
        Me.ToolTip1.SetToolTip(Me.ButtonLoadFavorite12, "Load new audio file from favorite folders.")
        Me.ButtonLoadFavorite12.UseVisualStyleBackColor = False
        '
        'PanelTime12
        '
        Me.PanelTime12.BackColor = System.Drawing.Color.Black
        Me.PanelTime12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelTime12.Controls.Add(Me.LabelTimeRemaining12)
        Me.PanelTime12.Controls.Add(Me.LabelTimeElapsed12)
        Me.PanelTime12.Controls.Add(Me.LabelTimeTotal12)
        Me.PanelTime12.Location = New System.Drawing.Point(317, 8)
        Me.PanelTime12.Name = "PanelTime12"
        Me.PanelTime12.Size = New System.Drawing.Size(87, 50)
        Me.PanelTime12.TabIndex = 78
        '
        'ButtonStop12
        '
        Me.ButtonStop12.BackColor = System.Drawing.Color.Red
        Me.ButtonStop12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonStop12.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ButtonStop12.FlatAppearance.BorderSize = 2
        Me.ButtonStop12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonStop12.ForeColor = System.Drawing.Color.Black
        Me.ButtonStop12.Image = My.Resources.Resources._Stop
        Me.ButtonStop12.Location = New System.Drawing.Point(381, 67)
        Me.ButtonStop12.Name = "ButtonStop12"
        Me.ButtonStop12.Size = New System.Drawing.Size(23, 23)
        Me.ButtonStop12.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.ButtonStop12, "Stop playback.")
        Me.ButtonStop12.UseVisualStyleBackColor = False
        '
        'ButtonPause12
        '
        Me.ButtonPause12.BackColor = System.Drawing.Color.Yellow
        Me.ButtonPause12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonPause12.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ButtonPause12.FlatAppearance.BorderSize = 2
        Me.ButtonPause12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonPause12.ForeColor = System.Drawing.Color.Black
        Me.ButtonPause12.Image = My.Resources.Resources.Pause
        Me.ButtonPause12.Location = New System.Drawing.Point(349, 67)
        Me.ButtonPause12.Name = "ButtonPause12"
        Me.ButtonPause12.Size = New System.Drawing.Size(23, 23)
        Me.ButtonPause12.TabIndex = 27
        Me.ToolTip1.SetToolTip(Me.ButtonPause12, "Pause or resume from pause.")
        Me.ButtonPause12.UseVisualStyleBackColor = False
        '
        'ButtonPlay12
        '
        Me.ButtonPlay12.BackColor = System.Drawing.Color.LimeGreen
        Me.ButtonPlay12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonPlay12.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ButtonPlay12.FlatAppearance.BorderSize = 2
        Me.ButtonPlay12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonPlay12.ForeColor = System.Drawing.Color.Black
        Me.ButtonPlay12.Image = My.Resources.Resources.Play
        Me.ButtonPlay12.Location = New System.Drawing.Point(317, 67)
        Me.ButtonPlay12.Name = "ButtonPlay12"
        Me.ButtonPlay12.Size = New System.Drawing.Size(23, 23)
        Me.ButtonPlay12.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.ButtonPlay12, "Start or resume from pause.")
        Me.ButtonPlay12.UseVisualStyleBackColor = False
        '
        'PanelVolume01
        '
        Me.PanelVolume01.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelVolume01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelVolume01.Controls.Add(Me.PictureBoxAlbumArtIndicator01)
        Me.PanelVolume01.Controls.Add(Me.LabelVolumeLeft01)
        Me.PanelVolume01.Controls.Add(Me.LabelVolumeRight01)
        Me.PanelVolume01.Controls.Add(Me.CheckBoxLock01)
        Me.PanelVolume01.Controls.Add(Me.TrackBarVolumeRight01)
        Me.PanelVolume01.Controls.Add(Me.TrackBarVolumeLeft01)
        Me.PanelVolume01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelVolume01.Location = New System.Drawing.Point(0, 0)
        Me.PanelVolume01.Name = "PanelVolume01"
        Me.PanelVolume01.Size = New System.Drawing.Size(90, 100)
        Me.PanelVolume01.TabIndex = 60
        '
        'PictureBoxAlbumArtIndicator01
        '
        Me.PictureBoxAlbumArtIndicator01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxAlbumArtIndicator01.Image = My.Resources.Resources.AlbumArt
        Me.PictureBoxAlbumArtIndicator01.Location = New System.Drawing.Point(60, 76)
        Me.PictureBoxAlbumArtIndicator01.Name = "PictureBoxAlbumArtIndicator01"
        Me.PictureBoxAlbumArtIndicator01.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAlbumArtIndicator01.TabIndex = 54
        Me.PictureBoxAlbumArtIndicator01.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxAlbumArtIndicator01, "Album art available, click to display.")
        Me.PictureBoxAlbumArtIndicator01.Visible = False
        '
        'TrackBarVolumeRight01
        '
        Me.TrackBarVolumeRight01.BackColor = System.Drawing.Color.Gainsboro
        Me.TrackBarVolumeRight01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrackBarVolumeRight01.Location = New System.Drawing.Point(46, 19)
        Me.TrackBarVolumeRight01.Maximum = 1000
        Me.TrackBarVolumeRight01.Name = "TrackBarVolumeRight01"
        Me.TrackBarVolumeRight01.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBarVolumeRight01.Size = New System.Drawing.Size(45, 58)
        Me.TrackBarVolumeRight01.TabIndex = 50
        Me.TrackBarVolumeRight01.TickFrequency = 250
        Me.TrackBarVolumeRight01.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'TrackBarVolumeLeft01
        '
        Me.TrackBarVolumeLeft01.BackColor = System.Drawing.Color.Gainsboro
        Me.TrackBarVolumeLeft01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrackBarVolumeLeft01.Location = New System.Drawing.Point(0, 19)
        Me.TrackBarVolumeLeft01.Maximum = 1000
        Me.TrackBarVolumeLeft01.Name = "TrackBarVolumeLeft01"
        Me.TrackBarVolumeLeft01.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBarVolumeLeft01.Size = New System.Drawing.Size(45, 58)
        Me.TrackBarVolumeLeft01.TabIndex = 48
        Me.TrackBarVolumeLeft01.TickFrequency = 250
        Me.TrackBarVolumeLeft01.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'PanelVolume02
        '
        Me.PanelVolume02.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelVolume02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelVolume02.Controls.Add(Me.PictureBoxAlbumArtIndicator02)
        Me.PanelVolume02.Controls.Add(Me.CheckBoxLock02)
        Me.PanelVolume02.Controls.Add(Me.LabelVolumeRight02)
        Me.PanelVolume02.Controls.Add(Me.TrackBarVolumeRight02)
        Me.PanelVolume02.Controls.Add(Me.LabelVolumeLeft02)
        Me.PanelVolume02.Controls.Add(Me.TrackBarVolumeLeft02)
        Me.PanelVolume02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelVolume02.Location = New System.Drawing.Point(0, 0)
        Me.PanelVolume02.Name = "PanelVolume02"
        Me.PanelVolume02.Size = New System.Drawing.Size(90, 100)
        Me.PanelVolume02.TabIndex = 60
        '
        'PictureBoxAlbumArtIndicator02
        '
        Me.PictureBoxAlbumArtIndicator02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxAlbumArtIndicator02.Image = My.Resources.Resources.AlbumArt
        Me.PictureBoxAlbumArtIndicator02.Location = New System.Drawing.Point(60, 76)
        Me.PictureBoxAlbumArtIndicator02.Name = "PictureBoxAlbumArtIndicator02"
        Me.PictureBoxAlbumArtIndicator02.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAlbumArtIndicator02.TabIndex = 55
        Me.PictureBoxAlbumArtIndicator02.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxAlbumArtIndicator02, "Album art available, click to display.")
        Me.PictureBoxAlbumArtIndicator02.Visible = False
        '
        'TrackBarVolumeRight02
        '
        Me.TrackBarVolumeRight02.BackColor = System.Drawing.Color.Gainsboro
        Me.TrackBarVolumeRight02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrackBarVolumeRight02.Location = New System.Drawing.Point(46, 19)
        Me.TrackBarVolumeRight02.Maximum = 1000
        Me.TrackBarVolumeRight02.Name = "TrackBarVolumeRight02"
        Me.TrackBarVolumeRight02.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBarVolumeRight02.Size = New System.Drawing.Size(45, 58)
        Me.TrackBarVolumeRight02.TabIndex = 50
        Me.TrackBarVolumeRight02.TickFrequency = 250
        Me.TrackBarVolumeRight02.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'TrackBarVolumeLeft02
        '
        Me.TrackBarVolumeLeft02.BackColor = System.Drawing.Color.Gainsboro
        Me.TrackBarVolumeLeft02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrackBarVolumeLeft02.Location = New System.Drawing.Point(0, 19)
        Me.TrackBarVolumeLeft02.Maximum = 1000
        Me.TrackBarVolumeLeft02.Name = "TrackBarVolumeLeft02"
        Me.TrackBarVolumeLeft02.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBarVolumeLeft02.Size = New System.Drawing.Size(45, 58)
        Me.TrackBarVolumeLeft02.TabIndex = 48
        Me.TrackBarVolumeLeft02.TickFrequency = 250
        Me.TrackBarVolumeLeft02.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'PanelVolume03
        '
        Me.PanelVolume03.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelVolume03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelVolume03.Controls.Add(Me.PictureBoxAlbumArtIndicator03)
        Me.PanelVolume03.Controls.Add(Me.CheckBoxLock03)
        Me.PanelVolume03.Controls.Add(Me.LabelVolumeRight03)
        Me.PanelVolume03.Controls.Add(Me.TrackBarVolumeRight03)
        Me.PanelVolume03.Controls.Add(Me.LabelVolumeLeft03)
        Me.PanelVolume03.Controls.Add(Me.TrackBarVolumeLeft03)
        Me.PanelVolume03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelVolume03.Location = New System.Drawing.Point(0, 0)
        Me.PanelVolume03.Name = "PanelVolume03"
        Me.PanelVolume03.Size = New System.Drawing.Size(90, 100)
        Me.PanelVolume03.TabIndex = 60
        '
        'PictureBoxAlbumArtIndicator03
        '
        Me.PictureBoxAlbumArtIndicator03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxAlbumArtIndicator03.Image = My.Resources.Resources.AlbumArt
        Me.PictureBoxAlbumArtIndicator03.Location = New System.Drawing.Point(60, 76)
        Me.PictureBoxAlbumArtIndicator03.Name = "PictureBoxAlbumArtIndicator03"
        Me.PictureBoxAlbumArtIndicator03.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAlbumArtIndicator03.TabIndex = 55
        Me.PictureBoxAlbumArtIndicator03.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxAlbumArtIndicator03, "Album art available, click to display.")
        Me.PictureBoxAlbumArtIndicator03.Visible = False
        '
        'TrackBarVolumeRight03
        '
        Me.TrackBarVolumeRight03.BackColor = System.Drawing.Color.Gainsboro
        Me.TrackBarVolumeRight03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrackBarVolumeRight03.Location = New System.Drawing.Point(46, 19)
        Me.TrackBarVolumeRight03.Maximum = 1000
        Me.TrackBarVolumeRight03.Name = "TrackBarVolumeRight03"
        Me.TrackBarVolumeRight03.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBarVolumeRight03.Size = New System.Drawing.Size(45, 58)
        Me.TrackBarVolumeRight03.TabIndex = 50
        Me.TrackBarVolumeRight03.TickFrequency = 250
        Me.TrackBarVolumeRight03.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'TrackBarVolumeLeft03
        '
        Me.TrackBarVolumeLeft03.BackColor = System.Drawing.Color.Gainsboro
        Me.TrackBarVolumeLeft03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrackBarVolumeLeft03.Location = New System.Drawing.Point(0, 19)
        Me.TrackBarVolumeLeft03.Maximum = 1000
        Me.TrackBarVolumeLeft03.Name = "TrackBarVolumeLeft03"
        Me.TrackBarVolumeLeft03.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBarVolumeLeft03.Size = New System.Drawing.Size(45, 58)
        Me.TrackBarVolumeLeft03.TabIndex = 48
        Me.TrackBarVolumeLeft03.TickFrequency = 250
        Me.TrackBarVolumeLeft03.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'PanelVolume04
        '
        Me.PanelVolume04.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelVolume04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelVolume04.Controls.Add(Me.PictureBoxAlbumArtIndicator04)
        Me.PanelVolume04.Controls.Add(Me.CheckBoxLock04)
        Me.PanelVolume04.Controls.Add(Me.LabelVolumeRight04)
        Me.PanelVolume04.Controls.Add(Me.TrackBarVolumeRight04)
        Me.PanelVolume04.Controls.Add(Me.LabelVolumeLeft04)
        Me.PanelVolume04.Controls.Add(Me.TrackBarVolumeLeft04)
        Me.PanelVolume04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelVolume04.Location = New System.Drawing.Point(0, 0)
        Me.PanelVolume04.Name = "PanelVolume04"
        Me.PanelVolume04.Size = New System.Drawing.Size(90, 100)
        Me.PanelVolume04.TabIndex = 60
        '
        'PictureBoxAlbumArtIndicator04
        '
        Me.PictureBoxAlbumArtIndicator04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxAlbumArtIndicator04.Image = My.Resources.Resources.AlbumArt
        Me.PictureBoxAlbumArtIndicator04.Location = New System.Drawing.Point(60, 76)
        Me.PictureBoxAlbumArtIndicator04.Name = "PictureBoxAlbumArtIndicator04"
        Me.PictureBoxAlbumArtIndicator04.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAlbumArtIndicator04.TabIndex = 55
        Me.PictureBoxAlbumArtIndicator04.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxAlbumArtIndicator04, "Album art available, click to display.")
        Me.PictureBoxAlbumArtIndicator04.Visible = False
        '
        'TrackBarVolumeRight04
        '
        Me.TrackBarVolumeRight04.BackColor = System.Drawing.Color.Gainsboro
        Me.TrackBarVolumeRight04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrackBarVolumeRight04.Location = New System.Drawing.Point(46, 19)
        Me.TrackBarVolumeRight04.Maximum = 1000
        Me.TrackBarVolumeRight04.Name = "TrackBarVolumeRight04"
        Me.TrackBarVolumeRight04.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBarVolumeRight04.Size = New System.Drawing.Size(45, 58)
        Me.TrackBarVolumeRight04.TabIndex = 50
        Me.TrackBarVolumeRight04.TickFrequency = 250
        Me.TrackBarVolumeRight04.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'TrackBarVolumeLeft04
        '
        Me.TrackBarVolumeLeft04.BackColor = System.Drawing.Color.Gainsboro
        Me.TrackBarVolumeLeft04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrackBarVolumeLeft04.Location = New System.Drawing.Point(0, 19)
        Me.TrackBarVolumeLeft04.Maximum = 1000
        Me.TrackBarVolumeLeft04.Name = "TrackBarVolumeLeft04"
        Me.TrackBarVolumeLeft04.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBarVolumeLeft04.Size = New System.Drawing.Size(45, 58)
        Me.TrackBarVolumeLeft04.TabIndex = 48
        Me.TrackBarVolumeLeft04.TickFrequency = 250
        Me.TrackBarVolumeLeft04.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'PanelVolume05
        '
        Me.PanelVolume05.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelVolume05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelVolume05.Controls.Add(Me.PictureBoxAlbumArtIndicator05)
        Me.PanelVolume05.Controls.Add(Me.CheckBoxLock05)
        Me.PanelVolume05.Controls.Add(Me.LabelVolumeRight05)
        Me.PanelVolume05.Controls.Add(Me.TrackBarVolumeRight05)
        Me.PanelVolume05.Controls.Add(Me.LabelVolumeLeft05)
        Me.PanelVolume05.Controls.Add(Me.TrackBarVolumeLeft05)
        Me.PanelVolume05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelVolume05.Location = New System.Drawing.Point(0, 0)
        Me.PanelVolume05.Name = "PanelVolume05"
        Me.PanelVolume05.Size = New System.Drawing.Size(90, 100)
        Me.PanelVolume05.TabIndex = 60
        '
        'PictureBoxAlbumArtIndicator05
        '
        Me.PictureBoxAlbumArtIndicator05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxAlbumArtIndicator05.Image = My.Resources.Resources.AlbumArt
        Me.PictureBoxAlbumArtIndicator05.Location = New System.Drawing.Point(60, 76)
        Me.PictureBoxAlbumArtIndicator05.Name = "PictureBoxAlbumArtIndicator05"
        Me.PictureBoxAlbumArtIndicator05.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAlbumArtIndicator05.TabIndex = 55
        Me.PictureBoxAlbumArtIndicator05.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxAlbumArtIndicator05, "Album art available, click to display.")
        Me.PictureBoxAlbumArtIndicator05.Visible = False
        '
        'TrackBarVolumeRight05
        '
        Me.TrackBarVolumeRight05.BackColor = System.Drawing.Color.Gainsboro
        Me.TrackBarVolumeRight05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrackBarVolumeRight05.Location = New System.Drawing.Point(46, 19)
        Me.TrackBarVolumeRight05.Maximum = 1000
        Me.TrackBarVolumeRight05.Name = "TrackBarVolumeRight05"
        Me.TrackBarVolumeRight05.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBarVolumeRight05.Size = New System.Drawing.Size(45, 58)
        Me.TrackBarVolumeRight05.TabIndex = 50
        Me.TrackBarVolumeRight05.TickFrequency = 250
        Me.TrackBarVolumeRight05.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'TrackBarVolumeLeft05
        '
        Me.TrackBarVolumeLeft05.BackColor = System.Drawing.Color.Gainsboro
        Me.TrackBarVolumeLeft05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrackBarVolumeLeft05.Location = New System.Drawing.Point(0, 19)
        Me.TrackBarVolumeLeft05.Maximum = 1000
        Me.TrackBarVolumeLeft05.Name = "TrackBarVolumeLeft05"
        Me.TrackBarVolumeLeft05.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBarVolumeLeft05.Size = New System.Drawing.Size(45, 58)
        Me.TrackBarVolumeLeft05.TabIndex = 48
        Me.TrackBarVolumeLeft05.TickFrequency = 250
        Me.TrackBarVolumeLeft05.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'PanelVolume06
        '
        Me.PanelVolume06.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelVolume06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelVolume06.Controls.Add(Me.PictureBoxAlbumArtIndicator06)
        Me.PanelVolume06.Controls.Add(Me.CheckBoxLock06)
        Me.PanelVolume06.Controls.Add(Me.LabelVolumeRight06)
        Me.PanelVolume06.Controls.Add(Me.TrackBarVolumeRight06)
        Me.PanelVolume06.Controls.Add(Me.LabelVolumeLeft06)
        Me.PanelVolume06.Controls.Add(Me.TrackBarVolumeLeft06)
        Me.PanelVolume06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelVolume06.Location = New System.Drawing.Point(0, 0)
        Me.PanelVolume06.Name = "PanelVolume06"
        Me.PanelVolume06.Size = New System.Drawing.Size(90, 100)
        Me.PanelVolume06.TabIndex = 60
        '
        'PictureBoxAlbumArtIndicator06
        '
        Me.PictureBoxAlbumArtIndicator06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxAlbumArtIndicator06.Image = My.Resources.Resources.AlbumArt
        Me.PictureBoxAlbumArtIndicator06.Location = New System.Drawing.Point(60, 76)
        Me.PictureBoxAlbumArtIndicator06.Name = "PictureBoxAlbumArtIndicator06"
        Me.PictureBoxAlbumArtIndicator06.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAlbumArtIndicator06.TabIndex = 55
        Me.PictureBoxAlbumArtIndicator06.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxAlbumArtIndicator06, "Album art available, click to display.")
        Me.PictureBoxAlbumArtIndicator06.Visible = False
        '
        'TrackBarVolumeRight06
        '
        Me.TrackBarVolumeRight06.BackColor = System.Drawing.Color.Gainsboro
        Me.TrackBarVolumeRight06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrackBarVolumeRight06.Location = New System.Drawing.Point(46, 19)
        Me.TrackBarVolumeRight06.Maximum = 1000
        Me.TrackBarVolumeRight06.Name = "TrackBarVolumeRight06"
        Me.TrackBarVolumeRight06.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBarVolumeRight06.Size = New System.Drawing.Size(45, 58)
        Me.TrackBarVolumeRight06.TabIndex = 50
        Me.TrackBarVolumeRight06.TickFrequency = 250
        Me.TrackBarVolumeRight06.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'TrackBarVolumeLeft06
        '
        Me.TrackBarVolumeLeft06.BackColor = System.Drawing.Color.Gainsboro
        Me.TrackBarVolumeLeft06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrackBarVolumeLeft06.Location = New System.Drawing.Point(0, 19)
        Me.TrackBarVolumeLeft06.Maximum = 1000
        Me.TrackBarVolumeLeft06.Name = "TrackBarVolumeLeft06"
        Me.TrackBarVolumeLeft06.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBarVolumeLeft06.Size = New System.Drawing.Size(45, 58)
        Me.TrackBarVolumeLeft06.TabIndex = 48
        Me.TrackBarVolumeLeft06.TickFrequency = 250
        Me.TrackBarVolumeLeft06.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'PanelVolume07
        '
        Me.PanelVolume07.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelVolume07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelVolume07.Controls.Add(Me.PictureBoxAlbumArtIndicator07)
        Me.PanelVolume07.Controls.Add(Me.LabelVolumeLeft07)
        Me.PanelVolume07.Controls.Add(Me.LabelVolumeRight07)
        Me.PanelVolume07.Controls.Add(Me.CheckBoxLock07)
        Me.PanelVolume07.Controls.Add(Me.TrackBarVolumeRight07)
        Me.PanelVolume07.Controls.Add(Me.TrackBarVolumeLeft07)
        Me.PanelVolume07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelVolume07.Location = New System.Drawing.Point(0, 0)
        Me.PanelVolume07.Name = "PanelVolume07"
        Me.PanelVolume07.Size = New System.Drawing.Size(90, 100)
        Me.PanelVolume07.TabIndex = 60
        '
        'PictureBoxAlbumArtIndicator07
        '
        Me.PictureBoxAlbumArtIndicator07.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxAlbumArtIndicator07.Image = My.Resources.Resources.AlbumArt
        Me.PictureBoxAlbumArtIndicator07.Location = New System.Drawing.Point(60, 76)
        Me.PictureBoxAlbumArtIndicator07.Name = "PictureBoxAlbumArtIndicator07"
        Me.PictureBoxAlbumArtIndicator07.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAlbumArtIndicator07.TabIndex = 55
        Me.PictureBoxAlbumArtIndicator07.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxAlbumArtIndicator07, "Album art available, click to display.")
        Me.PictureBoxAlbumArtIndicator07.Visible = False
        '
        'TrackBarVolumeRight07
        '
        Me.TrackBarVolumeRight07.BackColor = System.Drawing.Color.Gainsboro
        Me.TrackBarVolumeRight07.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrackBarVolumeRight07.Location = New System.Drawing.Point(46, 19)
        Me.TrackBarVolumeRight07.Maximum = 1000
        Me.TrackBarVolumeRight07.Name = "TrackBarVolumeRight07"
        Me.TrackBarVolumeRight07.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBarVolumeRight07.Size = New System.Drawing.Size(45, 58)
        Me.TrackBarVolumeRight07.TabIndex = 50
        Me.TrackBarVolumeRight07.TickFrequency = 250
        Me.TrackBarVolumeRight07.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'TrackBarVolumeLeft07
        '
        Me.TrackBarVolumeLeft07.BackColor = System.Drawing.Color.Gainsboro
        Me.TrackBarVolumeLeft07.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrackBarVolumeLeft07.Location = New System.Drawing.Point(0, 19)
        Me.TrackBarVolumeLeft07.Maximum = 1000
        Me.TrackBarVolumeLeft07.Name = "TrackBarVolumeLeft07"
        Me.TrackBarVolumeLeft07.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBarVolumeLeft07.Size = New System.Drawing.Size(45, 58)
        Me.TrackBarVolumeLeft07.TabIndex = 48
        Me.TrackBarVolumeLeft07.TickFrequency = 250
        Me.TrackBarVolumeLeft07.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'PanelVolume08
        '
        Me.PanelVolume08.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelVolume08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelVolume08.Controls.Add(Me.PictureBoxAlbumArtIndicator08)
        Me.PanelVolume08.Controls.Add(Me.CheckBoxLock08)
        Me.PanelVolume08.Controls.Add(Me.LabelVolumeRight08)
        Me.PanelVolume08.Controls.Add(Me.TrackBarVolumeRight08)
        Me.PanelVolume08.Controls.Add(Me.LabelVolumeLeft08)
        Me.PanelVolume08.Controls.Add(Me.TrackBarVolumeLeft08)
        Me.PanelVolume08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelVolume08.Location = New System.Drawing.Point(0, 0)
        Me.PanelVolume08.Name = "PanelVolume08"
        Me.PanelVolume08.Size = New System.Drawing.Size(90, 100)
        Me.PanelVolume08.TabIndex = 60
        '
        'PictureBoxAlbumArtIndicator08
        '
        Me.PictureBoxAlbumArtIndicator08.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxAlbumArtIndicator08.Image = My.Resources.Resources.AlbumArt
        Me.PictureBoxAlbumArtIndicator08.Location = New System.Drawing.Point(60, 76)
        Me.PictureBoxAlbumArtIndicator08.Name = "PictureBoxAlbumArtIndicator08"
        Me.PictureBoxAlbumArtIndicator08.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAlbumArtIndicator08.TabIndex = 55
        Me.PictureBoxAlbumArtIndicator08.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxAlbumArtIndicator08, "Album art available, click to display.")
        Me.PictureBoxAlbumArtIndicator08.Visible = False
        '
        'TrackBarVolumeRight08
        '
        Me.TrackBarVolumeRight08.BackColor = System.Drawing.Color.Gainsboro
        Me.TrackBarVolumeRight08.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrackBarVolumeRight08.Location = New System.Drawing.Point(46, 19)
        Me.TrackBarVolumeRight08.Maximum = 1000
        Me.TrackBarVolumeRight08.Name = "TrackBarVolumeRight08"
        Me.TrackBarVolumeRight08.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBarVolumeRight08.Size = New System.Drawing.Size(45, 58)
        Me.TrackBarVolumeRight08.TabIndex = 50
        Me.TrackBarVolumeRight08.TickFrequency = 250
        Me.TrackBarVolumeRight08.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'TrackBarVolumeLeft08
        '
        Me.TrackBarVolumeLeft08.BackColor = System.Drawing.Color.Gainsboro
        Me.TrackBarVolumeLeft08.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrackBarVolumeLeft08.Location = New System.Drawing.Point(0, 19)
        Me.TrackBarVolumeLeft08.Maximum = 1000
        Me.TrackBarVolumeLeft08.Name = "TrackBarVolumeLeft08"
        Me.TrackBarVolumeLeft08.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBarVolumeLeft08.Size = New System.Drawing.Size(45, 58)
        Me.TrackBarVolumeLeft08.TabIndex = 48
        Me.TrackBarVolumeLeft08.TickFrequency = 250
        Me.TrackBarVolumeLeft08.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'PanelVolume09
        '
        Me.PanelVolume09.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelVolume09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelVolume09.Controls.Add(Me.PictureBoxAlbumArtIndicator09)
        Me.PanelVolume09.Controls.Add(Me.CheckBoxLock09)
        Me.PanelVolume09.Controls.Add(Me.LabelVolumeRight09)
        Me.PanelVolume09.Controls.Add(Me.TrackBarVolumeRight09)
        Me.PanelVolume09.Controls.Add(Me.LabelVolumeLeft09)
        Me.PanelVolume09.Controls.Add(Me.TrackBarVolumeLeft09)
        Me.PanelVolume09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelVolume09.Location = New System.Drawing.Point(0, 0)
        Me.PanelVolume09.Name = "PanelVolume09"
        Me.PanelVolume09.Size = New System.Drawing.Size(90, 100)
        Me.PanelVolume09.TabIndex = 60
        '
        'PictureBoxAlbumArtIndicator09
        '
        Me.PictureBoxAlbumArtIndicator09.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxAlbumArtIndicator09.Image = My.Resources.Resources.AlbumArt
        Me.PictureBoxAlbumArtIndicator09.Location = New System.Drawing.Point(60, 76)
        Me.PictureBoxAlbumArtIndicator09.Name = "PictureBoxAlbumArtIndicator09"
        Me.PictureBoxAlbumArtIndicator09.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAlbumArtIndicator09.TabIndex = 55
        Me.PictureBoxAlbumArtIndicator09.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxAlbumArtIndicator09, "Album art available, click to display.")
        Me.PictureBoxAlbumArtIndicator09.Visible = False
        '
        'TrackBarVolumeRight09
        '
        Me.TrackBarVolumeRight09.BackColor = System.Drawing.Color.Gainsboro
        Me.TrackBarVolumeRight09.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrackBarVolumeRight09.Location = New System.Drawing.Point(46, 19)
        Me.TrackBarVolumeRight09.Maximum = 1000
        Me.TrackBarVolumeRight09.Name = "TrackBarVolumeRight09"
        Me.TrackBarVolumeRight09.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBarVolumeRight09.Size = New System.Drawing.Size(45, 58)
        Me.TrackBarVolumeRight09.TabIndex = 50
        Me.TrackBarVolumeRight09.TickFrequency = 250
        Me.TrackBarVolumeRight09.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'TrackBarVolumeLeft09
        '
        Me.TrackBarVolumeLeft09.BackColor = System.Drawing.Color.Gainsboro
        Me.TrackBarVolumeLeft09.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrackBarVolumeLeft09.Location = New System.Drawing.Point(0, 19)
        Me.TrackBarVolumeLeft09.Maximum = 1000
        Me.TrackBarVolumeLeft09.Name = "TrackBarVolumeLeft09"
        Me.TrackBarVolumeLeft09.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBarVolumeLeft09.Size = New System.Drawing.Size(45, 58)
        Me.TrackBarVolumeLeft09.TabIndex = 48
        Me.TrackBarVolumeLeft09.TickFrequency = 250
        Me.TrackBarVolumeLeft09.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'PanelVolume10
        '
        Me.PanelVolume10.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelVolume10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelVolume10.Controls.Add(Me.PictureBoxAlbumArtIndicator10)
        Me.PanelVolume10.Controls.Add(Me.CheckBoxLock10)
        Me.PanelVolume10.Controls.Add(Me.LabelVolumeRight10)
        Me.PanelVolume10.Controls.Add(Me.TrackBarVolumeRight10)
        Me.PanelVolume10.Controls.Add(Me.LabelVolumeLeft10)
        Me.PanelVolume10.Controls.Add(Me.TrackBarVolumeLeft10)
        Me.PanelVolume10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelVolume10.Location = New System.Drawing.Point(0, 0)
        Me.PanelVolume10.Name = "PanelVolume10"
        Me.PanelVolume10.Size = New System.Drawing.Size(90, 100)
        Me.PanelVolume10.TabIndex = 60
        '
        'PictureBoxAlbumArtIndicator10
        '
        Me.PictureBoxAlbumArtIndicator10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxAlbumArtIndicator10.Image = My.Resources.Resources.AlbumArt
        Me.PictureBoxAlbumArtIndicator10.Location = New System.Drawing.Point(60, 76)
        Me.PictureBoxAlbumArtIndicator10.Name = "PictureBoxAlbumArtIndicator10"
        Me.PictureBoxAlbumArtIndicator10.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAlbumArtIndicator10.TabIndex = 56
        Me.PictureBoxAlbumArtIndicator10.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxAlbumArtIndicator10, "Album art available, click to display.")
        Me.PictureBoxAlbumArtIndicator10.Visible = False
        '
        'TrackBarVolumeRight10
        '
        Me.TrackBarVolumeRight10.BackColor = System.Drawing.Color.Gainsboro
        Me.TrackBarVolumeRight10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrackBarVolumeRight10.Location = New System.Drawing.Point(46, 19)
        Me.TrackBarVolumeRight10.Maximum = 1000
        Me.TrackBarVolumeRight10.Name = "TrackBarVolumeRight10"
        Me.TrackBarVolumeRight10.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBarVolumeRight10.Size = New System.Drawing.Size(45, 58)
        Me.TrackBarVolumeRight10.TabIndex = 50
        Me.TrackBarVolumeRight10.TickFrequency = 250
        Me.TrackBarVolumeRight10.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'TrackBarVolumeLeft10
        '
        Me.TrackBarVolumeLeft10.BackColor = System.Drawing.Color.Gainsboro
        Me.TrackBarVolumeLeft10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrackBarVolumeLeft10.Location = New System.Drawing.Point(0, 19)
        Me.TrackBarVolumeLeft10.Maximum = 1000
        Me.TrackBarVolumeLeft10.Name = "TrackBarVolumeLeft10"
        Me.TrackBarVolumeLeft10.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBarVolumeLeft10.Size = New System.Drawing.Size(45, 58)
        Me.TrackBarVolumeLeft10.TabIndex = 48
        Me.TrackBarVolumeLeft10.TickFrequency = 250
        Me.TrackBarVolumeLeft10.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'PanelVolume11
        '
        Me.PanelVolume11.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelVolume11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelVolume11.Controls.Add(Me.PictureBoxAlbumArtIndicator11)
        Me.PanelVolume11.Controls.Add(Me.CheckBoxLock11)
        Me.PanelVolume11.Controls.Add(Me.LabelVolumeRight11)
        Me.PanelVolume11.Controls.Add(Me.TrackBarVolumeRight11)
        Me.PanelVolume11.Controls.Add(Me.LabelVolumeLeft11)
        Me.PanelVolume11.Controls.Add(Me.TrackBarVolumeLeft11)
        Me.PanelVolume11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelVolume11.Location = New System.Drawing.Point(0, 0)
        Me.PanelVolume11.Name = "PanelVolume11"
        Me.PanelVolume11.Size = New System.Drawing.Size(90, 100)
        Me.PanelVolume11.TabIndex = 60
        '
        'PictureBoxAlbumArtIndicator11
        '
        Me.PictureBoxAlbumArtIndicator11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxAlbumArtIndicator11.Image = My.Resources.Resources.AlbumArt
        Me.PictureBoxAlbumArtIndicator11.Location = New System.Drawing.Point(60, 76)
        Me.PictureBoxAlbumArtIndicator11.Name = "PictureBoxAlbumArtIndicator11"
        Me.PictureBoxAlbumArtIndicator11.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAlbumArtIndicator11.TabIndex = 55
        Me.PictureBoxAlbumArtIndicator11.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxAlbumArtIndicator11, "Album art available, click to display.")
        Me.PictureBoxAlbumArtIndicator11.Visible = False
        '
        'TrackBarVolumeRight11
        '
        Me.TrackBarVolumeRight11.BackColor = System.Drawing.Color.Gainsboro
        Me.TrackBarVolumeRight11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrackBarVolumeRight11.Location = New System.Drawing.Point(46, 19)
        Me.TrackBarVolumeRight11.Maximum = 1000
        Me.TrackBarVolumeRight11.Name = "TrackBarVolumeRight11"
        Me.TrackBarVolumeRight11.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBarVolumeRight11.Size = New System.Drawing.Size(45, 58)
        Me.TrackBarVolumeRight11.TabIndex = 50
        Me.TrackBarVolumeRight11.TickFrequency = 250
        Me.TrackBarVolumeRight11.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'TrackBarVolumeLeft11
        '
        Me.TrackBarVolumeLeft11.BackColor = System.Drawing.Color.Gainsboro
        Me.TrackBarVolumeLeft11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrackBarVolumeLeft11.Location = New System.Drawing.Point(0, 19)
        Me.TrackBarVolumeLeft11.Maximum = 1000
        Me.TrackBarVolumeLeft11.Name = "TrackBarVolumeLeft11"
        Me.TrackBarVolumeLeft11.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBarVolumeLeft11.Size = New System.Drawing.Size(45, 58)
        Me.TrackBarVolumeLeft11.TabIndex = 48
        Me.TrackBarVolumeLeft11.TickFrequency = 250
        Me.TrackBarVolumeLeft11.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'PanelVolume12
        '
        Me.PanelVolume12.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelVolume12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelVolume12.Controls.Add(Me.PictureBoxAlbumArtIndicator12)
        Me.PanelVolume12.Controls.Add(Me.CheckBoxLock12)
        Me.PanelVolume12.Controls.Add(Me.LabelVolumeRight12)
        Me.PanelVolume12.Controls.Add(Me.TrackBarVolumeRight12)
        Me.PanelVolume12.Controls.Add(Me.LabelVolumeLeft12)
        Me.PanelVolume12.Controls.Add(Me.TrackBarVolumeLeft12)
        Me.PanelVolume12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelVolume12.Location = New System.Drawing.Point(0, 0)
    End Sub

#End Region

End Class
