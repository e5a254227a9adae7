' Applies saved appearance and state settings to the twelve player decks and provides the
' deck-level helpers the rest of the form calls. Deck-specific helpers take a deck number from 1
' to 12 and map it to that deck's controls, and numbers outside that range change nothing. File
' checks set the shared g_Audio.FileName as a side effect, and album art is read through the
' shared g_Genie analyzer. The time and temperature path builders each pair with a validator that
' picks the same subfolder from the same flags, so ApplySettings can enable an announce button
' only when its whole folder is present.
Imports MediaPlayer
Imports System.Drawing.Drawing2D
Imports System.Runtime.InteropServices
Imports System.IO.Ports

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form


#Region "MainForm Methods"

    ''' <summary>
    ''' Pushes the global settings onto every deck's controls, starts the timers, and decides
    ''' whether the announce buttons can be used. g_Initializing stays True for the whole run and is
    ''' cleared only on the last line, so anything that checks it sees the form as still
    ''' initializing while these values are applied.
    ''' </summary>
    Private Sub ApplySettings()

        'Stops On Form Load Event from running settings twice on first application run.
        g_Initializing = True

        ' On the first run the flag is cleared and saved straight away, so the settings store
        ' already holds the cleared flag before any deck is configured.
        If g_FirstRun = True Then
            g_FirstRun = False
            My.Settings.Save()
        End If

        'Set Deck Background Colors

        PanelPlayer01.BackColor = g_DeckColor
        ' The remaining eleven decks get the same color. Each block in this method repeats one
        ' assignment for decks 01 to 12, so a new deck needs a line in every block.
        PanelPlayer02.BackColor = g_DeckColor
        PanelPlayer03.BackColor = g_DeckColor
        PanelPlayer04.BackColor = g_DeckColor
        PanelPlayer05.BackColor = g_DeckColor
        PanelPlayer06.BackColor = g_DeckColor
        PanelPlayer07.BackColor = g_DeckColor
        PanelPlayer08.BackColor = g_DeckColor
        PanelPlayer09.BackColor = g_DeckColor
        PanelPlayer10.BackColor = g_DeckColor
        PanelPlayer11.BackColor = g_DeckColor
        PanelPlayer12.BackColor = g_DeckColor

        PanelVolume01.BackColor = g_DeckColor
        PanelVolume02.BackColor = g_DeckColor
        PanelVolume03.BackColor = g_DeckColor
        PanelVolume04.BackColor = g_DeckColor
        PanelVolume05.BackColor = g_DeckColor
        PanelVolume06.BackColor = g_DeckColor
        PanelVolume07.BackColor = g_DeckColor
        PanelVolume08.BackColor = g_DeckColor
        PanelVolume09.BackColor = g_DeckColor
        PanelVolume10.BackColor = g_DeckColor
        PanelVolume11.BackColor = g_DeckColor
        PanelVolume12.BackColor = g_DeckColor

        ' Set Deck Button Backcolors.
        ButtonEject01.BackColor = g_NormalButtonColor
        ' Eject, Load and Chain controls share the normal button color. Pause, Play and Stop each
        ' get their own color below.
        ButtonEject02.BackColor = g_NormalButtonColor
        ButtonEject03.BackColor = g_NormalButtonColor
        ButtonEject04.BackColor = g_NormalButtonColor
        ButtonEject05.BackColor = g_NormalButtonColor
        ButtonEject06.BackColor = g_NormalButtonColor
        ButtonEject07.BackColor = g_NormalButtonColor
        ButtonEject08.BackColor = g_NormalButtonColor
        ButtonEject09.BackColor = g_NormalButtonColor
        ButtonEject10.BackColor = g_NormalButtonColor
        ButtonEject11.BackColor = g_NormalButtonColor
        ButtonEject12.BackColor = g_NormalButtonColor

        ' Load buttons use the same neutral color as Eject, so only the transport buttons are
        ' colored differently.
        ButtonLoad01.BackColor = g_NormalButtonColor
        ButtonLoad02.BackColor = g_NormalButtonColor
        ButtonLoad03.BackColor = g_NormalButtonColor
        ButtonLoad04.BackColor = g_NormalButtonColor
        ButtonLoad05.BackColor = g_NormalButtonColor
        ButtonLoad06.BackColor = g_NormalButtonColor
        ButtonLoad07.BackColor = g_NormalButtonColor
        ButtonLoad08.BackColor = g_NormalButtonColor
        ButtonLoad09.BackColor = g_NormalButtonColor
        ButtonLoad10.BackColor = g_NormalButtonColor
        ButtonLoad11.BackColor = g_NormalButtonColor
        ButtonLoad12.BackColor = g_NormalButtonColor

        ' Only the back color of the chain boxes is set here. Their checked state is restored
        ' further down, after SetDeckSize has run.
        CheckBoxChain01.BackColor = g_NormalButtonColor
        CheckBoxChain02.BackColor = g_NormalButtonColor
        CheckBoxChain03.BackColor = g_NormalButtonColor
        CheckBoxChain04.BackColor = g_NormalButtonColor
        CheckBoxChain05.BackColor = g_NormalButtonColor
        CheckBoxChain06.BackColor = g_NormalButtonColor
        CheckBoxChain07.BackColor = g_NormalButtonColor
        CheckBoxChain08.BackColor = g_NormalButtonColor
        CheckBoxChain09.BackColor = g_NormalButtonColor
        CheckBoxChain10.BackColor = g_NormalButtonColor
        CheckBoxChain11.BackColor = g_NormalButtonColor
        CheckBoxChain12.BackColor = g_NormalButtonColor

        ' Pause buttons on all twelve decks use g_PauseButtonColor.
        ButtonPause01.BackColor = g_PauseButtonColor
        ButtonPause02.BackColor = g_PauseButtonColor
        ButtonPause03.BackColor = g_PauseButtonColor
        ButtonPause04.BackColor = g_PauseButtonColor
        ButtonPause05.BackColor = g_PauseButtonColor
        ButtonPause06.BackColor = g_PauseButtonColor
        ButtonPause07.BackColor = g_PauseButtonColor
        ButtonPause08.BackColor = g_PauseButtonColor
        ButtonPause09.BackColor = g_PauseButtonColor
        ButtonPause10.BackColor = g_PauseButtonColor
        ButtonPause11.BackColor = g_PauseButtonColor
        ButtonPause12.BackColor = g_PauseButtonColor

        ' Play buttons on all twelve decks use g_PlayButtonColor.
        ButtonPlay01.BackColor = g_PlayButtonColor
        ButtonPlay02.BackColor = g_PlayButtonColor
        ButtonPlay03.BackColor = g_PlayButtonColor
        ButtonPlay04.BackColor = g_PlayButtonColor
        ButtonPlay05.BackColor = g_PlayButtonColor
        ButtonPlay06.BackColor = g_PlayButtonColor
        ButtonPlay07.BackColor = g_PlayButtonColor
        ButtonPlay08.BackColor = g_PlayButtonColor
        ButtonPlay09.BackColor = g_PlayButtonColor
        ButtonPlay10.BackColor = g_PlayButtonColor
        ButtonPlay11.BackColor = g_PlayButtonColor
        ButtonPlay12.BackColor = g_PlayButtonColor

        ' Stop buttons on all twelve decks use g_StopButtonColor.
        ButtonStop01.BackColor = g_StopButtonColor
        ButtonStop02.BackColor = g_StopButtonColor
        ButtonStop03.BackColor = g_StopButtonColor
        ButtonStop04.BackColor = g_StopButtonColor
        ButtonStop05.BackColor = g_StopButtonColor
        ButtonStop06.BackColor = g_StopButtonColor
        ButtonStop07.BackColor = g_StopButtonColor
        ButtonStop08.BackColor = g_StopButtonColor
        ButtonStop09.BackColor = g_StopButtonColor
        ButtonStop10.BackColor = g_StopButtonColor
        ButtonStop11.BackColor = g_StopButtonColor
        ButtonStop12.BackColor = g_StopButtonColor

        ' Set all displayed Timer fores to g_NormalTimeColor. The timer label forecolor will change as needed during playback.
        LabelTimeTotal01.ForeColor = g_NormalTimeColor
        LabelTimeTotal02.ForeColor = g_NormalTimeColor
        LabelTimeTotal03.ForeColor = g_NormalTimeColor
        LabelTimeTotal04.ForeColor = g_NormalTimeColor
        LabelTimeTotal05.ForeColor = g_NormalTimeColor
        LabelTimeTotal06.ForeColor = g_NormalTimeColor
        LabelTimeTotal07.ForeColor = g_NormalTimeColor
        LabelTimeTotal08.ForeColor = g_NormalTimeColor
        LabelTimeTotal09.ForeColor = g_NormalTimeColor
        LabelTimeTotal10.ForeColor = g_NormalTimeColor
        LabelTimeTotal11.ForeColor = g_NormalTimeColor
        LabelTimeTotal12.ForeColor = g_NormalTimeColor

        ' Elapsed labels start in the normal time color, just as the total labels do.
        LabelTimeElapsed01.ForeColor = g_NormalTimeColor
        LabelTimeElapsed02.ForeColor = g_NormalTimeColor
        LabelTimeElapsed03.ForeColor = g_NormalTimeColor
        LabelTimeElapsed04.ForeColor = g_NormalTimeColor
        LabelTimeElapsed05.ForeColor = g_NormalTimeColor
        LabelTimeElapsed06.ForeColor = g_NormalTimeColor
        LabelTimeElapsed07.ForeColor = g_NormalTimeColor
        LabelTimeElapsed08.ForeColor = g_NormalTimeColor
        LabelTimeElapsed09.ForeColor = g_NormalTimeColor
        LabelTimeElapsed10.ForeColor = g_NormalTimeColor
        LabelTimeElapsed11.ForeColor = g_NormalTimeColor
        LabelTimeElapsed12.ForeColor = g_NormalTimeColor

        ' Remaining-time labels also start in the normal color. The existing note explains that
        ' this color changes during playback.
        LabelTimeRemaining01.ForeColor = g_NormalTimeColor
        LabelTimeRemaining02.ForeColor = g_NormalTimeColor
        LabelTimeRemaining03.ForeColor = g_NormalTimeColor
        LabelTimeRemaining04.ForeColor = g_NormalTimeColor
        LabelTimeRemaining05.ForeColor = g_NormalTimeColor
        LabelTimeRemaining06.ForeColor = g_NormalTimeColor
        LabelTimeRemaining07.ForeColor = g_NormalTimeColor
        LabelTimeRemaining08.ForeColor = g_NormalTimeColor
        LabelTimeRemaining09.ForeColor = g_NormalTimeColor
        LabelTimeRemaining10.ForeColor = g_NormalTimeColor
        LabelTimeRemaining11.ForeColor = g_NormalTimeColor
        LabelTimeRemaining12.ForeColor = g_NormalTimeColor

        ' Set Time Panel backrounds.
        PanelTime01.BackColor = g_TimeBackgroundColor
        PanelTime02.BackColor = g_TimeBackgroundColor
        PanelTime03.BackColor = g_TimeBackgroundColor
        PanelTime04.BackColor = g_TimeBackgroundColor
        PanelTime05.BackColor = g_TimeBackgroundColor
        PanelTime06.BackColor = g_TimeBackgroundColor
        PanelTime07.BackColor = g_TimeBackgroundColor
        PanelTime08.BackColor = g_TimeBackgroundColor
        PanelTime09.BackColor = g_TimeBackgroundColor
        PanelTime10.BackColor = g_TimeBackgroundColor
        PanelTime11.BackColor = g_TimeBackgroundColor
        PanelTime12.BackColor = g_TimeBackgroundColor

        ' Automatically resize the FormMain Form.
        SetDeckSize(g_DeckSize12)

        ' Set Chain/Lock CheckBox States
        CheckBoxChain01.Checked = g_Chain(1)
        ' g_Chain is read at indexes 1 to 12 to match the deck numbers, so index 0 is never used
        ' here. Changing Checked raises the CheckBox's CheckedChanged event while g_Initializing
        ' is still True.
        CheckBoxChain02.Checked = g_Chain(2)
        CheckBoxChain03.Checked = g_Chain(3)
        CheckBoxChain04.Checked = g_Chain(4)
        CheckBoxChain05.Checked = g_Chain(5)
        CheckBoxChain06.Checked = g_Chain(6)
        CheckBoxChain07.Checked = g_Chain(7)
        CheckBoxChain08.Checked = g_Chain(8)
        CheckBoxChain09.Checked = g_Chain(9)
        CheckBoxChain10.Checked = g_Chain(10)
        CheckBoxChain11.Checked = g_Chain(11)
        CheckBoxChain12.Checked = g_Chain(12)

        ' Lock states come from g_LockVolume, which uses the same 1 to 12 indexing as g_Chain.
        CheckBoxLock01.Checked = g_LockVolume(1)
        CheckBoxLock02.Checked = g_LockVolume(2)
        CheckBoxLock03.Checked = g_LockVolume(3)
        CheckBoxLock04.Checked = g_LockVolume(4)
        CheckBoxLock05.Checked = g_LockVolume(5)
        CheckBoxLock06.Checked = g_LockVolume(6)
        CheckBoxLock07.Checked = g_LockVolume(7)
        CheckBoxLock08.Checked = g_LockVolume(8)
        CheckBoxLock09.Checked = g_LockVolume(9)
        CheckBoxLock10.Checked = g_LockVolume(10)
        CheckBoxLock11.Checked = g_LockVolume(11)
        CheckBoxLock12.Checked = g_LockVolume(12)

        ' Every left slider, including those on decks 02 to 12, is set to the Maximum read from
        ' TrackBarVolumeLeft01. Changing Value raises ValueChanged while initialization is still
        ' flagged.
        TrackBarVolumeLeft01.Value = TrackBarVolumeLeft01.Maximum
        TrackBarVolumeLeft02.Value = TrackBarVolumeLeft01.Maximum
        TrackBarVolumeLeft03.Value = TrackBarVolumeLeft01.Maximum
        TrackBarVolumeLeft04.Value = TrackBarVolumeLeft01.Maximum
        TrackBarVolumeLeft05.Value = TrackBarVolumeLeft01.Maximum
        TrackBarVolumeLeft06.Value = TrackBarVolumeLeft01.Maximum
        TrackBarVolumeLeft07.Value = TrackBarVolumeLeft01.Maximum
        TrackBarVolumeLeft08.Value = TrackBarVolumeLeft01.Maximum
        TrackBarVolumeLeft09.Value = TrackBarVolumeLeft01.Maximum
        TrackBarVolumeLeft10.Value = TrackBarVolumeLeft01.Maximum
        TrackBarVolumeLeft11.Value = TrackBarVolumeLeft01.Maximum
        TrackBarVolumeLeft12.Value = TrackBarVolumeLeft01.Maximum

        ' The right sliders follow the same pattern and all take TrackBarVolumeRight01.Maximum.
        TrackBarVolumeRight01.Value = TrackBarVolumeRight01.Maximum
        TrackBarVolumeRight02.Value = TrackBarVolumeRight01.Maximum
        TrackBarVolumeRight03.Value = TrackBarVolumeRight01.Maximum
        TrackBarVolumeRight04.Value = TrackBarVolumeRight01.Maximum
        TrackBarVolumeRight05.Value = TrackBarVolumeRight01.Maximum
        TrackBarVolumeRight06.Value = TrackBarVolumeRight01.Maximum
        TrackBarVolumeRight07.Value = TrackBarVolumeRight01.Maximum
        TrackBarVolumeRight08.Value = TrackBarVolumeRight01.Maximum
        TrackBarVolumeRight09.Value = TrackBarVolumeRight01.Maximum
        TrackBarVolumeRight10.Value = TrackBarVolumeRight01.Maximum
        TrackBarVolumeRight11.Value = TrackBarVolumeRight01.Maximum
        TrackBarVolumeRight12.Value = TrackBarVolumeRight01.Maximum

        ' All decks get one shared splitter position, so a saved distance applies to every deck
        ' alike.
        SplitContainerPlayer01.SplitterDistance = g_VerticalSplitterDistance
        SplitContainerPlayer02.SplitterDistance = g_VerticalSplitterDistance
        SplitContainerPlayer03.SplitterDistance = g_VerticalSplitterDistance
        SplitContainerPlayer04.SplitterDistance = g_VerticalSplitterDistance
        SplitContainerPlayer05.SplitterDistance = g_VerticalSplitterDistance
        SplitContainerPlayer06.SplitterDistance = g_VerticalSplitterDistance
        SplitContainerPlayer07.SplitterDistance = g_VerticalSplitterDistance
        SplitContainerPlayer08.SplitterDistance = g_VerticalSplitterDistance
        SplitContainerPlayer09.SplitterDistance = g_VerticalSplitterDistance
        SplitContainerPlayer10.SplitterDistance = g_VerticalSplitterDistance
        SplitContainerPlayer11.SplitterDistance = g_VerticalSplitterDistance
        SplitContainerPlayer12.SplitterDistance = g_VerticalSplitterDistance

        ' Volume panels and album art are mutually exclusive. When g_DisplayAlbumArt is True,
        ' every volume panel is hidden.
        PanelVolume01.Visible = Not g_DisplayAlbumArt
        PanelVolume02.Visible = Not g_DisplayAlbumArt
        PanelVolume03.Visible = Not g_DisplayAlbumArt
        PanelVolume04.Visible = Not g_DisplayAlbumArt
        PanelVolume05.Visible = Not g_DisplayAlbumArt
        PanelVolume06.Visible = Not g_DisplayAlbumArt
        PanelVolume07.Visible = Not g_DisplayAlbumArt
        PanelVolume08.Visible = Not g_DisplayAlbumArt
        PanelVolume09.Visible = Not g_DisplayAlbumArt
        PanelVolume10.Visible = Not g_DisplayAlbumArt
        PanelVolume11.Visible = Not g_DisplayAlbumArt
        PanelVolume12.Visible = Not g_DisplayAlbumArt

        ' Stop-timer intervals are set after all colors and states are in place, inside the same
        ' initializing window.
        SetStopTimerIntervals()

        ' The flash timer is only switched on here, never off, and its interval is assigned on the
        ' next step regardless of the flag.
        If g_FlashCartEndIndicator = True Then
            TimerFlash.Enabled = True
        End If
        TimerFlash.Interval = g_BlinkRate

        ' Weather updating is turned on every time settings are applied, and TimerWeatherCheck is
        ' started further down.
        TimerUpdateWeather.Enabled = True


        ' VB's And evaluates both sides, so ValidTimeCheckPath scans the time folder every time
        ' this runs, even when announcing is off. The button is enabled only if the setting is on
        ' and the folder holds the full set of files.
        If g_AnnounceTime = True And ValidTimeCheckPath() = True Then
            ButtonTimeAnnounce.Enabled = True
        Else
            ButtonTimeAnnounce.Enabled = False
        End If

        ' Temperature announcing needs three conditions: the setting, a good weather reading in
        ' g_WeatherGood, and a complete Celsius or Fahrenheit folder as chosen by
        ' g_CelsiusTemperature.
        If g_AnnounceTemperature = True And g_WeatherGood = True And ValidTemperatureCheckPath() = True Then
            ButtonTemperatureAnnounce.Enabled = True
        Else
            ButtonTemperatureAnnounce.Enabled = False
        End If

        ' The button caption uses the same flag that ValidTemperatureCheckPath and
        ' ReturnTemperatureCheckPath use, so the shown unit matches the folder the spoken files
        ' come from.
        If g_CelsiusTemperature Then
            ButtonTemperatureAnnounce.Text = "°C"
        Else
            ButtonTemperatureAnnounce.Text = "°F"
        End If

        TimerWeatherCheck.Start()

        ' Clearing the flag last means every control change above happened while initialization
        ' was flagged.
        g_Initializing = False

    End Sub

    ''' <summary>
    ''' Turns one deck's Eject, Load and Load Favorite buttons on or off together. Play, Pause, Stop
    ''' and Chain are not touched, and a deck outside 1 to 12 falls through the Select with no
    ''' effect.
    ''' </summary>
    Private Sub EnableDeckButtons(ByVal deck As Integer, ByVal enable As Boolean)
        Select Case deck
            Case 1
                ButtonEject01.Enabled = enable
                ButtonLoad01.Enabled = enable
                ButtonLoadFavorite01.Enabled = enable
            Case 2
                ButtonEject02.Enabled = enable
                ButtonLoad02.Enabled = enable
                ButtonLoadFavorite02.Enabled = enable
            Case 3
                ButtonEject03.Enabled = enable
                ButtonLoad03.Enabled = enable
                ButtonLoadFavorite03.Enabled = enable
            Case 4
                ButtonEject04.Enabled = enable
                ButtonLoad04.Enabled = enable
                ButtonLoadFavorite04.Enabled = enable
            Case 5
                ButtonEject05.Enabled = enable
                ButtonLoad05.Enabled = enable
                ButtonLoadFavorite05.Enabled = enable
            Case 6
                ButtonEject06.Enabled = enable
                ButtonLoad06.Enabled = enable
                ButtonLoadFavorite06.Enabled = enable
            Case 7
                ButtonEject07.Enabled = enable
                ButtonLoad07.Enabled = enable
                ButtonLoadFavorite07.Enabled = enable
            Case 8
                ButtonEject08.Enabled = enable
                ButtonLoad08.Enabled = enable
                ButtonLoadFavorite08.Enabled = enable
            Case 9
                ButtonEject09.Enabled = enable
                ButtonLoad09.Enabled = enable
                ButtonLoadFavorite09.Enabled = enable
            Case 10
                ButtonEject10.Enabled = enable
                ButtonLoad10.Enabled = enable
                ButtonLoadFavorite10.Enabled = enable
            Case 11
                ButtonEject11.Enabled = enable
                ButtonLoad11.Enabled = enable
                ButtonLoadFavorite11.Enabled = enable
            Case 12
                ButtonEject12.Enabled = enable
                ButtonLoad12.Enabled = enable
                ButtonLoadFavorite12.Enabled = enable
        End Select
    End Sub

    ''' <summary>
    ''' Sets one deck's name label background color. It uses the same 1 to 12 mapping as
    ''' EnableDeckButtons and ignores any other number.
    ''' </summary>
    Private Sub SetDeckLabelBackcolor(ByVal deck As Integer, ByVal backcolor As System.Drawing.Color)
        Select Case deck
            Case 1
                LabelDeck01.BackColor = backcolor
            Case 2
                LabelDeck02.BackColor = backcolor
            Case 3
                LabelDeck03.BackColor = backcolor
            Case 4
                LabelDeck04.BackColor = backcolor
            Case 5
                LabelDeck05.BackColor = backcolor
            Case 6
                LabelDeck06.BackColor = backcolor
            Case 7
                LabelDeck07.BackColor = backcolor
            Case 8
                LabelDeck08.BackColor = backcolor
            Case 9
                LabelDeck09.BackColor = backcolor
            Case 10
                LabelDeck10.BackColor = backcolor
            Case 11
                LabelDeck11.BackColor = backcolor
            Case 12
                LabelDeck12.BackColor = backcolor
        End Select
    End Sub

    ''' <summary>
    ''' Classifies a sound file and returns a type code. Callers get "WAV", "MP3" or "WMA" for
    ''' supported files, "UNK" for missing, unreadable or unrecognized files, or any other code that
    ''' GetSoundFileType produces. Because unsupported codes come back unchanged, a caller must test
    ''' for the three supported codes rather than only for "UNK".
    ''' </summary>
    Private Shared Function CheckFile(ByVal filename As String) As String
        Dim audiotype As String
        Try
            ' A file that does not exist returns "UNK" with no message shown, unlike an
            ' unrecognized file, which does show one.
            If System.IO.File.Exists(filename) Then
                ' Assigning FileName changes the shared g_Audio object before the type is read, so
                ' g_Audio keeps pointing at the last file checked even when that file is rejected.
                g_Audio.FileName = filename
                audiotype = g_Audio.GetSoundFileType
                ' An unrecognized file shows an error dialog and still returns "UNK", so the
                ' caller does not need to report it again.
                If audiotype = "UNK" Then
                    MessageBox.Show("The file is either an unknown sound file type, not a sound file, or is corrupted.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return audiotype
                ElseIf audiotype = "WAV" Or audiotype = "MP3" Or audiotype = "WMA" Then
                    Return audiotype
                Else
                    ' Chr(34) wraps the type code in double quotes inside the message, which is
                    ' shown before the code is returned.
                    MessageBox.Show("Sound file of type " & Chr(34) & audiotype & Chr(34) & " are not currently supported.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return audiotype
                End If
            Else
                Return "UNK"
            End If
        Catch ex As System.IO.IOException
            ' I/O and COM failures from the existence check or from g_Audio are reported to the
            ' caller only as "UNK", with no dialog.
            Return "UNK"
        Catch comException As Runtime.InteropServices.COMException
            Return "UNK"
        End Try
    End Function

    ''' <summary>
    ''' Builds the full path of the announcement file for the current minute, in the Time24 or
    ''' Time12 folder under g_CommonAppDataFolder. ValidTimeCheckPath checks that same folder, so a
    ''' path from here points at a file that should exist whenever the announce button is enabled.
    ''' </summary>
    Private Shared Function ReturnTimeCheckPath() As String
        Dim sFilename As String = ""
        Dim sFullPath As String = ""

        ' Hour is always 0 to 23, even when the 12-hour folder is chosen, and both parts are
        ' padded with "0" to two digits, so 14:07 gives "1407.wma" and 9:05 gives
        ' "0905.wma".
        sFilename = DateTime.Now.Hour.ToString.PadLeft(2, "0"c) & DateTime.Now.Minute.ToString.PadLeft(2, "0"c) & ".wma"
        ' Only the folder depends on g_Use24HourTime. The file name is the same in both folders
        ' for a given minute.
        If g_Use24HourTime = True Then
            sFullPath = g_CommonAppDataFolder & "\Time24\" & sFilename
        Else
            sFullPath = g_CommonAppDataFolder & "\Time12\" & sFilename
        End If

        ' The file's existence is not checked here. The caller relies on the earlier folder
        ' validation.
        Return sFullPath
    End Function

    ''' <summary>
    ''' Builds the path of the spoken file for the current g_Temperature reading. The &amp; operator
    ''' turns the value into text, so a reading of 72 with Fahrenheit selected gives
    ''' "...\Fahrenheit\72.wma", and -5 gives "-5.wma".
    ''' </summary>
    Private Shared Function ReturnTemperatureCheckPath() As String
        Dim sFilename As String = ""
        Dim sFullPath As String = ""

        ' The file name is exactly the text form of g_Temperature, with no padding or rounding
        ' applied here.
        sFilename = g_Temperature & ".wma"
        ' The folder choice uses the same flag as ValidTemperatureCheckPath and the °C/°F caption.
        If g_CelsiusTemperature = True Then
            sFullPath = g_CommonAppDataFolder & "\Celsius\" & sFilename
        Else
            sFullPath = g_CommonAppDataFolder & "\Fahrenheit\" & sFilename
        End If

        Return sFullPath
    End Function

    ''' <summary>
    ''' Returns the first embedded picture of an MP3 or WMA file as an Image, or Nothing when the
    ''' format is different, there is no tag or picture, or anything throws.
    ''' </summary>
    Private Function ReturnAlbumArtImage(ByVal filename As String) As Image
        Dim tempImage As Image = Nothing
        Dim memStream As System.IO.MemoryStream = Nothing
        Try
            ' AUDIOAnalyzeFile both identifies the format and loads the file into g_Genie, so the
            ' ID3V2 and WMA calls below read from this file.
            Select Case g_Genie.AUDIOAnalyzeFile(filename)
                ' MPEG files need an ID3v2 tag before pictures are counted. A file with no tag
                ' yields Nothing.
                Case AudioGenieWrapper.AudioGenie2.AudioFormatID.MPEG
                    If g_Genie.ID3V2Exists() = True Then
                        If g_Genie.ID3V2GetPictures > 0 Then
                            ' The picture bytes are wrapped in a MemoryStream that must stay open
                            ' for as long as the Image exists, because GDI+ reads from the source
                            ' stream lazily.
                            memStream = New System.IO.MemoryStream(g_Genie.ID3V2GetPictureArray(1))
                            ' The True argument asks GDI+ to use color management embedded in the
                            ' picture.
                            tempImage = System.Drawing.Image.FromStream(memStream, True)
                        Else
                            tempImage = Nothing
                        End If
                    Else
                        tempImage = Nothing
                    End If
                ' Windows Media files have no separate tag check. The picture count is read
                ' directly.
                Case AudioGenieWrapper.AudioGenie2.AudioFormatID.WindowsMedia
                    If g_Genie.WMAGetPictures() > 0 Then
                        memStream = New System.IO.MemoryStream(g_Genie.WMAGetPictureArray(1))
                        tempImage = System.Drawing.Image.FromStream(memStream, True)
                    Else
                        tempImage = Nothing
                    End If
                ' Any other format, such as WAV, returns Nothing without looking for pictures.
                Case Else
                    tempImage = Nothing
                    memStream = Nothing
            End Select
        Catch ex As Exception
            ' Any exception, including corrupt picture bytes rejected by FromStream, turns into a
            ' Nothing result.
            tempImage = Nothing
            memStream = Nothing
        Finally
            ' The stream is disposed only when no image came from it. When an image was made, the
            ' stream stays alive with it, as FromStream requires.
            If Not memStream Is Nothing AndAlso tempImage Is Nothing Then
                memStream.Dispose()
            End If
        End Try

        ' The caller owns the returned Image and its underlying stream.
        Return tempImage

    End Function

    ''' <summary>
    ''' Reports whether the selected time folder holds a complete set of per-minute announcements.
    ''' It uses the same Time24/Time12 choice as ReturnTimeCheckPath.
    ''' </summary>
    Private Shared Function ValidTimeCheckPath() As Boolean
        ' 1440 is 24 × 60, one file for each HHMM name ReturnTimeCheckPath can produce from 0000
        ' to 2359.
        Dim filecount As Integer = 1440
        Dim sFolderPath As String = ""

        If g_Use24HourTime = True Then
            sFolderPath = g_CommonAppDataFolder & "\Time24"
        Else
            sFolderPath = g_CommonAppDataFolder & "\Time12"
        End If

        ' A missing folder gives False before any files are counted.
        If System.IO.Directory.Exists(sFolderPath) = True Then
            Dim timeFolder As New System.IO.DirectoryInfo(sFolderPath)
            ' The count must match exactly, so a folder with one file missing or one extra .wma
            ' file fails the check. Individual file names are not checked.
            If timeFolder.GetFiles("*.wma").Length = filecount Then
                ValidTimeCheckPath = True
            Else
                ValidTimeCheckPath = False
            End If
        Else
            ValidTimeCheckPath = False
        End If

    End Function

    ''' <summary>
    ''' Reports whether the selected temperature folder holds exactly the expected number of .wma
    ''' files, 86 for Celsius or 147 for Fahrenheit. A False result keeps the temperature announce
    ''' button disabled.
    ''' </summary>
    Private Shared Function ValidTemperatureCheckPath() As Boolean
        Dim filecount As Integer = 0
        Dim sFolderPath As String = ""

        ' The folder and expected count are chosen together from g_CelsiusTemperature, so changing
        ' the unit also changes which count applies.
        If g_CelsiusTemperature = True Then
            sFolderPath = g_CommonAppDataFolder & "\Celsius"
            ' The Celsius folder must contain exactly 86 files.
            filecount = 86
        Else
            sFolderPath = g_CommonAppDataFolder & "\Fahrenheit"
            ' The Fahrenheit folder must contain exactly 147 files.
            filecount = 147
        End If

        If System.IO.Directory.Exists(sFolderPath) = True Then
            Dim temperatureFolder As New System.IO.DirectoryInfo(sFolderPath)
            ' As with the time check, only the number of .wma files is compared. Whether a file
            ' exists for a given temperature is not checked, so ReturnTemperatureCheckPath can
            ' still name a file that is absent.
            If temperatureFolder.GetFiles("*.wma").Length = filecount Then
                ValidTemperatureCheckPath = True
            Else
                ValidTemperatureCheckPath = False
            End If
        Else
            ValidTemperatureCheckPath = False
        End If

    End Function

#End Region

End Class
