Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code"

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()

        '
        'LabelDeck11
        '
        Me.LabelDeck11.TabIndex = 76
        Me.LabelDeck11.Text = "11"
        Me.ToolTip1.SetToolTip(Me.LabelDeck11, "Gray - no cart, White - cart ready, Yellow - cart chained, Green - cart playing")
        '
        'LabelDeck12
        '
        Me.LabelDeck12.BackColor = System.Drawing.Color.Transparent
        Me.LabelDeck12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDeck12.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDeck12.ForeColor = System.Drawing.Color.Black
        Me.LabelDeck12.Location = New System.Drawing.Point(9, 67)
        Me.LabelDeck12.Name = "LabelDeck12"
        Me.LabelDeck12.Size = New System.Drawing.Size(30, 23)
        Me.LabelDeck12.TabIndex = 76
        Me.LabelDeck12.Text = "12"
        Me.LabelDeck12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelDeck12, "Gray - no cart, White - cart ready, Yellow - cart chained, Green - cart playing")
        '
        'LabelGenre01
        '
        Me.LabelGenre01.BackColor = System.Drawing.Color.LightYellow
        Me.LabelGenre01.Location = New System.Drawing.Point(178, 1)
        Me.LabelGenre01.Name = "LabelGenre01"
        Me.LabelGenre01.Size = New System.Drawing.Size(59, 14)
        Me.LabelGenre01.TabIndex = 76
        Me.LabelGenre01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelGenre01, "Genre")
        '
        'LabelGenre02
        '
        Me.LabelGenre02.BackColor = System.Drawing.Color.LightYellow
        Me.LabelGenre02.Location = New System.Drawing.Point(178, 1)
        Me.LabelGenre02.Name = "LabelGenre02"
        Me.LabelGenre02.Size = New System.Drawing.Size(59, 14)
        Me.LabelGenre02.TabIndex = 82
        Me.LabelGenre02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelGenre02, "Genre")
        '
        'LabelGenre03
        '
        Me.LabelGenre03.BackColor = System.Drawing.Color.LightYellow
        Me.LabelGenre03.Location = New System.Drawing.Point(178, 1)
        Me.LabelGenre03.Name = "LabelGenre03"
        Me.LabelGenre03.Size = New System.Drawing.Size(59, 14)
        Me.LabelGenre03.TabIndex = 82
        Me.LabelGenre03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelGenre03, "Genre")
        '
        'LabelGenre04
        '
        Me.LabelGenre04.BackColor = System.Drawing.Color.LightYellow
        Me.LabelGenre04.Location = New System.Drawing.Point(178, 1)
        Me.LabelGenre04.Name = "LabelGenre04"
        Me.LabelGenre04.Size = New System.Drawing.Size(59, 14)
        Me.LabelGenre04.TabIndex = 82
        Me.LabelGenre04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelGenre04, "Genre")
        '
        'LabelGenre05
        '
        Me.LabelGenre05.BackColor = System.Drawing.Color.LightYellow
        Me.LabelGenre05.Location = New System.Drawing.Point(178, 1)
        Me.LabelGenre05.Name = "LabelGenre05"
        Me.LabelGenre05.Size = New System.Drawing.Size(59, 14)
        Me.LabelGenre05.TabIndex = 82
        Me.LabelGenre05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelGenre05, "Genre")
        '
        'LabelGenre06
        '
        Me.LabelGenre06.BackColor = System.Drawing.Color.LightYellow
        Me.LabelGenre06.Location = New System.Drawing.Point(178, 1)
        Me.LabelGenre06.Name = "LabelGenre06"
        Me.LabelGenre06.Size = New System.Drawing.Size(59, 14)
        Me.LabelGenre06.TabIndex = 82
        Me.LabelGenre06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelGenre06, "Genre")
        '
        'LabelGenre07
        '
        Me.LabelGenre07.BackColor = System.Drawing.Color.LightYellow
        Me.LabelGenre07.Location = New System.Drawing.Point(178, 1)
        Me.LabelGenre07.Name = "LabelGenre07"
        Me.LabelGenre07.Size = New System.Drawing.Size(59, 14)
        Me.LabelGenre07.TabIndex = 76
        Me.LabelGenre07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelGenre07, "Genre")
        '
        'LabelGenre08
        '
        Me.LabelGenre08.BackColor = System.Drawing.Color.LightYellow
        Me.LabelGenre08.Location = New System.Drawing.Point(178, 1)
        Me.LabelGenre08.Name = "LabelGenre08"
        Me.LabelGenre08.Size = New System.Drawing.Size(59, 14)
        Me.LabelGenre08.TabIndex = 82
        Me.LabelGenre08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelGenre08, "Genre")
        '
        'LabelGenre09
        '
        Me.LabelGenre09.BackColor = System.Drawing.Color.LightYellow
        Me.LabelGenre09.Location = New System.Drawing.Point(178, 1)
        Me.LabelGenre09.Name = "LabelGenre09"
        Me.LabelGenre09.Size = New System.Drawing.Size(59, 14)
        Me.LabelGenre09.TabIndex = 82
        Me.LabelGenre09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelGenre09, "Genre")
        '
        'LabelGenre10
        '
        Me.LabelGenre10.BackColor = System.Drawing.Color.LightYellow
        Me.LabelGenre10.Location = New System.Drawing.Point(178, 1)
        Me.LabelGenre10.Name = "LabelGenre10"
        Me.LabelGenre10.Size = New System.Drawing.Size(59, 14)
        Me.LabelGenre10.TabIndex = 82
        Me.LabelGenre10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelGenre10, "Genre")
        '
        'LabelGenre11
        '
        Me.LabelGenre11.BackColor = System.Drawing.Color.LightYellow
        Me.LabelGenre11.Location = New System.Drawing.Point(178, 1)
        Me.LabelGenre11.Name = "LabelGenre11"
        Me.LabelGenre11.Size = New System.Drawing.Size(59, 14)
        Me.LabelGenre11.TabIndex = 82
        Me.LabelGenre11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelGenre11, "Genre")
        '
        'LabelGenre12
        '
        Me.LabelGenre12.BackColor = System.Drawing.Color.LightYellow
        Me.LabelGenre12.Location = New System.Drawing.Point(178, 1)
        Me.LabelGenre12.Name = "LabelGenre12"
        Me.LabelGenre12.Size = New System.Drawing.Size(59, 14)
        Me.LabelGenre12.TabIndex = 82
        Me.LabelGenre12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelGenre12, "Genre")
        '
        'LabelTitle07
        '
        Me.LabelTitle07.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelTitle07.Location = New System.Drawing.Point(2, 1)
        Me.LabelTitle07.Name = "LabelTitle07"
        Me.LabelTitle07.Size = New System.Drawing.Size(175, 14)
        Me.LabelTitle07.TabIndex = 0
        Me.LabelTitle07.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelTitle07, "Title or File Name")
        '
        'LabelSampleRate01
        '
        Me.LabelSampleRate01.BackColor = System.Drawing.Color.LightYellow
        Me.LabelSampleRate01.Location = New System.Drawing.Point(238, 16)
        Me.LabelSampleRate01.Name = "LabelSampleRate01"
        Me.LabelSampleRate01.Size = New System.Drawing.Size(59, 14)
        Me.LabelSampleRate01.TabIndex = 74
        Me.LabelSampleRate01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelSampleRate01, "Sample Rate")
        '
        'LabelSampleRate02
        '
        Me.LabelSampleRate02.BackColor = System.Drawing.Color.LightYellow
        Me.LabelSampleRate02.Location = New System.Drawing.Point(238, 16)
        Me.LabelSampleRate02.Name = "LabelSampleRate02"
        Me.LabelSampleRate02.Size = New System.Drawing.Size(59, 14)
        Me.LabelSampleRate02.TabIndex = 83
        Me.LabelSampleRate02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelSampleRate02, "Sample Rate")
        '
        'LabelSampleRate03
        '
        Me.LabelSampleRate03.BackColor = System.Drawing.Color.LightYellow
        Me.LabelSampleRate03.Location = New System.Drawing.Point(238, 16)
        Me.LabelSampleRate03.Name = "LabelSampleRate03"
        Me.LabelSampleRate03.Size = New System.Drawing.Size(59, 14)
        Me.LabelSampleRate03.TabIndex = 83
        Me.LabelSampleRate03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelSampleRate03, "Sample Rate")
        '
        'LabelSampleRate04
        '
        Me.LabelSampleRate04.BackColor = System.Drawing.Color.LightYellow
        Me.LabelSampleRate04.Location = New System.Drawing.Point(238, 16)
        Me.LabelSampleRate04.Name = "LabelSampleRate04"
        Me.LabelSampleRate04.Size = New System.Drawing.Size(59, 14)
        Me.LabelSampleRate04.TabIndex = 83
        Me.LabelSampleRate04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelSampleRate04, "Sample Rate")
        '
        'LabelSampleRate05
        '
        Me.LabelSampleRate05.BackColor = System.Drawing.Color.LightYellow
        Me.LabelSampleRate05.Location = New System.Drawing.Point(238, 16)
        Me.LabelSampleRate05.Name = "LabelSampleRate05"
        Me.LabelSampleRate05.Size = New System.Drawing.Size(59, 14)
        Me.LabelSampleRate05.TabIndex = 83
        Me.LabelSampleRate05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelSampleRate05, "Sample Rate")
        '
        'LabelSampleRate06
        '
        Me.LabelSampleRate06.BackColor = System.Drawing.Color.LightYellow
        Me.LabelSampleRate06.Location = New System.Drawing.Point(238, 16)
        Me.LabelSampleRate06.Name = "LabelSampleRate06"
        Me.LabelSampleRate06.Size = New System.Drawing.Size(59, 14)
        Me.LabelSampleRate06.TabIndex = 83
        Me.LabelSampleRate06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelSampleRate06, "Sample Rate")
        '
        'LabelSampleRate07
        '
        Me.LabelSampleRate07.BackColor = System.Drawing.Color.LightYellow
        Me.LabelSampleRate07.Location = New System.Drawing.Point(238, 16)
        Me.LabelSampleRate07.Name = "LabelSampleRate07"
        Me.LabelSampleRate07.Size = New System.Drawing.Size(59, 14)
        Me.LabelSampleRate07.TabIndex = 74
        Me.LabelSampleRate07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelSampleRate07, "Sample Rate")
        '
        'LabelSampleRate08
        '
        Me.LabelSampleRate08.BackColor = System.Drawing.Color.LightYellow
        Me.LabelSampleRate08.Location = New System.Drawing.Point(238, 16)
        Me.LabelSampleRate08.Name = "LabelSampleRate08"
        Me.LabelSampleRate08.Size = New System.Drawing.Size(59, 14)
        Me.LabelSampleRate08.TabIndex = 83
        Me.LabelSampleRate08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelSampleRate08, "Sample Rate")
        '
        'LabelSampleRate09
        '
        Me.LabelSampleRate09.BackColor = System.Drawing.Color.LightYellow
        Me.LabelSampleRate09.Location = New System.Drawing.Point(238, 16)
        Me.LabelSampleRate09.Name = "LabelSampleRate09"
        Me.LabelSampleRate09.Size = New System.Drawing.Size(59, 14)
        Me.LabelSampleRate09.TabIndex = 83
        Me.LabelSampleRate09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelSampleRate09, "Sample Rate")
        '
        'LabelSampleRate10
        '
        Me.LabelSampleRate10.BackColor = System.Drawing.Color.LightYellow
        Me.LabelSampleRate10.Location = New System.Drawing.Point(238, 16)
        Me.LabelSampleRate10.Name = "LabelSampleRate10"
        Me.LabelSampleRate10.Size = New System.Drawing.Size(59, 14)
        Me.LabelSampleRate10.TabIndex = 83
        Me.LabelSampleRate10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelSampleRate10, "Sample Rate")
        '
        'LabelSampleRate11
        '
        Me.LabelSampleRate11.BackColor = System.Drawing.Color.LightYellow
        Me.LabelSampleRate11.Location = New System.Drawing.Point(238, 16)
        Me.LabelSampleRate11.Name = "LabelSampleRate11"
        Me.LabelSampleRate11.Size = New System.Drawing.Size(59, 14)
        Me.LabelSampleRate11.TabIndex = 83
        Me.LabelSampleRate11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelSampleRate11, "Sample Rate")
        '
        'LabelSampleRate12
        '
        Me.LabelSampleRate12.BackColor = System.Drawing.Color.LightYellow
        Me.LabelSampleRate12.Location = New System.Drawing.Point(238, 16)
        Me.LabelSampleRate12.Name = "LabelSampleRate12"
        Me.LabelSampleRate12.Size = New System.Drawing.Size(59, 14)
        Me.LabelSampleRate12.TabIndex = 83
        Me.LabelSampleRate12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelSampleRate12, "Sample Rate")
        '
        'LabelTimeElapsed01
        '
        Me.LabelTimeElapsed01.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTimeElapsed01.BackColor = System.Drawing.Color.Transparent
        Me.LabelTimeElapsed01.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTimeElapsed01.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelTimeElapsed01.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelTimeElapsed01.Location = New System.Drawing.Point(0, 16)
        Me.LabelTimeElapsed01.Name = "LabelTimeElapsed01"
        Me.LabelTimeElapsed01.Size = New System.Drawing.Size(82, 14)
        Me.LabelTimeElapsed01.TabIndex = 78
        Me.LabelTimeElapsed01.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LabelTimeElapsed01, "Time Elapsed")
        '
        'LabelTimeElapsed02
        '
        Me.LabelTimeElapsed02.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTimeElapsed02.BackColor = System.Drawing.Color.Transparent
        Me.LabelTimeElapsed02.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTimeElapsed02.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelTimeElapsed02.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelTimeElapsed02.Location = New System.Drawing.Point(0, 16)
        Me.LabelTimeElapsed02.Name = "LabelTimeElapsed02"
        Me.LabelTimeElapsed02.Size = New System.Drawing.Size(82, 14)
        Me.LabelTimeElapsed02.TabIndex = 78
        Me.LabelTimeElapsed02.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LabelTimeElapsed02, "Time Elapsed")
        '
        'LabelTimeElapsed03
        '
        Me.LabelTimeElapsed03.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTimeElapsed03.BackColor = System.Drawing.Color.Transparent
        Me.LabelTimeElapsed03.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTimeElapsed03.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelTimeElapsed03.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelTimeElapsed03.Location = New System.Drawing.Point(0, 16)
        Me.LabelTimeElapsed03.Name = "LabelTimeElapsed03"
        Me.LabelTimeElapsed03.Size = New System.Drawing.Size(82, 14)
        Me.LabelTimeElapsed03.TabIndex = 78
        Me.LabelTimeElapsed03.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LabelTimeElapsed03, "Time Elapsed")
        '
        'LabelTimeElapsed04
        '
        Me.LabelTimeElapsed04.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTimeElapsed04.BackColor = System.Drawing.Color.Transparent
        Me.LabelTimeElapsed04.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTimeElapsed04.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelTimeElapsed04.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelTimeElapsed04.Location = New System.Drawing.Point(0, 16)
        Me.LabelTimeElapsed04.Name = "LabelTimeElapsed04"
        Me.LabelTimeElapsed04.Size = New System.Drawing.Size(82, 14)
        Me.LabelTimeElapsed04.TabIndex = 78
        Me.LabelTimeElapsed04.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LabelTimeElapsed04, "Time Elapsed")
        '
        'LabelTimeElapsed05
        '
        Me.LabelTimeElapsed05.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTimeElapsed05.BackColor = System.Drawing.Color.Transparent
        Me.LabelTimeElapsed05.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTimeElapsed05.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelTimeElapsed05.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelTimeElapsed05.Location = New System.Drawing.Point(0, 16)
        Me.LabelTimeElapsed05.Name = "LabelTimeElapsed05"
        Me.LabelTimeElapsed05.Size = New System.Drawing.Size(82, 14)
        Me.LabelTimeElapsed05.TabIndex = 78
        Me.LabelTimeElapsed05.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LabelTimeElapsed05, "Time Elapsed")
        '
        'LabelTimeElapsed06
        '
        Me.LabelTimeElapsed06.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTimeElapsed06.BackColor = System.Drawing.Color.Transparent
        Me.LabelTimeElapsed06.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTimeElapsed06.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelTimeElapsed06.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelTimeElapsed06.Location = New System.Drawing.Point(0, 16)
        Me.LabelTimeElapsed06.Name = "LabelTimeElapsed06"
        Me.LabelTimeElapsed06.Size = New System.Drawing.Size(82, 14)
        Me.LabelTimeElapsed06.TabIndex = 78
        Me.LabelTimeElapsed06.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LabelTimeElapsed06, "Time Elapsed")
        '
        'LabelTimeElapsed07
        '
        Me.LabelTimeElapsed07.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTimeElapsed07.BackColor = System.Drawing.Color.Transparent
        Me.LabelTimeElapsed07.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTimeElapsed07.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelTimeElapsed07.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelTimeElapsed07.Location = New System.Drawing.Point(0, 16)
        Me.LabelTimeElapsed07.Name = "LabelTimeElapsed07"
        Me.LabelTimeElapsed07.Size = New System.Drawing.Size(82, 14)
        Me.LabelTimeElapsed07.TabIndex = 78
        Me.LabelTimeElapsed07.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LabelTimeElapsed07, "Time Elapsed")
        '
        'LabelTimeElapsed08
        '
        Me.LabelTimeElapsed08.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTimeElapsed08.BackColor = System.Drawing.Color.Transparent
        Me.LabelTimeElapsed08.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTimeElapsed08.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelTimeElapsed08.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelTimeElapsed08.Location = New System.Drawing.Point(0, 16)
        Me.LabelTimeElapsed08.Name = "LabelTimeElapsed08"
        Me.LabelTimeElapsed08.Size = New System.Drawing.Size(82, 14)
        Me.LabelTimeElapsed08.TabIndex = 78
        Me.LabelTimeElapsed08.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LabelTimeElapsed08, "Time Elapsed")
        '
        'LabelTimeElapsed09
        '
        Me.LabelTimeElapsed09.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTimeElapsed09.BackColor = System.Drawing.Color.Transparent
        Me.LabelTimeElapsed09.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTimeElapsed09.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelTimeElapsed09.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelTimeElapsed09.Location = New System.Drawing.Point(0, 16)
        Me.LabelTimeElapsed09.Name = "LabelTimeElapsed09"
        Me.LabelTimeElapsed09.Size = New System.Drawing.Size(82, 14)
        Me.LabelTimeElapsed09.TabIndex = 78
        Me.LabelTimeElapsed09.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LabelTimeElapsed09, "Time Elapsed")
        '
        'LabelTimeElapsed10
        '
        Me.LabelTimeElapsed10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTimeElapsed10.BackColor = System.Drawing.Color.Transparent
        Me.LabelTimeElapsed10.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTimeElapsed10.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelTimeElapsed10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelTimeElapsed10.Location = New System.Drawing.Point(0, 16)
        Me.LabelTimeElapsed10.Name = "LabelTimeElapsed10"
        Me.LabelTimeElapsed10.Size = New System.Drawing.Size(82, 14)
        Me.LabelTimeElapsed10.TabIndex = 78
        Me.LabelTimeElapsed10.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LabelTimeElapsed10, "Time Elapsed")
        '
        'LabelTimeElapsed11
        '
        Me.LabelTimeElapsed11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTimeElapsed11.BackColor = System.Drawing.Color.Transparent
        Me.LabelTimeElapsed11.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTimeElapsed11.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelTimeElapsed11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelTimeElapsed11.Location = New System.Drawing.Point(0, 16)
        Me.LabelTimeElapsed11.Name = "LabelTimeElapsed11"
        Me.LabelTimeElapsed11.Size = New System.Drawing.Size(82, 14)
        Me.LabelTimeElapsed11.TabIndex = 78
        Me.LabelTimeElapsed11.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LabelTimeElapsed11, "Time Elapsed")
        '
        'LabelTimeElapsed12
        '
        Me.LabelTimeElapsed12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTimeElapsed12.BackColor = System.Drawing.Color.Transparent
        Me.LabelTimeElapsed12.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTimeElapsed12.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelTimeElapsed12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelTimeElapsed12.Location = New System.Drawing.Point(0, 16)
        Me.LabelTimeElapsed12.Name = "LabelTimeElapsed12"
        Me.LabelTimeElapsed12.Size = New System.Drawing.Size(82, 14)
        Me.LabelTimeElapsed12.TabIndex = 78
        Me.LabelTimeElapsed12.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LabelTimeElapsed12, "Time Elapsed")
        '
        'LabelTimeRemaining01
        '
        Me.LabelTimeRemaining01.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTimeRemaining01.BackColor = System.Drawing.Color.Transparent
        Me.LabelTimeRemaining01.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTimeRemaining01.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelTimeRemaining01.Location = New System.Drawing.Point(0, 31)
        Me.LabelTimeRemaining01.Name = "LabelTimeRemaining01"
        Me.LabelTimeRemaining01.Size = New System.Drawing.Size(82, 14)
        Me.LabelTimeRemaining01.TabIndex = 80
        Me.LabelTimeRemaining01.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LabelTimeRemaining01, "Time Remaining")
        '
        'LabelTimeRemaining02
        '
        Me.LabelTimeRemaining02.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTimeRemaining02.BackColor = System.Drawing.Color.Transparent
        Me.LabelTimeRemaining02.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTimeRemaining02.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelTimeRemaining02.Location = New System.Drawing.Point(0, 31)
        Me.LabelTimeRemaining02.Name = "LabelTimeRemaining02"
        Me.LabelTimeRemaining02.Size = New System.Drawing.Size(82, 14)
        Me.LabelTimeRemaining02.TabIndex = 80
        Me.LabelTimeRemaining02.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LabelTimeRemaining02, "Time Remaining")
        '
        'LabelTimeRemaining03
        '
        Me.LabelTimeRemaining03.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTimeRemaining03.BackColor = System.Drawing.Color.Transparent
        Me.LabelTimeRemaining03.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTimeRemaining03.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelTimeRemaining03.Location = New System.Drawing.Point(0, 31)
        Me.LabelTimeRemaining03.Name = "LabelTimeRemaining03"
        Me.LabelTimeRemaining03.Size = New System.Drawing.Size(82, 14)
        Me.LabelTimeRemaining03.TabIndex = 80
        Me.LabelTimeRemaining03.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LabelTimeRemaining03, "Time Remaining")
        '
        'LabelTimeRemaining04
        '
        Me.LabelTimeRemaining04.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTimeRemaining04.BackColor = System.Drawing.Color.Transparent
        Me.LabelTimeRemaining04.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTimeRemaining04.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelTimeRemaining04.Location = New System.Drawing.Point(0, 31)
        Me.LabelTimeRemaining04.Name = "LabelTimeRemaining04"
        Me.LabelTimeRemaining04.Size = New System.Drawing.Size(82, 14)
        Me.LabelTimeRemaining04.TabIndex = 80
        Me.LabelTimeRemaining04.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LabelTimeRemaining04, "Time Remaining")
        '
        'LabelTimeRemaining05
        '
        Me.LabelTimeRemaining05.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTimeRemaining05.BackColor = System.Drawing.Color.Transparent
        Me.LabelTimeRemaining05.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTimeRemaining05.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelTimeRemaining05.Location = New System.Drawing.Point(0, 31)
        Me.LabelTimeRemaining05.Name = "LabelTimeRemaining05"
        Me.LabelTimeRemaining05.Size = New System.Drawing.Size(82, 14)
        Me.LabelTimeRemaining05.TabIndex = 80
        Me.LabelTimeRemaining05.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LabelTimeRemaining05, "Time Remaining")
        '
        'LabelTimeRemaining06
        '
        Me.LabelTimeRemaining06.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTimeRemaining06.BackColor = System.Drawing.Color.Transparent
        Me.LabelTimeRemaining06.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTimeRemaining06.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelTimeRemaining06.Location = New System.Drawing.Point(0, 31)
        Me.LabelTimeRemaining06.Name = "LabelTimeRemaining06"
        Me.LabelTimeRemaining06.Size = New System.Drawing.Size(82, 14)
        Me.LabelTimeRemaining06.TabIndex = 80
        Me.LabelTimeRemaining06.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LabelTimeRemaining06, "Time Remaining")
        '
        'LabelTimeRemaining07
        '
        Me.LabelTimeRemaining07.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTimeRemaining07.BackColor = System.Drawing.Color.Transparent
        Me.LabelTimeRemaining07.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTimeRemaining07.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelTimeRemaining07.Location = New System.Drawing.Point(0, 31)
        Me.LabelTimeRemaining07.Name = "LabelTimeRemaining07"
        Me.LabelTimeRemaining07.Size = New System.Drawing.Size(82, 14)
        Me.LabelTimeRemaining07.TabIndex = 80
        Me.LabelTimeRemaining07.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LabelTimeRemaining07, "Time Remaining")
        '
        'LabelTimeRemaining08
        '
        Me.LabelTimeRemaining08.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTimeRemaining08.BackColor = System.Drawing.Color.Transparent
        Me.LabelTimeRemaining08.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTimeRemaining08.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelTimeRemaining08.Location = New System.Drawing.Point(0, 31)
        Me.LabelTimeRemaining08.Name = "LabelTimeRemaining08"
        Me.LabelTimeRemaining08.Size = New System.Drawing.Size(82, 14)
        Me.LabelTimeRemaining08.TabIndex = 80
        Me.LabelTimeRemaining08.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LabelTimeRemaining08, "Time Remaining")
        '
        'LabelTimeRemaining09
        '
        Me.LabelTimeRemaining09.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTimeRemaining09.BackColor = System.Drawing.Color.Transparent
        Me.LabelTimeRemaining09.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTimeRemaining09.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelTimeRemaining09.Location = New System.Drawing.Point(0, 31)
        Me.LabelTimeRemaining09.Name = "LabelTimeRemaining09"
        Me.LabelTimeRemaining09.Size = New System.Drawing.Size(82, 14)
        Me.LabelTimeRemaining09.TabIndex = 80
        Me.LabelTimeRemaining09.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LabelTimeRemaining09, "Time Remaining")
        '
        'LabelTimeRemaining10
        '
        Me.LabelTimeRemaining10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTimeRemaining10.BackColor = System.Drawing.Color.Transparent
        Me.LabelTimeRemaining10.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTimeRemaining10.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelTimeRemaining10.Location = New System.Drawing.Point(0, 31)
        Me.LabelTimeRemaining10.Name = "LabelTimeRemaining10"
        Me.LabelTimeRemaining10.Size = New System.Drawing.Size(82, 14)
        Me.LabelTimeRemaining10.TabIndex = 80
        Me.LabelTimeRemaining10.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LabelTimeRemaining10, "Time Remaining")
        '
        'LabelTimeRemaining11
        '
        Me.LabelTimeRemaining11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTimeRemaining11.BackColor = System.Drawing.Color.Transparent
        Me.LabelTimeRemaining11.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTimeRemaining11.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelTimeRemaining11.Location = New System.Drawing.Point(0, 31)
        Me.LabelTimeRemaining11.Name = "LabelTimeRemaining11"
        Me.LabelTimeRemaining11.Size = New System.Drawing.Size(82, 14)
        Me.LabelTimeRemaining11.TabIndex = 80
        Me.LabelTimeRemaining11.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LabelTimeRemaining11, "Time Remaining")
        '
        'LabelTimeRemaining12
        '
        Me.LabelTimeRemaining12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTimeRemaining12.BackColor = System.Drawing.Color.Transparent
        Me.LabelTimeRemaining12.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTimeRemaining12.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelTimeRemaining12.Location = New System.Drawing.Point(0, 31)
        Me.LabelTimeRemaining12.Name = "LabelTimeRemaining12"
        Me.LabelTimeRemaining12.Size = New System.Drawing.Size(82, 14)
        Me.LabelTimeRemaining12.TabIndex = 80
        Me.LabelTimeRemaining12.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LabelTimeRemaining12, "Time Remaining")
        '
        'LabelTimeTotal02
        '
        Me.LabelTimeTotal02.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTimeTotal02.BackColor = System.Drawing.Color.Transparent
        Me.LabelTimeTotal02.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTimeTotal02.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelTimeTotal02.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelTimeTotal02.Location = New System.Drawing.Point(0, 1)
        Me.LabelTimeTotal02.Name = "LabelTimeTotal02"
        Me.LabelTimeTotal02.Size = New System.Drawing.Size(82, 14)
        Me.LabelTimeTotal02.TabIndex = 77
        Me.LabelTimeTotal02.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LabelTimeTotal02, "Total Time (Duration)")
        '
        'LabelTimeTotal03
        '
        Me.LabelTimeTotal03.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTimeTotal03.BackColor = System.Drawing.Color.Transparent
        Me.LabelTimeTotal03.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTimeTotal03.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelTimeTotal03.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelTimeTotal03.Location = New System.Drawing.Point(0, 1)
        Me.LabelTimeTotal03.Name = "LabelTimeTotal03"
        Me.LabelTimeTotal03.Size = New System.Drawing.Size(82, 14)
        Me.LabelTimeTotal03.TabIndex = 77
        Me.LabelTimeTotal03.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LabelTimeTotal03, "Total Time (Duration)")
        '
        'LabelTimeTotal04
        '
        Me.LabelTimeTotal04.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTimeTotal04.BackColor = System.Drawing.Color.Transparent
        Me.LabelTimeTotal04.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTimeTotal04.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelTimeTotal04.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelTimeTotal04.Location = New System.Drawing.Point(0, 1)
        Me.LabelTimeTotal04.Name = "LabelTimeTotal04"
        Me.LabelTimeTotal04.Size = New System.Drawing.Size(82, 14)
        Me.LabelTimeTotal04.TabIndex = 77
        Me.LabelTimeTotal04.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LabelTimeTotal04, "Total Time (Duration)")
        '
        'LabelTimeTotal05
        '
        Me.LabelTimeTotal05.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTimeTotal05.BackColor = System.Drawing.Color.Transparent
        Me.LabelTimeTotal05.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTimeTotal05.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelTimeTotal05.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelTimeTotal05.Location = New System.Drawing.Point(0, 1)
        Me.LabelTimeTotal05.Name = "LabelTimeTotal05"
        Me.LabelTimeTotal05.Size = New System.Drawing.Size(82, 14)
        Me.LabelTimeTotal05.TabIndex = 77
        Me.LabelTimeTotal05.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LabelTimeTotal05, "Total Time (Duration)")
        '
        'LabelTimeTotal06
        '
        Me.LabelTimeTotal06.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTimeTotal06.BackColor = System.Drawing.Color.Transparent
        Me.LabelTimeTotal06.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTimeTotal06.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelTimeTotal06.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelTimeTotal06.Location = New System.Drawing.Point(0, 1)
        Me.LabelTimeTotal06.Name = "LabelTimeTotal06"
        Me.LabelTimeTotal06.Size = New System.Drawing.Size(82, 14)
        Me.LabelTimeTotal06.TabIndex = 77
        Me.LabelTimeTotal06.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LabelTimeTotal06, "Total Time (Duration)")
        '
        'LabelTimeTotal07
        '
        Me.LabelTimeTotal07.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTimeTotal07.BackColor = System.Drawing.Color.Transparent
        Me.LabelTimeTotal07.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTimeTotal07.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelTimeTotal07.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelTimeTotal07.Location = New System.Drawing.Point(0, 1)
        Me.LabelTimeTotal07.Name = "LabelTimeTotal07"
        Me.LabelTimeTotal07.Size = New System.Drawing.Size(82, 14)
        Me.LabelTimeTotal07.TabIndex = 77
        Me.LabelTimeTotal07.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LabelTimeTotal07, "Total Time (Duration)")
        '
        'LabelTimeTotal08
        '
        Me.LabelTimeTotal08.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTimeTotal08.BackColor = System.Drawing.Color.Transparent
        Me.LabelTimeTotal08.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTimeTotal08.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelTimeTotal08.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelTimeTotal08.Location = New System.Drawing.Point(0, 1)
        Me.LabelTimeTotal08.Name = "LabelTimeTotal08"
        Me.LabelTimeTotal08.Size = New System.Drawing.Size(82, 14)
        Me.LabelTimeTotal08.TabIndex = 77
        Me.LabelTimeTotal08.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LabelTimeTotal08, "Total Time (Duration)")
        '
        'LabelTimeTotal09
        '
        Me.LabelTimeTotal09.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTimeTotal09.BackColor = System.Drawing.Color.Transparent
        Me.LabelTimeTotal09.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTimeTotal09.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelTimeTotal09.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelTimeTotal09.Location = New System.Drawing.Point(0, 1)
        Me.LabelTimeTotal09.Name = "LabelTimeTotal09"
        Me.LabelTimeTotal09.Size = New System.Drawing.Size(82, 14)
        Me.LabelTimeTotal09.TabIndex = 77
        Me.LabelTimeTotal09.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LabelTimeTotal09, "Total Time (Duration)")
        '
        'LabelTimeTotal10
        '
        Me.LabelTimeTotal10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTimeTotal10.BackColor = System.Drawing.Color.Transparent
        Me.LabelTimeTotal10.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTimeTotal10.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelTimeTotal10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelTimeTotal10.Location = New System.Drawing.Point(0, 1)
        Me.LabelTimeTotal10.Name = "LabelTimeTotal10"
        Me.LabelTimeTotal10.Size = New System.Drawing.Size(82, 14)
        Me.LabelTimeTotal10.TabIndex = 77
        Me.LabelTimeTotal10.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LabelTimeTotal10, "Total Time (Duration)")
        '
        'LabelTimeTotal11
        '
        Me.LabelTimeTotal11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTimeTotal11.BackColor = System.Drawing.Color.Transparent
        Me.LabelTimeTotal11.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTimeTotal11.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelTimeTotal11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelTimeTotal11.Location = New System.Drawing.Point(0, 1)
        Me.LabelTimeTotal11.Name = "LabelTimeTotal11"
        Me.LabelTimeTotal11.Size = New System.Drawing.Size(82, 14)
        Me.LabelTimeTotal11.TabIndex = 77
        Me.LabelTimeTotal11.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LabelTimeTotal11, "Total Time (Duration)")
        '
        'LabelTimeTotal12
        '
        Me.LabelTimeTotal12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTimeTotal12.BackColor = System.Drawing.Color.Transparent
        Me.LabelTimeTotal12.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTimeTotal12.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelTimeTotal12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelTimeTotal12.Location = New System.Drawing.Point(0, 1)
        Me.LabelTimeTotal12.Name = "LabelTimeTotal12"
        Me.LabelTimeTotal12.Size = New System.Drawing.Size(82, 14)
        Me.LabelTimeTotal12.TabIndex = 77
        Me.LabelTimeTotal12.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LabelTimeTotal12, "Total Time (Duration)")
        '
        'LabelTitle01
        '
        Me.LabelTitle01.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelTitle01.Location = New System.Drawing.Point(2, 1)
        Me.LabelTitle01.Name = "LabelTitle01"
        Me.LabelTitle01.Size = New System.Drawing.Size(175, 14)
        Me.LabelTitle01.TabIndex = 0
        Me.LabelTitle01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelTitle01, "Title or File Name")
        '
        'LabelTitle02
        '
        Me.LabelTitle02.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelTitle02.Location = New System.Drawing.Point(2, 1)
        Me.LabelTitle02.Name = "LabelTitle02"
        Me.LabelTitle02.Size = New System.Drawing.Size(175, 14)
        Me.LabelTitle02.TabIndex = 76
        Me.LabelTitle02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelTitle02, "Title or File Name")
        '
        'LabelTitle03
        '
        Me.LabelTitle03.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelTitle03.Location = New System.Drawing.Point(2, 1)
        Me.LabelTitle03.Name = "LabelTitle03"
        Me.LabelTitle03.Size = New System.Drawing.Size(175, 14)
        Me.LabelTitle03.TabIndex = 76
        Me.LabelTitle03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelTitle03, "Title or File Name")
        '
        'LabelTitle04
        '
        Me.LabelTitle04.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelTitle04.Location = New System.Drawing.Point(2, 1)
        Me.LabelTitle04.Name = "LabelTitle04"
        Me.LabelTitle04.Size = New System.Drawing.Size(175, 14)
        Me.LabelTitle04.TabIndex = 76
        Me.LabelTitle04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelTitle04, "Title or File Name")
        '
        'LabelTitle05
        '
        Me.LabelTitle05.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelTitle05.Location = New System.Drawing.Point(2, 1)
        Me.LabelTitle05.Name = "LabelTitle05"
        Me.LabelTitle05.Size = New System.Drawing.Size(175, 14)
        Me.LabelTitle05.TabIndex = 76
        Me.LabelTitle05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelTitle05, "Title or File Name")
        '
        'LabelTitle06
        '
        Me.LabelTitle06.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelTitle06.Location = New System.Drawing.Point(2, 1)
        Me.LabelTitle06.Name = "LabelTitle06"
        Me.LabelTitle06.Size = New System.Drawing.Size(175, 14)
        Me.LabelTitle06.TabIndex = 76
        Me.LabelTitle06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelTitle06, "Title or File Name")
        '
        'LabelTitle08
        '
        Me.LabelTitle08.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelTitle08.Location = New System.Drawing.Point(2, 1)
        Me.LabelTitle08.Name = "LabelTitle08"
        Me.LabelTitle08.Size = New System.Drawing.Size(175, 14)
        Me.LabelTitle08.TabIndex = 76
        Me.LabelTitle08.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelTitle08, "Title or File Name")
        '
        'LabelTitle09
        '
        Me.LabelTitle09.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelTitle09.Location = New System.Drawing.Point(2, 1)
        Me.LabelTitle09.Name = "LabelTitle09"
        Me.LabelTitle09.Size = New System.Drawing.Size(175, 14)
        Me.LabelTitle09.TabIndex = 76
        Me.LabelTitle09.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelTitle09, "Title or File Name")
        '
        'LabelTitle10
        '
        Me.LabelTitle10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelTitle10.Location = New System.Drawing.Point(2, 1)
        Me.LabelTitle10.Name = "LabelTitle10"
        Me.LabelTitle10.Size = New System.Drawing.Size(175, 14)
        Me.LabelTitle10.TabIndex = 76
        Me.LabelTitle10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelTitle10, "Title or File Name")
        '
        'LabelTitle11
        '
        Me.LabelTitle11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelTitle11.Location = New System.Drawing.Point(2, 1)
        Me.LabelTitle11.Name = "LabelTitle11"
        Me.LabelTitle11.Size = New System.Drawing.Size(175, 14)
        Me.LabelTitle11.TabIndex = 76
        Me.LabelTitle11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelTitle11, "Title or File Name")
        '
        'LabelTitle12
        '
        Me.LabelTitle12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelTitle12.Location = New System.Drawing.Point(2, 1)
        Me.LabelTitle12.Name = "LabelTitle12"
        Me.LabelTitle12.Size = New System.Drawing.Size(175, 14)
        Me.LabelTitle12.TabIndex = 76
        Me.LabelTitle12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelTitle12, "Title or File Name")
        '
        'LabelTrack01
        '
        Me.LabelTrack01.BackColor = System.Drawing.Color.LightYellow
        Me.LabelTrack01.Location = New System.Drawing.Point(178, 31)
        Me.LabelTrack01.Name = "LabelTrack01"
        Me.LabelTrack01.Size = New System.Drawing.Size(59, 14)
        Me.LabelTrack01.TabIndex = 78
        Me.LabelTrack01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelTrack01, "Album Track Number")
        '
        'LabelTrack02
        '
        Me.LabelTrack02.BackColor = System.Drawing.Color.LightYellow
        Me.LabelTrack02.Location = New System.Drawing.Point(178, 31)
        Me.LabelTrack02.Name = "LabelTrack02"
        Me.LabelTrack02.Size = New System.Drawing.Size(59, 14)

    End Sub

#End Region

End Class
