<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OptionsDialog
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
        Me.GroupBoxOverlap = New System.Windows.Forms.GroupBox
        Me.LabelOverlapCutOverDesc = New System.Windows.Forms.Label
        Me.LabelShortOverlapDesc = New System.Windows.Forms.Label
        Me.LabelLongOverlapDesc = New System.Windows.Forms.Label
        Me.NumericUpDownOverlapCutOver = New System.Windows.Forms.NumericUpDown
        Me.LabelOverlapCutOver = New System.Windows.Forms.Label
        Me.NumericUpDownShortOverlap = New System.Windows.Forms.NumericUpDown
        Me.LabelShortOverlap = New System.Windows.Forms.Label
        Me.NumericUpDownLongOverlap = New System.Windows.Forms.NumericUpDown
        Me.LabelLongOverlap = New System.Windows.Forms.Label
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.GroupBoxOtherOptions = New System.Windows.Forms.GroupBox
        Me.CheckBoxEnableRDSSupport = New System.Windows.Forms.CheckBox
        Me.CheckBoxWarnLoadDisabledChecks = New System.Windows.Forms.CheckBox
        Me.CheckBoxHideVolumeControls = New System.Windows.Forms.CheckBox
        Me.CheckBoxIdiotProof = New System.Windows.Forms.CheckBox
        Me.CheckBoxAutoEject = New System.Windows.Forms.CheckBox
        Me.CheckBoxShowTenths = New System.Windows.Forms.CheckBox
        Me.CheckBoxFlashCartEndIndicator = New System.Windows.Forms.CheckBox
        Me.CheckBoxDisplayCartEndIndicator = New System.Windows.Forms.CheckBox
        Me.ButtonRegister = New System.Windows.Forms.Button
        Me.GroupBoxTime = New System.Windows.Forms.GroupBox
        Me.RadioButton24HourTime = New System.Windows.Forms.RadioButton
        Me.RadioButton12HourTime = New System.Windows.Forms.RadioButton
        Me.CheckBoxEnableTimeAnnouncements = New System.Windows.Forms.CheckBox
        Me.GroupBoxTemperature = New System.Windows.Forms.GroupBox
        Me.RadioButtonCelsius = New System.Windows.Forms.RadioButton
        Me.RadioButtonFahrenheit = New System.Windows.Forms.RadioButton
        Me.CheckBoxEnableTemperatureAnnouncements = New System.Windows.Forms.CheckBox
        Me.GroupBoxLog = New System.Windows.Forms.GroupBox
        Me.LabelMaxLogSize = New System.Windows.Forms.Label
        Me.NumericUpDownMaxLogSize = New System.Windows.Forms.NumericUpDown
        Me.ButtonClearLog = New System.Windows.Forms.Button
        Me.ButtonViewLog = New System.Windows.Forms.Button
        Me.ButtonViewOptionsReadMe = New System.Windows.Forms.Button
        Me.GroupBoxOverlap.SuspendLayout()
        CType(Me.NumericUpDownOverlapCutOver, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownShortOverlap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownLongOverlap, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxOtherOptions.SuspendLayout()
        Me.GroupBoxTime.SuspendLayout()
        Me.GroupBoxTemperature.SuspendLayout()
        Me.GroupBoxLog.SuspendLayout()
        CType(Me.NumericUpDownMaxLogSize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBoxOverlap
        '
        Me.GroupBoxOverlap.Controls.Add(Me.LabelOverlapCutOverDesc)
        Me.GroupBoxOverlap.Controls.Add(Me.LabelShortOverlapDesc)
        Me.GroupBoxOverlap.Controls.Add(Me.LabelLongOverlapDesc)
        Me.GroupBoxOverlap.Controls.Add(Me.NumericUpDownOverlapCutOver)
        Me.GroupBoxOverlap.Controls.Add(Me.LabelOverlapCutOver)
        Me.GroupBoxOverlap.Controls.Add(Me.NumericUpDownShortOverlap)
        Me.GroupBoxOverlap.Controls.Add(Me.LabelShortOverlap)
        Me.GroupBoxOverlap.Controls.Add(Me.NumericUpDownLongOverlap)
        Me.GroupBoxOverlap.Controls.Add(Me.LabelLongOverlap)
        Me.GroupBoxOverlap.Location = New System.Drawing.Point(18, 206)
        Me.GroupBoxOverlap.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxOverlap.Name = "GroupBoxOverlap"
        Me.GroupBoxOverlap.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxOverlap.Size = New System.Drawing.Size(461, 95)
        Me.GroupBoxOverlap.TabIndex = 1
        Me.GroupBoxOverlap.TabStop = False
        Me.GroupBoxOverlap.Text = "Audio Overlap"
        '
        'LabelOverlapCutOverDesc
        '
        Me.LabelOverlapCutOverDesc.AutoSize = True
        Me.LabelOverlapCutOverDesc.Location = New System.Drawing.Point(248, 42)
        Me.LabelOverlapCutOverDesc.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelOverlapCutOverDesc.Name = "LabelOverlapCutOverDesc"
        Me.LabelOverlapCutOverDesc.Size = New System.Drawing.Size(187, 15)
        Me.LabelOverlapCutOverDesc.TabIndex = 8
        Me.LabelOverlapCutOverDesc.Text = "Above Use Long | Below Use Short"
        '
        'LabelShortOverlapDesc
        '
        Me.LabelShortOverlapDesc.AutoSize = True
        Me.LabelShortOverlapDesc.Location = New System.Drawing.Point(248, 64)
        Me.LabelShortOverlapDesc.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelShortOverlapDesc.Name = "LabelShortOverlapDesc"
        Me.LabelShortOverlapDesc.Size = New System.Drawing.Size(153, 15)
        Me.LabelShortOverlapDesc.TabIndex = 0
        Me.LabelShortOverlapDesc.Text = "Overlap for Short Selections"
        '
        'LabelLongOverlapDesc
        '
        Me.LabelLongOverlapDesc.AutoSize = True
        Me.LabelLongOverlapDesc.Location = New System.Drawing.Point(248, 19)
        Me.LabelLongOverlapDesc.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelLongOverlapDesc.Name = "LabelLongOverlapDesc"
        Me.LabelLongOverlapDesc.Size = New System.Drawing.Size(152, 15)
        Me.LabelLongOverlapDesc.TabIndex = 7
        Me.LabelLongOverlapDesc.Text = "Overlap for Long Selections"
        '
        'NumericUpDownOverlapCutOver
        '
        Me.NumericUpDownOverlapCutOver.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDownOverlapCutOver.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownOverlapCutOver.Location = New System.Drawing.Point(169, 39)
        Me.NumericUpDownOverlapCutOver.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDownOverlapCutOver.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.NumericUpDownOverlapCutOver.Name = "NumericUpDownOverlapCutOver"
        Me.NumericUpDownOverlapCutOver.Size = New System.Drawing.Size(46, 23)
        Me.NumericUpDownOverlapCutOver.TabIndex = 4
        Me.NumericUpDownOverlapCutOver.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelOverlapCutOver
        '
        Me.LabelOverlapCutOver.AutoSize = True
        Me.LabelOverlapCutOver.BackColor = System.Drawing.Color.Transparent
        Me.LabelOverlapCutOver.ForeColor = System.Drawing.Color.Black
        Me.LabelOverlapCutOver.Location = New System.Drawing.Point(18, 42)
        Me.LabelOverlapCutOver.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelOverlapCutOver.Name = "LabelOverlapCutOver"
        Me.LabelOverlapCutOver.Size = New System.Drawing.Size(114, 15)
        Me.LabelOverlapCutOver.TabIndex = 3
        Me.LabelOverlapCutOver.Text = "&Overlap Cut Over (s)"
        '
        'NumericUpDownShortOverlap
        '
        Me.NumericUpDownShortOverlap.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDownShortOverlap.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownShortOverlap.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDownShortOverlap.Location = New System.Drawing.Point(169, 62)
        Me.NumericUpDownShortOverlap.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDownShortOverlap.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDownShortOverlap.Name = "NumericUpDownShortOverlap"
        Me.NumericUpDownShortOverlap.Size = New System.Drawing.Size(46, 23)
        Me.NumericUpDownShortOverlap.TabIndex = 6
        Me.NumericUpDownShortOverlap.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelShortOverlap
        '
        Me.LabelShortOverlap.AutoSize = True
        Me.LabelShortOverlap.BackColor = System.Drawing.Color.Transparent
        Me.LabelShortOverlap.ForeColor = System.Drawing.Color.Black
        Me.LabelShortOverlap.Location = New System.Drawing.Point(18, 64)
        Me.LabelShortOverlap.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelShortOverlap.Name = "LabelShortOverlap"
        Me.LabelShortOverlap.Size = New System.Drawing.Size(106, 15)
        Me.LabelShortOverlap.TabIndex = 5
        Me.LabelShortOverlap.Text = "&Short Overlap (ms)"
        '
        'NumericUpDownLongOverlap
        '
        Me.NumericUpDownLongOverlap.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDownLongOverlap.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownLongOverlap.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDownLongOverlap.Location = New System.Drawing.Point(169, 17)
        Me.NumericUpDownLongOverlap.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDownLongOverlap.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDownLongOverlap.Name = "NumericUpDownLongOverlap"
        Me.NumericUpDownLongOverlap.Size = New System.Drawing.Size(46, 23)
        Me.NumericUpDownLongOverlap.TabIndex = 2
        Me.NumericUpDownLongOverlap.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelLongOverlap
        '
        Me.LabelLongOverlap.AutoSize = True
        Me.LabelLongOverlap.BackColor = System.Drawing.Color.Transparent
        Me.LabelLongOverlap.ForeColor = System.Drawing.Color.Black
        Me.LabelLongOverlap.Location = New System.Drawing.Point(18, 19)
        Me.LabelLongOverlap.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelLongOverlap.Name = "LabelLongOverlap"
        Me.LabelLongOverlap.Size = New System.Drawing.Size(105, 15)
        Me.LabelLongOverlap.TabIndex = 0
        Me.LabelLongOverlap.Text = "&Long Overlap (ms)"
        '
        'ButtonOK
        '
        Me.ButtonOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonOK.Location = New System.Drawing.Point(328, 492)
        Me.ButtonOK.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(71, 25)
        Me.ButtonOK.TabIndex = 5
        Me.ButtonOK.Text = "OK"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Location = New System.Drawing.Point(408, 492)
        Me.ButtonCancel.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(71, 25)
        Me.ButtonCancel.TabIndex = 6
        Me.ButtonCancel.Text = "Cancel"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'GroupBoxOtherOptions
        '
        Me.GroupBoxOtherOptions.Controls.Add(Me.CheckBoxEnableRDSSupport)
        Me.GroupBoxOtherOptions.Controls.Add(Me.CheckBoxWarnLoadDisabledChecks)
        Me.GroupBoxOtherOptions.Controls.Add(Me.CheckBoxHideVolumeControls)
        Me.GroupBoxOtherOptions.Controls.Add(Me.CheckBoxIdiotProof)
        Me.GroupBoxOtherOptions.Controls.Add(Me.CheckBoxAutoEject)
        Me.GroupBoxOtherOptions.Controls.Add(Me.CheckBoxShowTenths)
        Me.GroupBoxOtherOptions.Controls.Add(Me.CheckBoxFlashCartEndIndicator)
        Me.GroupBoxOtherOptions.Controls.Add(Me.CheckBoxDisplayCartEndIndicator)
        Me.GroupBoxOtherOptions.Location = New System.Drawing.Point(18, 10)
        Me.GroupBoxOtherOptions.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxOtherOptions.Name = "GroupBoxOtherOptions"
        Me.GroupBoxOtherOptions.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxOtherOptions.Size = New System.Drawing.Size(461, 185)
        Me.GroupBoxOtherOptions.TabIndex = 0
        Me.GroupBoxOtherOptions.TabStop = False
        Me.GroupBoxOtherOptions.Text = "Options"
        '
        'CheckBoxEnableRDSSupport
        '
        Me.CheckBoxEnableRDSSupport.AutoSize = True
        Me.CheckBoxEnableRDSSupport.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxEnableRDSSupport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxEnableRDSSupport.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxEnableRDSSupport.Location = New System.Drawing.Point(18, 154)
        Me.CheckBoxEnableRDSSupport.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBoxEnableRDSSupport.Name = "CheckBoxEnableRDSSupport"
        Me.CheckBoxEnableRDSSupport.Size = New System.Drawing.Size(247, 19)
        Me.CheckBoxEnableRDSSupport.TabIndex = 7
        Me.CheckBoxEnableRDSSupport.Text = "Enable &RDS Support (See RDS_ReadMe.txt)"
        Me.CheckBoxEnableRDSSupport.UseVisualStyleBackColor = False
        '
        'CheckBoxWarnLoadDisabledChecks
        '
        Me.CheckBoxWarnLoadDisabledChecks.AutoSize = True
        Me.CheckBoxWarnLoadDisabledChecks.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxWarnLoadDisabledChecks.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxWarnLoadDisabledChecks.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxWarnLoadDisabledChecks.Location = New System.Drawing.Point(18, 135)
        Me.CheckBoxWarnLoadDisabledChecks.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBoxWarnLoadDisabledChecks.Name = "CheckBoxWarnLoadDisabledChecks"
        Me.CheckBoxWarnLoadDisabledChecks.Size = New System.Drawing.Size(346, 19)
        Me.CheckBoxWarnLoadDisabledChecks.TabIndex = 6
        Me.CheckBoxWarnLoadDisabledChecks.Text = "Warn When Ejecting &Disabled Time and Temperature Checks"
        Me.CheckBoxWarnLoadDisabledChecks.UseVisualStyleBackColor = False
        '
        'CheckBoxHideVolumeControls
        '
        Me.CheckBoxHideVolumeControls.AutoSize = True
        Me.CheckBoxHideVolumeControls.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxHideVolumeControls.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxHideVolumeControls.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxHideVolumeControls.Location = New System.Drawing.Point(18, 116)
        Me.CheckBoxHideVolumeControls.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBoxHideVolumeControls.Name = "CheckBoxHideVolumeControls"
        Me.CheckBoxHideVolumeControls.Size = New System.Drawing.Size(265, 19)
        Me.CheckBoxHideVolumeControls.TabIndex = 5
        Me.CheckBoxHideVolumeControls.Text = "Hide &Volume Controls and Display Album Art"
        Me.CheckBoxHideVolumeControls.UseVisualStyleBackColor = False
        '
        'CheckBoxIdiotProof
        '
        Me.CheckBoxIdiotProof.AutoSize = True
        Me.CheckBoxIdiotProof.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxIdiotProof.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxIdiotProof.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxIdiotProof.Location = New System.Drawing.Point(18, 97)
        Me.CheckBoxIdiotProof.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBoxIdiotProof.Name = "CheckBoxIdiotProof"
        Me.CheckBoxIdiotProof.Size = New System.Drawing.Size(298, 19)
        Me.CheckBoxIdiotProof.TabIndex = 4
        Me.CheckBoxIdiotProof.Text = "&Prevent User from Ejecting or Loading Playing Carts"
        Me.CheckBoxIdiotProof.UseVisualStyleBackColor = False
        '
        'CheckBoxAutoEject
        '
        Me.CheckBoxAutoEject.AutoSize = True
        Me.CheckBoxAutoEject.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxAutoEject.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxAutoEject.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxAutoEject.Location = New System.Drawing.Point(18, 78)
        Me.CheckBoxAutoEject.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBoxAutoEject.Name = "CheckBoxAutoEject"
        Me.CheckBoxAutoEject.Size = New System.Drawing.Size(212, 19)
        Me.CheckBoxAutoEject.TabIndex = 3
        Me.CheckBoxAutoEject.Text = "&Automatically Eject Carts After Play"
        Me.CheckBoxAutoEject.UseVisualStyleBackColor = False
        '
        'CheckBoxShowTenths
        '
        Me.CheckBoxShowTenths.AutoSize = True
        Me.CheckBoxShowTenths.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxShowTenths.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxShowTenths.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxShowTenths.Location = New System.Drawing.Point(18, 60)
        Me.CheckBoxShowTenths.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBoxShowTenths.Name = "CheckBoxShowTenths"
        Me.CheckBoxShowTenths.Size = New System.Drawing.Size(167, 19)
        Me.CheckBoxShowTenths.TabIndex = 2
        Me.CheckBoxShowTenths.Text = "Display &Tenths of Seconds "
        Me.CheckBoxShowTenths.UseVisualStyleBackColor = False
        '
        'CheckBoxFlashCartEndIndicator
        '
        Me.CheckBoxFlashCartEndIndicator.AutoSize = True
        Me.CheckBoxFlashCartEndIndicator.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxFlashCartEndIndicator.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxFlashCartEndIndicator.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxFlashCartEndIndicator.Location = New System.Drawing.Point(18, 41)
        Me.CheckBoxFlashCartEndIndicator.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBoxFlashCartEndIndicator.Name = "CheckBoxFlashCartEndIndicator"
        Me.CheckBoxFlashCartEndIndicator.Size = New System.Drawing.Size(260, 19)
        Me.CheckBoxFlashCartEndIndicator.TabIndex = 1
        Me.CheckBoxFlashCartEndIndicator.Text = "Indicate End of Cart by &Flashing Eject Button"
        Me.CheckBoxFlashCartEndIndicator.UseVisualStyleBackColor = False
        '
        'CheckBoxDisplayCartEndIndicator
        '
        Me.CheckBoxDisplayCartEndIndicator.AutoSize = True
        Me.CheckBoxDisplayCartEndIndicator.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDisplayCartEndIndicator.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxDisplayCartEndIndicator.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxDisplayCartEndIndicator.Location = New System.Drawing.Point(18, 22)
        Me.CheckBoxDisplayCartEndIndicator.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBoxDisplayCartEndIndicator.Name = "CheckBoxDisplayCartEndIndicator"
        Me.CheckBoxDisplayCartEndIndicator.Size = New System.Drawing.Size(263, 19)
        Me.CheckBoxDisplayCartEndIndicator.TabIndex = 0
        Me.CheckBoxDisplayCartEndIndicator.Text = "Indicate End of Cart by Color of Eject &Buttton"
        Me.CheckBoxDisplayCartEndIndicator.UseVisualStyleBackColor = False
        '
        'ButtonRegister
        '
        Me.ButtonRegister.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonRegister.Location = New System.Drawing.Point(249, 492)
        Me.ButtonRegister.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonRegister.Name = "ButtonRegister"
        Me.ButtonRegister.Size = New System.Drawing.Size(71, 25)
        Me.ButtonRegister.TabIndex = 8
        Me.ButtonRegister.Text = "Reg&ister"
        Me.ButtonRegister.UseVisualStyleBackColor = True
        Me.ButtonRegister.Visible = False
        '
        'GroupBoxTime
        '
        Me.GroupBoxTime.Controls.Add(Me.RadioButton24HourTime)
        Me.GroupBoxTime.Controls.Add(Me.RadioButton12HourTime)
        Me.GroupBoxTime.Controls.Add(Me.CheckBoxEnableTimeAnnouncements)
        Me.GroupBoxTime.Location = New System.Drawing.Point(18, 311)
        Me.GroupBoxTime.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxTime.Name = "GroupBoxTime"
        Me.GroupBoxTime.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxTime.Size = New System.Drawing.Size(461, 50)
        Me.GroupBoxTime.TabIndex = 2
        Me.GroupBoxTime.TabStop = False
        Me.GroupBoxTime.Text = "Display Insert Time Check In Favorites"
        '
        'RadioButton24HourTime
        '
        Me.RadioButton24HourTime.AutoSize = True
        Me.RadioButton24HourTime.Location = New System.Drawing.Point(312, 19)
        Me.RadioButton24HourTime.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton24HourTime.Name = "RadioButton24HourTime"
        Me.RadioButton24HourTime.Size = New System.Drawing.Size(99, 19)
        Me.RadioButton24HourTime.TabIndex = 2
        Me.RadioButton24HourTime.TabStop = True
        Me.RadioButton24HourTime.Text = "&24-Hour Time"
        Me.RadioButton24HourTime.UseVisualStyleBackColor = True
        '
        'RadioButton12HourTime
        '
        Me.RadioButton12HourTime.AutoSize = True
        Me.RadioButton12HourTime.Location = New System.Drawing.Point(134, 20)
        Me.RadioButton12HourTime.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton12HourTime.Name = "RadioButton12HourTime"
        Me.RadioButton12HourTime.Size = New System.Drawing.Size(99, 19)
        Me.RadioButton12HourTime.TabIndex = 1
        Me.RadioButton12HourTime.TabStop = True
        Me.RadioButton12HourTime.Text = "&12-Hour Time"
        Me.RadioButton12HourTime.UseVisualStyleBackColor = True
        '
        'CheckBoxEnableTimeAnnouncements
        '
        Me.CheckBoxEnableTimeAnnouncements.AutoSize = True
        Me.CheckBoxEnableTimeAnnouncements.Location = New System.Drawing.Point(18, 20)
        Me.CheckBoxEnableTimeAnnouncements.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBoxEnableTimeAnnouncements.Name = "CheckBoxEnableTimeAnnouncements"
        Me.CheckBoxEnableTimeAnnouncements.Size = New System.Drawing.Size(61, 19)
        Me.CheckBoxEnableTimeAnnouncements.TabIndex = 0
        Me.CheckBoxEnableTimeAnnouncements.Text = "Enab&le"
        Me.CheckBoxEnableTimeAnnouncements.UseVisualStyleBackColor = True
        '
        'GroupBoxTemperature
        '
        Me.GroupBoxTemperature.Controls.Add(Me.RadioButtonCelsius)
        Me.GroupBoxTemperature.Controls.Add(Me.RadioButtonFahrenheit)
        Me.GroupBoxTemperature.Controls.Add(Me.CheckBoxEnableTemperatureAnnouncements)
        Me.GroupBoxTemperature.Location = New System.Drawing.Point(18, 371)
        Me.GroupBoxTemperature.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxTemperature.Name = "GroupBoxTemperature"
        Me.GroupBoxTemperature.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxTemperature.Size = New System.Drawing.Size(461, 50)
        Me.GroupBoxTemperature.TabIndex = 3
        Me.GroupBoxTemperature.TabStop = False
        Me.GroupBoxTemperature.Text = "Display Insert Temperature Check In Favorites (Configure in Tray Icon)"
        '
        'RadioButtonCelsius
        '
        Me.RadioButtonCelsius.AutoSize = True
        Me.RadioButtonCelsius.Location = New System.Drawing.Point(312, 20)
        Me.RadioButtonCelsius.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButtonCelsius.Name = "RadioButtonCelsius"
        Me.RadioButtonCelsius.Size = New System.Drawing.Size(62, 19)
        Me.RadioButtonCelsius.TabIndex = 2
        Me.RadioButtonCelsius.TabStop = True
        Me.RadioButtonCelsius.Text = "Celsi&us"
        Me.RadioButtonCelsius.UseVisualStyleBackColor = True
        '
        'RadioButtonFahrenheit
        '
        Me.RadioButtonFahrenheit.AutoSize = True
        Me.RadioButtonFahrenheit.Location = New System.Drawing.Point(134, 20)
        Me.RadioButtonFahrenheit.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButtonFahrenheit.Name = "RadioButtonFahrenheit"
        Me.RadioButtonFahrenheit.Size = New System.Drawing.Size(81, 19)
        Me.RadioButtonFahrenheit.TabIndex = 1
        Me.RadioButtonFahrenheit.TabStop = True
        Me.RadioButtonFahrenheit.Text = "Fa&hrenheit"
        Me.RadioButtonFahrenheit.UseVisualStyleBackColor = True
        '
        'CheckBoxEnableTemperatureAnnouncements
        '
        Me.CheckBoxEnableTemperatureAnnouncements.AutoSize = True
        Me.CheckBoxEnableTemperatureAnnouncements.Location = New System.Drawing.Point(18, 20)
        Me.CheckBoxEnableTemperatureAnnouncements.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBoxEnableTemperatureAnnouncements.Name = "CheckBoxEnableTemperatureAnnouncements"
        Me.CheckBoxEnableTemperatureAnnouncements.Size = New System.Drawing.Size(61, 19)
        Me.CheckBoxEnableTemperatureAnnouncements.TabIndex = 0
        Me.CheckBoxEnableTemperatureAnnouncements.Text = "E&nable"
        Me.CheckBoxEnableTemperatureAnnouncements.UseVisualStyleBackColor = True
        '
        'GroupBoxLog
        '
        Me.GroupBoxLog.Controls.Add(Me.LabelMaxLogSize)
        Me.GroupBoxLog.Controls.Add(Me.NumericUpDownMaxLogSize)
        Me.GroupBoxLog.Controls.Add(Me.ButtonClearLog)
        Me.GroupBoxLog.Controls.Add(Me.ButtonViewLog)
        Me.GroupBoxLog.Location = New System.Drawing.Point(18, 431)
        Me.GroupBoxLog.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxLog.Name = "GroupBoxLog"
        Me.GroupBoxLog.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxLog.Size = New System.Drawing.Size(461, 51)
        Me.GroupBoxLog.TabIndex = 4
        Me.GroupBoxLog.TabStop = False
        Me.GroupBoxLog.Text = "Log"
        '
        'LabelMaxLogSize
        '
        Me.LabelMaxLogSize.AutoSize = True
        Me.LabelMaxLogSize.Location = New System.Drawing.Point(14, 21)
        Me.LabelMaxLogSize.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelMaxLogSize.Name = "LabelMaxLogSize"
        Me.LabelMaxLogSize.Size = New System.Drawing.Size(107, 15)
        Me.LabelMaxLogSize.TabIndex = 0
        Me.LabelMaxLogSize.Text = "&Maximum Log Size"
        '
        'NumericUpDownMaxLogSize
        '
        Me.NumericUpDownMaxLogSize.Location = New System.Drawing.Point(134, 17)
        Me.NumericUpDownMaxLogSize.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDownMaxLogSize.Maximum = New Decimal(New Integer() {500000, 0, 0, 0})
        Me.NumericUpDownMaxLogSize.Minimum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDownMaxLogSize.Name = "NumericUpDownMaxLogSize"
        Me.NumericUpDownMaxLogSize.Size = New System.Drawing.Size(81, 23)
        Me.NumericUpDownMaxLogSize.TabIndex = 1
        Me.NumericUpDownMaxLogSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownMaxLogSize.ThousandsSeparator = True
        Me.NumericUpDownMaxLogSize.Value = New Decimal(New Integer() {10000, 0, 0, 0})
        '
        'ButtonClearLog
        '
        Me.ButtonClearLog.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonClearLog.Location = New System.Drawing.Point(388, 16)
        Me.ButtonClearLog.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonClearLog.Name = "ButtonClearLog"
        Me.ButtonClearLog.Size = New System.Drawing.Size(60, 25)
        Me.ButtonClearLog.TabIndex = 3
        Me.ButtonClearLog.Text = "&Clear"
        Me.ButtonClearLog.UseVisualStyleBackColor = True
        '
        'ButtonViewLog
        '
        Me.ButtonViewLog.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonViewLog.Location = New System.Drawing.Point(312, 16)
        Me.ButtonViewLog.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonViewLog.Name = "ButtonViewLog"
        Me.ButtonViewLog.Size = New System.Drawing.Size(60, 25)
        Me.ButtonViewLog.TabIndex = 2
        Me.ButtonViewLog.Text = "Vie&w"
        Me.ButtonViewLog.UseVisualStyleBackColor = True
        '
        'ButtonViewOptionsReadMe
        '
        Me.ButtonViewOptionsReadMe.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonViewOptionsReadMe.Location = New System.Drawing.Point(18, 492)
        Me.ButtonViewOptionsReadMe.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonViewOptionsReadMe.Name = "ButtonViewOptionsReadMe"
        Me.ButtonViewOptionsReadMe.Size = New System.Drawing.Size(143, 25)
        Me.ButtonViewOptionsReadMe.TabIndex = 7
        Me.ButtonViewOptionsReadMe.Text = "View O&ptions ReadMe"
        Me.ButtonViewOptionsReadMe.UseVisualStyleBackColor = True
        '
        'OptionsDialog
        '
        Me.AcceptButton = Me.ButtonOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(498, 527)
        Me.Controls.Add(Me.ButtonViewOptionsReadMe)
        Me.Controls.Add(Me.GroupBoxLog)
        Me.Controls.Add(Me.GroupBoxTemperature)
        Me.Controls.Add(Me.GroupBoxTime)
        Me.Controls.Add(Me.ButtonRegister)
        Me.Controls.Add(Me.GroupBoxOtherOptions)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.GroupBoxOverlap)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "OptionsDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Options"
        Me.GroupBoxOverlap.ResumeLayout(False)
        Me.GroupBoxOverlap.PerformLayout()
        CType(Me.NumericUpDownOverlapCutOver, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownShortOverlap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownLongOverlap, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxOtherOptions.ResumeLayout(False)
        Me.GroupBoxOtherOptions.PerformLayout()
        Me.GroupBoxTime.ResumeLayout(False)
        Me.GroupBoxTime.PerformLayout()
        Me.GroupBoxTemperature.ResumeLayout(False)
        Me.GroupBoxTemperature.PerformLayout()
        Me.GroupBoxLog.ResumeLayout(False)
        Me.GroupBoxLog.PerformLayout()
        CType(Me.NumericUpDownMaxLogSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBoxOverlap As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDownOverlapCutOver As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelOverlapCutOver As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownShortOverlap As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelShortOverlap As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownLongOverlap As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelLongOverlap As System.Windows.Forms.Label
    Friend WithEvents LabelOverlapCutOverDesc As System.Windows.Forms.Label
    Friend WithEvents LabelShortOverlapDesc As System.Windows.Forms.Label
    Friend WithEvents LabelLongOverlapDesc As System.Windows.Forms.Label
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents GroupBoxOtherOptions As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxFlashCartEndIndicator As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDisplayCartEndIndicator As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxShowTenths As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxAutoEject As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonRegister As System.Windows.Forms.Button
    Friend WithEvents GroupBoxTime As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxTemperature As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxEnableTimeAnnouncements As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxEnableTemperatureAnnouncements As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton24HourTime As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12HourTime As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonCelsius As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonFahrenheit As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBoxLog As System.Windows.Forms.GroupBox
    Friend WithEvents LabelMaxLogSize As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownMaxLogSize As System.Windows.Forms.NumericUpDown
    Friend WithEvents ButtonClearLog As System.Windows.Forms.Button
    Friend WithEvents ButtonViewLog As System.Windows.Forms.Button
    Friend WithEvents CheckBoxIdiotProof As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxHideVolumeControls As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxWarnLoadDisabledChecks As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxEnableRDSSupport As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonViewOptionsReadMe As System.Windows.Forms.Button
End Class
