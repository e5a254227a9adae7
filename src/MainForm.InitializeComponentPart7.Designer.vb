Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        '
        'PanelVolume12
        '
        Me.PanelVolume12.Name = "PanelVolume12"
        Me.PanelVolume12.Size = New System.Drawing.Size(90, 100)
        Me.PanelVolume12.TabIndex = 60
        '
        'PictureBoxAlbumArtIndicator12
        '
        Me.PictureBoxAlbumArtIndicator12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxAlbumArtIndicator12.Image = My.Resources.Resources.AlbumArt
        Me.PictureBoxAlbumArtIndicator12.Location = New System.Drawing.Point(60, 76)
        Me.PictureBoxAlbumArtIndicator12.Name = "PictureBoxAlbumArtIndicator12"
        Me.PictureBoxAlbumArtIndicator12.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAlbumArtIndicator12.TabIndex = 55
        Me.PictureBoxAlbumArtIndicator12.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxAlbumArtIndicator12, "Album art available, click to display.")
        Me.PictureBoxAlbumArtIndicator12.Visible = False
        '
        'TrackBarVolumeRight12
        '
        Me.TrackBarVolumeRight12.BackColor = System.Drawing.Color.Gainsboro
        Me.TrackBarVolumeRight12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrackBarVolumeRight12.Location = New System.Drawing.Point(46, 19)
        Me.TrackBarVolumeRight12.Maximum = 1000
        Me.TrackBarVolumeRight12.Name = "TrackBarVolumeRight12"
        Me.TrackBarVolumeRight12.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBarVolumeRight12.Size = New System.Drawing.Size(45, 58)
        Me.TrackBarVolumeRight12.TabIndex = 50
        Me.TrackBarVolumeRight12.TickFrequency = 250
        Me.TrackBarVolumeRight12.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'TrackBarVolumeLeft12
        '
        Me.TrackBarVolumeLeft12.BackColor = System.Drawing.Color.Gainsboro
        Me.TrackBarVolumeLeft12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrackBarVolumeLeft12.Location = New System.Drawing.Point(0, 19)
        Me.TrackBarVolumeLeft12.Maximum = 1000
        Me.TrackBarVolumeLeft12.Name = "TrackBarVolumeLeft12"
        Me.TrackBarVolumeLeft12.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBarVolumeLeft12.Size = New System.Drawing.Size(45, 58)
        Me.TrackBarVolumeLeft12.TabIndex = 48
        Me.TrackBarVolumeLeft12.TickFrequency = 250
        Me.TrackBarVolumeLeft12.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'SplitContainerPlayer01
        '
        Me.SplitContainerPlayer01.BackColor = System.Drawing.Color.DimGray
        Me.SplitContainerPlayer01.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainerPlayer01.ForeColor = System.Drawing.Color.Black
        Me.SplitContainerPlayer01.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerPlayer01.Name = "SplitContainerPlayer01"
        '
        'SplitContainerPlayer01.Panel1
        '
        Me.SplitContainerPlayer01.Panel1.Controls.Add(Me.PanelPlayer01)
        Me.SplitContainerPlayer01.Panel1MinSize = 415
        '
        'SplitContainerPlayer01.Panel2
        '
        Me.SplitContainerPlayer01.Panel2.Controls.Add(Me.PanelVolume01)
        Me.SplitContainerPlayer01.Panel2.Controls.Add(Me.PanelAlbumArt01)
        Me.SplitContainerPlayer01.Panel2MinSize = 0
        Me.SplitContainerPlayer01.Size = New System.Drawing.Size(506, 100)
        Me.SplitContainerPlayer01.SplitterDistance = 415
        Me.SplitContainerPlayer01.SplitterWidth = 1
        Me.SplitContainerPlayer01.TabIndex = 61
        '
        'PanelAlbumArt01
        '
        Me.PanelAlbumArt01.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelAlbumArt01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelAlbumArt01.Controls.Add(Me.PictureBoxAlbumArt01)
        Me.PanelAlbumArt01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelAlbumArt01.Location = New System.Drawing.Point(0, 0)
        Me.PanelAlbumArt01.Name = "PanelAlbumArt01"
        Me.PanelAlbumArt01.Size = New System.Drawing.Size(90, 100)
        Me.PanelAlbumArt01.TabIndex = 61
        '
        'PictureBoxAlbumArt01
        '
        Me.PictureBoxAlbumArt01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxAlbumArt01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBoxAlbumArt01.Location = New System.Drawing.Point(0, 0)
        Me.PictureBoxAlbumArt01.Name = "PictureBoxAlbumArt01"
        Me.PictureBoxAlbumArt01.Size = New System.Drawing.Size(86, 96)
        Me.PictureBoxAlbumArt01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAlbumArt01.TabIndex = 0
        Me.PictureBoxAlbumArt01.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxAlbumArt01, "Click for volume controls")
        '
        'SplitContainerPlayer02
        '
        Me.SplitContainerPlayer02.BackColor = System.Drawing.Color.DimGray
        Me.SplitContainerPlayer02.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainerPlayer02.ForeColor = System.Drawing.Color.Black
        Me.SplitContainerPlayer02.Location = New System.Drawing.Point(0, 100)
        Me.SplitContainerPlayer02.Name = "SplitContainerPlayer02"
        '
        'SplitContainerPlayer02.Panel1
        '
        Me.SplitContainerPlayer02.Panel1.Controls.Add(Me.PanelPlayer02)
        Me.SplitContainerPlayer02.Panel1MinSize = 415
        '
        'SplitContainerPlayer02.Panel2
        '
        Me.SplitContainerPlayer02.Panel2.Controls.Add(Me.PanelVolume02)
        Me.SplitContainerPlayer02.Panel2.Controls.Add(Me.PanelAlbumArt02)
        Me.SplitContainerPlayer02.Panel2MinSize = 0
        Me.SplitContainerPlayer02.Size = New System.Drawing.Size(506, 100)
        Me.SplitContainerPlayer02.SplitterDistance = 415
        Me.SplitContainerPlayer02.SplitterWidth = 1
        Me.SplitContainerPlayer02.TabIndex = 62
        '
        'PanelAlbumArt02
        '
        Me.PanelAlbumArt02.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelAlbumArt02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelAlbumArt02.Controls.Add(Me.PictureBoxAlbumArt02)
        Me.PanelAlbumArt02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelAlbumArt02.Location = New System.Drawing.Point(0, 0)
        Me.PanelAlbumArt02.Name = "PanelAlbumArt02"
        Me.PanelAlbumArt02.Size = New System.Drawing.Size(90, 100)
        Me.PanelAlbumArt02.TabIndex = 62
        '
        'PictureBoxAlbumArt02
        '
        Me.PictureBoxAlbumArt02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxAlbumArt02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBoxAlbumArt02.Location = New System.Drawing.Point(0, 0)
        Me.PictureBoxAlbumArt02.Name = "PictureBoxAlbumArt02"
        Me.PictureBoxAlbumArt02.Size = New System.Drawing.Size(86, 96)
        Me.PictureBoxAlbumArt02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAlbumArt02.TabIndex = 0
        Me.PictureBoxAlbumArt02.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxAlbumArt02, "Click for volume controls")
        '
        'SplitContainerPlayer03
        '
        Me.SplitContainerPlayer03.BackColor = System.Drawing.Color.DimGray
        Me.SplitContainerPlayer03.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainerPlayer03.ForeColor = System.Drawing.Color.Black
        Me.SplitContainerPlayer03.Location = New System.Drawing.Point(0, 200)
        Me.SplitContainerPlayer03.Name = "SplitContainerPlayer03"
        '
        'SplitContainerPlayer03.Panel1
        '
        Me.SplitContainerPlayer03.Panel1.Controls.Add(Me.PanelPlayer03)
        Me.SplitContainerPlayer03.Panel1MinSize = 415
        '
        'SplitContainerPlayer03.Panel2
        '
        Me.SplitContainerPlayer03.Panel2.Controls.Add(Me.PanelVolume03)
        Me.SplitContainerPlayer03.Panel2.Controls.Add(Me.PanelAlbumArt03)
        Me.SplitContainerPlayer03.Panel2MinSize = 0
        Me.SplitContainerPlayer03.Size = New System.Drawing.Size(506, 100)
        Me.SplitContainerPlayer03.SplitterDistance = 415
        Me.SplitContainerPlayer03.SplitterWidth = 1
        Me.SplitContainerPlayer03.TabIndex = 63
        '
        'PanelAlbumArt03
        '
        Me.PanelAlbumArt03.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelAlbumArt03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelAlbumArt03.Controls.Add(Me.PictureBoxAlbumArt03)
        Me.PanelAlbumArt03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelAlbumArt03.Location = New System.Drawing.Point(0, 0)
        Me.PanelAlbumArt03.Name = "PanelAlbumArt03"
        Me.PanelAlbumArt03.Size = New System.Drawing.Size(90, 100)
        Me.PanelAlbumArt03.TabIndex = 62
        '
        'PictureBoxAlbumArt03
        '
        Me.PictureBoxAlbumArt03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxAlbumArt03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBoxAlbumArt03.Location = New System.Drawing.Point(0, 0)
        Me.PictureBoxAlbumArt03.Name = "PictureBoxAlbumArt03"
        Me.PictureBoxAlbumArt03.Size = New System.Drawing.Size(86, 96)
        Me.PictureBoxAlbumArt03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAlbumArt03.TabIndex = 0
        Me.PictureBoxAlbumArt03.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxAlbumArt03, "Click for volume controls")
        '
        'SplitContainerPlayer04
        '
        Me.SplitContainerPlayer04.BackColor = System.Drawing.Color.DimGray
        Me.SplitContainerPlayer04.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainerPlayer04.ForeColor = System.Drawing.Color.Black
        Me.SplitContainerPlayer04.Location = New System.Drawing.Point(0, 300)
        Me.SplitContainerPlayer04.Name = "SplitContainerPlayer04"
        '
        'SplitContainerPlayer04.Panel1
        '
        Me.SplitContainerPlayer04.Panel1.Controls.Add(Me.PanelPlayer04)
        Me.SplitContainerPlayer04.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SplitContainerPlayer04.Panel1MinSize = 415
        '
        'SplitContainerPlayer04.Panel2
        '
        Me.SplitContainerPlayer04.Panel2.Controls.Add(Me.PanelVolume04)
        Me.SplitContainerPlayer04.Panel2.Controls.Add(Me.PanelAlbumArt04)
        Me.SplitContainerPlayer04.Panel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SplitContainerPlayer04.Panel2MinSize = 0
        Me.SplitContainerPlayer04.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SplitContainerPlayer04.Size = New System.Drawing.Size(506, 100)
        Me.SplitContainerPlayer04.SplitterDistance = 415
        Me.SplitContainerPlayer04.SplitterWidth = 1
        Me.SplitContainerPlayer04.TabIndex = 65
        '
        'PanelAlbumArt04
        '
        Me.PanelAlbumArt04.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelAlbumArt04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelAlbumArt04.Controls.Add(Me.PictureBoxAlbumArt04)
        Me.PanelAlbumArt04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelAlbumArt04.Location = New System.Drawing.Point(0, 0)
        Me.PanelAlbumArt04.Name = "PanelAlbumArt04"
        Me.PanelAlbumArt04.Size = New System.Drawing.Size(90, 100)
        Me.PanelAlbumArt04.TabIndex = 62
        '
        'PictureBoxAlbumArt04
        '
        Me.PictureBoxAlbumArt04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxAlbumArt04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBoxAlbumArt04.Location = New System.Drawing.Point(0, 0)
        Me.PictureBoxAlbumArt04.Name = "PictureBoxAlbumArt04"
        Me.PictureBoxAlbumArt04.Size = New System.Drawing.Size(86, 96)
        Me.PictureBoxAlbumArt04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAlbumArt04.TabIndex = 0
        Me.PictureBoxAlbumArt04.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxAlbumArt04, "Click for volume controls")
        '
        'SplitContainerPlayer05
        '
        Me.SplitContainerPlayer05.BackColor = System.Drawing.Color.DimGray
        Me.SplitContainerPlayer05.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainerPlayer05.ForeColor = System.Drawing.Color.Black
        Me.SplitContainerPlayer05.Location = New System.Drawing.Point(0, 400)
        Me.SplitContainerPlayer05.Name = "SplitContainerPlayer05"
        '
        'SplitContainerPlayer05.Panel1
        '
        Me.SplitContainerPlayer05.Panel1.Controls.Add(Me.PanelPlayer05)
        Me.SplitContainerPlayer05.Panel1MinSize = 415
        '
        'SplitContainerPlayer05.Panel2
        '
        Me.SplitContainerPlayer05.Panel2.Controls.Add(Me.PanelVolume05)
        Me.SplitContainerPlayer05.Panel2.Controls.Add(Me.PanelAlbumArt05)
        Me.SplitContainerPlayer05.Panel2MinSize = 0
        Me.SplitContainerPlayer05.Size = New System.Drawing.Size(506, 100)
        Me.SplitContainerPlayer05.SplitterDistance = 415
        Me.SplitContainerPlayer05.SplitterWidth = 1
        Me.SplitContainerPlayer05.TabIndex = 66
        '
        'PanelAlbumArt05
        '
        Me.PanelAlbumArt05.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelAlbumArt05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelAlbumArt05.Controls.Add(Me.PictureBoxAlbumArt05)
        Me.PanelAlbumArt05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelAlbumArt05.Location = New System.Drawing.Point(0, 0)
        Me.PanelAlbumArt05.Name = "PanelAlbumArt05"
        Me.PanelAlbumArt05.Size = New System.Drawing.Size(90, 100)
        Me.PanelAlbumArt05.TabIndex = 62
        '
        'PictureBoxAlbumArt05
        '
        Me.PictureBoxAlbumArt05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxAlbumArt05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBoxAlbumArt05.Location = New System.Drawing.Point(0, 0)
        Me.PictureBoxAlbumArt05.Name = "PictureBoxAlbumArt05"
        Me.PictureBoxAlbumArt05.Size = New System.Drawing.Size(86, 96)
        Me.PictureBoxAlbumArt05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAlbumArt05.TabIndex = 0
        Me.PictureBoxAlbumArt05.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxAlbumArt05, "Click for volume controls")
        '
        'SplitContainerPlayer06
        '
        Me.SplitContainerPlayer06.BackColor = System.Drawing.Color.DimGray
        Me.SplitContainerPlayer06.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainerPlayer06.ForeColor = System.Drawing.Color.Black
        Me.SplitContainerPlayer06.Location = New System.Drawing.Point(0, 500)
        Me.SplitContainerPlayer06.Name = "SplitContainerPlayer06"
        '
        'SplitContainerPlayer06.Panel1
        '
        Me.SplitContainerPlayer06.Panel1.Controls.Add(Me.PanelPlayer06)
        Me.SplitContainerPlayer06.Panel1MinSize = 415
        '
        'SplitContainerPlayer06.Panel2
        '
        Me.SplitContainerPlayer06.Panel2.Controls.Add(Me.PanelVolume06)
        Me.SplitContainerPlayer06.Panel2.Controls.Add(Me.PanelAlbumArt06)
        Me.SplitContainerPlayer06.Panel2MinSize = 0
        Me.SplitContainerPlayer06.Size = New System.Drawing.Size(506, 100)
        Me.SplitContainerPlayer06.SplitterDistance = 415
        Me.SplitContainerPlayer06.SplitterWidth = 1
        Me.SplitContainerPlayer06.TabIndex = 67
        '
        'PanelAlbumArt06
        '
        Me.PanelAlbumArt06.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelAlbumArt06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelAlbumArt06.Controls.Add(Me.PictureBoxAlbumArt06)
        Me.PanelAlbumArt06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelAlbumArt06.Location = New System.Drawing.Point(0, 0)
        Me.PanelAlbumArt06.Name = "PanelAlbumArt06"
        Me.PanelAlbumArt06.Size = New System.Drawing.Size(90, 100)
        Me.PanelAlbumArt06.TabIndex = 62
        '
        'PictureBoxAlbumArt06
        '
        Me.PictureBoxAlbumArt06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxAlbumArt06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBoxAlbumArt06.Location = New System.Drawing.Point(0, 0)
        Me.PictureBoxAlbumArt06.Name = "PictureBoxAlbumArt06"
        Me.PictureBoxAlbumArt06.Size = New System.Drawing.Size(86, 96)
        Me.PictureBoxAlbumArt06.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAlbumArt06.TabIndex = 0
        Me.PictureBoxAlbumArt06.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxAlbumArt06, "Click for volume controls")
        '
        'SplitContainerPlayer07
        '
        Me.SplitContainerPlayer07.BackColor = System.Drawing.Color.DimGray
        Me.SplitContainerPlayer07.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainerPlayer07.ForeColor = System.Drawing.Color.Black
        Me.SplitContainerPlayer07.Location = New System.Drawing.Point(506, 0)
        Me.SplitContainerPlayer07.Name = "SplitContainerPlayer07"
        '
        'SplitContainerPlayer07.Panel1
        '
        Me.SplitContainerPlayer07.Panel1.Controls.Add(Me.PanelPlayer07)
        Me.SplitContainerPlayer07.Panel1MinSize = 415
        '
        'SplitContainerPlayer07.Panel2
        '
        Me.SplitContainerPlayer07.Panel2.Controls.Add(Me.PanelVolume07)
        Me.SplitContainerPlayer07.Panel2.Controls.Add(Me.PanelAlbumArt07)
        Me.SplitContainerPlayer07.Panel2MinSize = 0
        Me.SplitContainerPlayer07.Size = New System.Drawing.Size(506, 100)
        Me.SplitContainerPlayer07.SplitterDistance = 415
        Me.SplitContainerPlayer07.SplitterWidth = 1
        Me.SplitContainerPlayer07.TabIndex = 76
        '
        'PanelAlbumArt07
        '
        Me.PanelAlbumArt07.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelAlbumArt07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelAlbumArt07.Controls.Add(Me.PictureBoxAlbumArt07)
        Me.PanelAlbumArt07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelAlbumArt07.Location = New System.Drawing.Point(0, 0)
        Me.PanelAlbumArt07.Name = "PanelAlbumArt07"
        Me.PanelAlbumArt07.Size = New System.Drawing.Size(90, 100)
        Me.PanelAlbumArt07.TabIndex = 62
        '
        'PictureBoxAlbumArt07
        '
        Me.PictureBoxAlbumArt07.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxAlbumArt07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBoxAlbumArt07.Location = New System.Drawing.Point(0, 0)
        Me.PictureBoxAlbumArt07.Name = "PictureBoxAlbumArt07"
        Me.PictureBoxAlbumArt07.Size = New System.Drawing.Size(86, 96)
        Me.PictureBoxAlbumArt07.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAlbumArt07.TabIndex = 0
        Me.PictureBoxAlbumArt07.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxAlbumArt07, "Click for volume controls")
        '
        'SplitContainerPlayer08
        '
        Me.SplitContainerPlayer08.BackColor = System.Drawing.Color.DimGray
        Me.SplitContainerPlayer08.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainerPlayer08.ForeColor = System.Drawing.Color.Black
        Me.SplitContainerPlayer08.Location = New System.Drawing.Point(506, 100)
        Me.SplitContainerPlayer08.Name = "SplitContainerPlayer08"
        '
        'SplitContainerPlayer08.Panel1
        '
        Me.SplitContainerPlayer08.Panel1.Controls.Add(Me.PanelPlayer08)
        Me.SplitContainerPlayer08.Panel1MinSize = 415
        '
        'SplitContainerPlayer08.Panel2
        '
        Me.SplitContainerPlayer08.Panel2.Controls.Add(Me.PanelVolume08)
        Me.SplitContainerPlayer08.Panel2.Controls.Add(Me.PanelAlbumArt08)
        Me.SplitContainerPlayer08.Panel2MinSize = 0
        Me.SplitContainerPlayer08.Size = New System.Drawing.Size(506, 100)
        Me.SplitContainerPlayer08.SplitterDistance = 415
        Me.SplitContainerPlayer08.SplitterWidth = 1
        Me.SplitContainerPlayer08.TabIndex = 77
        '
        'PanelAlbumArt08
        '
        Me.PanelAlbumArt08.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelAlbumArt08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelAlbumArt08.Controls.Add(Me.PictureBoxAlbumArt08)
        Me.PanelAlbumArt08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelAlbumArt08.Location = New System.Drawing.Point(0, 0)
        Me.PanelAlbumArt08.Name = "PanelAlbumArt08"
        Me.PanelAlbumArt08.Size = New System.Drawing.Size(90, 100)
        Me.PanelAlbumArt08.TabIndex = 62
        '
        'PictureBoxAlbumArt08
        '
        Me.PictureBoxAlbumArt08.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxAlbumArt08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBoxAlbumArt08.Location = New System.Drawing.Point(0, 0)
        Me.PictureBoxAlbumArt08.Name = "PictureBoxAlbumArt08"
        Me.PictureBoxAlbumArt08.Size = New System.Drawing.Size(86, 96)
        Me.PictureBoxAlbumArt08.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAlbumArt08.TabIndex = 0
        Me.PictureBoxAlbumArt08.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxAlbumArt08, "Click for volume controls")
        '
        'SplitContainerPlayer09
        '
        Me.SplitContainerPlayer09.BackColor = System.Drawing.Color.DimGray
        Me.SplitContainerPlayer09.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainerPlayer09.ForeColor = System.Drawing.Color.Black
        Me.SplitContainerPlayer09.Location = New System.Drawing.Point(506, 200)
        Me.SplitContainerPlayer09.Name = "SplitContainerPlayer09"
        '
        'SplitContainerPlayer09.Panel1
        '
        Me.SplitContainerPlayer09.Panel1.Controls.Add(Me.PanelPlayer09)
        Me.SplitContainerPlayer09.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SplitContainerPlayer09.Panel1MinSize = 415
        '
        'SplitContainerPlayer09.Panel2
        '
        Me.SplitContainerPlayer09.Panel2.Controls.Add(Me.PanelVolume09)
        Me.SplitContainerPlayer09.Panel2.Controls.Add(Me.PanelAlbumArt09)
        Me.SplitContainerPlayer09.Panel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SplitContainerPlayer09.Panel2MinSize = 0
        Me.SplitContainerPlayer09.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SplitContainerPlayer09.Size = New System.Drawing.Size(506, 100)
        Me.SplitContainerPlayer09.SplitterDistance = 415
        Me.SplitContainerPlayer09.SplitterWidth = 1
        Me.SplitContainerPlayer09.TabIndex = 78
        '
        'PanelAlbumArt09
        '
        Me.PanelAlbumArt09.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelAlbumArt09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelAlbumArt09.Controls.Add(Me.PictureBoxAlbumArt09)
        Me.PanelAlbumArt09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelAlbumArt09.Location = New System.Drawing.Point(0, 0)
        Me.PanelAlbumArt09.Name = "PanelAlbumArt09"
        Me.PanelAlbumArt09.Size = New System.Drawing.Size(90, 100)
        Me.PanelAlbumArt09.TabIndex = 62
        '
        'PictureBoxAlbumArt09
        '
        Me.PictureBoxAlbumArt09.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxAlbumArt09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBoxAlbumArt09.Location = New System.Drawing.Point(0, 0)
        Me.PictureBoxAlbumArt09.Name = "PictureBoxAlbumArt09"
        Me.PictureBoxAlbumArt09.Size = New System.Drawing.Size(86, 96)
        Me.PictureBoxAlbumArt09.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAlbumArt09.TabIndex = 0
        Me.PictureBoxAlbumArt09.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxAlbumArt09, "Click for volume controls")
        '
        'SplitContainerPlayer10
        '
        Me.SplitContainerPlayer10.BackColor = System.Drawing.Color.DimGray
        Me.SplitContainerPlayer10.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainerPlayer10.ForeColor = System.Drawing.Color.Black
        Me.SplitContainerPlayer10.Location = New System.Drawing.Point(506, 300)
        Me.SplitContainerPlayer10.Name = "SplitContainerPlayer10"
        '
        'SplitContainerPlayer10.Panel1
        '
        Me.SplitContainerPlayer10.Panel1.Controls.Add(Me.PanelPlayer10)
        Me.SplitContainerPlayer10.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SplitContainerPlayer10.Panel1MinSize = 415
        '
        'SplitContainerPlayer10.Panel2
        '
        Me.SplitContainerPlayer10.Panel2.Controls.Add(Me.PanelVolume10)
        Me.SplitContainerPlayer10.Panel2.Controls.Add(Me.PanelAlbumArt10)
        Me.SplitContainerPlayer10.Panel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SplitContainerPlayer10.Panel2MinSize = 0
        Me.SplitContainerPlayer10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SplitContainerPlayer10.Size = New System.Drawing.Size(506, 100)
        Me.SplitContainerPlayer10.SplitterDistance = 415
        Me.SplitContainerPlayer10.SplitterWidth = 1
        Me.SplitContainerPlayer10.TabIndex = 79
        '
        'PanelAlbumArt10
        '
        Me.PanelAlbumArt10.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelAlbumArt10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelAlbumArt10.Controls.Add(Me.PictureBoxAlbumArt10)
        Me.PanelAlbumArt10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelAlbumArt10.Location = New System.Drawing.Point(0, 0)
        Me.PanelAlbumArt10.Name = "PanelAlbumArt10"
        Me.PanelAlbumArt10.Size = New System.Drawing.Size(90, 100)
        Me.PanelAlbumArt10.TabIndex = 62
        '
        'PictureBoxAlbumArt10
        '
        Me.PictureBoxAlbumArt10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxAlbumArt10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBoxAlbumArt10.Location = New System.Drawing.Point(0, 0)
        Me.PictureBoxAlbumArt10.Name = "PictureBoxAlbumArt10"
        Me.PictureBoxAlbumArt10.Size = New System.Drawing.Size(86, 96)
        Me.PictureBoxAlbumArt10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAlbumArt10.TabIndex = 0
        Me.PictureBoxAlbumArt10.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxAlbumArt10, "Click for volume controls")
        '
        'SplitContainerPlayer11
        '
        Me.SplitContainerPlayer11.BackColor = System.Drawing.Color.DimGray
        Me.SplitContainerPlayer11.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainerPlayer11.ForeColor = System.Drawing.Color.Black
        Me.SplitContainerPlayer11.Location = New System.Drawing.Point(506, 400)
        Me.SplitContainerPlayer11.Name = "SplitContainerPlayer11"
        '
        'SplitContainerPlayer11.Panel1
        '
        Me.SplitContainerPlayer11.Panel1.Controls.Add(Me.PanelPlayer11)
        Me.SplitContainerPlayer11.Panel1MinSize = 415
        '
        'SplitContainerPlayer11.Panel2
        '
        Me.SplitContainerPlayer11.Panel2.Controls.Add(Me.PanelVolume11)
        Me.SplitContainerPlayer11.Panel2.Controls.Add(Me.PanelAlbumArt11)
        Me.SplitContainerPlayer11.Panel2MinSize = 0
        Me.SplitContainerPlayer11.Size = New System.Drawing.Size(506, 100)
        Me.SplitContainerPlayer11.SplitterDistance = 415
        Me.SplitContainerPlayer11.SplitterWidth = 1
        Me.SplitContainerPlayer11.TabIndex = 80
        '
        'PanelAlbumArt11
        '
        Me.PanelAlbumArt11.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelAlbumArt11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelAlbumArt11.Controls.Add(Me.PictureBoxAlbumArt11)
        Me.PanelAlbumArt11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelAlbumArt11.Location = New System.Drawing.Point(0, 0)
        Me.PanelAlbumArt11.Name = "PanelAlbumArt11"
        Me.PanelAlbumArt11.Size = New System.Drawing.Size(90, 100)
        Me.PanelAlbumArt11.TabIndex = 62
        '
        'PictureBoxAlbumArt11
        '
        Me.PictureBoxAlbumArt11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxAlbumArt11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBoxAlbumArt11.Location = New System.Drawing.Point(0, 0)
        Me.PictureBoxAlbumArt11.Name = "PictureBoxAlbumArt11"
        Me.PictureBoxAlbumArt11.Size = New System.Drawing.Size(86, 96)
        Me.PictureBoxAlbumArt11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAlbumArt11.TabIndex = 0
        Me.PictureBoxAlbumArt11.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxAlbumArt11, "Click for volume controls")
        '
        'SplitContainerPlayer12
        '
        Me.SplitContainerPlayer12.BackColor = System.Drawing.Color.DimGray
        Me.SplitContainerPlayer12.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainerPlayer12.ForeColor = System.Drawing.Color.Black
        Me.SplitContainerPlayer12.Location = New System.Drawing.Point(506, 500)
        Me.SplitContainerPlayer12.Name = "SplitContainerPlayer12"
        '
        'SplitContainerPlayer12.Panel1
        '
        Me.SplitContainerPlayer12.Panel1.Controls.Add(Me.PanelPlayer12)
        Me.SplitContainerPlayer12.Panel1MinSize = 415
        '
        'SplitContainerPlayer12.Panel2
        '
        Me.SplitContainerPlayer12.Panel2.Controls.Add(Me.PanelVolume12)
        Me.SplitContainerPlayer12.Panel2.Controls.Add(Me.PanelAlbumArt12)
        Me.SplitContainerPlayer12.Panel2MinSize = 0
        Me.SplitContainerPlayer12.Size = New System.Drawing.Size(506, 100)
        Me.SplitContainerPlayer12.SplitterDistance = 415
        Me.SplitContainerPlayer12.SplitterWidth = 1
        Me.SplitContainerPlayer12.TabIndex = 81
        '
        'PanelAlbumArt12
        '
        Me.PanelAlbumArt12.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelAlbumArt12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelAlbumArt12.Controls.Add(Me.PictureBoxAlbumArt12)
        Me.PanelAlbumArt12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelAlbumArt12.Location = New System.Drawing.Point(0, 0)
        Me.PanelAlbumArt12.Name = "PanelAlbumArt12"
        Me.PanelAlbumArt12.Size = New System.Drawing.Size(90, 100)
        Me.PanelAlbumArt12.TabIndex = 62
        '
        'PictureBoxAlbumArt12
        '
        Me.PictureBoxAlbumArt12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxAlbumArt12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBoxAlbumArt12.Location = New System.Drawing.Point(0, 0)
        Me.PictureBoxAlbumArt12.Name = "PictureBoxAlbumArt12"
        Me.PictureBoxAlbumArt12.Size = New System.Drawing.Size(86, 96)
        Me.PictureBoxAlbumArt12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAlbumArt12.TabIndex = 0
        Me.PictureBoxAlbumArt12.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxAlbumArt12, "Click for volume controls")
        '
        'TimerUpdate01
        '
        Me.TimerUpdate01.Interval = 10
        '
        'TimerUpdate02
        '
        Me.TimerUpdate02.Interval = 10
        '
        'TimerUpdate03
        '
        Me.TimerUpdate03.Interval = 10
        '
        'TimerUpdate04
        '
        Me.TimerUpdate04.Interval = 10
        '
        'TimerUpdate05
        '
        Me.TimerUpdate05.Interval = 10
        '
        'TimerUpdate06
        '
        Me.TimerUpdate06.Interval = 10
        '
        'TimerUpdate07
        '
        Me.TimerUpdate07.Interval = 10
        '
        'TimerUpdate08
        '
        Me.TimerUpdate08.Interval = 10
        '
        'TimerUpdate09
        '
        Me.TimerUpdate09.Interval = 10
        '
        'TimerUpdate10
        '
        Me.TimerUpdate10.Interval = 10
        '
        'TimerUpdate11
        '
        Me.TimerUpdate11.Interval = 10
        '
        'TimerUpdate12
        '
        Me.TimerUpdate12.Interval = 10
        '
        'ButtonAbout
        '
        Me.ButtonAbout.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonAbout.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonAbout.ForeColor = System.Drawing.Color.Black
        Me.ButtonAbout.Location = New System.Drawing.Point(120, 4)
        Me.ButtonAbout.Name = "ButtonAbout"
        Me.ButtonAbout.Size = New System.Drawing.Size(33, 25)
        Me.ButtonAbout.TabIndex = 64
        Me.ButtonAbout.Text = "?"
        Me.ToolTip1.SetToolTip(Me.ButtonAbout, "Information about this application including license and vendor contact.")
        Me.ButtonAbout.UseVisualStyleBackColor = True
        '
        'ButtonEjectAll
        '
        Me.ButtonEjectAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonEjectAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonEjectAll.Enabled = False
        Me.ButtonEjectAll.ForeColor = System.Drawing.Color.Black
        Me.ButtonEjectAll.Location = New System.Drawing.Point(238, 4)
        Me.ButtonEjectAll.Name = "ButtonEjectAll"
        Me.ButtonEjectAll.Size = New System.Drawing.Size(71, 25)
        Me.ButtonEjectAll.TabIndex = 83
        Me.ButtonEjectAll.Text = "&Eject All"
        Me.ToolTip1.SetToolTip(Me.ButtonEjectAll, "Eject all decks at once.")
        Me.ButtonEjectAll.UseVisualStyleBackColor = True
        '
        'ButtonOptions
        '
        Me.ButtonOptions.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonOptions.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonOptions.ForeColor = System.Drawing.Color.Black
        Me.ButtonOptions.Location = New System.Drawing.Point(160, 4)
        Me.ButtonOptions.Name = "ButtonOptions"
        Me.ButtonOptions.Size = New System.Drawing.Size(71, 25)
        Me.ButtonOptions.TabIndex = 74
        Me.ButtonOptions.Text = "&Options"
        Me.ToolTip1.SetToolTip(Me.ButtonOptions, "Set Preferences and Options.")
        Me.ButtonOptions.UseVisualStyleBackColor = True
        '
        'ButtonDecks
        '
        Me.ButtonDecks.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonDecks.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonDecks.ForeColor = System.Drawing.Color.Black
        Me.ButtonDecks.Location = New System.Drawing.Point(81, 4)
        Me.ButtonDecks.Name = "ButtonDecks"
        Me.ButtonDecks.Size = New System.Drawing.Size(33, 25)
        Me.ButtonDecks.TabIndex = 75
        Me.ButtonDecks.Text = "12"
        Me.ToolTip1.SetToolTip(Me.ButtonDecks, "Switch between 6 and 12 deck layouts.")
        Me.ButtonDecks.UseVisualStyleBackColor = True
        '
        'ButtonSaveSet
        '
        Me.ButtonSaveSet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSaveSet.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSaveSet.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonSaveSet.Enabled = False
        Me.ButtonSaveSet.ForeColor = System.Drawing.Color.Black
        Me.ButtonSaveSet.Location = New System.Drawing.Point(393, 4)
        Me.ButtonSaveSet.Name = "ButtonSaveSet"
        Me.ButtonSaveSet.Size = New System.Drawing.Size(73, 25)
        Me.ButtonSaveSet.TabIndex = 22
        Me.ButtonSaveSet.Text = "&Save Set"
        Me.ToolTip1.SetToolTip(Me.ButtonSaveSet, "Saves current set of carts to a file.")
        Me.ButtonSaveSet.UseVisualStyleBackColor = True
        '
        'ButtonTemperatureAnnounce
        '
        Me.ButtonTemperatureAnnounce.Enabled = False
        Me.ButtonTemperatureAnnounce.Location = New System.Drawing.Point(42, 3)
        Me.ButtonTemperatureAnnounce.Name = "ButtonTemperatureAnnounce"
        Me.ButtonTemperatureAnnounce.Size = New System.Drawing.Size(32, 25)
        Me.ButtonTemperatureAnnounce.TabIndex = 85
        Me.ButtonTemperatureAnnounce.Text = "°F"
        Me.ToolTip1.SetToolTip(Me.ButtonTemperatureAnnounce, "Announce Temperature")
        Me.ButtonTemperatureAnnounce.UseVisualStyleBackColor = True
        '
        'ButtonLoadSet
        '
        Me.ButtonLoadSet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonLoadSet.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonLoadSet.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonLoadSet.ForeColor = System.Drawing.Color.Black
        Me.ButtonLoadSet.Location = New System.Drawing.Point(315, 4)
        Me.ButtonLoadSet.Name = "ButtonLoadSet"
        Me.ButtonLoadSet.Size = New System.Drawing.Size(72, 25)
        Me.ButtonLoadSet.TabIndex = 86
        Me.ButtonLoadSet.Text = "&Load Set"
        Me.ToolTip1.SetToolTip(Me.ButtonLoadSet, "Loads saved set of carts from a file.")
        Me.ButtonLoadSet.UseVisualStyleBackColor = True
        '
        'ButtonTimeAnnounce
        '
        Me.ButtonTimeAnnounce.Enabled = False
        Me.ButtonTimeAnnounce.Image = My.Resources.Resources.Clock
        Me.ButtonTimeAnnounce.Location = New System.Drawing.Point(3, 3)
        Me.ButtonTimeAnnounce.Name = "ButtonTimeAnnounce"
        Me.ButtonTimeAnnounce.Size = New System.Drawing.Size(32, 25)
        Me.ButtonTimeAnnounce.TabIndex = 84
        Me.ToolTip1.SetToolTip(Me.ButtonTimeAnnounce, "Announce Time")
        Me.ButtonTimeAnnounce.UseVisualStyleBackColor = True
        '
        'TimerFlash
        '
        Me.TimerFlash.Enabled = True
        Me.TimerFlash.Interval = 500
        '
        'TimerStop01
        '
        Me.TimerStop01.Interval = 10000
        '
        'TimerStop02
        '
        Me.TimerStop02.Interval = 10000
        '
        'TimerStop03
        '
        Me.TimerStop03.Interval = 10000
        '
        'TimerStop04
        '
        Me.TimerStop04.Interval = 10000
        '
        'TimerStop05
        '
        Me.TimerStop05.Interval = 10000
        '
        'TimerStop06
        '
        Me.TimerStop06.Interval = 10000
        '
        'TimerStop07
        '
        Me.TimerStop07.Interval = 10000
        '
        'TimerStop08
        '
        Me.TimerStop08.Interval = 10000
        '
        'TimerStop09
        '
        Me.TimerStop09.Interval = 10000
        '
        'TimerStop10
        '
        Me.TimerStop10.Interval = 10000
        '
        'TimerStop11
        '
        Me.TimerStop11.Interval = 10000
        '
        'TimerStop12
        '
        Me.TimerStop12.Interval = 10000
        '
        'TimerCheckChain
        '
        Me.TimerCheckChain.Enabled = True
        Me.TimerCheckChain.Interval = 500
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Silver
        Me.TableLayoutPanel1.ColumnCount = 8
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.331203!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.331203!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.330648!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.330648!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66908!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66908!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66908!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66908!))
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonTemperatureAnnounce, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonSaveSet, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonTimeAnnounce, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonOptions, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonEjectAll, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonLoadSet, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonAbout, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonDecks, 2, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(19, 607)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(469, 32)
        Me.TableLayoutPanel1.TabIndex = 88
        '
        'TimerRegistration
        '
        Me.TimerRegistration.Interval = 14400000
        '
        'TimerUpdateWeather
        '
        Me.TimerUpdateWeather.Interval = 10000
        '
        'TimerWeatherCheck
        '
        Me.TimerWeatherCheck.Interval = 1000
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.Silver
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.ButtonSaveSet
        Me.ClientSize = New System.Drawing.Size(1013, 644)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.SplitContainerPlayer12)
        Me.Controls.Add(Me.SplitContainerPlayer11)
        Me.Controls.Add(Me.SplitContainerPlayer10)
        Me.Controls.Add(Me.SplitContainerPlayer09)
        Me.Controls.Add(Me.SplitContainerPlayer08)
        Me.Controls.Add(Me.SplitContainerPlayer07)
        Me.Controls.Add(Me.SplitContainerPlayer06)
        Me.Controls.Add(Me.SplitContainerPlayer05)
        Me.Controls.Add(Me.SplitContainerPlayer04)
        Me.Controls.Add(Me.SplitContainerPlayer03)
        Me.Controls.Add(Me.SplitContainerPlayer02)
        Me.Controls.Add(Me.SplitContainerPlayer01)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.Opacity = 0
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Virtual Cart Machine"
        Me.PanelCartEmpty01.ResumeLayout(False)
        Me.PanelCartLoaded01.ResumeLayout(False)
        Me.PanelCartEmpty02.ResumeLayout(False)
        Me.PanelCartLoaded02.ResumeLayout(False)
        Me.PanelCartEmpty03.ResumeLayout(False)
        Me.PanelCartLoaded03.ResumeLayout(False)
        Me.PanelCartEmpty04.ResumeLayout(False)
        Me.PanelCartLoaded04.ResumeLayout(False)
        Me.PanelCartEmpty05.ResumeLayout(False)
        Me.PanelCartLoaded05.ResumeLayout(False)
        Me.PanelCartEmpty06.ResumeLayout(False)
        Me.PanelCartLoaded06.ResumeLayout(False)
        Me.PanelCartEmpty07.ResumeLayout(False)
        Me.PanelCartLoaded07.ResumeLayout(False)
        Me.PanelCartEmpty08.ResumeLayout(False)
        Me.PanelCartLoaded08.ResumeLayout(False)
        Me.PanelCartEmpty09.ResumeLayout(False)
        Me.PanelCartLoaded09.ResumeLayout(False)
        Me.PanelCartEmpty10.ResumeLayout(False)
        Me.PanelCartLoaded10.ResumeLayout(False)
        Me.PanelCartEmpty11.ResumeLayout(False)
        Me.PanelCartLoaded11.ResumeLayout(False)
        Me.PanelCartEmpty12.ResumeLayout(False)
        Me.PanelCartLoaded12.ResumeLayout(False)
        Me.PanelPlayer01.ResumeLayout(False)
        Me.PanelTime01.ResumeLayout(False)
        Me.PanelPlayer02.ResumeLayout(False)
        Me.PanelTime02.ResumeLayout(False)
        Me.PanelPlayer03.ResumeLayout(False)
        Me.PanelTime03.ResumeLayout(False)
        Me.PanelPlayer04.ResumeLayout(False)
        Me.PanelTime04.ResumeLayout(False)
        Me.PanelPlayer05.ResumeLayout(False)
        Me.PanelTime05.ResumeLayout(False)
        Me.PanelPlayer06.ResumeLayout(False)
        Me.PanelTime06.ResumeLayout(False)
        Me.PanelPlayer07.ResumeLayout(False)
        Me.PanelTime07.ResumeLayout(False)
        Me.PanelPlayer08.ResumeLayout(False)
        Me.PanelTime08.ResumeLayout(False)
        Me.PanelPlayer09.ResumeLayout(False)
        Me.PanelTime09.ResumeLayout(False)
        Me.PanelPlayer10.ResumeLayout(False)
        Me.PanelTime10.ResumeLayout(False)
        Me.PanelPlayer11.ResumeLayout(False)
        Me.PanelTime11.ResumeLayout(False)
        Me.PanelPlayer12.ResumeLayout(False)
        Me.PanelTime12.ResumeLayout(False)
        Me.PanelVolume01.ResumeLayout(False)
        Me.PanelVolume01.PerformLayout()
        CType(Me.PictureBoxAlbumArtIndicator01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarVolumeRight01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarVolumeLeft01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelVolume02.ResumeLayout(False)
        Me.PanelVolume02.PerformLayout()
        CType(Me.PictureBoxAlbumArtIndicator02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarVolumeRight02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarVolumeLeft02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelVolume03.ResumeLayout(False)
        Me.PanelVolume03.PerformLayout()
        CType(Me.PictureBoxAlbumArtIndicator03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarVolumeRight03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarVolumeLeft03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelVolume04.ResumeLayout(False)
        Me.PanelVolume04.PerformLayout()
        CType(Me.PictureBoxAlbumArtIndicator04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarVolumeRight04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarVolumeLeft04, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelVolume05.ResumeLayout(False)
        Me.PanelVolume05.PerformLayout()
        CType(Me.PictureBoxAlbumArtIndicator05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarVolumeRight05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarVolumeLeft05, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelVolume06.ResumeLayout(False)
        Me.PanelVolume06.PerformLayout()
        CType(Me.PictureBoxAlbumArtIndicator06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarVolumeRight06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarVolumeLeft06, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelVolume07.ResumeLayout(False)
        Me.PanelVolume07.PerformLayout()
        CType(Me.PictureBoxAlbumArtIndicator07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarVolumeRight07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarVolumeLeft07, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelVolume08.ResumeLayout(False)
        Me.PanelVolume08.PerformLayout()
        CType(Me.PictureBoxAlbumArtIndicator08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarVolumeRight08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarVolumeLeft08, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelVolume09.ResumeLayout(False)
        Me.PanelVolume09.PerformLayout()
        CType(Me.PictureBoxAlbumArtIndicator09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarVolumeRight09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarVolumeLeft09, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelVolume10.ResumeLayout(False)
        Me.PanelVolume10.PerformLayout()
        CType(Me.PictureBoxAlbumArtIndicator10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarVolumeRight10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarVolumeLeft10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelVolume11.ResumeLayout(False)
        Me.PanelVolume11.PerformLayout()
        CType(Me.PictureBoxAlbumArtIndicator11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarVolumeRight11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarVolumeLeft11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelVolume12.ResumeLayout(False)
        Me.PanelVolume12.PerformLayout()
        CType(Me.PictureBoxAlbumArtIndicator12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarVolumeRight12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarVolumeLeft12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerPlayer01.Panel1.ResumeLayout(False)
        Me.SplitContainerPlayer01.Panel2.ResumeLayout(False)
        Me.SplitContainerPlayer01.ResumeLayout(False)
        Me.PanelAlbumArt01.ResumeLayout(False)
        CType(Me.PictureBoxAlbumArt01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerPlayer02.Panel1.ResumeLayout(False)
        Me.SplitContainerPlayer02.Panel2.ResumeLayout(False)
        Me.SplitContainerPlayer02.ResumeLayout(False)
        Me.PanelAlbumArt02.ResumeLayout(False)
        CType(Me.PictureBoxAlbumArt02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerPlayer03.Panel1.ResumeLayout(False)
        Me.SplitContainerPlayer03.Panel2.ResumeLayout(False)
        Me.SplitContainerPlayer03.ResumeLayout(False)
        Me.PanelAlbumArt03.ResumeLayout(False)
        CType(Me.PictureBoxAlbumArt03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerPlayer04.Panel1.ResumeLayout(False)
        Me.SplitContainerPlayer04.Panel2.ResumeLayout(False)
        Me.SplitContainerPlayer04.ResumeLayout(False)
        Me.PanelAlbumArt04.ResumeLayout(False)
        CType(Me.PictureBoxAlbumArt04, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerPlayer05.Panel1.ResumeLayout(False)
        Me.SplitContainerPlayer05.Panel2.ResumeLayout(False)
        Me.SplitContainerPlayer05.ResumeLayout(False)
        Me.PanelAlbumArt05.ResumeLayout(False)
        CType(Me.PictureBoxAlbumArt05, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerPlayer06.Panel1.ResumeLayout(False)
        Me.SplitContainerPlayer06.Panel2.ResumeLayout(False)
        Me.SplitContainerPlayer06.ResumeLayout(False)
        Me.PanelAlbumArt06.ResumeLayout(False)
        CType(Me.PictureBoxAlbumArt06, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerPlayer07.Panel1.ResumeLayout(False)
        Me.SplitContainerPlayer07.Panel2.ResumeLayout(False)
        Me.SplitContainerPlayer07.ResumeLayout(False)
        Me.PanelAlbumArt07.ResumeLayout(False)
        CType(Me.PictureBoxAlbumArt07, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerPlayer08.Panel1.ResumeLayout(False)
        Me.SplitContainerPlayer08.Panel2.ResumeLayout(False)
        Me.SplitContainerPlayer08.ResumeLayout(False)
        Me.PanelAlbumArt08.ResumeLayout(False)
        CType(Me.PictureBoxAlbumArt08, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerPlayer09.Panel1.ResumeLayout(False)
        Me.SplitContainerPlayer09.Panel2.ResumeLayout(False)
        Me.SplitContainerPlayer09.ResumeLayout(False)
        Me.PanelAlbumArt09.ResumeLayout(False)
        CType(Me.PictureBoxAlbumArt09, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerPlayer10.Panel1.ResumeLayout(False)
        Me.SplitContainerPlayer10.Panel2.ResumeLayout(False)
        Me.SplitContainerPlayer10.ResumeLayout(False)
        Me.PanelAlbumArt10.ResumeLayout(False)
        CType(Me.PictureBoxAlbumArt10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerPlayer11.Panel1.ResumeLayout(False)
        Me.SplitContainerPlayer11.Panel2.ResumeLayout(False)
        Me.SplitContainerPlayer11.ResumeLayout(False)
        Me.PanelAlbumArt11.ResumeLayout(False)
        CType(Me.PictureBoxAlbumArt11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerPlayer12.Panel1.ResumeLayout(False)
        Me.SplitContainerPlayer12.Panel2.ResumeLayout(False)
        Me.SplitContainerPlayer12.ResumeLayout(False)
        Me.PanelAlbumArt12.ResumeLayout(False)
        CType(Me.PictureBoxAlbumArt12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
