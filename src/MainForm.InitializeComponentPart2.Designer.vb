Partial Class MainForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'CheckBoxChain01
        '
        Me.ToolTip1.SetToolTip(Me.CheckBoxChain01, "Automatically start next cart.")
        Me.CheckBoxChain01.UseVisualStyleBackColor = False
        '
        'CheckBoxChain02
        '
        Me.CheckBoxChain02.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxChain02.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CheckBoxChain02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxChain02.Enabled = False
        Me.CheckBoxChain02.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CheckBoxChain02.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxChain02.Location = New System.Drawing.Point(229, 67)
        Me.CheckBoxChain02.Name = "CheckBoxChain02"
        Me.CheckBoxChain02.Size = New System.Drawing.Size(46, 23)
        Me.CheckBoxChain02.TabIndex = 67
        Me.CheckBoxChain02.Text = "Chain"
        Me.CheckBoxChain02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxChain02, "Automatically start next cart.")
        Me.CheckBoxChain02.UseVisualStyleBackColor = False
        '
        'CheckBoxChain03
        '
        Me.CheckBoxChain03.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxChain03.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CheckBoxChain03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxChain03.Enabled = False
        Me.CheckBoxChain03.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CheckBoxChain03.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxChain03.Location = New System.Drawing.Point(229, 67)
        Me.CheckBoxChain03.Name = "CheckBoxChain03"
        Me.CheckBoxChain03.Size = New System.Drawing.Size(46, 23)
        Me.CheckBoxChain03.TabIndex = 68
        Me.CheckBoxChain03.Text = "Chain"
        Me.CheckBoxChain03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxChain03, "Automatically start next cart.")
        Me.CheckBoxChain03.UseVisualStyleBackColor = False
        '
        'CheckBoxChain04
        '
        Me.CheckBoxChain04.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxChain04.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CheckBoxChain04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxChain04.Enabled = False
        Me.CheckBoxChain04.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CheckBoxChain04.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxChain04.Location = New System.Drawing.Point(229, 67)
        Me.CheckBoxChain04.Name = "CheckBoxChain04"
        Me.CheckBoxChain04.Size = New System.Drawing.Size(46, 23)
        Me.CheckBoxChain04.TabIndex = 68
        Me.CheckBoxChain04.Text = "Chain"
        Me.CheckBoxChain04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxChain04, "Automatically start next cart.")
        Me.CheckBoxChain04.UseVisualStyleBackColor = False
        '
        'CheckBoxChain05
        '
        Me.CheckBoxChain05.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxChain05.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CheckBoxChain05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxChain05.Enabled = False
        Me.CheckBoxChain05.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CheckBoxChain05.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxChain05.Location = New System.Drawing.Point(229, 67)
        Me.CheckBoxChain05.Name = "CheckBoxChain05"
        Me.CheckBoxChain05.Size = New System.Drawing.Size(46, 23)
        Me.CheckBoxChain05.TabIndex = 68
        Me.CheckBoxChain05.Text = "Chain"
        Me.CheckBoxChain05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxChain05, "Automatically start next cart.")
        Me.CheckBoxChain05.UseVisualStyleBackColor = False
        '
        'CheckBoxChain06
        '
        Me.CheckBoxChain06.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxChain06.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CheckBoxChain06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxChain06.Enabled = False
        Me.CheckBoxChain06.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CheckBoxChain06.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxChain06.Location = New System.Drawing.Point(229, 67)
        Me.CheckBoxChain06.Name = "CheckBoxChain06"
        Me.CheckBoxChain06.Size = New System.Drawing.Size(46, 23)
        Me.CheckBoxChain06.TabIndex = 68
        Me.CheckBoxChain06.Text = "Chain"
        Me.CheckBoxChain06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxChain06, "Automatically start next cart.")
        Me.CheckBoxChain06.UseVisualStyleBackColor = False
        '
        'CheckBoxChain07
        '
        Me.CheckBoxChain07.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxChain07.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CheckBoxChain07.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxChain07.Enabled = False
        Me.CheckBoxChain07.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CheckBoxChain07.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxChain07.Location = New System.Drawing.Point(229, 67)
        Me.CheckBoxChain07.Name = "CheckBoxChain07"
        Me.CheckBoxChain07.Size = New System.Drawing.Size(46, 23)
        Me.CheckBoxChain07.TabIndex = 68
        Me.CheckBoxChain07.Text = "Chain"
        Me.CheckBoxChain07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxChain07, "Automatically start next cart.")
        Me.CheckBoxChain07.UseVisualStyleBackColor = False
        '
        'CheckBoxChain08
        '
        Me.CheckBoxChain08.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxChain08.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CheckBoxChain08.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxChain08.Enabled = False
        Me.CheckBoxChain08.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CheckBoxChain08.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxChain08.Location = New System.Drawing.Point(229, 67)
        Me.CheckBoxChain08.Name = "CheckBoxChain08"
        Me.CheckBoxChain08.Size = New System.Drawing.Size(46, 23)
        Me.CheckBoxChain08.TabIndex = 67
        Me.CheckBoxChain08.Text = "Chain"
        Me.CheckBoxChain08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxChain08, "Automatically start next cart.")
        Me.CheckBoxChain08.UseVisualStyleBackColor = False
        '
        'CheckBoxChain09
        '
        Me.CheckBoxChain09.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxChain09.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CheckBoxChain09.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxChain09.Enabled = False
        Me.CheckBoxChain09.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CheckBoxChain09.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxChain09.Location = New System.Drawing.Point(229, 67)
        Me.CheckBoxChain09.Name = "CheckBoxChain09"
        Me.CheckBoxChain09.Size = New System.Drawing.Size(46, 23)
        Me.CheckBoxChain09.TabIndex = 68
        Me.CheckBoxChain09.Text = "Chain"
        Me.CheckBoxChain09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxChain09, "Automatically start next cart.")
        Me.CheckBoxChain09.UseVisualStyleBackColor = False
        '
        'CheckBoxChain10
        '
        Me.CheckBoxChain10.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxChain10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CheckBoxChain10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxChain10.Enabled = False
        Me.CheckBoxChain10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CheckBoxChain10.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxChain10.Location = New System.Drawing.Point(229, 67)
        Me.CheckBoxChain10.Name = "CheckBoxChain10"
        Me.CheckBoxChain10.Size = New System.Drawing.Size(46, 23)
        Me.CheckBoxChain10.TabIndex = 68
        Me.CheckBoxChain10.Text = "Chain"
        Me.CheckBoxChain10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxChain10, "Automatically start next cart.")
        Me.CheckBoxChain10.UseVisualStyleBackColor = False
        '
        'CheckBoxChain11
        '
        Me.CheckBoxChain11.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxChain11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CheckBoxChain11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxChain11.Enabled = False
        Me.CheckBoxChain11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CheckBoxChain11.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxChain11.Location = New System.Drawing.Point(229, 67)
        Me.CheckBoxChain11.Name = "CheckBoxChain11"
        Me.CheckBoxChain11.Size = New System.Drawing.Size(46, 23)
        Me.CheckBoxChain11.TabIndex = 68
        Me.CheckBoxChain11.Text = "Chain"
        Me.CheckBoxChain11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxChain11, "Automatically start next cart.")
        Me.CheckBoxChain11.UseVisualStyleBackColor = False
        '
        'CheckBoxChain12
        '
        Me.CheckBoxChain12.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxChain12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CheckBoxChain12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxChain12.Enabled = False
        Me.CheckBoxChain12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CheckBoxChain12.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxChain12.Location = New System.Drawing.Point(229, 67)
        Me.CheckBoxChain12.Name = "CheckBoxChain12"
        Me.CheckBoxChain12.Size = New System.Drawing.Size(46, 23)
        Me.CheckBoxChain12.TabIndex = 68
        Me.CheckBoxChain12.Text = "Chain"
        Me.CheckBoxChain12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxChain12, "Automatically start next cart.")
        Me.CheckBoxChain12.UseVisualStyleBackColor = False
        '
        'CheckBoxLock01
        '
        Me.CheckBoxLock01.AutoSize = True
        Me.CheckBoxLock01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxLock01.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxLock01.Location = New System.Drawing.Point(11, 76)
        Me.CheckBoxLock01.Name = "CheckBoxLock01"
        Me.CheckBoxLock01.Size = New System.Drawing.Size(51, 19)
        Me.CheckBoxLock01.TabIndex = 53
        Me.CheckBoxLock01.Text = "Lock"
        Me.ToolTip1.SetToolTip(Me.CheckBoxLock01, "Move both volume sliders at the same time.")
        Me.CheckBoxLock01.UseVisualStyleBackColor = True
        '
        'CheckBoxLock02
        '
        Me.CheckBoxLock02.AutoSize = True
        Me.CheckBoxLock02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxLock02.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxLock02.Location = New System.Drawing.Point(11, 76)
        Me.CheckBoxLock02.Name = "CheckBoxLock02"
        Me.CheckBoxLock02.Size = New System.Drawing.Size(51, 19)
        Me.CheckBoxLock02.TabIndex = 54
        Me.CheckBoxLock02.Text = "Lock"
        Me.ToolTip1.SetToolTip(Me.CheckBoxLock02, "Move both volume sliders at the same time.")
        Me.CheckBoxLock02.UseVisualStyleBackColor = True
        '
        'CheckBoxLock03
        '
        Me.CheckBoxLock03.AutoSize = True
        Me.CheckBoxLock03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxLock03.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxLock03.Location = New System.Drawing.Point(11, 76)
        Me.CheckBoxLock03.Name = "CheckBoxLock03"
        Me.CheckBoxLock03.Size = New System.Drawing.Size(51, 19)
        Me.CheckBoxLock03.TabIndex = 54
        Me.CheckBoxLock03.Text = "Lock"
        Me.ToolTip1.SetToolTip(Me.CheckBoxLock03, "Move both volume sliders at the same time.")
        Me.CheckBoxLock03.UseVisualStyleBackColor = True
        '
        'CheckBoxLock04
        '
        Me.CheckBoxLock04.AutoSize = True
        Me.CheckBoxLock04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxLock04.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxLock04.Location = New System.Drawing.Point(11, 76)
        Me.CheckBoxLock04.Name = "CheckBoxLock04"
        Me.CheckBoxLock04.Size = New System.Drawing.Size(51, 19)
        Me.CheckBoxLock04.TabIndex = 53
        Me.CheckBoxLock04.Text = "Lock"
        Me.ToolTip1.SetToolTip(Me.CheckBoxLock04, "Move both volume sliders at the same time.")
        Me.CheckBoxLock04.UseVisualStyleBackColor = True
        '
        'CheckBoxLock05
        '
        Me.CheckBoxLock05.AutoSize = True
        Me.CheckBoxLock05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxLock05.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxLock05.Location = New System.Drawing.Point(11, 76)
        Me.CheckBoxLock05.Name = "CheckBoxLock05"
        Me.CheckBoxLock05.Size = New System.Drawing.Size(51, 19)
        Me.CheckBoxLock05.TabIndex = 53
        Me.CheckBoxLock05.Text = "Lock"
        Me.ToolTip1.SetToolTip(Me.CheckBoxLock05, "Move both volume sliders at the same time.")
        Me.CheckBoxLock05.UseVisualStyleBackColor = True
        '
        'CheckBoxLock06
        '
        Me.CheckBoxLock06.AutoSize = True
        Me.CheckBoxLock06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxLock06.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxLock06.Location = New System.Drawing.Point(11, 76)
        Me.CheckBoxLock06.Name = "CheckBoxLock06"
        Me.CheckBoxLock06.Size = New System.Drawing.Size(51, 19)
        Me.CheckBoxLock06.TabIndex = 53
        Me.CheckBoxLock06.Text = "Lock"
        Me.ToolTip1.SetToolTip(Me.CheckBoxLock06, "Move both volume sliders at the same time.")
        Me.CheckBoxLock06.UseVisualStyleBackColor = True
        '
        'CheckBoxLock07
        '
        Me.CheckBoxLock07.AutoSize = True
        Me.CheckBoxLock07.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxLock07.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxLock07.Location = New System.Drawing.Point(11, 76)
        Me.CheckBoxLock07.Name = "CheckBoxLock07"
        Me.CheckBoxLock07.Size = New System.Drawing.Size(51, 19)
        Me.CheckBoxLock07.TabIndex = 53
        Me.CheckBoxLock07.Text = "Lock"
        Me.ToolTip1.SetToolTip(Me.CheckBoxLock07, "Move both volume sliders at the same time.")
        Me.CheckBoxLock07.UseVisualStyleBackColor = True
        '
        'CheckBoxLock08
        '
        Me.CheckBoxLock08.AutoSize = True
        Me.CheckBoxLock08.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxLock08.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxLock08.Location = New System.Drawing.Point(11, 76)
        Me.CheckBoxLock08.Name = "CheckBoxLock08"
        Me.CheckBoxLock08.Size = New System.Drawing.Size(51, 19)
        Me.CheckBoxLock08.TabIndex = 54
        Me.CheckBoxLock08.Text = "Lock"
        Me.ToolTip1.SetToolTip(Me.CheckBoxLock08, "Move both volume sliders at the same time.")
        Me.CheckBoxLock08.UseVisualStyleBackColor = True
        '
        'CheckBoxLock09
        '
        Me.CheckBoxLock09.AutoSize = True
        Me.CheckBoxLock09.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxLock09.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxLock09.Location = New System.Drawing.Point(11, 76)
        Me.CheckBoxLock09.Name = "CheckBoxLock09"
        Me.CheckBoxLock09.Size = New System.Drawing.Size(51, 19)
        Me.CheckBoxLock09.TabIndex = 54
        Me.CheckBoxLock09.Text = "Lock"
        Me.ToolTip1.SetToolTip(Me.CheckBoxLock09, "Move both volume sliders at the same time.")
        Me.CheckBoxLock09.UseVisualStyleBackColor = True
        '
        'CheckBoxLock10
        '
        Me.CheckBoxLock10.AutoSize = True
        Me.CheckBoxLock10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxLock10.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxLock10.Location = New System.Drawing.Point(11, 76)
        Me.CheckBoxLock10.Name = "CheckBoxLock10"
        Me.CheckBoxLock10.Size = New System.Drawing.Size(51, 19)
        Me.CheckBoxLock10.TabIndex = 53
        Me.CheckBoxLock10.Text = "Lock"
        Me.ToolTip1.SetToolTip(Me.CheckBoxLock10, "Move both volume sliders at the same time.")
        Me.CheckBoxLock10.UseVisualStyleBackColor = True
        '
        'CheckBoxLock11
        '
        Me.CheckBoxLock11.AutoSize = True
        Me.CheckBoxLock11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxLock11.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxLock11.Location = New System.Drawing.Point(11, 76)
        Me.CheckBoxLock11.Name = "CheckBoxLock11"
        Me.CheckBoxLock11.Size = New System.Drawing.Size(51, 19)
        Me.CheckBoxLock11.TabIndex = 53
        Me.CheckBoxLock11.Text = "Lock"
        Me.ToolTip1.SetToolTip(Me.CheckBoxLock11, "Move both volume sliders at the same time.")
        Me.CheckBoxLock11.UseVisualStyleBackColor = True
        '
        'CheckBoxLock12
        '
        Me.CheckBoxLock12.AutoSize = True
        Me.CheckBoxLock12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxLock12.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxLock12.Location = New System.Drawing.Point(11, 76)
        Me.CheckBoxLock12.Name = "CheckBoxLock12"
        Me.CheckBoxLock12.Size = New System.Drawing.Size(51, 19)
        Me.CheckBoxLock12.TabIndex = 53
        Me.CheckBoxLock12.Text = "Lock"
        Me.ToolTip1.SetToolTip(Me.CheckBoxLock12, "Move both volume sliders at the same time.")
        Me.CheckBoxLock12.UseVisualStyleBackColor = True
        '
        'LabelAlbum01
        '
        Me.LabelAlbum01.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelAlbum01.Location = New System.Drawing.Point(2, 31)
        Me.LabelAlbum01.Name = "LabelAlbum01"
        Me.LabelAlbum01.Size = New System.Drawing.Size(175, 14)
        Me.LabelAlbum01.TabIndex = 2
        Me.LabelAlbum01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelAlbum01, "Album")
        '
        'LabelAlbum02
        '
        Me.LabelAlbum02.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelAlbum02.Location = New System.Drawing.Point(2, 31)
        Me.LabelAlbum02.Name = "LabelAlbum02"
        Me.LabelAlbum02.Size = New System.Drawing.Size(175, 14)
        Me.LabelAlbum02.TabIndex = 78
        Me.LabelAlbum02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelAlbum02, "Album")
        '
        'LabelAlbum03
        '
        Me.LabelAlbum03.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelAlbum03.Location = New System.Drawing.Point(2, 31)
        Me.LabelAlbum03.Name = "LabelAlbum03"
        Me.LabelAlbum03.Size = New System.Drawing.Size(175, 14)
        Me.LabelAlbum03.TabIndex = 78
        Me.LabelAlbum03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelAlbum03, "Album")
        '
        'LabelAlbum04
        '
        Me.LabelAlbum04.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelAlbum04.Location = New System.Drawing.Point(2, 31)
        Me.LabelAlbum04.Name = "LabelAlbum04"
        Me.LabelAlbum04.Size = New System.Drawing.Size(175, 14)
        Me.LabelAlbum04.TabIndex = 78
        Me.LabelAlbum04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelAlbum04, "Album")
        '
        'LabelAlbum05
        '
        Me.LabelAlbum05.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelAlbum05.Location = New System.Drawing.Point(2, 31)
        Me.LabelAlbum05.Name = "LabelAlbum05"
        Me.LabelAlbum05.Size = New System.Drawing.Size(175, 14)
        Me.LabelAlbum05.TabIndex = 78
        Me.LabelAlbum05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelAlbum05, "Album")
        '
        'LabelAlbum06
        '
        Me.LabelAlbum06.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelAlbum06.Location = New System.Drawing.Point(2, 31)
        Me.LabelAlbum06.Name = "LabelAlbum06"
        Me.LabelAlbum06.Size = New System.Drawing.Size(175, 14)
        Me.LabelAlbum06.TabIndex = 78
        Me.LabelAlbum06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelAlbum06, "Album")
        '
        'LabelAlbum07
        '
        Me.LabelAlbum07.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelAlbum07.Location = New System.Drawing.Point(2, 31)
        Me.LabelAlbum07.Name = "LabelAlbum07"
        Me.LabelAlbum07.Size = New System.Drawing.Size(175, 14)
        Me.LabelAlbum07.TabIndex = 2
        Me.LabelAlbum07.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelAlbum07, "Album")
        '
        'LabelAlbum08
        '
        Me.LabelAlbum08.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelAlbum08.Location = New System.Drawing.Point(2, 31)
        Me.LabelAlbum08.Name = "LabelAlbum08"
        Me.LabelAlbum08.Size = New System.Drawing.Size(175, 14)
        Me.LabelAlbum08.TabIndex = 78
        Me.LabelAlbum08.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelAlbum08, "Album")
        '
        'LabelAlbum09
        '
        Me.LabelAlbum09.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelAlbum09.Location = New System.Drawing.Point(2, 31)
        Me.LabelAlbum09.Name = "LabelAlbum09"
        Me.LabelAlbum09.Size = New System.Drawing.Size(175, 14)
        Me.LabelAlbum09.TabIndex = 78
        Me.LabelAlbum09.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelAlbum09, "Album")
        '
        'LabelAlbum10
        '
        Me.LabelAlbum10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelAlbum10.Location = New System.Drawing.Point(2, 31)
        Me.LabelAlbum10.Name = "LabelAlbum10"
        Me.LabelAlbum10.Size = New System.Drawing.Size(175, 14)
        Me.LabelAlbum10.TabIndex = 78
        Me.LabelAlbum10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelAlbum10, "Album")
        '
        'LabelAlbum11
        '
        Me.LabelAlbum11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelAlbum11.Location = New System.Drawing.Point(2, 31)
        Me.LabelAlbum11.Name = "LabelAlbum11"
        Me.LabelAlbum11.Size = New System.Drawing.Size(175, 14)
        Me.LabelAlbum11.TabIndex = 78
        Me.LabelAlbum11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelAlbum11, "Album")
        '
        'LabelAlbum12
        '
        Me.LabelAlbum12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelAlbum12.Location = New System.Drawing.Point(2, 31)
        Me.LabelAlbum12.Name = "LabelAlbum12"
        Me.LabelAlbum12.Size = New System.Drawing.Size(175, 14)
        Me.LabelAlbum12.TabIndex = 78
        Me.LabelAlbum12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelAlbum12, "Album")
        '
        'LabelArtist01
        '
        Me.LabelArtist01.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelArtist01.Location = New System.Drawing.Point(2, 16)
        Me.LabelArtist01.Name = "LabelArtist01"
        Me.LabelArtist01.Size = New System.Drawing.Size(175, 14)
        Me.LabelArtist01.TabIndex = 1
        Me.LabelArtist01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelArtist01, "Artist")
        '
        'LabelArtist02
        '
        Me.LabelArtist02.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelArtist02.Location = New System.Drawing.Point(2, 16)
        Me.LabelArtist02.Name = "LabelArtist02"
        Me.LabelArtist02.Size = New System.Drawing.Size(175, 14)
        Me.LabelArtist02.TabIndex = 77
        Me.LabelArtist02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelArtist02, "Artist")
        '
        'LabelArtist03
        '
        Me.LabelArtist03.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelArtist03.Location = New System.Drawing.Point(2, 16)
        Me.LabelArtist03.Name = "LabelArtist03"
        Me.LabelArtist03.Size = New System.Drawing.Size(175, 14)
        Me.LabelArtist03.TabIndex = 77
        Me.LabelArtist03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelArtist03, "Artist")
        '
        'LabelArtist04
        '
        Me.LabelArtist04.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelArtist04.Location = New System.Drawing.Point(2, 16)
        Me.LabelArtist04.Name = "LabelArtist04"
        Me.LabelArtist04.Size = New System.Drawing.Size(175, 14)
        Me.LabelArtist04.TabIndex = 77
        Me.LabelArtist04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelArtist04, "Artist")
        '
        'LabelArtist05
        '
        Me.LabelArtist05.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelArtist05.Location = New System.Drawing.Point(2, 16)
        Me.LabelArtist05.Name = "LabelArtist05"
        Me.LabelArtist05.Size = New System.Drawing.Size(175, 14)
        Me.LabelArtist05.TabIndex = 77
        Me.LabelArtist05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelArtist05, "Artist")
        '
        'LabelArtist06
        '
        Me.LabelArtist06.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelArtist06.Location = New System.Drawing.Point(2, 16)
        Me.LabelArtist06.Name = "LabelArtist06"
        Me.LabelArtist06.Size = New System.Drawing.Size(175, 14)
        Me.LabelArtist06.TabIndex = 77
        Me.LabelArtist06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelArtist06, "Artist")
        '
        'LabelArtist07
        '
        Me.LabelArtist07.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelArtist07.Location = New System.Drawing.Point(2, 16)
        Me.LabelArtist07.Name = "LabelArtist07"
        Me.LabelArtist07.Size = New System.Drawing.Size(175, 14)
        Me.LabelArtist07.TabIndex = 1
        Me.LabelArtist07.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelArtist07, "Artist")
        '
        'LabelArtist08
        '
        Me.LabelArtist08.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelArtist08.Location = New System.Drawing.Point(2, 16)
        Me.LabelArtist08.Name = "LabelArtist08"
        Me.LabelArtist08.Size = New System.Drawing.Size(175, 14)
        Me.LabelArtist08.TabIndex = 77
        Me.LabelArtist08.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelArtist08, "Artist")
        '
        'LabelArtist09
        '
        Me.LabelArtist09.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelArtist09.Location = New System.Drawing.Point(2, 16)
        Me.LabelArtist09.Name = "LabelArtist09"
        Me.LabelArtist09.Size = New System.Drawing.Size(175, 14)
        Me.LabelArtist09.TabIndex = 77
        Me.LabelArtist09.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelArtist09, "Artist")
        '
        'LabelArtist10
        '
        Me.LabelArtist10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelArtist10.Location = New System.Drawing.Point(2, 16)
        Me.LabelArtist10.Name = "LabelArtist10"
        Me.LabelArtist10.Size = New System.Drawing.Size(175, 14)
        Me.LabelArtist10.TabIndex = 77
        Me.LabelArtist10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelArtist10, "Artist")
        '
        'LabelArtist11
        '
        Me.LabelArtist11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelArtist11.Location = New System.Drawing.Point(2, 16)
        Me.LabelArtist11.Name = "LabelArtist11"
        Me.LabelArtist11.Size = New System.Drawing.Size(175, 14)
        Me.LabelArtist11.TabIndex = 77
        Me.LabelArtist11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelArtist11, "Artist")
        '
        'LabelArtist12
        '
        Me.LabelArtist12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelArtist12.Location = New System.Drawing.Point(2, 16)
        Me.LabelArtist12.Name = "LabelArtist12"
        Me.LabelArtist12.Size = New System.Drawing.Size(175, 14)
        Me.LabelArtist12.TabIndex = 77
        Me.LabelArtist12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelArtist12, "Artist")
        '
        'LabelBitRate01
        '
        Me.LabelBitRate01.BackColor = System.Drawing.Color.LightYellow
        Me.LabelBitRate01.Location = New System.Drawing.Point(238, 1)
        Me.LabelBitRate01.Name = "LabelBitRate01"
        Me.LabelBitRate01.Size = New System.Drawing.Size(59, 14)
        Me.LabelBitRate01.TabIndex = 73
        Me.LabelBitRate01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelBitRate01, "Bit Rate")
        '
        'LabelBitRate02
        '
        Me.LabelBitRate02.BackColor = System.Drawing.Color.LightYellow
        Me.LabelBitRate02.Location = New System.Drawing.Point(238, 1)
        Me.LabelBitRate02.Name = "LabelBitRate02"
        Me.LabelBitRate02.Size = New System.Drawing.Size(59, 14)
        Me.LabelBitRate02.TabIndex = 79
        Me.LabelBitRate02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelBitRate02, "Bit Rate")
        '
        'LabelBitRate03
        '
        Me.LabelBitRate03.BackColor = System.Drawing.Color.LightYellow
        Me.LabelBitRate03.Location = New System.Drawing.Point(238, 1)
        Me.LabelBitRate03.Name = "LabelBitRate03"
        Me.LabelBitRate03.Size = New System.Drawing.Size(59, 14)
        Me.LabelBitRate03.TabIndex = 79
        Me.LabelBitRate03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelBitRate03, "Bit Rate")
        '
        'LabelBitRate04
        '
        Me.LabelBitRate04.BackColor = System.Drawing.Color.LightYellow
        Me.LabelBitRate04.Location = New System.Drawing.Point(238, 1)
        Me.LabelBitRate04.Name = "LabelBitRate04"
        Me.LabelBitRate04.Size = New System.Drawing.Size(59, 14)
        Me.LabelBitRate04.TabIndex = 79
        Me.LabelBitRate04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelBitRate04, "Bit Rate")
        '
        'LabelBitRate05
        '
        Me.LabelBitRate05.BackColor = System.Drawing.Color.LightYellow
        Me.LabelBitRate05.Location = New System.Drawing.Point(238, 1)
        Me.LabelBitRate05.Name = "LabelBitRate05"
        Me.LabelBitRate05.Size = New System.Drawing.Size(59, 14)
        Me.LabelBitRate05.TabIndex = 79
        Me.LabelBitRate05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelBitRate05, "Bit Rate")
        '
        'LabelBitRate06
        '
        Me.LabelBitRate06.BackColor = System.Drawing.Color.LightYellow
        Me.LabelBitRate06.Location = New System.Drawing.Point(238, 1)
        Me.LabelBitRate06.Name = "LabelBitRate06"
        Me.LabelBitRate06.Size = New System.Drawing.Size(59, 14)
        Me.LabelBitRate06.TabIndex = 79
        Me.LabelBitRate06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelBitRate06, "Bit Rate")
        '
        'LabelBitRate07
        '
        Me.LabelBitRate07.BackColor = System.Drawing.Color.LightYellow
        Me.LabelBitRate07.Location = New System.Drawing.Point(238, 1)
        Me.LabelBitRate07.Name = "LabelBitRate07"
        Me.LabelBitRate07.Size = New System.Drawing.Size(59, 14)
        Me.LabelBitRate07.TabIndex = 73
        Me.LabelBitRate07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelBitRate07, "Bit Rate")
        '
        'LabelBitRate08
        '
        Me.LabelBitRate08.BackColor = System.Drawing.Color.LightYellow
        Me.LabelBitRate08.Location = New System.Drawing.Point(238, 1)
        Me.LabelBitRate08.Name = "LabelBitRate08"
        Me.LabelBitRate08.Size = New System.Drawing.Size(59, 14)
        Me.LabelBitRate08.TabIndex = 79
        Me.LabelBitRate08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelBitRate08, "Bit Rate")
        '
        'LabelBitRate09
        '
        Me.LabelBitRate09.BackColor = System.Drawing.Color.LightYellow
        Me.LabelBitRate09.Location = New System.Drawing.Point(238, 1)
        Me.LabelBitRate09.Name = "LabelBitRate09"
        Me.LabelBitRate09.Size = New System.Drawing.Size(59, 14)
        Me.LabelBitRate09.TabIndex = 79
        Me.LabelBitRate09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelBitRate09, "Bit Rate")
        '
        'LabelBitRate10
        '
        Me.LabelBitRate10.BackColor = System.Drawing.Color.LightYellow
        Me.LabelBitRate10.Location = New System.Drawing.Point(238, 1)
        Me.LabelBitRate10.Name = "LabelBitRate10"
        Me.LabelBitRate10.Size = New System.Drawing.Size(59, 14)
        Me.LabelBitRate10.TabIndex = 79
        Me.LabelBitRate10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelBitRate10, "Bit Rate")
        '
        'LabelBitRate11
        '
        Me.LabelBitRate11.BackColor = System.Drawing.Color.LightYellow
        Me.LabelBitRate11.Location = New System.Drawing.Point(238, 1)
        Me.LabelBitRate11.Name = "LabelBitRate11"
        Me.LabelBitRate11.Size = New System.Drawing.Size(59, 14)
        Me.LabelBitRate11.TabIndex = 79
        Me.LabelBitRate11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelBitRate11, "Bit Rate")
        '
        'LabelBitRate12
        '
        Me.LabelBitRate12.BackColor = System.Drawing.Color.LightYellow
        Me.LabelBitRate12.Location = New System.Drawing.Point(238, 1)
        Me.LabelBitRate12.Name = "LabelBitRate12"
        Me.LabelBitRate12.Size = New System.Drawing.Size(59, 14)
        Me.LabelBitRate12.TabIndex = 79
        Me.LabelBitRate12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelBitRate12, "Bit Rate")
        '
        'LabelChannelMode01
        '
        Me.LabelChannelMode01.BackColor = System.Drawing.Color.LightYellow
        Me.LabelChannelMode01.Location = New System.Drawing.Point(238, 31)
        Me.LabelChannelMode01.Name = "LabelChannelMode01"
        Me.LabelChannelMode01.Size = New System.Drawing.Size(59, 14)
        Me.LabelChannelMode01.TabIndex = 75
        Me.LabelChannelMode01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelChannelMode01, "Channel Mode")
        '
        'LabelChannelMode02
        '
        Me.LabelChannelMode02.BackColor = System.Drawing.Color.LightYellow
        Me.LabelChannelMode02.Location = New System.Drawing.Point(238, 31)
        Me.LabelChannelMode02.Name = "LabelChannelMode02"
        Me.LabelChannelMode02.Size = New System.Drawing.Size(59, 14)
        Me.LabelChannelMode02.TabIndex = 84
        Me.LabelChannelMode02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelChannelMode02, "Channel Mode")
        '
        'LabelChannelMode03
        '
        Me.LabelChannelMode03.BackColor = System.Drawing.Color.LightYellow
        Me.LabelChannelMode03.Location = New System.Drawing.Point(238, 31)
        Me.LabelChannelMode03.Name = "LabelChannelMode03"
        Me.LabelChannelMode03.Size = New System.Drawing.Size(59, 14)
        Me.LabelChannelMode03.TabIndex = 84
        Me.LabelChannelMode03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelChannelMode03, "Channel Mode")
        '
        'LabelChannelMode04
        '
        Me.LabelChannelMode04.BackColor = System.Drawing.Color.LightYellow
        Me.LabelChannelMode04.Location = New System.Drawing.Point(238, 31)
        Me.LabelChannelMode04.Name = "LabelChannelMode04"
        Me.LabelChannelMode04.Size = New System.Drawing.Size(59, 14)
        Me.LabelChannelMode04.TabIndex = 84
        Me.LabelChannelMode04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelChannelMode04, "Channel Mode")
        '
        'LabelChannelMode05
        '
        Me.LabelChannelMode05.BackColor = System.Drawing.Color.LightYellow
        Me.LabelChannelMode05.Location = New System.Drawing.Point(238, 31)
        Me.LabelChannelMode05.Name = "LabelChannelMode05"
        Me.LabelChannelMode05.Size = New System.Drawing.Size(59, 14)
        Me.LabelChannelMode05.TabIndex = 84
        Me.LabelChannelMode05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelChannelMode05, "Channel Mode")
        '
        'LabelChannelMode06
        '
        Me.LabelChannelMode06.BackColor = System.Drawing.Color.LightYellow
        Me.LabelChannelMode06.Location = New System.Drawing.Point(238, 31)
        Me.LabelChannelMode06.Name = "LabelChannelMode06"
        Me.LabelChannelMode06.Size = New System.Drawing.Size(59, 14)
        Me.LabelChannelMode06.TabIndex = 84
        Me.LabelChannelMode06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelChannelMode06, "Channel Mode")
        '
        'LabelChannelMode07
        '
        Me.LabelChannelMode07.BackColor = System.Drawing.Color.LightYellow
        Me.LabelChannelMode07.Location = New System.Drawing.Point(238, 31)
        Me.LabelChannelMode07.Name = "LabelChannelMode07"
        Me.LabelChannelMode07.Size = New System.Drawing.Size(59, 14)
        Me.LabelChannelMode07.TabIndex = 75
        Me.LabelChannelMode07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelChannelMode07, "Channel Mode")
        '
        'LabelChannelMode08
        '
        Me.LabelChannelMode08.BackColor = System.Drawing.Color.LightYellow
        Me.LabelChannelMode08.Location = New System.Drawing.Point(238, 31)
        Me.LabelChannelMode08.Name = "LabelChannelMode08"
        Me.LabelChannelMode08.Size = New System.Drawing.Size(59, 14)
        Me.LabelChannelMode08.TabIndex = 84
        Me.LabelChannelMode08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelChannelMode08, "Channel Mode")
        '
        'LabelChannelMode09
        '
        Me.LabelChannelMode09.BackColor = System.Drawing.Color.LightYellow
        Me.LabelChannelMode09.Location = New System.Drawing.Point(238, 31)
        Me.LabelChannelMode09.Name = "LabelChannelMode09"
        Me.LabelChannelMode09.Size = New System.Drawing.Size(59, 14)
        Me.LabelChannelMode09.TabIndex = 84
        Me.LabelChannelMode09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelChannelMode09, "Channel Mode")
        '
        'LabelChannelMode10
        '
        Me.LabelChannelMode10.BackColor = System.Drawing.Color.LightYellow
        Me.LabelChannelMode10.Location = New System.Drawing.Point(238, 31)
        Me.LabelChannelMode10.Name = "LabelChannelMode10"
        Me.LabelChannelMode10.Size = New System.Drawing.Size(59, 14)
        Me.LabelChannelMode10.TabIndex = 84
        Me.LabelChannelMode10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelChannelMode10, "Channel Mode")
        '
        'LabelChannelMode11
        '
        Me.LabelChannelMode11.BackColor = System.Drawing.Color.LightYellow
        Me.LabelChannelMode11.Location = New System.Drawing.Point(238, 31)
        Me.LabelChannelMode11.Name = "LabelChannelMode11"
        Me.LabelChannelMode11.Size = New System.Drawing.Size(59, 14)
        Me.LabelChannelMode11.TabIndex = 84
        Me.LabelChannelMode11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelChannelMode11, "Channel Mode")
        '
        'LabelChannelMode12
        '
        Me.LabelChannelMode12.BackColor = System.Drawing.Color.LightYellow
        Me.LabelChannelMode12.Location = New System.Drawing.Point(238, 31)
        Me.LabelChannelMode12.Name = "LabelChannelMode12"
        Me.LabelChannelMode12.Size = New System.Drawing.Size(59, 14)
        Me.LabelChannelMode12.TabIndex = 84
        Me.LabelChannelMode12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelChannelMode12, "Channel Mode")
        '
        'LabelDeck01
        '
        Me.LabelDeck01.BackColor = System.Drawing.Color.Transparent
        Me.LabelDeck01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDeck01.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDeck01.ForeColor = System.Drawing.Color.Black
        Me.LabelDeck01.Location = New System.Drawing.Point(9, 67)
        Me.LabelDeck01.Name = "LabelDeck01"
        Me.LabelDeck01.Size = New System.Drawing.Size(30, 23)
        Me.LabelDeck01.TabIndex = 75
        Me.LabelDeck01.Text = "1"
        Me.LabelDeck01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelDeck01, "Gray - no cart, White - cart ready, Yellow - cart chained, Green - cart playing")
        '
        'LabelDeck02
        '
        Me.LabelDeck02.BackColor = System.Drawing.Color.Transparent
        Me.LabelDeck02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDeck02.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDeck02.ForeColor = System.Drawing.Color.Black
        Me.LabelDeck02.Location = New System.Drawing.Point(9, 67)
        Me.LabelDeck02.Name = "LabelDeck02"
        Me.LabelDeck02.Size = New System.Drawing.Size(30, 23)
        Me.LabelDeck02.TabIndex = 76
        Me.LabelDeck02.Text = "2"
        Me.LabelDeck02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelDeck02, "Gray - no cart, White - cart ready, Yellow - cart chained, Green - cart playing")
        '
        'LabelDeck03
        '
        Me.LabelDeck03.BackColor = System.Drawing.Color.Transparent
        Me.LabelDeck03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDeck03.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDeck03.ForeColor = System.Drawing.Color.Black
        Me.LabelDeck03.Location = New System.Drawing.Point(9, 67)
        Me.LabelDeck03.Name = "LabelDeck03"
        Me.LabelDeck03.Size = New System.Drawing.Size(30, 23)
        Me.LabelDeck03.TabIndex = 76
        Me.LabelDeck03.Text = "3"
        Me.LabelDeck03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelDeck03, "Gray - no cart, White - cart ready, Yellow - cart chained, Green - cart playing")
        '
        'LabelDeck04
        '
        Me.LabelDeck04.BackColor = System.Drawing.Color.Transparent
        Me.LabelDeck04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDeck04.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDeck04.ForeColor = System.Drawing.Color.Black
        Me.LabelDeck04.Location = New System.Drawing.Point(9, 67)
        Me.LabelDeck04.Name = "LabelDeck04"
        Me.LabelDeck04.Size = New System.Drawing.Size(30, 23)
        Me.LabelDeck04.TabIndex = 76
        Me.LabelDeck04.Text = "4"
        Me.LabelDeck04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelDeck04, "Gray - no cart, White - cart ready, Yellow - cart chained, Green - cart playing")
        '
        'LabelDeck05
        '
        Me.LabelDeck05.BackColor = System.Drawing.Color.Transparent
        Me.LabelDeck05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDeck05.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDeck05.ForeColor = System.Drawing.Color.Black
        Me.LabelDeck05.Location = New System.Drawing.Point(9, 67)
        Me.LabelDeck05.Name = "LabelDeck05"
        Me.LabelDeck05.Size = New System.Drawing.Size(30, 23)
        Me.LabelDeck05.TabIndex = 76
        Me.LabelDeck05.Text = "5"
        Me.LabelDeck05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelDeck05, "Gray - no cart, White - cart ready, Yellow - cart chained, Green - cart playing")
        '
        'LabelDeck06
        '
        Me.LabelDeck06.BackColor = System.Drawing.Color.Transparent
        Me.LabelDeck06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDeck06.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDeck06.ForeColor = System.Drawing.Color.Black
        Me.LabelDeck06.Location = New System.Drawing.Point(9, 67)
        Me.LabelDeck06.Name = "LabelDeck06"
        Me.LabelDeck06.Size = New System.Drawing.Size(30, 23)
        Me.LabelDeck06.TabIndex = 76
        Me.LabelDeck06.Text = "6"
        Me.LabelDeck06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelDeck06, "Gray - no cart, White - cart ready, Yellow - cart chained, Green - cart playing")
        '
        'LabelDeck07
        '
        Me.LabelDeck07.BackColor = System.Drawing.Color.Transparent
        Me.LabelDeck07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDeck07.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDeck07.ForeColor = System.Drawing.Color.Black
        Me.LabelDeck07.Location = New System.Drawing.Point(9, 67)
        Me.LabelDeck07.Name = "LabelDeck07"
        Me.LabelDeck07.Size = New System.Drawing.Size(30, 23)
        Me.LabelDeck07.TabIndex = 75
        Me.LabelDeck07.Text = "7"
        Me.LabelDeck07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelDeck07, "Gray - no cart, White - cart ready, Yellow - cart chained, Green - cart playing")
        '
        'LabelDeck08
        '
        Me.LabelDeck08.BackColor = System.Drawing.Color.Transparent
        Me.LabelDeck08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDeck08.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDeck08.ForeColor = System.Drawing.Color.Black
        Me.LabelDeck08.Location = New System.Drawing.Point(9, 67)
        Me.LabelDeck08.Name = "LabelDeck08"
        Me.LabelDeck08.Size = New System.Drawing.Size(30, 23)
        Me.LabelDeck08.TabIndex = 76
        Me.LabelDeck08.Text = "8"
        Me.LabelDeck08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelDeck08, "Gray - no cart, White - cart ready, Yellow - cart chained, Green - cart playing")
        '
        'LabelDeck09
        '
        Me.LabelDeck09.BackColor = System.Drawing.Color.Transparent
        Me.LabelDeck09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDeck09.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDeck09.ForeColor = System.Drawing.Color.Black
        Me.LabelDeck09.Location = New System.Drawing.Point(9, 67)
        Me.LabelDeck09.Name = "LabelDeck09"
        Me.LabelDeck09.Size = New System.Drawing.Size(30, 23)
        Me.LabelDeck09.TabIndex = 76
        Me.LabelDeck09.Text = "9"
        Me.LabelDeck09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelDeck09, "Gray - no cart, White - cart ready, Yellow - cart chained, Green - cart playing")
        '
        'LabelDeck10
        '
        Me.LabelDeck10.BackColor = System.Drawing.Color.Transparent
        Me.LabelDeck10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDeck10.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDeck10.ForeColor = System.Drawing.Color.Black
        Me.LabelDeck10.Location = New System.Drawing.Point(9, 67)
        Me.LabelDeck10.Name = "LabelDeck10"
        Me.LabelDeck10.Size = New System.Drawing.Size(30, 23)
        Me.LabelDeck10.TabIndex = 76
        Me.LabelDeck10.Text = "10"
        Me.LabelDeck10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelDeck10, "Gray - no cart, White - cart ready, Yellow - cart chained, Green - cart playing")
        '
        'LabelDeck11
        '
        Me.LabelDeck11.BackColor = System.Drawing.Color.Transparent
        Me.LabelDeck11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDeck11.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDeck11.ForeColor = System.Drawing.Color.Black
        Me.LabelDeck11.Location = New System.Drawing.Point(9, 67)
        Me.LabelDeck11.Name = "LabelDeck11"
        Me.LabelDeck11.Size = New System.Drawing.Size(30, 23)
    End Sub

End Class
