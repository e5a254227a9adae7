Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the registration of this software, and will count down trial days is required.
    ''' </summary>
    ''' <remarks>Called by continuously cycling timer.</remarks>
    Private Sub RegistrationHandler()

        Call CheckRegistration()

        ' While any trial days remain, only the title shows the count. At zero or below, the
        ' registration dialog opens modally on every tick until registration succeeds.
        If g_TrialDaysRemaining > 0 Then
            Me.Text = _DisplayProductTitle & " (Trial Version, " & g_TrialDaysRemaining.ToString & " Days Remaining)"
        Else
            Dim RegDiagResult As DialogResult = RegistrationForm.ShowDialog()

            ' Cancel or No closes the form only when g_Registered is still false, so a key
            ' accepted inside the dialog lets the user carry on.
            If (RegDiagResult = DialogResult.Cancel Or RegDiagResult = DialogResult.No) Then

                If g_Registered = False Then
                    MessageBox.Show("Your trial period has ended. If you purchase a registration key, you may enter it the next time you start this software." & vbCrLf & _DisplayProductTitle & " will now close.", _DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    ' Set before Close so the flag is already in place while the form closes.
                    g_NoExitPrompt = True
                    Me.Close()
                End If

            ElseIf (RegDiagResult = DialogResult.OK Or RegDiagResult = DialogResult.Yes) Then

                ' OK or Yes without a registered key shows nothing here. The timer keeps running,
                ' so the dialog opens again on the next tick.
                If g_Registered = True Then

                    MessageBox.Show("Thank you for registering " & _DisplayProductTitle & "!", _DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)

                End If

            Else

                ' Any other dialog result closes the form without looking at g_Registered.
                MessageBox.Show("Your trial period has ended. If you purchase a registration key, you may enter it the next time you start this software." & vbCrLf & _DisplayProductTitle & " will now close.", _DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                g_NoExitPrompt = True
                Me.Close()

            End If

        End If

        ' The timer is turned off only once registered. Until then every tick repeats the check
        ' above.
        If g_Registered = True Then
            TimerRegistration.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Updates the registry.
    ''' </summary>
    ''' <param name="sender">Inherited from VS, ignore</param>
    ''' <param name="e">Inherited from VS, ignore</param>
    ''' <remarks>Called by continuously cycling timer.</remarks>
    Private Sub TimerUpdateWeather_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerUpdateWeather.Tick
        Call UpdateRegistry()
    End Sub

    ''' <summary>
    ''' Checks if it is possible to announce temperatures, adjusts timer and button accordingly.
    ''' </summary>
    ''' <param name="sender">Inherited from VS, ignore</param>
    ''' <param name="e">Inherited from VS, ignore</param>
    ''' <remarks></remarks>
    Private Sub TimerWeatherCheck_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerWeatherCheck.Tick
        ' The unit label is refreshed only while this timer runs. Once the button is enabled the
        ' timer stops, so later changes to g_CelsiusTemperature no longer reach the label here.
        If g_CelsiusTemperature = True Then
            ButtonTemperatureAnnounce.Text = "°C"
        Else
            ButtonTemperatureAnnounce.Text = "°F"
        End If

        If g_AnnounceTemperature = True And g_WeatherGood = True And ValidTemperatureCheckPath() = True Then
            ButtonTemperatureAnnounce.Enabled = True
            ' Stopping here means the check runs only until both flags are true and the clip folder
            ' is complete once. The button is not disabled again from this handler if either flag
            ' later turns false.
            TimerWeatherCheck.Stop()
        Else
            ButtonTemperatureAnnounce.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Loads a preset set of carts.
    ''' </summary>
    ''' <param name="sender">Inherited from VS, ignore</param>
    ''' <param name="e">Inherited from VS, ignore</param>
    ''' <remarks></remarks>
    Private Sub ButtonLoadSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoadSet.Click
        ' Decks are numbered 1 to 12, matching the indexes used for the deck arrays throughout
        ' this form.
        Dim needToAskBeforeProceeding As Boolean = False

        ' Checks to see if any decks are loaded, and then should display a warning if they are.
        For i As Integer = 1 To 12
            If g_Loaded(i) = True Then
                needToAskBeforeProceeding = True
            End If
        Next

        ' Button2 (No) is the default, so pressing Enter keeps the current decks.
        If needToAskBeforeProceeding = True Then
            Dim result As DialogResult = MessageBox.Show("Warning: all currently loaded and/or playing carts will be stopped and unloaded. Do you wish to proceed?", _DisplayProductTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

            ' Returning here leaves every deck and its time and temperature flags untouched.
            If result = DialogResult.No Then
                ' Stops procressing the load set sub.
                Exit Sub
            End If
        End If

        ' Declares objects as needed.
        Dim setFileToLoad As String = ""

        ' Creates the save sets folder if it is not found.
        If Not IO.Directory.Exists(g_UsersAppDataFolder & "\" & "Save Sets") Then
            ' The load dialog opens in this folder, so it is created first.
            IO.Directory.CreateDirectory(g_UsersAppDataFolder & "\" & "Save Sets")
        End If

        ' Configures the open file dialog.
        OpenFileDialog.FileName = ""
        OpenFileDialog.InitialDirectory = g_UsersAppDataFolder & "\" & "Save Sets"
        OpenFileDialog.Filter = g_SaveSets
        ' CheckFileExists makes the dialog refuse a name that is not an existing file.
        OpenFileDialog.CheckFileExists = True
        OpenFileDialog.Multiselect = False
        OpenFileDialog.Title = "Load Set of Saved Carts"

        ' Displays the open file dialog and loads the carts.
        If OpenFileDialog.ShowDialog = DialogResult.OK Then
            ' The eject buttons are enabled before being clicked because PerformClick raises Click
            ' only when the button can be selected, and a disabled button cannot be.
            setFileToLoad = OpenFileDialog.FileName

            ' Enables the load buttons as needed.
            ButtonEject01.Enabled = True
            ButtonEject02.Enabled = True
            ButtonEject03.Enabled = True
            ButtonEject04.Enabled = True
            ButtonEject05.Enabled = True
            ButtonEject06.Enabled = True
            ButtonEject07.Enabled = True
            ButtonEject08.Enabled = True
            ButtonEject09.Enabled = True
            ButtonEject10.Enabled = True
            ButtonEject11.Enabled = True
            ButtonEject12.Enabled = True

            ' Ejects the carts in anticipation of loading a set of them.
            ButtonEject01.PerformClick()
            ' Every deck is ejected before the file is opened, so a file that then fails to read
            ' still leaves the decks empty.
            ButtonEject02.PerformClick()
            ButtonEject03.PerformClick()
            ButtonEject04.PerformClick()
            ButtonEject05.PerformClick()
            ButtonEject06.PerformClick()
            ButtonEject07.PerformClick()
            ButtonEject08.PerformClick()
            ButtonEject09.PerformClick()
            ButtonEject10.PerformClick()
            ButtonEject11.PerformClick()
            ButtonEject12.PerformClick()

            ' Declares additional objects as needed.
            Dim readFile As IO.StreamReader = Nothing
            ' The load is logged before the file is opened, so a failed load is logged too.
            Dim fileLine As String = ""

            ' Appends the log with a log file entry.
            Call AppendLog("Loaded Cart Set: " & setFileToLoad)

            ' Checks for errors.
            Try
                ' Starts with reading the file.
                readFile = New IO.StreamReader(setFileToLoad)

                ' Loads the individual carts.
                For i As Integer = 1 To 12
                    ' A file with fewer than twelve lines fills only the first decks and the rest
                    ' stay ejected. Exit Sub inside the Try still runs the Finally block, so the
                    ' reader is closed on this path too.
                    If readFile.EndOfStream Then
                        ' Stops processing if hit the end fo the stream, meaning no additional carts to laod.
                        Exit Sub
                    End If

                    ' Line processing, including the time check instructions, and path editing.
                    fileLine = readFile.ReadLine.Trim
                    ' A clip stored in the currently loaded Time 12, Time 24, Celsius or
                    ' Fahrenheit folder becomes a marker, so the deck loads as a time or
                    ' temperature check rather than as that one file. The folder test is an exact
                    ' string comparison with the stored names.
                    If IO.File.Exists(fileLine) Then
                        If IO.Path.GetDirectoryName(fileLine) = _Time12 Or IO.Path.GetDirectoryName(fileLine) = _Time24 Then
                            fileLine = "TimeCheck"
                        ElseIf IO.Path.GetDirectoryName(fileLine) = _Celsius Or IO.Path.GetDirectoryName(fileLine) = _Fahrenheit Then
                            fileLine = "TemperatureCheck"
                        End If
                    End If

                    ' Loading the carts (and temperature checks) as needed.
                    If fileLine = "TimeCheck" Or fileLine = "TemperatureCheck" Or IO.File.Exists(fileLine) Then
                        ' Lines reading exactly TimeCheck or TemperatureCheck load as markers with
                        ' no file behind them. Any other line that names a missing file, including
                        ' a blank line, is skipped and its deck stays empty.
                        Select Case i
                            Case 1
                                Call LoadCart01(fileLine)
                            Case 2
                                Call LoadCart02(fileLine)
                            Case 3
                                Call LoadCart03(fileLine)
                            Case 4
                                Call LoadCart04(fileLine)
                            Case 5
                                Call LoadCart05(fileLine)
                            Case 6
                                Call LoadCart06(fileLine)
                            Case 7
                                Call LoadCart07(fileLine)
                            Case 8
                                Call LoadCart08(fileLine)
                            Case 9
                                Call LoadCart09(fileLine)
                            Case 10
                                Call LoadCart10(fileLine)
                            Case 11
                                Call LoadCart11(fileLine)
                            Case 12
                                Call LoadCart12(fileLine)
                        End Select
                    End If

                    ' Enables the time and temperature checks as needed.
                    If fileLine = "TimeCheck" Then
                        ' The flags are written for every line read, so a skipped deck ends with
                        ' both false, and a deck never holds both at once.
                        g_TimeCheck(i) = True
                        g_TemperatureCheck(i) = False
                    ElseIf fileLine = "TemperatureCheck" Then
                        g_TimeCheck(i) = False
                        g_TemperatureCheck(i) = True
                    Else
                        g_TimeCheck(i) = False
                        g_TemperatureCheck(i) = False
                    End If
                Next
            Catch ex As Exception
                ' Decks loaded before the error keep their carts. The decks after it stay ejected,
                ' and their time and temperature flags are not written.
                MessageBox.Show("An error occurred loading the set of saved carts: " & ex.Message, _DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)

            Finally
                ' The reader is Nothing when the constructor threw, so only an opened file is
                ' closed.
                If Not (readFile Is Nothing) Then
                    readFile.Close()
                End If

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Saves preset set of carts.
    ''' </summary>
    ''' <param name="sender">Inherited from VS, ignore</param>
    ''' <param name="e">Inherited from VS, ignore</param>
    ''' <remarks></remarks>
    Private Sub ButtonSaveSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSaveSet.Click
        ' Creates the save sets folder if it is not found.
        If Not IO.Directory.Exists(g_UsersAppDataFolder & "\" & "Save Sets") Then
            IO.Directory.CreateDirectory(g_UsersAppDataFolder & "\" & "Save Sets")
        End If

        ' Declares objects as needed.
        Dim setFileToSave As String = ""
        ' Saving uses the same folder and extension as loading, so saved sets show up in the load
        ' dialog.
        SaveFileDialog.InitialDirectory = g_UsersAppDataFolder & "\" & "Save Sets"
        SaveFileDialog.Filter = g_SaveSets
        SaveFileDialog.Title = "Save Current Set of Carts"

        ' Saves the set of carts if the dialog is completed succesfully.
        If SaveFileDialog.ShowDialog = DialogResult.OK Then
            ' The save is logged before the file is opened, so a failed save is logged as well.
            setFileToSave = SaveFileDialog.FileName

            ' Declares additional objects as needed.
            Dim fileWriter As IO.StreamWriter = Nothing

            ' Appends the log with a log file entry.
            Call AppendLog("Saved Cart Set: " & setFileToSave)

            ' Checks for errors.
            Try
                ' False overwrites any existing file instead of appending, so the set holds only
                ' the twelve lines written now.
                fileWriter = New IO.StreamWriter(setFileToSave, False)
                For i As Integer = 1 To 12
                    ' One line per deck in deck order, even for an empty deck, so each line's
                    ' position still maps to its deck on load.
                    fileWriter.WriteLine(g_SoundFile(i))
                Next
            Catch ex As Exception
                ' Lines written before an error are flushed when the writer is closed in Finally,
                ' which can leave a partial set file.
                MessageBox.Show("An error occurred saving the current set of carts: " & ex.Message, _DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)

            Finally
                If Not (fileWriter Is Nothing) Then
                    fileWriter.Close()
                End If

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Displays the about dialog.
    ''' </summary>
    ''' <param name="sender">Inherited from VS, ignore</param>
    ''' <param name="e">Inherited from VS, ignore</param>
    ''' <remarks></remarks>
    Private Sub ButtonAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAbout.Click
        AboutDialog.ShowDialog()
    End Sub

    ''' <summary>
    ''' Displays the options dialog.
    ''' </summary>
    ''' <param name="sender">Inherited from VS, ignore</param>
    ''' <param name="e">Inherited from VS, ignore</param>
    ''' <remarks></remarks>
    Private Sub ButtonOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOptions.Click
        OptionsDialog.ShowDialog()
    End Sub

    ''' <summary>
    ''' Changes the deck configuration.
    ''' </summary>
    ''' <param name="sender">Inherited from VS, ignore</param>
    ''' <param name="e">Inherited from VS, ignore</param>
    ''' <remarks></remarks>
    Private Sub ButtonDecks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDecks.Click
        ' Any text other than 12 or 6 leaves the deck layout unchanged.
        If ButtonDecks.Text = "12" Then
            Call SetDeckSize(True)
        ElseIf ButtonDecks.Text = "6" Then
            Call SetDeckSize(False)
        End If
    End Sub

    ''' <summary>
    ''' Ejects all decks with a confirmation.
    ''' </summary>
    ''' <param name="sender">Inherited from VS, ignore</param>
    ''' <param name="e">Inherited from VS, ignore</param>
    ''' <remarks></remarks>
    Private Sub ButtonEjectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEjectAll.Click

        ' Asks for confirmation.
        Dim result As DialogResult = MessageBox.Show("Are you sure you want to eject all decks?", _DisplayProductTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

        ' Button2 (No) is the default, so nothing is ejected unless Yes is chosen. As in loading a
        ' set, the eject buttons are enabled first so that PerformClick has an effect.
        If result = DialogResult.Yes Then
            ' Enables the load buttons as needed.
            ButtonEject01.Enabled = True
            ButtonEject02.Enabled = True
            ButtonEject03.Enabled = True
            ButtonEject04.Enabled = True
            ButtonEject05.Enabled = True
            ButtonEject06.Enabled = True
            ButtonEject07.Enabled = True
            ButtonEject08.Enabled = True
            ButtonEject09.Enabled = True
            ButtonEject10.Enabled = True
            ButtonEject11.Enabled = True
            ButtonEject12.Enabled = True

            ' Ejects the carts as needed.
            ButtonEject01.PerformClick()
            ButtonEject02.PerformClick()
            ButtonEject03.PerformClick()
            ButtonEject04.PerformClick()
            ButtonEject05.PerformClick()
            ButtonEject06.PerformClick()
            ButtonEject07.PerformClick()
            ButtonEject08.PerformClick()
            ButtonEject09.PerformClick()
            ButtonEject10.PerformClick()
            ButtonEject11.PerformClick()
            ButtonEject12.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Announces the time.
    ''' </summary>
    ''' <param name="sender">Inherited from VS, ignore</param>
    ''' <param name="e">Inherited from VS, ignore</param>
    ''' <remarks></remarks>
    Private Sub ButtonTimeAnnounce_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTimeAnnounce.Click
        ' Disables the button.
        ButtonTimeAnnounce.Enabled = False

        ' Stops and closes the media player assigned to this function if it is currently in use.
        g_MediaPlayerTime.Stop()
        ' Stop and Close run before the File.Exists test, so any clip still open on this player is
        ' released even when no announcement follows.
        g_MediaPlayerTime.Close()

        ' Plays the sound file.
        If IO.File.Exists(ReturnTimeCheckPath) Then
            ' The button was disabled above, so this handler cannot be started again through the
            ' button while the loop below runs.
            g_MediaPlayerTime.Open(ReturnTimeCheckPath)

            Application.DoEvents()

            g_MediaPlayerTime.Play()
            ' This loop keeps the form responsive by pumping messages, but the handler does not
            ' return until the position reaches the duration. Other clicks and timer ticks run
            ' inside this loop in the meantime.
            While g_MediaPlayerTime.Duration > g_MediaPlayerTime.CurrentPosition
                Application.DoEvents()
            End While

            ' Cleans up after itself.
            g_MediaPlayerTime.Stop()
            ' The player is released after each announcement, so the next press opens the file
            ' afresh.
            g_MediaPlayerTime.Close()

        End If

        ' Enables the button.
        ButtonTimeAnnounce.Enabled = True
    End Sub

    ''' <summary>
    ''' Announces the temperature.
    ''' </summary>
    ''' <param name="sender">Inherited from VS, ignore</param>
    ''' <param name="e">Inherited from VS, ignore</param>
    ''' <remarks></remarks>
    Private Sub ButtonTemperatureAnnounce_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTemperatureAnnounce.Click
        ' Disables the button.
        ButtonTemperatureAnnounce.Enabled = False

        ' Stops and closes the media player assigned to this function if it is currently in use.
        g_MediaPlayerTemperature.Stop()
        ' Same sequence as the time announcement: any open clip on this player is released before
        ' the file test.
        g_MediaPlayerTemperature.Close()

        ' Plays the sound file.
        If IO.File.Exists(ReturnTemperatureCheckPath) Then
            g_MediaPlayerTemperature.Open(ReturnTemperatureCheckPath)

            Application.DoEvents()

            g_MediaPlayerTemperature.Play()
            ' As with the time announcement, the handler stays in this loop, pumping messages,
            ' until the position reaches the duration.
            While g_MediaPlayerTemperature.Duration > g_MediaPlayerTemperature.CurrentPosition
                Application.DoEvents()
            End While

            ' Cleans up after itself.
            g_MediaPlayerTemperature.Stop()
            ' Released after each announcement, so the next press opens the file afresh.
            g_MediaPlayerTemperature.Close()

        End If

        ' Enables the button.
        ButtonTemperatureAnnounce.Enabled = True
    End Sub

    ''' <summary>
    ''' Changes from the volume settings to album art.
    ''' </summary>
    ''' <param name="sender">Inherited from VS, ignore</param>
    ''' <param name="e">Inherited from VS, ignore</param>
    ''' <remarks></remarks>
    Private Sub PictureBoxAlbumArtIndicator01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxAlbumArtIndicator01.Click
        ' Both panels are switched together, so exactly one of the deck's two panels shows at a
        ' time.
        PanelVolume01.Visible = False
        PanelAlbumArt01.Visible = True
    End Sub

    ''' <summary>
    ''' Changes from the volume settings to album art.
    ''' </summary>
    ''' <param name="sender">Inherited from VS, ignore</param>
    ''' <param name="e">Inherited from VS, ignore</param>
    ''' <remarks></remarks>
    Private Sub PictureBoxAlbumArtIndicator02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxAlbumArtIndicator02.Click
        PanelVolume02.Visible = False
        PanelAlbumArt02.Visible = True
    End Sub

    ''' <summary>
    ''' Changes from the volume settings to album art.
    ''' </summary>
    ''' <param name="sender">Inherited from VS, ignore</param>
    ''' <param name="e">Inherited from VS, ignore</param>
    ''' <remarks></remarks>
    Private Sub PictureBoxAlbumArtIndicator03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxAlbumArtIndicator03.Click
        PanelVolume03.Visible = False
        PanelAlbumArt03.Visible = True
    End Sub

    ''' <summary>
    ''' Changes from the volume settings to album art.
    ''' </summary>
    ''' <param name="sender">Inherited from VS, ignore</param>
    ''' <param name="e">Inherited from VS, ignore</param>
    ''' <remarks></remarks>
    Private Sub PictureBoxAlbumArtIndicator04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxAlbumArtIndicator04.Click
        PanelVolume04.Visible = False
        PanelAlbumArt04.Visible = True
    End Sub

    ''' <summary>
    ''' Changes from the volume settings to album art.
    ''' </summary>
    ''' <param name="sender">Inherited from VS, ignore</param>
    ''' <param name="e">Inherited from VS, ignore</param>
    ''' <remarks></remarks>
    Private Sub PictureBoxAlbumArtIndicator05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxAlbumArtIndicator05.Click
        PanelVolume05.Visible = False
        PanelAlbumArt05.Visible = True
    End Sub

    ''' <summary>
    ''' Changes from the volume settings to album art.
    ''' </summary>
    ''' <param name="sender">Inherited from VS, ignore</param>
    ''' <param name="e">Inherited from VS, ignore</param>
    ''' <remarks></remarks>
    Private Sub PictureBoxAlbumArtIndicator06_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxAlbumArtIndicator06.Click
        PanelVolume06.Visible = False
        PanelAlbumArt06.Visible = True
    End Sub

    ''' <summary>
    ''' Changes from the volume settings to album art.
    ''' </summary>
    ''' <param name="sender">Inherited from VS, ignore</param>
    ''' <param name="e">Inherited from VS, ignore</param>
    ''' <remarks></remarks>
    Private Sub PictureBoxAlbumArtIndicator07_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxAlbumArtIndicator07.Click
        PanelVolume07.Visible = False
        PanelAlbumArt07.Visible = True
    End Sub

    ''' <summary>
    ''' Changes from the volume settings to album art.
    ''' </summary>
    ''' <param name="sender">Inherited from VS, ignore</param>
    ''' <param name="e">Inherited from VS, ignore</param>
    ''' <remarks></remarks>
    Private Sub PictureBoxAlbumArtIndicator08_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxAlbumArtIndicator08.Click
        PanelVolume08.Visible = False
        PanelAlbumArt08.Visible = True
    End Sub

    ''' <summary>
    ''' Changes from the volume settings to album art.
    ''' </summary>
    ''' <param name="sender">Inherited from VS, ignore</param>
    ''' <param name="e">Inherited from VS, ignore</param>
    ''' <remarks></remarks>
    Private Sub PictureBoxAlbumArtIndicator09_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxAlbumArtIndicator09.Click
        PanelVolume09.Visible = False
        PanelAlbumArt09.Visible = True
    End Sub

    ''' <summary>
    ''' Changes from the volume settings to album art.
    ''' </summary>
    ''' <param name="sender">Inherited from VS, ignore</param>
    ''' <param name="e">Inherited from VS, ignore</param>
    ''' <remarks></remarks>
    Private Sub PictureBoxAlbumArtIndicator10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxAlbumArtIndicator10.Click
        PanelVolume10.Visible = False
        PanelAlbumArt10.Visible = True
    End Sub

    ''' <summary>
    ''' Changes from the volume settings to album art.
    ''' </summary>
    ''' <param name="sender">Inherited from VS, ignore</param>
    ''' <param name="e">Inherited from VS, ignore</param>
    ''' <remarks></remarks>
    Private Sub PictureBoxAlbumArtIndicator11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxAlbumArtIndicator11.Click
        PanelVolume11.Visible = False
        PanelAlbumArt11.Visible = True
    End Sub

    ''' <summary>
    ''' Changes from the volume settings to album art.
    ''' </summary>
    ''' <param name="sender">Inherited from VS, ignore</param>
    ''' <param name="e">Inherited from VS, ignore</param>
    ''' <remarks></remarks>
    Private Sub PictureBoxAlbumArtIndicator12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxAlbumArtIndicator12.Click
        PanelVolume12.Visible = False
        PanelAlbumArt12.Visible = True
    End Sub

    ''' <summary>
    ''' Changes from the album art to volume settings.
    ''' </summary>
    ''' <param name="sender">Inherited from VS, ignore</param>
    ''' <param name="e">Inherited from VS, ignore</param>
    ''' <remarks></remarks>
    Private Sub PictureBoxAlbumArt01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxAlbumArt01.Click
        ' The reverse switch, which keeps exactly one of the deck's two panels visible.
        PanelVolume01.Visible = True
        PanelAlbumArt01.Visible = False
    End Sub

    ''' <summary>
    ''' Changes from the album art to volume settings.
    ''' </summary>
    ''' <param name="sender">Inherited from VS, ignore</param>
    ''' <param name="e">Inherited from VS, ignore</param>
    ''' <remarks></remarks>
    Private Sub PictureBoxAlbumArt02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxAlbumArt02.Click
        PanelVolume02.Visible = True
        PanelAlbumArt02.Visible = False
    End Sub

    ''' <summary>
    ''' Changes from the album art to volume settings.
    ''' </summary>
    ''' <param name="sender">Inherited from VS, ignore</param>
    ''' <param name="e">Inherited from VS, ignore</param>
    ''' <remarks></remarks>
    Private Sub PictureBoxAlbumArt03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxAlbumArt03.Click
        PanelVolume03.Visible = True
        PanelAlbumArt03.Visible = False
    End Sub

    ''' <summary>
    ''' Changes from the album art to volume settings.
    ''' </summary>
    ''' <param name="sender">Inherited from VS, ignore</param>
    ''' <param name="e">Inherited from VS, ignore</param>
    ''' <remarks></remarks>
    Private Sub PictureBoxAlbumArt04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxAlbumArt04.Click
        PanelVolume04.Visible = True
        PanelAlbumArt04.Visible = False
    End Sub

    ''' <summary>
    ''' Changes from the album art to volume settings.
    ''' </summary>
    ''' <param name="sender">Inherited from VS, ignore</param>
    ''' <param name="e">Inherited from VS, ignore</param>
    ''' <remarks></remarks>
    Private Sub PictureBoxAlbumArt05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxAlbumArt05.Click
        PanelVolume05.Visible = True
        PanelAlbumArt05.Visible = False
    End Sub

    ''' <summary>
    ''' Changes from the album art to volume settings.
    ''' </summary>
    ''' <param name="sender">Inherited from VS, ignore</param>
    ''' <param name="e">Inherited from VS, ignore</param>
    ''' <remarks></remarks>
    Private Sub PictureBoxAlbumArt06_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxAlbumArt06.Click
        PanelVolume06.Visible = True
        PanelAlbumArt06.Visible = False
    End Sub

    ''' <summary>
    ''' Changes from the album art to volume settings.
    ''' </summary>
    ''' <param name="sender">Inherited from VS, ignore</param>
    ''' <param name="e">Inherited from VS, ignore</param>
    ''' <remarks></remarks>
    Private Sub PictureBoxAlbumArt07_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxAlbumArt07.Click
        PanelVolume07.Visible = True
        PanelAlbumArt07.Visible = False
    End Sub

    ''' <summary>
    ''' Changes from the album art to volume settings.
    ''' </summary>
    ''' <param name="sender">Inherited from VS, ignore</param>
    ''' <param name="e">Inherited from VS, ignore</param>
    ''' <remarks></remarks>
    Private Sub PictureBoxAlbumArt08_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxAlbumArt08.Click
        PanelVolume08.Visible = True
        PanelAlbumArt08.Visible = False
    End Sub

    ''' <summary>
    ''' Changes from the album art to volume settings.
    ''' </summary>
    ''' <param name="sender">Inherited from VS, ignore</param>
    ''' <param name="e">Inherited from VS, ignore</param>
    ''' <remarks></remarks>
    Private Sub PictureBoxAlbumArt09_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxAlbumArt09.Click
        PanelVolume09.Visible = True
        PanelAlbumArt09.Visible = False
    End Sub

    ''' <summary>
    ''' Changes from the album art to volume settings.
    ''' </summary>
    ''' <param name="sender">Inherited from VS, ignore</param>
    ''' <param name="e">Inherited from VS, ignore</param>
    ''' <remarks></remarks>
    Private Sub PictureBoxAlbumArt10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxAlbumArt10.Click
        PanelVolume10.Visible = True
        PanelAlbumArt10.Visible = False
    End Sub

    ''' <summary>
    ''' Changes from the album art to volume settings.
    ''' </summary>
    ''' <param name="sender">Inherited from VS, ignore</param>
    ''' <param name="e">Inherited from VS, ignore</param>
    ''' <remarks></remarks>
    Private Sub PictureBoxAlbumArt11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxAlbumArt11.Click
        PanelVolume11.Visible = True
        PanelAlbumArt11.Visible = False
    End Sub

    ''' <summary>
    ''' Changes from the album art to volume settings.
    ''' </summary>
    ''' <param name="sender">Inherited from VS, ignore</param>
    ''' <param name="e">Inherited from VS, ignore</param>
    ''' <remarks></remarks>
    Private Sub PictureBoxAlbumArt12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxAlbumArt12.Click
        PanelVolume12.Visible = True
        PanelAlbumArt12.Visible = False
    End Sub

End Class
