' Lets the user edit playback, display, announcement, logging and registration options, holding
' most edits until they are confirmed. Fields are seeded from the matching g_ globals when the
' form is built, Load copies the globals into the controls, and the change handlers copy control
' values back into those fields; a few checkboxes write their globals straight away instead. The
' OK handler commits the fields to the globals and pushes side effects onto MainForm, such as
' timers, labels, panels and weather loading. The _Initialized flag, set only at the end of Load,
' keeps the checkbox and radio handlers from acting on the changes Load makes while filling the
' controls.
Imports QuasaZo.Support
Public Class OptionsDialog

    ''' <summary>
    ''' Working copies of the settings that ButtonOK_Click commits. Each is read from its global
    ''' when the instance is constructed, so Cancel leaves these globals unchanged.
    ''' </summary>
    Private _TempLongOverlap As Long = g_LongOverlap
    Private _TempShortOverlap As Long = g_ShortOverlap
    Private _TempOverlapCutOver As Integer = g_OverlapCutOver
    Private _TempDisplayCartEndIndicator As Boolean = g_DisplayCartEndIndicator
    Private _TempFlashCartEndIndicator As Boolean = g_FlashCartEndIndicator
    Private _TempShowTenths As Boolean = g_ShowTenths
    Private _TempAutoEject As Boolean = g_AutoEject
    Private _TempAnnounceTime As Boolean = g_AnnounceTime
    Private _TempAnnounceTemperature As Boolean = g_AnnounceTemperature
    Private _TempUse24HourTime As Boolean = g_Use24HourTime
    Private _TempCelsiusTemperature As Boolean = g_CelsiusTemperature
    Private _TempMaximumLogSize As Long = g_MaximumLogSize

    ''' <summary>
    ''' False until Load has filled every control. The checkbox and radio handlers do nothing while
    ''' it is False, so setting Checked during Load does not count as a user edit.
    ''' </summary>
    Private _Initialized As Boolean

#Region "Form Load"
    ''' <summary>
    ''' Assigning NumericUpDown.Value raises ArgumentOutOfRangeException when the global lies
    ''' outside the control's Minimum to Maximum range, so the designer ranges must cover every
    ''' value the globals can hold. These assignments also raise ValueChanged, and because those
    ''' handlers have no _Initialized check, they just copy the same value into the working fields.
    ''' </summary>
    Private Sub OptionsDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.NumericUpDownLongOverlap.Value = g_LongOverlap
        Me.NumericUpDownShortOverlap.Value = g_ShortOverlap
        Me.NumericUpDownOverlapCutOver.Value = g_OverlapCutOver
        Me.NumericUpDownMaxLogSize.Value = g_MaximumLogSize
        Me.CheckBoxDisplayCartEndIndicator.Checked = g_DisplayCartEndIndicator
        Me.CheckBoxFlashCartEndIndicator.Checked = g_FlashCartEndIndicator
        Me.CheckBoxShowTenths.Checked = g_ShowTenths
        Me.CheckBoxAutoEject.Checked = g_AutoEject
        Me.CheckBoxEnableTemperatureAnnouncements.Checked = g_AnnounceTemperature
        Me.CheckBoxEnableTimeAnnouncements.Checked = g_AnnounceTime
        Me.CheckBoxIdiotProof.Checked = g_IdiotProof
        ' CheckBoxHideVolumeControls is bound to g_DisplayAlbumArt, and ButtonOK_Click uses that
        ' flag to hide the volume panels and show the album art panels.
        Me.CheckBoxHideVolumeControls.Checked = g_DisplayAlbumArt
        Me.CheckBoxWarnLoadDisabledChecks.Checked = g_WarnOnLoadDisabledChecks
        Me.CheckBoxEnableRDSSupport.Checked = g_RdsSupported

        ' When a check type is disabled, its checkbox still shows the stored value but cannot be
        ' changed, so the matching working field keeps its seeded value.
        If g_TimeChecksDisabled Then Me.CheckBoxEnableTimeAnnouncements.Enabled = False
        If g_TemperatureChecksDisabled Then Me.CheckBoxEnableTemperatureAnnouncements.Enabled = False
        ' Checking one radio button of a group clears the other. With _Initialized still False the
        ' radio handlers ignore this, and the working fields keep the values seeded from the
        ' globals.
        If g_Use24HourTime Then
            Me.RadioButton24HourTime.Checked = True
        Else
            Me.RadioButton12HourTime.Checked = True
        End If
        If g_CelsiusTemperature Then
            Me.RadioButtonCelsius.Checked = True
        Else
            Me.RadioButtonFahrenheit.Checked = True
        End If

        ' The register button is only ever made visible here; when the program is registered, its
        ' visibility stays as the designer set it.
        If Not g_Registered Then Me.ButtonRegister.Visible = True
        ' Set last so that every change event raised above is ignored by the guarded handlers.
        _Initialized = True
    End Sub
