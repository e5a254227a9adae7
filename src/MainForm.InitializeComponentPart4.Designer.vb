Partial Class MainForm
    Inherits System.Windows.Forms.Form

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart4()
        '
        'LabelTrack02
        '
        Me.LabelTrack02.TabIndex = 81
        Me.LabelTrack02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelTrack02, "Album Track Number")
        '
        'LabelTrack03
        '
        Me.LabelTrack03.BackColor = System.Drawing.Color.LightYellow
        Me.LabelTrack03.Location = New System.Drawing.Point(178, 31)
        Me.LabelTrack03.Name = "LabelTrack03"
        Me.LabelTrack03.Size = New System.Drawing.Size(59, 14)
        Me.LabelTrack03.TabIndex = 81
        Me.LabelTrack03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelTrack03, "Album Track Number")
        '
        'LabelTrack04
        '
        Me.LabelTrack04.BackColor = System.Drawing.Color.LightYellow
        Me.LabelTrack04.Location = New System.Drawing.Point(178, 31)
        Me.LabelTrack04.Name = "LabelTrack04"
        Me.LabelTrack04.Size = New System.Drawing.Size(59, 14)
        Me.LabelTrack04.TabIndex = 81
        Me.LabelTrack04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelTrack04, "Album Track Number")
        '
        'LabelTrack05
        '
        Me.LabelTrack05.BackColor = System.Drawing.Color.LightYellow
        Me.LabelTrack05.Location = New System.Drawing.Point(178, 31)
        Me.LabelTrack05.Name = "LabelTrack05"
        Me.LabelTrack05.Size = New System.Drawing.Size(59, 14)
        Me.LabelTrack05.TabIndex = 81
        Me.LabelTrack05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelTrack05, "Album Track Number")
        '
        'LabelTrack06
        '
        Me.LabelTrack06.BackColor = System.Drawing.Color.LightYellow
        Me.LabelTrack06.Location = New System.Drawing.Point(178, 31)
        Me.LabelTrack06.Name = "LabelTrack06"
        Me.LabelTrack06.Size = New System.Drawing.Size(59, 14)
        Me.LabelTrack06.TabIndex = 81
        Me.LabelTrack06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelTrack06, "Album Track Number")
        '
        'LabelTrack07
        '
        Me.LabelTrack07.BackColor = System.Drawing.Color.LightYellow
        Me.LabelTrack07.Location = New System.Drawing.Point(178, 31)
        Me.LabelTrack07.Name = "LabelTrack07"
        Me.LabelTrack07.Size = New System.Drawing.Size(59, 14)
        Me.LabelTrack07.TabIndex = 78
        Me.LabelTrack07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelTrack07, "Album Track Number")
        '
        'LabelTrack08
        '
        Me.LabelTrack08.BackColor = System.Drawing.Color.LightYellow
        Me.LabelTrack08.Location = New System.Drawing.Point(178, 31)
        Me.LabelTrack08.Name = "LabelTrack08"
        Me.LabelTrack08.Size = New System.Drawing.Size(59, 14)
        Me.LabelTrack08.TabIndex = 81
        Me.LabelTrack08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelTrack08, "Album Track Number")
        '
        'LabelTrack09
        '
        Me.LabelTrack09.BackColor = System.Drawing.Color.LightYellow
        Me.LabelTrack09.Location = New System.Drawing.Point(178, 31)
        Me.LabelTrack09.Name = "LabelTrack09"
        Me.LabelTrack09.Size = New System.Drawing.Size(59, 14)
        Me.LabelTrack09.TabIndex = 81
        Me.LabelTrack09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelTrack09, "Album Track Number")
        '
        'LabelTrack10
        '
        Me.LabelTrack10.BackColor = System.Drawing.Color.LightYellow
        Me.LabelTrack10.Location = New System.Drawing.Point(178, 31)
        Me.LabelTrack10.Name = "LabelTrack10"
        Me.LabelTrack10.Size = New System.Drawing.Size(59, 14)
        Me.LabelTrack10.TabIndex = 81
        Me.LabelTrack10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelTrack10, "Album Track Number")
        '
        'LabelTrack11
        '
        Me.LabelTrack11.BackColor = System.Drawing.Color.LightYellow
        Me.LabelTrack11.Location = New System.Drawing.Point(178, 31)
        Me.LabelTrack11.Name = "LabelTrack11"
        Me.LabelTrack11.Size = New System.Drawing.Size(59, 14)
        Me.LabelTrack11.TabIndex = 81
        Me.LabelTrack11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelTrack11, "Album Track Number")
        '
        'LabelTrack12
        '
        Me.LabelTrack12.BackColor = System.Drawing.Color.LightYellow
        Me.LabelTrack12.Location = New System.Drawing.Point(178, 31)
        Me.LabelTrack12.Name = "LabelTrack12"
        Me.LabelTrack12.Size = New System.Drawing.Size(59, 14)
        Me.LabelTrack12.TabIndex = 81
        Me.LabelTrack12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelTrack12, "Album Track Number")
        '
        'LabelVolumeLeft01
        '
        Me.LabelVolumeLeft01.AutoSize = True
        Me.LabelVolumeLeft01.BackColor = System.Drawing.Color.Transparent
        Me.LabelVolumeLeft01.ForeColor = System.Drawing.Color.Black
        Me.LabelVolumeLeft01.Location = New System.Drawing.Point(9, 5)
        Me.LabelVolumeLeft01.Name = "LabelVolumeLeft01"
        Me.LabelVolumeLeft01.Size = New System.Drawing.Size(27, 15)
        Me.LabelVolumeLeft01.TabIndex = 49
        Me.LabelVolumeLeft01.Text = "Left"
        '
        'LabelVolumeLeft02
        '
        Me.LabelVolumeLeft02.AutoSize = True
        Me.LabelVolumeLeft02.BackColor = System.Drawing.Color.Transparent
        Me.LabelVolumeLeft02.ForeColor = System.Drawing.Color.Black
        Me.LabelVolumeLeft02.Location = New System.Drawing.Point(9, 5)
        Me.LabelVolumeLeft02.Name = "LabelVolumeLeft02"
        Me.LabelVolumeLeft02.Size = New System.Drawing.Size(27, 15)
        Me.LabelVolumeLeft02.TabIndex = 49
        Me.LabelVolumeLeft02.Text = "Left"
        '
        'LabelVolumeLeft03
        '
        Me.LabelVolumeLeft03.AutoSize = True
        Me.LabelVolumeLeft03.BackColor = System.Drawing.Color.Transparent
        Me.LabelVolumeLeft03.ForeColor = System.Drawing.Color.Black
        Me.LabelVolumeLeft03.Location = New System.Drawing.Point(9, 5)
        Me.LabelVolumeLeft03.Name = "LabelVolumeLeft03"
        Me.LabelVolumeLeft03.Size = New System.Drawing.Size(27, 15)
        Me.LabelVolumeLeft03.TabIndex = 49
        Me.LabelVolumeLeft03.Text = "Left"
        '
        'LabelVolumeLeft04
        '
        Me.LabelVolumeLeft04.AutoSize = True
        Me.LabelVolumeLeft04.BackColor = System.Drawing.Color.Transparent
        Me.LabelVolumeLeft04.ForeColor = System.Drawing.Color.Black
        Me.LabelVolumeLeft04.Location = New System.Drawing.Point(9, 5)
        Me.LabelVolumeLeft04.Name = "LabelVolumeLeft04"
        Me.LabelVolumeLeft04.Size = New System.Drawing.Size(27, 15)
        Me.LabelVolumeLeft04.TabIndex = 49
        Me.LabelVolumeLeft04.Text = "Left"
        '
        'LabelVolumeLeft05
        '
        Me.LabelVolumeLeft05.AutoSize = True
        Me.LabelVolumeLeft05.BackColor = System.Drawing.Color.Transparent
        Me.LabelVolumeLeft05.ForeColor = System.Drawing.Color.Black
        Me.LabelVolumeLeft05.Location = New System.Drawing.Point(9, 5)
        Me.LabelVolumeLeft05.Name = "LabelVolumeLeft05"
        Me.LabelVolumeLeft05.Size = New System.Drawing.Size(27, 15)
        Me.LabelVolumeLeft05.TabIndex = 49
        Me.LabelVolumeLeft05.Text = "Left"
        '
        'LabelVolumeLeft06
        '
        Me.LabelVolumeLeft06.AutoSize = True
        Me.LabelVolumeLeft06.BackColor = System.Drawing.Color.Transparent
        Me.LabelVolumeLeft06.ForeColor = System.Drawing.Color.Black
        Me.LabelVolumeLeft06.Location = New System.Drawing.Point(9, 5)
        Me.LabelVolumeLeft06.Name = "LabelVolumeLeft06"
        Me.LabelVolumeLeft06.Size = New System.Drawing.Size(27, 15)
        Me.LabelVolumeLeft06.TabIndex = 49
        Me.LabelVolumeLeft06.Text = "Left"
        '
        'LabelVolumeLeft07
        '
        Me.LabelVolumeLeft07.AutoSize = True
        Me.LabelVolumeLeft07.BackColor = System.Drawing.Color.Transparent
        Me.LabelVolumeLeft07.ForeColor = System.Drawing.Color.Black
        Me.LabelVolumeLeft07.Location = New System.Drawing.Point(9, 5)
        Me.LabelVolumeLeft07.Name = "LabelVolumeLeft07"
        Me.LabelVolumeLeft07.Size = New System.Drawing.Size(27, 15)
        Me.LabelVolumeLeft07.TabIndex = 49
        Me.LabelVolumeLeft07.Text = "Left"
        '
        'LabelVolumeLeft08
        '
        Me.LabelVolumeLeft08.AutoSize = True
        Me.LabelVolumeLeft08.BackColor = System.Drawing.Color.Transparent
        Me.LabelVolumeLeft08.ForeColor = System.Drawing.Color.Black
        Me.LabelVolumeLeft08.Location = New System.Drawing.Point(9, 5)
        Me.LabelVolumeLeft08.Name = "LabelVolumeLeft08"
        Me.LabelVolumeLeft08.Size = New System.Drawing.Size(27, 15)
        Me.LabelVolumeLeft08.TabIndex = 49
        Me.LabelVolumeLeft08.Text = "Left"
        '
        'LabelVolumeLeft09
        '
        Me.LabelVolumeLeft09.AutoSize = True
        Me.LabelVolumeLeft09.BackColor = System.Drawing.Color.Transparent
        Me.LabelVolumeLeft09.ForeColor = System.Drawing.Color.Black
        Me.LabelVolumeLeft09.Location = New System.Drawing.Point(9, 5)
        Me.LabelVolumeLeft09.Name = "LabelVolumeLeft09"
        Me.LabelVolumeLeft09.Size = New System.Drawing.Size(27, 15)
        Me.LabelVolumeLeft09.TabIndex = 49
        Me.LabelVolumeLeft09.Text = "Left"
        '
        'LabelVolumeLeft10
        '
        Me.LabelVolumeLeft10.AutoSize = True
        Me.LabelVolumeLeft10.BackColor = System.Drawing.Color.Transparent
        Me.LabelVolumeLeft10.ForeColor = System.Drawing.Color.Black
        Me.LabelVolumeLeft10.Location = New System.Drawing.Point(9, 5)
        Me.LabelVolumeLeft10.Name = "LabelVolumeLeft10"
        Me.LabelVolumeLeft10.Size = New System.Drawing.Size(27, 15)
        Me.LabelVolumeLeft10.TabIndex = 49
        Me.LabelVolumeLeft10.Text = "Left"
        '
        'LabelVolumeLeft11
        '
        Me.LabelVolumeLeft11.AutoSize = True
        Me.LabelVolumeLeft11.BackColor = System.Drawing.Color.Transparent
        Me.LabelVolumeLeft11.ForeColor = System.Drawing.Color.Black
        Me.LabelVolumeLeft11.Location = New System.Drawing.Point(9, 5)
        Me.LabelVolumeLeft11.Name = "LabelVolumeLeft11"
        Me.LabelVolumeLeft11.Size = New System.Drawing.Size(27, 15)
        Me.LabelVolumeLeft11.TabIndex = 49
        Me.LabelVolumeLeft11.Text = "Left"
        '
        'LabelVolumeLeft12
        '
        Me.LabelVolumeLeft12.AutoSize = True
        Me.LabelVolumeLeft12.BackColor = System.Drawing.Color.Transparent
        Me.LabelVolumeLeft12.ForeColor = System.Drawing.Color.Black
        Me.LabelVolumeLeft12.Location = New System.Drawing.Point(9, 5)
        Me.LabelVolumeLeft12.Name = "LabelVolumeLeft12"
        Me.LabelVolumeLeft12.Size = New System.Drawing.Size(27, 15)
        Me.LabelVolumeLeft12.TabIndex = 49
        Me.LabelVolumeLeft12.Text = "Left"
        '
        'LabelVolumeRight01
        '
        Me.LabelVolumeRight01.AutoSize = True
        Me.LabelVolumeRight01.BackColor = System.Drawing.Color.Transparent
        Me.LabelVolumeRight01.ForeColor = System.Drawing.Color.Black
        Me.LabelVolumeRight01.Location = New System.Drawing.Point(49, 5)
        Me.LabelVolumeRight01.Name = "LabelVolumeRight01"
        Me.LabelVolumeRight01.Size = New System.Drawing.Size(35, 15)
        Me.LabelVolumeRight01.TabIndex = 51
        Me.LabelVolumeRight01.Text = "Right"
        '
        'LabelVolumeRight02
        '
        Me.LabelVolumeRight02.AutoSize = True
        Me.LabelVolumeRight02.BackColor = System.Drawing.Color.Transparent
        Me.LabelVolumeRight02.ForeColor = System.Drawing.Color.Black
        Me.LabelVolumeRight02.Location = New System.Drawing.Point(49, 5)
        Me.LabelVolumeRight02.Name = "LabelVolumeRight02"
        Me.LabelVolumeRight02.Size = New System.Drawing.Size(35, 15)
        Me.LabelVolumeRight02.TabIndex = 51
        Me.LabelVolumeRight02.Text = "Right"
        '
        'LabelVolumeRight03
        '
        Me.LabelVolumeRight03.AutoSize = True
        Me.LabelVolumeRight03.BackColor = System.Drawing.Color.Transparent
        Me.LabelVolumeRight03.ForeColor = System.Drawing.Color.Black
        Me.LabelVolumeRight03.Location = New System.Drawing.Point(49, 5)
        Me.LabelVolumeRight03.Name = "LabelVolumeRight03"
        Me.LabelVolumeRight03.Size = New System.Drawing.Size(35, 15)
        Me.LabelVolumeRight03.TabIndex = 51
        Me.LabelVolumeRight03.Text = "Right"
        '
        'LabelVolumeRight04
        '
        Me.LabelVolumeRight04.AutoSize = True
        Me.LabelVolumeRight04.BackColor = System.Drawing.Color.Transparent
        Me.LabelVolumeRight04.ForeColor = System.Drawing.Color.Black
        Me.LabelVolumeRight04.Location = New System.Drawing.Point(49, 5)
        Me.LabelVolumeRight04.Name = "LabelVolumeRight04"
        Me.LabelVolumeRight04.Size = New System.Drawing.Size(35, 15)
        Me.LabelVolumeRight04.TabIndex = 51
        Me.LabelVolumeRight04.Text = "Right"
        '
        'LabelVolumeRight05
        '
        Me.LabelVolumeRight05.AutoSize = True
        Me.LabelVolumeRight05.BackColor = System.Drawing.Color.Transparent
        Me.LabelVolumeRight05.ForeColor = System.Drawing.Color.Black
        Me.LabelVolumeRight05.Location = New System.Drawing.Point(49, 5)
        Me.LabelVolumeRight05.Name = "LabelVolumeRight05"
        Me.LabelVolumeRight05.Size = New System.Drawing.Size(35, 15)
        Me.LabelVolumeRight05.TabIndex = 51
        Me.LabelVolumeRight05.Text = "Right"
        '
        'LabelVolumeRight06
        '
        Me.LabelVolumeRight06.AutoSize = True
        Me.LabelVolumeRight06.BackColor = System.Drawing.Color.Transparent
        Me.LabelVolumeRight06.ForeColor = System.Drawing.Color.Black
        Me.LabelVolumeRight06.Location = New System.Drawing.Point(49, 5)
        Me.LabelVolumeRight06.Name = "LabelVolumeRight06"
        Me.LabelVolumeRight06.Size = New System.Drawing.Size(35, 15)
        Me.LabelVolumeRight06.TabIndex = 51
        Me.LabelVolumeRight06.Text = "Right"
        '
        'LabelVolumeRight07
        '
        Me.LabelVolumeRight07.AutoSize = True
        Me.LabelVolumeRight07.BackColor = System.Drawing.Color.Transparent
        Me.LabelVolumeRight07.ForeColor = System.Drawing.Color.Black
        Me.LabelVolumeRight07.Location = New System.Drawing.Point(49, 5)
        Me.LabelVolumeRight07.Name = "LabelVolumeRight07"
        Me.LabelVolumeRight07.Size = New System.Drawing.Size(35, 15)
        Me.LabelVolumeRight07.TabIndex = 51
        Me.LabelVolumeRight07.Text = "Right"
        '
        'LabelVolumeRight08
        '
        Me.LabelVolumeRight08.AutoSize = True
        Me.LabelVolumeRight08.BackColor = System.Drawing.Color.Transparent
        Me.LabelVolumeRight08.ForeColor = System.Drawing.Color.Black
        Me.LabelVolumeRight08.Location = New System.Drawing.Point(49, 5)
        Me.LabelVolumeRight08.Name = "LabelVolumeRight08"
        Me.LabelVolumeRight08.Size = New System.Drawing.Size(35, 15)
        Me.LabelVolumeRight08.TabIndex = 51
        Me.LabelVolumeRight08.Text = "Right"
        '
        'LabelVolumeRight09
        '
        Me.LabelVolumeRight09.AutoSize = True
        Me.LabelVolumeRight09.BackColor = System.Drawing.Color.Transparent
        Me.LabelVolumeRight09.ForeColor = System.Drawing.Color.Black
        Me.LabelVolumeRight09.Location = New System.Drawing.Point(49, 5)
        Me.LabelVolumeRight09.Name = "LabelVolumeRight09"
        Me.LabelVolumeRight09.Size = New System.Drawing.Size(35, 15)
        Me.LabelVolumeRight09.TabIndex = 51
        Me.LabelVolumeRight09.Text = "Right"
        '
        'LabelVolumeRight10
        '
        Me.LabelVolumeRight10.AutoSize = True
        Me.LabelVolumeRight10.BackColor = System.Drawing.Color.Transparent
        Me.LabelVolumeRight10.ForeColor = System.Drawing.Color.Black
        Me.LabelVolumeRight10.Location = New System.Drawing.Point(49, 5)
        Me.LabelVolumeRight10.Name = "LabelVolumeRight10"
        Me.LabelVolumeRight10.Size = New System.Drawing.Size(35, 15)
        Me.LabelVolumeRight10.TabIndex = 51
        Me.LabelVolumeRight10.Text = "Right"
        '
        'LabelVolumeRight11
        '
        Me.LabelVolumeRight11.AutoSize = True
        Me.LabelVolumeRight11.BackColor = System.Drawing.Color.Transparent
        Me.LabelVolumeRight11.ForeColor = System.Drawing.Color.Black
        Me.LabelVolumeRight11.Location = New System.Drawing.Point(49, 5)
        Me.LabelVolumeRight11.Name = "LabelVolumeRight11"
        Me.LabelVolumeRight11.Size = New System.Drawing.Size(35, 15)
        Me.LabelVolumeRight11.TabIndex = 51
        Me.LabelVolumeRight11.Text = "Right"
        '
        'LabelVolumeRight12
        '
        Me.LabelVolumeRight12.AutoSize = True
        Me.LabelVolumeRight12.BackColor = System.Drawing.Color.Transparent
        Me.LabelVolumeRight12.ForeColor = System.Drawing.Color.Black
        Me.LabelVolumeRight12.Location = New System.Drawing.Point(49, 5)
        Me.LabelVolumeRight12.Name = "LabelVolumeRight12"
        Me.LabelVolumeRight12.Size = New System.Drawing.Size(35, 15)
        Me.LabelVolumeRight12.TabIndex = 51
        Me.LabelVolumeRight12.Text = "Right"
        '
        'LabelYear01
        '
        Me.LabelYear01.BackColor = System.Drawing.Color.LightYellow
        Me.LabelYear01.Location = New System.Drawing.Point(178, 16)
        Me.LabelYear01.Name = "LabelYear01"
        Me.LabelYear01.Size = New System.Drawing.Size(59, 14)
        Me.LabelYear01.TabIndex = 77
        Me.LabelYear01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelYear01, "Year")
        '
        'LabelYear02
        '
        Me.LabelYear02.BackColor = System.Drawing.Color.LightYellow
        Me.LabelYear02.Location = New System.Drawing.Point(178, 16)
        Me.LabelYear02.Name = "LabelYear02"
        Me.LabelYear02.Size = New System.Drawing.Size(59, 14)
        Me.LabelYear02.TabIndex = 80
        Me.LabelYear02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelYear02, "Year")
        '
        'LabelYear03
        '
        Me.LabelYear03.BackColor = System.Drawing.Color.LightYellow
        Me.LabelYear03.Location = New System.Drawing.Point(178, 16)
        Me.LabelYear03.Name = "LabelYear03"
        Me.LabelYear03.Size = New System.Drawing.Size(59, 14)
        Me.LabelYear03.TabIndex = 80
        Me.LabelYear03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelYear03, "Year")
        '
        'LabelYear04
        '
        Me.LabelYear04.BackColor = System.Drawing.Color.LightYellow
        Me.LabelYear04.Location = New System.Drawing.Point(178, 16)
        Me.LabelYear04.Name = "LabelYear04"
        Me.LabelYear04.Size = New System.Drawing.Size(59, 14)
        Me.LabelYear04.TabIndex = 80
        Me.LabelYear04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelYear04, "Year")
        '
        'LabelYear05
        '
        Me.LabelYear05.BackColor = System.Drawing.Color.LightYellow
        Me.LabelYear05.Location = New System.Drawing.Point(178, 16)
        Me.LabelYear05.Name = "LabelYear05"
        Me.LabelYear05.Size = New System.Drawing.Size(59, 14)
        Me.LabelYear05.TabIndex = 80
        Me.LabelYear05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelYear05, "Year")
        '
        'LabelYear06
        '
        Me.LabelYear06.BackColor = System.Drawing.Color.LightYellow
        Me.LabelYear06.Location = New System.Drawing.Point(178, 16)
        Me.LabelYear06.Name = "LabelYear06"
        Me.LabelYear06.Size = New System.Drawing.Size(59, 14)
        Me.LabelYear06.TabIndex = 80
        Me.LabelYear06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelYear06, "Year")
        '
        'LabelYear07
        '
        Me.LabelYear07.BackColor = System.Drawing.Color.LightYellow
        Me.LabelYear07.Location = New System.Drawing.Point(178, 16)
        Me.LabelYear07.Name = "LabelYear07"
        Me.LabelYear07.Size = New System.Drawing.Size(59, 14)
        Me.LabelYear07.TabIndex = 77
        Me.LabelYear07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelYear07, "Year")
        '
        'LabelYear08
        '
        Me.LabelYear08.BackColor = System.Drawing.Color.LightYellow
        Me.LabelYear08.Location = New System.Drawing.Point(178, 16)
        Me.LabelYear08.Name = "LabelYear08"
        Me.LabelYear08.Size = New System.Drawing.Size(59, 14)
        Me.LabelYear08.TabIndex = 80
        Me.LabelYear08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelYear08, "Year")
        '
        'LabelYear09
        '
        Me.LabelYear09.BackColor = System.Drawing.Color.LightYellow
        Me.LabelYear09.Location = New System.Drawing.Point(178, 16)
        Me.LabelYear09.Name = "LabelYear09"
        Me.LabelYear09.Size = New System.Drawing.Size(59, 14)
        Me.LabelYear09.TabIndex = 80
        Me.LabelYear09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelYear09, "Year")
        '
        'LabelYear10
        '
        Me.LabelYear10.BackColor = System.Drawing.Color.LightYellow
        Me.LabelYear10.Location = New System.Drawing.Point(178, 16)
        Me.LabelYear10.Name = "LabelYear10"
        Me.LabelYear10.Size = New System.Drawing.Size(59, 14)
        Me.LabelYear10.TabIndex = 80
        Me.LabelYear10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelYear10, "Year")
        '
        'LabelYear11
        '
        Me.LabelYear11.BackColor = System.Drawing.Color.LightYellow
        Me.LabelYear11.Location = New System.Drawing.Point(178, 16)
        Me.LabelYear11.Name = "LabelYear11"
        Me.LabelYear11.Size = New System.Drawing.Size(59, 14)
        Me.LabelYear11.TabIndex = 80
        Me.LabelYear11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelYear11, "Year")
        '
        'LabelYear12
        '
        Me.LabelYear12.BackColor = System.Drawing.Color.LightYellow
        Me.LabelYear12.Location = New System.Drawing.Point(178, 16)
        Me.LabelYear12.Name = "LabelYear12"
        Me.LabelYear12.Size = New System.Drawing.Size(59, 14)
        Me.LabelYear12.TabIndex = 80
        Me.LabelYear12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelYear12, "Year")
        '
        'PanelCartEmpty01
        '
        Me.PanelCartEmpty01.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelCartEmpty01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelCartEmpty01.Controls.Add(Me.PanelCartLoaded01)
        Me.PanelCartEmpty01.Location = New System.Drawing.Point(9, 8)
        Me.PanelCartEmpty01.Name = "PanelCartEmpty01"
        Me.PanelCartEmpty01.Size = New System.Drawing.Size(302, 50)
        Me.PanelCartEmpty01.TabIndex = 73
        '
        'PanelCartLoaded01
        '
        Me.PanelCartLoaded01.BackColor = System.Drawing.Color.DarkGray
        Me.PanelCartLoaded01.Controls.Add(Me.LabelArtist01)
        Me.PanelCartLoaded01.Controls.Add(Me.LabelGenre01)
        Me.PanelCartLoaded01.Controls.Add(Me.LabelYear01)
        Me.PanelCartLoaded01.Controls.Add(Me.LabelTrack01)
        Me.PanelCartLoaded01.Controls.Add(Me.LabelBitRate01)
        Me.PanelCartLoaded01.Controls.Add(Me.LabelSampleRate01)
        Me.PanelCartLoaded01.Controls.Add(Me.LabelChannelMode01)
        Me.PanelCartLoaded01.Controls.Add(Me.LabelAlbum01)
        Me.PanelCartLoaded01.Controls.Add(Me.LabelTitle01)
        Me.PanelCartLoaded01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCartLoaded01.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelCartLoaded01.Location = New System.Drawing.Point(0, 0)
        Me.PanelCartLoaded01.Name = "PanelCartLoaded01"
        Me.PanelCartLoaded01.Size = New System.Drawing.Size(298, 46)
        Me.PanelCartLoaded01.TabIndex = 78
        Me.PanelCartLoaded01.Visible = False
        '
        'PanelCartEmpty02
        '
        Me.PanelCartEmpty02.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelCartEmpty02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelCartEmpty02.Controls.Add(Me.PanelCartLoaded02)
        Me.PanelCartEmpty02.Location = New System.Drawing.Point(9, 8)
        Me.PanelCartEmpty02.Name = "PanelCartEmpty02"
        Me.PanelCartEmpty02.Size = New System.Drawing.Size(302, 50)
        Me.PanelCartEmpty02.TabIndex = 74
        '
        'PanelCartLoaded02
        '
        Me.PanelCartLoaded02.BackColor = System.Drawing.Color.DarkGray
        Me.PanelCartLoaded02.Controls.Add(Me.LabelSampleRate02)
        Me.PanelCartLoaded02.Controls.Add(Me.LabelChannelMode02)
        Me.PanelCartLoaded02.Controls.Add(Me.LabelGenre02)
        Me.PanelCartLoaded02.Controls.Add(Me.LabelBitRate02)
        Me.PanelCartLoaded02.Controls.Add(Me.LabelYear02)
        Me.PanelCartLoaded02.Controls.Add(Me.LabelTrack02)
        Me.PanelCartLoaded02.Controls.Add(Me.LabelAlbum02)
        Me.PanelCartLoaded02.Controls.Add(Me.LabelArtist02)
        Me.PanelCartLoaded02.Controls.Add(Me.LabelTitle02)
        Me.PanelCartLoaded02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCartLoaded02.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelCartLoaded02.Location = New System.Drawing.Point(0, 0)
        Me.PanelCartLoaded02.Name = "PanelCartLoaded02"
        Me.PanelCartLoaded02.Size = New System.Drawing.Size(298, 46)
        Me.PanelCartLoaded02.TabIndex = 79
        Me.PanelCartLoaded02.Visible = False
        '
        'PanelCartEmpty03
        '
        Me.PanelCartEmpty03.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelCartEmpty03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelCartEmpty03.Controls.Add(Me.PanelCartLoaded03)
        Me.PanelCartEmpty03.Location = New System.Drawing.Point(9, 8)
        Me.PanelCartEmpty03.Name = "PanelCartEmpty03"
        Me.PanelCartEmpty03.Size = New System.Drawing.Size(302, 50)
        Me.PanelCartEmpty03.TabIndex = 74
        '
        'PanelCartLoaded03
        '
        Me.PanelCartLoaded03.BackColor = System.Drawing.Color.DarkGray
        Me.PanelCartLoaded03.Controls.Add(Me.LabelSampleRate03)
        Me.PanelCartLoaded03.Controls.Add(Me.LabelChannelMode03)
        Me.PanelCartLoaded03.Controls.Add(Me.LabelGenre03)
        Me.PanelCartLoaded03.Controls.Add(Me.LabelBitRate03)
        Me.PanelCartLoaded03.Controls.Add(Me.LabelYear03)
        Me.PanelCartLoaded03.Controls.Add(Me.LabelTrack03)
        Me.PanelCartLoaded03.Controls.Add(Me.LabelAlbum03)
        Me.PanelCartLoaded03.Controls.Add(Me.LabelArtist03)
        Me.PanelCartLoaded03.Controls.Add(Me.LabelTitle03)
        Me.PanelCartLoaded03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCartLoaded03.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelCartLoaded03.Location = New System.Drawing.Point(0, 0)
        Me.PanelCartLoaded03.Name = "PanelCartLoaded03"
        Me.PanelCartLoaded03.Size = New System.Drawing.Size(298, 46)
        Me.PanelCartLoaded03.TabIndex = 79
        Me.PanelCartLoaded03.Visible = False
        '
        'PanelCartEmpty04
        '
        Me.PanelCartEmpty04.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelCartEmpty04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelCartEmpty04.Controls.Add(Me.PanelCartLoaded04)
        Me.PanelCartEmpty04.Location = New System.Drawing.Point(9, 8)
        Me.PanelCartEmpty04.Name = "PanelCartEmpty04"
        Me.PanelCartEmpty04.Size = New System.Drawing.Size(302, 50)
        Me.PanelCartEmpty04.TabIndex = 74
        '
        'PanelCartLoaded04
        '
        Me.PanelCartLoaded04.BackColor = System.Drawing.Color.DarkGray
        Me.PanelCartLoaded04.Controls.Add(Me.LabelSampleRate04)
        Me.PanelCartLoaded04.Controls.Add(Me.LabelChannelMode04)
        Me.PanelCartLoaded04.Controls.Add(Me.LabelGenre04)
        Me.PanelCartLoaded04.Controls.Add(Me.LabelBitRate04)
        Me.PanelCartLoaded04.Controls.Add(Me.LabelYear04)
        Me.PanelCartLoaded04.Controls.Add(Me.LabelTrack04)
        Me.PanelCartLoaded04.Controls.Add(Me.LabelAlbum04)
        Me.PanelCartLoaded04.Controls.Add(Me.LabelArtist04)
        Me.PanelCartLoaded04.Controls.Add(Me.LabelTitle04)
        Me.PanelCartLoaded04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCartLoaded04.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelCartLoaded04.Location = New System.Drawing.Point(0, 0)
        Me.PanelCartLoaded04.Name = "PanelCartLoaded04"
        Me.PanelCartLoaded04.Size = New System.Drawing.Size(298, 46)
        Me.PanelCartLoaded04.TabIndex = 79
        Me.PanelCartLoaded04.Visible = False
        '
        'PanelCartEmpty05
        '
        Me.PanelCartEmpty05.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelCartEmpty05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelCartEmpty05.Controls.Add(Me.PanelCartLoaded05)
        Me.PanelCartEmpty05.Location = New System.Drawing.Point(9, 8)
        Me.PanelCartEmpty05.Name = "PanelCartEmpty05"
        Me.PanelCartEmpty05.Size = New System.Drawing.Size(302, 50)
        Me.PanelCartEmpty05.TabIndex = 74
        '
        'PanelCartLoaded05
        '
        Me.PanelCartLoaded05.BackColor = System.Drawing.Color.DarkGray
        Me.PanelCartLoaded05.Controls.Add(Me.LabelSampleRate05)
        Me.PanelCartLoaded05.Controls.Add(Me.LabelChannelMode05)
        Me.PanelCartLoaded05.Controls.Add(Me.LabelGenre05)
        Me.PanelCartLoaded05.Controls.Add(Me.LabelBitRate05)
        Me.PanelCartLoaded05.Controls.Add(Me.LabelYear05)
        Me.PanelCartLoaded05.Controls.Add(Me.LabelTrack05)
        Me.PanelCartLoaded05.Controls.Add(Me.LabelAlbum05)
        Me.PanelCartLoaded05.Controls.Add(Me.LabelArtist05)
        Me.PanelCartLoaded05.Controls.Add(Me.LabelTitle05)
        Me.PanelCartLoaded05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCartLoaded05.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelCartLoaded05.Location = New System.Drawing.Point(0, 0)
        Me.PanelCartLoaded05.Name = "PanelCartLoaded05"
        Me.PanelCartLoaded05.Size = New System.Drawing.Size(298, 46)
        Me.PanelCartLoaded05.TabIndex = 79
        Me.PanelCartLoaded05.Visible = False
        '
        'PanelCartEmpty06
        '
        Me.PanelCartEmpty06.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelCartEmpty06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelCartEmpty06.Controls.Add(Me.PanelCartLoaded06)
        Me.PanelCartEmpty06.Location = New System.Drawing.Point(9, 8)
        Me.PanelCartEmpty06.Name = "PanelCartEmpty06"
        Me.PanelCartEmpty06.Size = New System.Drawing.Size(302, 50)
        Me.PanelCartEmpty06.TabIndex = 74
        '
        'PanelCartLoaded06
        '
        Me.PanelCartLoaded06.BackColor = System.Drawing.Color.DarkGray
        Me.PanelCartLoaded06.Controls.Add(Me.LabelSampleRate06)
        Me.PanelCartLoaded06.Controls.Add(Me.LabelChannelMode06)
        Me.PanelCartLoaded06.Controls.Add(Me.LabelGenre06)
        Me.PanelCartLoaded06.Controls.Add(Me.LabelBitRate06)
        Me.PanelCartLoaded06.Controls.Add(Me.LabelYear06)
        Me.PanelCartLoaded06.Controls.Add(Me.LabelTrack06)
        Me.PanelCartLoaded06.Controls.Add(Me.LabelAlbum06)
        Me.PanelCartLoaded06.Controls.Add(Me.LabelArtist06)
        Me.PanelCartLoaded06.Controls.Add(Me.LabelTitle06)
        Me.PanelCartLoaded06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCartLoaded06.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelCartLoaded06.Location = New System.Drawing.Point(0, 0)
        Me.PanelCartLoaded06.Name = "PanelCartLoaded06"
        Me.PanelCartLoaded06.Size = New System.Drawing.Size(298, 46)
        Me.PanelCartLoaded06.TabIndex = 79
        Me.PanelCartLoaded06.Visible = False
        '
        'PanelCartEmpty07
        '
        Me.PanelCartEmpty07.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelCartEmpty07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelCartEmpty07.Controls.Add(Me.PanelCartLoaded07)
        Me.PanelCartEmpty07.Location = New System.Drawing.Point(9, 8)
        Me.PanelCartEmpty07.Name = "PanelCartEmpty07"
        Me.PanelCartEmpty07.Size = New System.Drawing.Size(302, 50)
        Me.PanelCartEmpty07.TabIndex = 73
        '
        'PanelCartLoaded07
        '
        Me.PanelCartLoaded07.BackColor = System.Drawing.Color.DarkGray
        Me.PanelCartLoaded07.Controls.Add(Me.LabelArtist07)
        Me.PanelCartLoaded07.Controls.Add(Me.LabelGenre07)
        Me.PanelCartLoaded07.Controls.Add(Me.LabelYear07)
        Me.PanelCartLoaded07.Controls.Add(Me.LabelTrack07)
        Me.PanelCartLoaded07.Controls.Add(Me.LabelBitRate07)
        Me.PanelCartLoaded07.Controls.Add(Me.LabelSampleRate07)
        Me.PanelCartLoaded07.Controls.Add(Me.LabelChannelMode07)
        Me.PanelCartLoaded07.Controls.Add(Me.LabelAlbum07)
        Me.PanelCartLoaded07.Controls.Add(Me.LabelTitle07)
        Me.PanelCartLoaded07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCartLoaded07.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelCartLoaded07.Location = New System.Drawing.Point(0, 0)
        Me.PanelCartLoaded07.Name = "PanelCartLoaded07"
        Me.PanelCartLoaded07.Size = New System.Drawing.Size(298, 46)
        Me.PanelCartLoaded07.TabIndex = 78
        Me.PanelCartLoaded07.Visible = False
        '
        'PanelCartEmpty08
        '
        Me.PanelCartEmpty08.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelCartEmpty08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelCartEmpty08.Controls.Add(Me.PanelCartLoaded08)
        Me.PanelCartEmpty08.Location = New System.Drawing.Point(9, 8)
        Me.PanelCartEmpty08.Name = "PanelCartEmpty08"
        Me.PanelCartEmpty08.Size = New System.Drawing.Size(302, 50)
        Me.PanelCartEmpty08.TabIndex = 74
        '
        'PanelCartLoaded08
        '
        Me.PanelCartLoaded08.BackColor = System.Drawing.Color.DarkGray
        Me.PanelCartLoaded08.Controls.Add(Me.LabelSampleRate08)
        Me.PanelCartLoaded08.Controls.Add(Me.LabelChannelMode08)
        Me.PanelCartLoaded08.Controls.Add(Me.LabelGenre08)
        Me.PanelCartLoaded08.Controls.Add(Me.LabelBitRate08)
        Me.PanelCartLoaded08.Controls.Add(Me.LabelYear08)
        Me.PanelCartLoaded08.Controls.Add(Me.LabelTrack08)
        Me.PanelCartLoaded08.Controls.Add(Me.LabelAlbum08)
        Me.PanelCartLoaded08.Controls.Add(Me.LabelArtist08)
        Me.PanelCartLoaded08.Controls.Add(Me.LabelTitle08)
        Me.PanelCartLoaded08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCartLoaded08.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelCartLoaded08.Location = New System.Drawing.Point(0, 0)
        Me.PanelCartLoaded08.Name = "PanelCartLoaded08"
        Me.PanelCartLoaded08.Size = New System.Drawing.Size(298, 46)
        Me.PanelCartLoaded08.TabIndex = 79
        Me.PanelCartLoaded08.Visible = False
        '
        'PanelCartEmpty09
        '
        Me.PanelCartEmpty09.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelCartEmpty09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelCartEmpty09.Controls.Add(Me.PanelCartLoaded09)
        Me.PanelCartEmpty09.Location = New System.Drawing.Point(9, 8)
        Me.PanelCartEmpty09.Name = "PanelCartEmpty09"
        Me.PanelCartEmpty09.Size = New System.Drawing.Size(302, 50)
        Me.PanelCartEmpty09.TabIndex = 74
        '
        'PanelCartLoaded09
        '
        Me.PanelCartLoaded09.BackColor = System.Drawing.Color.DarkGray
        Me.PanelCartLoaded09.Controls.Add(Me.LabelSampleRate09)
        Me.PanelCartLoaded09.Controls.Add(Me.LabelChannelMode09)
        Me.PanelCartLoaded09.Controls.Add(Me.LabelGenre09)
        Me.PanelCartLoaded09.Controls.Add(Me.LabelBitRate09)
        Me.PanelCartLoaded09.Controls.Add(Me.LabelYear09)
        Me.PanelCartLoaded09.Controls.Add(Me.LabelTrack09)
        Me.PanelCartLoaded09.Controls.Add(Me.LabelAlbum09)
        Me.PanelCartLoaded09.Controls.Add(Me.LabelArtist09)
        Me.PanelCartLoaded09.Controls.Add(Me.LabelTitle09)
        Me.PanelCartLoaded09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCartLoaded09.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelCartLoaded09.Location = New System.Drawing.Point(0, 0)
        Me.PanelCartLoaded09.Name = "PanelCartLoaded09"
        Me.PanelCartLoaded09.Size = New System.Drawing.Size(298, 46)
        Me.PanelCartLoaded09.TabIndex = 79
        Me.PanelCartLoaded09.Visible = False
        '
        'PanelCartEmpty10
        '
        Me.PanelCartEmpty10.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelCartEmpty10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelCartEmpty10.Controls.Add(Me.PanelCartLoaded10)
        Me.PanelCartEmpty10.Location = New System.Drawing.Point(9, 8)
        Me.PanelCartEmpty10.Name = "PanelCartEmpty10"
        Me.PanelCartEmpty10.Size = New System.Drawing.Size(302, 50)
        Me.PanelCartEmpty10.TabIndex = 74
        '
        'PanelCartLoaded10
        '
        Me.PanelCartLoaded10.BackColor = System.Drawing.Color.DarkGray
        Me.PanelCartLoaded10.Controls.Add(Me.LabelSampleRate10)
        Me.PanelCartLoaded10.Controls.Add(Me.LabelChannelMode10)
        Me.PanelCartLoaded10.Controls.Add(Me.LabelGenre10)
        Me.PanelCartLoaded10.Controls.Add(Me.LabelBitRate10)
        Me.PanelCartLoaded10.Controls.Add(Me.LabelYear10)
        Me.PanelCartLoaded10.Controls.Add(Me.LabelTrack10)
        Me.PanelCartLoaded10.Controls.Add(Me.LabelAlbum10)
        Me.PanelCartLoaded10.Controls.Add(Me.LabelArtist10)
        Me.PanelCartLoaded10.Controls.Add(Me.LabelTitle10)
        Me.PanelCartLoaded10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCartLoaded10.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelCartLoaded10.Location = New System.Drawing.Point(0, 0)
        Me.PanelCartLoaded10.Name = "PanelCartLoaded10"
        Me.PanelCartLoaded10.Size = New System.Drawing.Size(298, 46)
        Me.PanelCartLoaded10.TabIndex = 79
        Me.PanelCartLoaded10.Visible = False
        '
        'PanelCartEmpty11
        '
        Me.PanelCartEmpty11.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelCartEmpty11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelCartEmpty11.Controls.Add(Me.PanelCartLoaded11)
        Me.PanelCartEmpty11.Location = New System.Drawing.Point(9, 8)
        Me.PanelCartEmpty11.Name = "PanelCartEmpty11"
        Me.PanelCartEmpty11.Size = New System.Drawing.Size(302, 50)
        Me.PanelCartEmpty11.TabIndex = 74
        '
        'PanelCartLoaded11
        '
        Me.PanelCartLoaded11.BackColor = System.Drawing.Color.DarkGray
        Me.PanelCartLoaded11.Controls.Add(Me.LabelSampleRate11)
        Me.PanelCartLoaded11.Controls.Add(Me.LabelChannelMode11)
        Me.PanelCartLoaded11.Controls.Add(Me.LabelGenre11)
        Me.PanelCartLoaded11.Controls.Add(Me.LabelBitRate11)
        Me.PanelCartLoaded11.Controls.Add(Me.LabelYear11)
        Me.PanelCartLoaded11.Controls.Add(Me.LabelTrack11)
        Me.PanelCartLoaded11.Controls.Add(Me.LabelAlbum11)
        Me.PanelCartLoaded11.Controls.Add(Me.LabelArtist11)
        Me.PanelCartLoaded11.Controls.Add(Me.LabelTitle11)
        Me.PanelCartLoaded11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCartLoaded11.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelCartLoaded11.Location = New System.Drawing.Point(0, 0)
        Me.PanelCartLoaded11.Name = "PanelCartLoaded11"
        Me.PanelCartLoaded11.Size = New System.Drawing.Size(298, 46)
        Me.PanelCartLoaded11.TabIndex = 79
        Me.PanelCartLoaded11.Visible = False
        '
        'PanelCartEmpty12
        '
        Me.PanelCartEmpty12.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelCartEmpty12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelCartEmpty12.Controls.Add(Me.PanelCartLoaded12)
        Me.PanelCartEmpty12.Location = New System.Drawing.Point(9, 8)
        Me.PanelCartEmpty12.Name = "PanelCartEmpty12"
        Me.PanelCartEmpty12.Size = New System.Drawing.Size(302, 50)
        Me.PanelCartEmpty12.TabIndex = 74
        '
        'PanelCartLoaded12
        '
        Me.PanelCartLoaded12.BackColor = System.Drawing.Color.DarkGray
        Me.PanelCartLoaded12.Controls.Add(Me.LabelSampleRate12)
        Me.PanelCartLoaded12.Controls.Add(Me.LabelChannelMode12)
        Me.PanelCartLoaded12.Controls.Add(Me.LabelGenre12)
        Me.PanelCartLoaded12.Controls.Add(Me.LabelBitRate12)
        Me.PanelCartLoaded12.Controls.Add(Me.LabelYear12)
        Me.PanelCartLoaded12.Controls.Add(Me.LabelTrack12)
        Me.PanelCartLoaded12.Controls.Add(Me.LabelAlbum12)
        Me.PanelCartLoaded12.Controls.Add(Me.LabelArtist12)
        Me.PanelCartLoaded12.Controls.Add(Me.LabelTitle12)
        Me.PanelCartLoaded12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCartLoaded12.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelCartLoaded12.Location = New System.Drawing.Point(0, 0)
        Me.PanelCartLoaded12.Name = "PanelCartLoaded12"
        Me.PanelCartLoaded12.Size = New System.Drawing.Size(298, 46)
        Me.PanelCartLoaded12.TabIndex = 79
        Me.PanelCartLoaded12.Visible = False
        '
        'PanelPlayer01
        '
        Me.PanelPlayer01.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelPlayer01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelPlayer01.Controls.Add(Me.ButtonMetaData01)
        Me.PanelPlayer01.Controls.Add(Me.ButtonLoadFavorite01)
        Me.PanelPlayer01.Controls.Add(Me.PanelTime01)
        Me.PanelPlayer01.Controls.Add(Me.PanelCartEmpty01)
        Me.PanelPlayer01.Controls.Add(Me.LabelDeck01)
        Me.PanelPlayer01.Controls.Add(Me.ButtonEject01)
        Me.PanelPlayer01.Controls.Add(Me.CheckBoxChain01)
        Me.PanelPlayer01.Controls.Add(Me.ButtonLoad01)
        Me.PanelPlayer01.Controls.Add(Me.ButtonStop01)
        Me.PanelPlayer01.Controls.Add(Me.ButtonPause01)
        Me.PanelPlayer01.Controls.Add(Me.ButtonPlay01)
        Me.PanelPlayer01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelPlayer01.Location = New System.Drawing.Point(0, 0)
        Me.PanelPlayer01.Name = "PanelPlayer01"
        Me.PanelPlayer01.Size = New System.Drawing.Size(415, 100)
        Me.PanelPlayer01.TabIndex = 61
        '
        'ButtonMetaData01
        '
        Me.ButtonMetaData01.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonMetaData01.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonMetaData01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonMetaData01.Enabled = False
        Me.ButtonMetaData01.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonMetaData01.ForeColor = System.Drawing.Color.Black
        Me.ButtonMetaData01.Location = New System.Drawing.Point(278, 67)
        Me.ButtonMetaData01.Name = "ButtonMetaData01"
        Me.ButtonMetaData01.Size = New System.Drawing.Size(31, 23)
        Me.ButtonMetaData01.TabIndex = 77
        Me.ButtonMetaData01.UseVisualStyleBackColor = False
        '
        'ButtonLoadFavorite01
        '
        Me.ButtonLoadFavorite01.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonLoadFavorite01.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonLoadFavorite01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonLoadFavorite01.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonLoadFavorite01.ForeColor = System.Drawing.Color.Black
        Me.ButtonLoadFavorite01.Location = New System.Drawing.Point(140, 67)
        Me.ButtonLoadFavorite01.Name = "ButtonLoadFavorite01"
        Me.ButtonLoadFavorite01.Size = New System.Drawing.Size(86, 23)
        Me.ButtonLoadFavorite01.TabIndex = 76
        Me.ButtonLoadFavorite01.Text = "Load Favorite"
        Me.ToolTip1.SetToolTip(Me.ButtonLoadFavorite01, "Load new audio file from favorite folders.")
        Me.ButtonLoadFavorite01.UseVisualStyleBackColor = False
        '
        'PanelTime01
        '
        Me.PanelTime01.BackColor = System.Drawing.Color.Black
        Me.PanelTime01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelTime01.Controls.Add(Me.LabelTimeRemaining01)
        Me.PanelTime01.Controls.Add(Me.LabelTimeElapsed01)
        Me.PanelTime01.Controls.Add(Me.LabelTimeTotal01)
        Me.PanelTime01.Location = New System.Drawing.Point(317, 8)
        Me.PanelTime01.Name = "PanelTime01"
        Me.PanelTime01.Size = New System.Drawing.Size(87, 50)
        Me.PanelTime01.TabIndex = 74
        '
        'LabelTimeTotal01
        '
        Me.LabelTimeTotal01.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTimeTotal01.BackColor = System.Drawing.Color.Transparent
        Me.LabelTimeTotal01.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTimeTotal01.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelTimeTotal01.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelTimeTotal01.Location = New System.Drawing.Point(0, 1)
        Me.LabelTimeTotal01.Name = "LabelTimeTotal01"
        Me.LabelTimeTotal01.Size = New System.Drawing.Size(82, 14)
        Me.LabelTimeTotal01.TabIndex = 77
        Me.LabelTimeTotal01.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LabelTimeTotal01, "Total Time (Duration)")
        '
        'ButtonStop01
        '
        Me.ButtonStop01.BackColor = System.Drawing.Color.Red
        Me.ButtonStop01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonStop01.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ButtonStop01.FlatAppearance.BorderSize = 2
        Me.ButtonStop01.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonStop01.ForeColor = System.Drawing.Color.Black
        Me.ButtonStop01.Image = My.Resources.Resources._Stop
        Me.ButtonStop01.Location = New System.Drawing.Point(381, 67)
        Me.ButtonStop01.Name = "ButtonStop01"
        Me.ButtonStop01.Size = New System.Drawing.Size(23, 23)
        Me.ButtonStop01.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.ButtonStop01, "Stop playback.")
        Me.ButtonStop01.UseVisualStyleBackColor = False
        '
        'ButtonPause01
        '
        Me.ButtonPause01.BackColor = System.Drawing.Color.Yellow
        Me.ButtonPause01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonPause01.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ButtonPause01.FlatAppearance.BorderSize = 2
        Me.ButtonPause01.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonPause01.ForeColor = System.Drawing.Color.Black
        Me.ButtonPause01.Image = My.Resources.Resources.Pause
        Me.ButtonPause01.Location = New System.Drawing.Point(349, 67)
        Me.ButtonPause01.Name = "ButtonPause01"
        Me.ButtonPause01.Size = New System.Drawing.Size(23, 23)
        Me.ButtonPause01.TabIndex = 27
        Me.ToolTip1.SetToolTip(Me.ButtonPause01, "Pause or resume from pause.")
        Me.ButtonPause01.UseVisualStyleBackColor = False
        '
        'ButtonPlay01
        '
        Me.ButtonPlay01.BackColor = System.Drawing.Color.LimeGreen
        Me.ButtonPlay01.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

End Class