#End Region

#Region "Overlap Controls"
    ''' <summary>
    ''' Converts the Decimal value to Long for the working field. There is no guard, so this also
    ''' runs during Load.
    ''' </summary>
    Private Sub NumericUpDownLongOverlap_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownLongOverlap.ValueChanged
        _TempLongOverlap = Convert.ToInt64(Me.NumericUpDownLongOverlap.Value)
    End Sub

    Private Sub NumericUpDownShortOverlap_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownShortOverlap.ValueChanged
        _TempShortOverlap = Convert.ToInt64(Me.NumericUpDownShortOverlap.Value)
    End Sub

    Private Sub NumericUpDownOverlapCutOver_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownOverlapCutOver.ValueChanged
        _TempOverlapCutOver = Convert.ToInt32(Me.NumericUpDownOverlapCutOver.Value)
    End Sub
#End Region

#Region "Log Controls"
    Private Sub NumericUpDownMaxLogSize_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownMaxLogSize.ValueChanged
        _TempMaximumLogSize = Convert.ToInt64(NumericUpDownMaxLogSize.Value)
    End Sub
#End Region

#Region "Options"
    ''' <summary>
    ''' Mirrors the checkbox into the working field only after Load; the two branches together
    ''' amount to copying Checked when _Initialized is True. The handlers below follow the same
    ''' pattern.
    ''' </summary>
    Private Sub CheckBoxDisplayCartEndIndicaator_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxDisplayCartEndIndicator.CheckedChanged
        If Me.CheckBoxDisplayCartEndIndicator.Checked And _Initialized Then
            _TempDisplayCartEndIndicator = True
        ElseIf Not Me.CheckBoxDisplayCartEndIndicator.Checked And _Initialized Then
            _TempDisplayCartEndIndicator = False
        End If
    End Sub
    Private Sub CheckBoxFlashCartEndIndicator_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxFlashCartEndIndicator.CheckedChanged
        If Me.CheckBoxFlashCartEndIndicator.Checked And _Initialized Then
            _TempFlashCartEndIndicator = True
        ElseIf Not Me.CheckBoxFlashCartEndIndicator.Checked And _Initialized Then
            _TempFlashCartEndIndicator = False
        End If
    End Sub
    Private Sub CheckBoxShowTenths_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxShowTenths.CheckedChanged
        If Me.CheckBoxShowTenths.Checked And _Initialized Then
            _TempShowTenths = True
        ElseIf Not Me.CheckBoxShowTenths.Checked And _Initialized Then
            _TempShowTenths = False
        End If
    End Sub
    Private Sub CheckBoxAutoEject_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAutoEject.CheckedChanged
        If Me.CheckBoxAutoEject.Checked And _Initialized Then
            _TempAutoEject = True
        ElseIf Not Me.CheckBoxAutoEject.Checked And _Initialized Then
            _TempAutoEject = False
        End If
    End Sub

    Private Sub CheckBoxEnableTimeAnnouncements_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxEnableTimeAnnouncements.CheckedChanged
        If Me.CheckBoxEnableTimeAnnouncements.Checked And _Initialized Then
            _TempAnnounceTime = True
        ElseIf Not Me.CheckBoxEnableTimeAnnouncements.Checked And _Initialized Then
            _TempAnnounceTime = False
        End If
    End Sub

    Private Sub CheckBoxEnableTemperatureAnnouncements_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxEnableTemperatureAnnouncements.CheckedChanged
        If Me.CheckBoxEnableTemperatureAnnouncements.Checked And _Initialized Then
            _TempAnnounceTemperature = True
        ElseIf Not Me.CheckBoxEnableTemperatureAnnouncements.Checked And _Initialized Then
            _TempAnnounceTemperature = False
        End If
    End Sub

    ''' <summary>
    ''' Unlike the handlers above, this one and the next two write their globals directly, so the
    ''' change stands even if the dialog is then cancelled.
    ''' </summary>
    Private Sub CheckBoxIdiotProof_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxIdiotProof.CheckedChanged
        If Me.CheckBoxIdiotProof.Checked And _Initialized Then
            g_IdiotProof = True
        ElseIf Not Me.CheckBoxIdiotProof.Checked And _Initialized Then
            g_IdiotProof = False
        End If
    End Sub

    Private Sub CheckBoxHideVolumeControls_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxHideVolumeControls.CheckedChanged
        If Me.CheckBoxHideVolumeControls.Checked And _Initialized Then
            g_DisplayAlbumArt = True
        ElseIf Not Me.CheckBoxHideVolumeControls.Checked And _Initialized Then
            g_DisplayAlbumArt = False
        End If
    End Sub
    Private Sub CheckBoxWarnLoadDisabledChecks_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxWarnLoadDisabledChecks.CheckedChanged
        If Me.CheckBoxWarnLoadDisabledChecks.Checked And _Initialized Then
            g_WarnOnLoadDisabledChecks = True
        ElseIf Not Me.CheckBoxWarnLoadDisabledChecks.Checked And _Initialized Then
            g_WarnOnLoadDisabledChecks = False
        End If
    End Sub
#End Region

#Region "Exit Controls"
    ''' <summary>
    ''' Commits the working fields to the globals. Settings with side effects are compared first, so
    ''' their MainForm updates run only on a real change. For example, changing the long overlap
    ''' from 2000 to 3000 calls SetStopTimerIntervals once, while leaving it alone skips the call.
    ''' Short overlap, cut-over and the display flag are copied unconditionally.
    ''' </summary>
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        g_ShortOverlap = _TempShortOverlap
        g_OverlapCutOver = _TempOverlapCutOver
        g_DisplayCartEndIndicator = _TempDisplayCartEndIndicator

        If g_LongOverlap <> _TempLongOverlap Then
            g_LongOverlap = _TempLongOverlap
            SetStopTimerIntervals()
        End If

        ' g_ShowTenths is assigned before SetTotalTimeFormat because that method reads the global,
        ' not the working field.
        If g_ShowTenths <> _TempShowTenths Then
            g_ShowTenths = _TempShowTenths
            SetTotalTimeFormat()
        End If

        ' EnableFlashCartEndTimer receives the new value; turning flashing off also resets the
        ' Eject button colors.
        If g_FlashCartEndIndicator <> _TempFlashCartEndIndicator Then
            g_FlashCartEndIndicator = _TempFlashCartEndIndicator
            EnableFlashCartEndTimer(g_FlashCartEndIndicator)
        End If

        ' This comparison and the similar ones below guard plain assignments with no side effect,
        ' so the result is the same as assigning directly.
        If g_AutoEject <> _TempAutoEject Then g_AutoEject = _TempAutoEject

        If g_Use24HourTime <> _TempUse24HourTime Then g_Use24HourTime = _TempUse24HourTime

        If g_CelsiusTemperature <> _TempCelsiusTemperature Then g_CelsiusTemperature = _TempCelsiusTemperature

        ' The temperature button caption is refreshed on every OK, whether or not the unit
        ' changed.
        If g_CelsiusTemperature Then
            MainForm.ButtonTemperatureAnnounce.Text = "°C"
        Else
            MainForm.ButtonTemperatureAnnounce.Text = "°F"
        End If

        ' The time announce button on MainForm is enabled or disabled to match the new setting,
        ' but only when the setting changes.
        If g_AnnounceTime <> _TempAnnounceTime Then
            g_AnnounceTime = _TempAnnounceTime
            MainForm.ButtonTimeAnnounce.Enabled = g_AnnounceTime
        End If
        ' Turning temperature announcements on loads weather data, enables the update timer and
        ' starts the check timer. Turning them off closes the weather data, disables the update
        ' timer and disables the announce button. This branch does not re-enable the button when
        ' announcements are switched on.
        If g_AnnounceTemperature <> _TempAnnounceTemperature Then
            g_AnnounceTemperature = _TempAnnounceTemperature
            If g_AnnounceTemperature Then
                LoadWeather()
                MainForm.TimerUpdateWeather.Enabled = True
                MainForm.TimerWeatherCheck.Start()
            Else
                CloseWeather()
                MainForm.TimerUpdateWeather.Enabled = False
                MainForm.ButtonTemperatureAnnounce.Enabled = False
            End If
        End If
        If g_MaximumLogSize <> _TempMaximumLogSize Then g_MaximumLogSize = _TempMaximumLogSize

        ' Each of the twelve slots shows either its volume panel or its album art panel, never
        ' both. Both are driven by g_DisplayAlbumArt, which the checkbox handler has already set.
        MainForm.PanelVolume01.Visible = Not g_DisplayAlbumArt
        MainForm.PanelVolume02.Visible = Not g_DisplayAlbumArt
        MainForm.PanelVolume03.Visible = Not g_DisplayAlbumArt
        MainForm.PanelVolume04.Visible = Not g_DisplayAlbumArt
        MainForm.PanelVolume05.Visible = Not g_DisplayAlbumArt
        MainForm.PanelVolume06.Visible = Not g_DisplayAlbumArt
        MainForm.PanelVolume07.Visible = Not g_DisplayAlbumArt
        MainForm.PanelVolume08.Visible = Not g_DisplayAlbumArt
        MainForm.PanelVolume09.Visible = Not g_DisplayAlbumArt
        MainForm.PanelVolume10.Visible = Not g_DisplayAlbumArt
        MainForm.PanelVolume11.Visible = Not g_DisplayAlbumArt
        MainForm.PanelVolume12.Visible = Not g_DisplayAlbumArt

        MainForm.PanelAlbumArt01.Visible = g_DisplayAlbumArt
        MainForm.PanelAlbumArt02.Visible = g_DisplayAlbumArt
        MainForm.PanelAlbumArt03.Visible = g_DisplayAlbumArt
        MainForm.PanelAlbumArt04.Visible = g_DisplayAlbumArt
        MainForm.PanelAlbumArt05.Visible = g_DisplayAlbumArt
        MainForm.PanelAlbumArt06.Visible = g_DisplayAlbumArt
        MainForm.PanelAlbumArt07.Visible = g_DisplayAlbumArt
        MainForm.PanelAlbumArt08.Visible = g_DisplayAlbumArt
        MainForm.PanelAlbumArt09.Visible = g_DisplayAlbumArt
        MainForm.PanelAlbumArt10.Visible = g_DisplayAlbumArt
        MainForm.PanelAlbumArt11.Visible = g_DisplayAlbumArt
        MainForm.PanelAlbumArt12.Visible = g_DisplayAlbumArt


        ' Setting DialogResult tells a ShowDialog caller that the options were accepted.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Discards the working fields. Globals already written by the direct checkbox handlers keep
    ''' their new values.
    ''' </summary>
    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

#Region "Register Button"
    ''' <summary>
    ''' The options dialog hides while the registration form is shown modally, and it is shown again
    ''' only on an OK or Yes result. With trial days left, any other result leaves this dialog
    ''' hidden and the program running.
    ''' </summary>
    Private Sub ButtonRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRegister.Click
        Me.Hide()
        Dim Result As DialogResult = RegistrationForm.ShowDialog()
        If g_TrialDaysRemaining > 0 Then 'only when in trial rather than forms save buttons
            If Result = Windows.Forms.DialogResult.OK Or Result = Windows.Forms.DialogResult.Yes Then

                If g_Registered Then MessageBox.Show("Thank you for registering " + CompanyInfo._DisplayProductTitle + "!", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)

                ' A successful registration stops the registration timer and resets the main
                ' window caption to the plain product title.
                MainForm.TimerRegistration.Enabled = False
                MainForm.Text = CompanyInfo._DisplayProductTitle

                Me.Show()
            End If
        Else
            ' With no trial days left (zero or less), the program closes unless registration
            ' succeeded. Cancel or No closes only when g_Registered is still False, OK or Yes
            ' behaves as in the trial branch, and any other result, such as Abort, closes without
            ' checking g_Registered. For example, 0 days with a Cancel result while unregistered
            ' shows the warning and closes MainForm.
            If Result = Windows.Forms.DialogResult.Cancel Or Result = Windows.Forms.DialogResult.No Then

                If Not g_Registered Then
                    MessageBox.Show("Your trial period has ended. If you purchase a registration key, you may enter it the next time you start this software." + Chr(13) + Chr(10) + CompanyInfo._DisplayProductTitle + " will now close.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    ' Set before MainForm.Close so the flag is already True when the main form's
                    ' closing logic runs.
                    g_NoExitPrompt = True
                    MainForm.Close()
                End If

            ElseIf Result = Windows.Forms.DialogResult.OK Or Result = Windows.Forms.DialogResult.Yes Then

                If g_Registered Then MessageBox.Show("Thank you for registering " + CompanyInfo._DisplayProductTitle + "!", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)

                MainForm.TimerRegistration.Enabled = False
                MainForm.Text = CompanyInfo._DisplayProductTitle

                Me.Show()
            Else

                MessageBox.Show("Your trial period has ended. If you purchase a registration key, you may enter it the next time you start this software." + Chr(13) + Chr(10) + CompanyInfo._DisplayProductTitle + " will now close.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                g_NoExitPrompt = True
                MainForm.Close()
            End If
        End If
    End Sub
#End Region

#Region "Log Files"
    Private Sub ButtonViewLog_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonViewLog.Click
        ViewLog()
    End Sub

    Private Sub ButtonClearLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClearLog.Click
        ' Only a Yes answer clears the log. The log is closed, the file at g_LogFile is deleted if
        ' present, and then the log is reopened, in that order. Deleting a file that is still held
        ' open can fail with an IOException.
        Dim Result As DialogResult = MessageBox.Show("This will clear all log entries. Are you sure?", CompanyInfo._DisplayProductTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If Result = Windows.Forms.DialogResult.Yes Then
            CloseLog()
            If IO.File.Exists(g_LogFile) Then IO.File.Delete(g_LogFile)
            OpenLog()
        End If
    End Sub
#End Region

    'Displays the OptionsReadMe file.
    Private Sub ButtonViewOptionsReadMe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonViewOptionsReadMe.Click
        ' Opens OptionsReadMe.txt through the shell's file association. The relative name is
        ' resolved against the process's current directory, not the executable's folder. Expected
        ' failures are caught, flagged in TaskError, and reported in one message after the Try
        ' block.
        Dim AdditionalInfoString As String = ""
        Dim TaskError As Boolean = False
        Try
            If IO.File.Exists("OptionsReadMe.txt") Then
                System.Diagnostics.Process.Start("OptionsReadMe.txt")
            Else
                MessageBox.Show("The ""OptionsReadMe.txt"" file could not be found. Repair or reinstall " + CompanyInfo._DisplayProductTitle + ".", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As System.IO.IOException
            AdditionalInfoString = ex.Message
            TaskError = True
        Catch ex As System.Security.SecurityException
            AdditionalInfoString = ex.Message
            TaskError = True
        Catch ex As System.NullReferenceException
            AdditionalInfoString = ex.Message
            TaskError = True
        Catch ex As System.ComponentModel.Win32Exception
            ' No program is set to open .txt files.
            AdditionalInfoString = ex.Message
            TaskError = True
        End Try
        If TaskError = True Then
            MessageBox.Show("Unable to display ""OptionsReadMe.txt"" file. Additional Information:" + Chr(13) + Chr(10) + AdditionalInfoString, CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    ''' <summary>
    ''' Only the newly checked button of the pair updates the field. The unchecking event of the
    ''' other button is ignored, so each click sets the flag once; the other three radio handlers
    ''' work the same way.
    ''' </summary>
    Private Sub RadioButton12HourTime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton12HourTime.CheckedChanged
        If _Initialized And Me.RadioButton12HourTime.Checked Then
            _TempUse24HourTime = False
        End If
    End Sub

    Private Sub RadioButton24HourTime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton24HourTime.CheckedChanged
        If _Initialized And Me.RadioButton24HourTime.Checked Then
            _TempUse24HourTime = True
        End If
    End Sub

    Private Sub RadioButtonFahrenheit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonFahrenheit.CheckedChanged
        If _Initialized And Me.RadioButtonFahrenheit.Checked Then
            _TempCelsiusTemperature = False
        End If
    End Sub

    Private Sub RadioButtonCelsius_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCelsius.CheckedChanged
        If _Initialized And Me.RadioButtonCelsius.Checked Then
            _TempCelsiusTemperature = True
        End If
    End Sub

    ''' <summary>
    ''' Reformats the total time labels of slots 1 to 12 using the current g_ShowTenths. Slots whose
    ''' g_Loaded entry is False are skipped and keep their text. For example, with only slot 3
    ''' loaded, LabelTimeTotal03 is rewritten from g_MediaPlayer(3).Duration and the other eleven
    ''' labels stay as they were.
    ''' </summary>
    Private Shared Sub SetTotalTimeFormat()
        If g_Loaded(1) Then MainForm.LabelTimeTotal01.Text = QuasaZo.Support.FormatTime(g_MediaPlayer(1).Duration, g_ShowTenths)
        If g_Loaded(2) Then MainForm.LabelTimeTotal02.Text = QuasaZo.Support.FormatTime(g_MediaPlayer(2).Duration, g_ShowTenths)
        If g_Loaded(3) Then MainForm.LabelTimeTotal03.Text = QuasaZo.Support.FormatTime(g_MediaPlayer(3).Duration, g_ShowTenths)
        If g_Loaded(4) Then MainForm.LabelTimeTotal04.Text = QuasaZo.Support.FormatTime(g_MediaPlayer(4).Duration, g_ShowTenths)
        If g_Loaded(5) Then MainForm.LabelTimeTotal05.Text = QuasaZo.Support.FormatTime(g_MediaPlayer(5).Duration, g_ShowTenths)
        If g_Loaded(6) Then MainForm.LabelTimeTotal06.Text = QuasaZo.Support.FormatTime(g_MediaPlayer(6).Duration, g_ShowTenths)
        If g_Loaded(7) Then MainForm.LabelTimeTotal07.Text = QuasaZo.Support.FormatTime(g_MediaPlayer(7).Duration, g_ShowTenths)
        If g_Loaded(8) Then MainForm.LabelTimeTotal08.Text = QuasaZo.Support.FormatTime(g_MediaPlayer(8).Duration, g_ShowTenths)
        If g_Loaded(9) Then MainForm.LabelTimeTotal09.Text = QuasaZo.Support.FormatTime(g_MediaPlayer(9).Duration, g_ShowTenths)
        If g_Loaded(10) Then MainForm.LabelTimeTotal10.Text = QuasaZo.Support.FormatTime(g_MediaPlayer(10).Duration, g_ShowTenths)
        If g_Loaded(11) Then MainForm.LabelTimeTotal11.Text = QuasaZo.Support.FormatTime(g_MediaPlayer(11).Duration, g_ShowTenths)
        If g_Loaded(12) Then MainForm.LabelTimeTotal12.Text = QuasaZo.Support.FormatTime(g_MediaPlayer(12).Duration, g_ShowTenths)
    End Sub

    ''' <summary>
    ''' Stopping TimerFlash does not change any colors by itself, so the off path restores
    ''' g_NormalButtonColor on every button captioned Eject anywhere in MainForm.
    ''' </summary>
    Private Sub EnableFlashCartEndTimer(ByVal value As Boolean)
        If value = True Then
            MainForm.TimerFlash.Enabled = True
        Else
            MainForm.TimerFlash.Enabled = False
            ResetButtonColor(MainForm, "Eject")
        End If
    End Sub
    ''' <summary>
    ''' Depth-first walk over the container and all nested controls, matching buttons whose Text
    ''' equals the text argument exactly. The HasChildren test is on container, which is always true
    ''' inside the loop, so the call recurses into every child; for a child with no controls, the
    ''' loop body never runs.
    ''' </summary>
    Private Sub ResetButtonColor(ByVal container As Control, ByVal text As String)
        For Each control As Control In container.Controls
            If TypeOf (control) Is Button Then
                If control.Text = text Then control.BackColor = g_NormalButtonColor
            End If
            If container.HasChildren Then
                ResetButtonColor(control, text)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Like the other direct handlers, this writes g_RdsSupported immediately, so Cancel does not
    ''' undo it.
    ''' </summary>
    Private Sub CheckBoxEnableRDSSupport_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxEnableRDSSupport.CheckedChanged
        If Me.CheckBoxEnableRDSSupport.Checked And _Initialized Then
            g_RdsSupported = True
        ElseIf Not Me.CheckBoxEnableRDSSupport.Checked And _Initialized Then
            g_RdsSupported = False
        End If
    End Sub
End Class
