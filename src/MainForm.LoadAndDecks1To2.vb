Option Explicit On
Imports System.IO
Imports System.Runtime.InteropServices
Imports AudioGenieWrapper
Imports MediaPlayer

Partial Public Class MainForm
    Inherits Form

#Region "Cart Control Buttons"

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Both failures only show a message and startup continues, so the form still loads without
        ' the audio library accepted.
        Try
            ' COMException is caught before the general Exception, so the "not registered" message
            ' is shown only for COM failures, and the licence message is shown for every other
            ' exception type.
            g_Genie.DisablePopupKey("YOUR-AUDIOGENIE-KEY")
        Catch ex As COMException
            'System.InvalidCastException
            'Standard OLE error '1'
            MessageBox.Show("AudioGenie2 is not registered.", _DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
            MessageBox.Show("Audio Genie license not accepted.", _DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' Registered copies turn off TimerRegistration. A trial with days left keeps it running,
        ' and an expired trial goes straight to RegistrationHandler. For example, instance 2 with
        ' 5 days left shows "(2) <title> (Trial Version, 5 Days Remaining)".
        If g_Registered = True Then
            Me.Text = "(" & g_InstanceNumber.ToString & ") " & _DisplayProductTitle
            TimerRegistration.Enabled = False
        Else
            ' A count of zero or below counts as an expired trial. Only a positive count keeps the
            ' trial title and leaves TimerRegistration running.
            If g_TrialDaysRemaining > 0 Then
                Me.Text = "(" & g_InstanceNumber.ToString & ") " & _DisplayProductTitle & " (Trial Version, " & g_TrialDaysRemaining.ToString & " Days Remaining)"
                TimerRegistration.Enabled = True
            Else
                ' Nothing here exits the sub after RegistrationHandler returns, so the players,
                ' handlers, settings and log below are still set up afterwards.
                RegistrationHandler()
            End If
        End If

        ' Players 1 to 12 are the twelve decks and are addressed by deck number. Players 13 and 14
        ' are kept apart for time and temperature announcements. The players must exist before any
        ' AddHandler below.
        g_MediaPlayer(1) = New SoundPlayer(1)
        g_MediaPlayer(2) = New SoundPlayer(2)
        g_MediaPlayer(3) = New SoundPlayer(3)
        g_MediaPlayer(4) = New SoundPlayer(4)
        g_MediaPlayer(5) = New SoundPlayer(5)
        g_MediaPlayer(6) = New SoundPlayer(6)
        g_MediaPlayer(7) = New SoundPlayer(7)
        g_MediaPlayer(8) = New SoundPlayer(8)
        g_MediaPlayer(9) = New SoundPlayer(9)
        g_MediaPlayer(10) = New SoundPlayer(10)
        g_MediaPlayer(11) = New SoundPlayer(11)
        ' Index 0 of g_MediaPlayer is not assigned here, so deck numbers and array indices match
        ' from 1 to 12.
        g_MediaPlayer(12) = New SoundPlayer(12)

        ' These two players are kept in their own fields rather than in g_MediaPlayer, so code
        ' that indexes g_MediaPlayer by deck number never reaches them.
        g_MediaPlayerTime = New SoundPlayer(13)
        g_MediaPlayerTemperature = New SoundPlayer(14)


        ' Each deck's four events go to handlers carrying the same number, so deck n's Open, Play,
        ' Stop and Pause reach MediaPlayern_OpenFile and its siblings. A new deck needs its own
        ' block of four.
        AddHandler g_MediaPlayer(1).OpenFile, AddressOf MediaPlayer1_OpenFile
        AddHandler g_MediaPlayer(1).PlayFile, AddressOf MediaPlayer1_PlayFile
        AddHandler g_MediaPlayer(1).StopFile, AddressOf MediaPlayer1_StopFile
        AddHandler g_MediaPlayer(1).PauseFile, AddressOf MediaPlayer1_PauseFile

        AddHandler g_MediaPlayer(2).OpenFile, AddressOf MediaPlayer2_OpenFile
        AddHandler g_MediaPlayer(2).PlayFile, AddressOf MediaPlayer2_PlayFile
        AddHandler g_MediaPlayer(2).StopFile, AddressOf MediaPlayer2_StopFile
        AddHandler g_MediaPlayer(2).PauseFile, AddressOf MediaPlayer2_PauseFile

        AddHandler g_MediaPlayer(3).OpenFile, AddressOf MediaPlayer3_OpenFile
        AddHandler g_MediaPlayer(3).PlayFile, AddressOf MediaPlayer3_PlayFile
        AddHandler g_MediaPlayer(3).StopFile, AddressOf MediaPlayer3_StopFile
        AddHandler g_MediaPlayer(3).PauseFile, AddressOf MediaPlayer3_PauseFile

        AddHandler g_MediaPlayer(4).OpenFile, AddressOf MediaPlayer4_OpenFile
        AddHandler g_MediaPlayer(4).PlayFile, AddressOf MediaPlayer4_PlayFile
        AddHandler g_MediaPlayer(4).StopFile, AddressOf MediaPlayer4_StopFile
        AddHandler g_MediaPlayer(4).PauseFile, AddressOf MediaPlayer4_PauseFile

        AddHandler g_MediaPlayer(5).OpenFile, AddressOf MediaPlayer5_OpenFile
        AddHandler g_MediaPlayer(5).PlayFile, AddressOf MediaPlayer5_PlayFile
        AddHandler g_MediaPlayer(5).StopFile, AddressOf MediaPlayer5_StopFile
        AddHandler g_MediaPlayer(5).PauseFile, AddressOf MediaPlayer5_PauseFile

        AddHandler g_MediaPlayer(6).OpenFile, AddressOf MediaPlayer6_OpenFile
        AddHandler g_MediaPlayer(6).PlayFile, AddressOf MediaPlayer6_PlayFile
        AddHandler g_MediaPlayer(6).StopFile, AddressOf MediaPlayer6_StopFile
        AddHandler g_MediaPlayer(6).PauseFile, AddressOf MediaPlayer6_PauseFile

        AddHandler g_MediaPlayer(7).OpenFile, AddressOf MediaPlayer7_OpenFile
        AddHandler g_MediaPlayer(7).PlayFile, AddressOf MediaPlayer7_PlayFile
        AddHandler g_MediaPlayer(7).StopFile, AddressOf MediaPlayer7_StopFile
        AddHandler g_MediaPlayer(7).PauseFile, AddressOf MediaPlayer7_PauseFile

        AddHandler g_MediaPlayer(8).OpenFile, AddressOf MediaPlayer8_OpenFile
        AddHandler g_MediaPlayer(8).PlayFile, AddressOf MediaPlayer8_PlayFile
        AddHandler g_MediaPlayer(8).StopFile, AddressOf MediaPlayer8_StopFile
        AddHandler g_MediaPlayer(8).PauseFile, AddressOf MediaPlayer8_PauseFile

        AddHandler g_MediaPlayer(9).OpenFile, AddressOf MediaPlayer9_OpenFile
        AddHandler g_MediaPlayer(9).PlayFile, AddressOf MediaPlayer9_PlayFile
        AddHandler g_MediaPlayer(9).StopFile, AddressOf MediaPlayer9_StopFile
        AddHandler g_MediaPlayer(9).PauseFile, AddressOf MediaPlayer9_PauseFile

        AddHandler g_MediaPlayer(10).OpenFile, AddressOf MediaPlayer10_OpenFile
        AddHandler g_MediaPlayer(10).PlayFile, AddressOf MediaPlayer10_PlayFile
        AddHandler g_MediaPlayer(10).StopFile, AddressOf MediaPlayer10_StopFile
        AddHandler g_MediaPlayer(10).PauseFile, AddressOf MediaPlayer10_PauseFile

        AddHandler g_MediaPlayer(11).OpenFile, AddressOf MediaPlayer11_OpenFile
        AddHandler g_MediaPlayer(11).PlayFile, AddressOf MediaPlayer11_PlayFile
        AddHandler g_MediaPlayer(11).StopFile, AddressOf MediaPlayer11_StopFile
        AddHandler g_MediaPlayer(11).PauseFile, AddressOf MediaPlayer11_PauseFile

        AddHandler g_MediaPlayer(12).OpenFile, AddressOf MediaPlayer12_OpenFile
        AddHandler g_MediaPlayer(12).PlayFile, AddressOf MediaPlayer12_PlayFile
        AddHandler g_MediaPlayer(12).StopFile, AddressOf MediaPlayer12_StopFile
        AddHandler g_MediaPlayer(12).PauseFile, AddressOf MediaPlayer12_PauseFile

        ' The time and temperature players get no PauseFile handler. Only Open, Play and Stop
        ' events are handled for them.
        AddHandler g_MediaPlayerTime.OpenFile, AddressOf MediaPlayerTime_OpenFile
        AddHandler g_MediaPlayerTime.PlayFile, AddressOf MediaPlayerTime_PlayFile
        AddHandler g_MediaPlayerTime.StopFile, AddressOf MediaPlayerTime_StopFile

        AddHandler g_MediaPlayerTemperature.OpenFile, AddressOf MediaPlayerTemperature_OpenFile
        AddHandler g_MediaPlayerTemperature.PlayFile, AddressOf MediaPlayerTemperature_PlayFile
        AddHandler g_MediaPlayerTemperature.StopFile, AddressOf MediaPlayerTemperature_StopFile


        ' Settings are read before they are applied. The log is opened before the first AppendLog
        ' call.
        GetSettings()
        ApplySettings()
        OpenLog()
        AppendLog("Application Started")

        ' A missing time-check folder disables the button and sets g_TimeChecksDisabled. This is
        ' checked on every start, whatever g_AnnounceTime is set to.
        If ValidTimeCheckPath() = False Then
            ' Only the button is disabled and g_TimeChecksDisabled set. g_AnnounceTime is left as
            ' it is, and the Play handlers in this file test g_AnnounceTime, not
            ' g_TimeChecksDisabled.
            ButtonTimeAnnounce.Enabled = False
            MessageBox.Show("Warning: Time Checks have been disabled because the files cannot be located. Check your installation and reinstall if necessary.", _DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
            g_TimeChecksDisabled = True
        End If

        ' Temperature files are checked only when temperature announcing is on. LoadWeather runs
        ' only when those files are present.
        If g_AnnounceTemperature = True Then
            ' When the files are missing, g_AnnounceTemperature is not changed here and
            ' LoadWeather is skipped. The Play handlers also depend on g_WeatherGood, which this
            ' method never sets.
            If ValidTemperatureCheckPath() = True Then
                LoadWeather()
            Else
                MessageBox.Show("Warning: Temperature Checks have been disabled because the files cannot be located. Check your installation and reinstall if necessary.", _DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                g_TemperatureChecksDisabled = True
            End If
        End If

        ' The interface timer is enabled only after settings are applied and both check folders
        ' have been tested.
        TimerChangeUi.Enabled = True

        UpdateRegistry()

        ' This is set last, so it is True only after every step above has run.
        _Initialized = True

    End Sub

    ''' <summary>
    ''' Resets deck 1, then asks for a file. Unlike ButtonEject01_Click, it does not stop or close
    ''' the player or clear g_Loaded(1). A deck that is playing therefore keeps playing while the
    ''' dialog is open, and also after a cancel.
    ''' </summary>
    Private Sub ButtonLoad01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoad01.Click

        ' Deck state is cleared before the dialog opens. Cancelling still leaves g_SoundFile(1)
        ' empty, the chain off and the album art removed.
        g_Blink(1) = False

        ButtonEject01.BackColor = g_NormalButtonColor

        LabelDeck01.BackColor = Color.Transparent

        ' Loading a new cart always breaks the chain for this deck, so a newly loaded file is not
        ' chained by leftover state.
        If CheckBoxChain01.Checked Then
            CheckBoxChain01.Checked = False
            CheckBoxChain01.BackColor = g_NormalButtonColor
            g_Chain(1) = False
        End If

        PictureBoxAlbumArtIndicator01.Visible = False

        ' Exactly one of the two panels is shown, picked by g_DisplayAlbumArt. For example, with
        ' g_DisplayAlbumArt True the art panel shows, now with no image in it.
        PanelVolume01.Visible = Not g_DisplayAlbumArt
        PanelAlbumArt01.Visible = g_DisplayAlbumArt

        PictureBoxAlbumArt01.Image = Nothing
        g_AlbumArtImage(1) = Nothing

        g_TimeCheck(1) = False
        g_TemperatureCheck(1) = False
        g_SoundFile(1) = ""
        ButtonMetaData01.Enabled = False
        ButtonMetaData01.Image = Nothing
        ' g_MetadataFileName is a single shared value, so a load on any deck clears it, not only
        ' deck 1's.
        g_MetadataFileName = ""

        ' Falls back to the user's Music folder when the remembered folder is missing or was
        ' deleted.
        If Directory.Exists(g_LastFolder(1)) = False Then
            OpenFileDialog.InitialDirectory = System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyMusic)
        Else
            OpenFileDialog.InitialDirectory = g_LastFolder(1)
        End If

        ' FileName is cleared so the dialog does not open with the previous choice already filled
        ' in.
        OpenFileDialog.FileName = ""
        OpenFileDialog.Filter = g_AudioFiles
        ' With CheckFileExists set, the dialog itself refuses a name with no file behind it, so an
        ' OK result comes with a path that existed when the dialog closed.
        OpenFileDialog.CheckFileExists = True
        OpenFileDialog.Title = "Load Audio File for Deck 1"
        If OpenFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            LoadCart01(OpenFileDialog.FileName)
        End If

    End Sub

    ''' <summary>
    ''' Same reset as ButtonLoad01_Click, but the choice is read from the shared g_FavoriteFileName
    ''' after FavoritesDialog closes with OK. That value must be in place before the dialog returns.
    ''' </summary>
    Private Sub ButtonLoadFavorite01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoadFavorite01.Click

        g_Blink(1) = False

        ButtonEject01.BackColor = g_NormalButtonColor

        LabelDeck01.BackColor = Color.Transparent

        If CheckBoxChain01.Checked Then
            CheckBoxChain01.Checked = False
            CheckBoxChain01.BackColor = g_NormalButtonColor
            g_Chain(1) = False
        End If

        PictureBoxAlbumArtIndicator01.Visible = False

        PanelVolume01.Visible = Not g_DisplayAlbumArt
        PanelAlbumArt01.Visible = g_DisplayAlbumArt

        PictureBoxAlbumArt01.Image = Nothing
        g_AlbumArtImage(1) = Nothing

        g_TimeCheck(1) = False
        g_TemperatureCheck(1) = False
        g_SoundFile(1) = ""
        ButtonMetaData01.Enabled = False
        ButtonMetaData01.Image = Nothing
        g_MetadataFileName = ""

        ' Any result other than OK leaves deck 1 in the cleared, unloaded state set above.
        If FavoritesDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' g_FavoriteFileName holds either a file path or one of the tokens "TimeCheck" or
            ' "TemperatureCheck". An existing file is tested first, so it takes precedence over a
            ' token of the same text. Any other missing name leaves the deck cleared and unloaded.
            If File.Exists(g_FavoriteFileName) Then
                LoadCart01(g_FavoriteFileName)
            Else
                If g_FavoriteFileName = "TimeCheck" Then
                    ' The token itself is passed to LoadCart01. The actual announcement file is
                    ' picked later, in ButtonPlay01_Click.
                    g_TimeCheck(1) = True
                    ' The other flag is cleared again even though the reset above already did so,
                    ' keeping the two check flags exclusive for this deck.
                    g_TemperatureCheck(1) = False
                    LoadCart01(g_FavoriteFileName)
                ElseIf g_FavoriteFileName = "TemperatureCheck" Then
                    g_TimeCheck(1) = False
                    g_TemperatureCheck(1) = True
                    LoadCart01(g_FavoriteFileName)
                Else
                    'Do nothing.
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Returns deck 1 to the unloaded state: flags, player, timing labels, loaded panel and album
    ''' art. ButtonPlay01_Click also triggers it through PerformClick when a check cannot be played.
    ''' </summary>
    Private Sub ButtonEject01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEject01.Click

        g_Blink(1) = False

        ButtonEject01.BackColor = g_NormalButtonColor

        LabelDeck01.BackColor = Color.Transparent

        If CheckBoxChain01.Checked = True Then
            CheckBoxChain01.Checked = False
            CheckBoxChain01.BackColor = g_NormalButtonColor
            g_Chain(1) = False
        End If

        ' Both check flags are cleared here so that a later Play on this empty deck is not treated
        ' as a time or temperature announcement.
        g_TimeCheck(1) = False
        g_TemperatureCheck(1) = False

        g_Loaded(1) = False

        ' Stop comes before Close so playback ends before the file is released.
        g_MediaPlayer(1).Stop()
        g_MediaPlayer(1).Close()

        ' Images are cleared along with the text because the loaders can put badge images on the
        ' total and elapsed labels, as LoadCart10 to LoadCart12 do with the Cold and VBR images.
        LabelTimeElapsed01.Text = ""
        LabelTimeElapsed01.Image = Nothing
        LabelTimeTotal01.Text = ""
        LabelTimeTotal01.Image = Nothing
        LabelTimeRemaining01.Text = ""

        ' LimeGreen is the same colour Play and Stop reset to, so an ejected deck starts again
        ' from the normal look.
        LabelTimeElapsed01.ForeColor = Color.LimeGreen
        LabelTimeTotal01.ForeColor = Color.LimeGreen
        LabelTimeRemaining01.ForeColor = Color.LimeGreen

        PanelCartLoaded01.Visible = False

        PictureBoxAlbumArtIndicator01.Visible = False

        PanelVolume01.Visible = Not g_DisplayAlbumArt
        PanelAlbumArt01.Visible = g_DisplayAlbumArt

        PictureBoxAlbumArt01.Image = Nothing
        g_AlbumArtImage(1) = Nothing

        g_SoundFile(1) = ""
        ButtonMetaData01.Enabled = False
        ButtonMetaData01.Image = Nothing
        ' As in the load handlers, clearing the shared g_MetadataFileName affects every deck, not
        ' just this one.
        g_MetadataFileName = ""

    End Sub

    ''' <summary>
    ''' Decides on each press whether deck 1 plays its file, plays a fresh time or temperature
    ''' announcement, or is ejected. The branches are tested in order, so a deck with both check
    ''' flags set takes a time branch and never reaches the temperature ones.
    ''' </summary>
    Private Sub ButtonPlay01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPlay01.Click
        g_Blink(1) = False
        ButtonEject01.BackColor = g_NormalButtonColor
        LabelTimeElapsed01.Text = ""
        LabelTimeRemaining01.Text = ""

        LabelTimeElapsed01.ForeColor = Color.LimeGreen
        LabelTimeRemaining01.ForeColor = Color.LimeGreen
        LabelTimeTotal01.ForeColor = Color.LimeGreen

        ' A deck holding a file from a time or temperature folder is marked as a check again on
        ' every Play. Each play then reloads the announcement for the current moment instead of
        ' replaying the one loaded earlier.
        If File.Exists(g_SoundFile(1)) Then
            ' Only the directory is compared, so any file in one of the four announcement folders
            ' counts, whatever its name. For example, a file in _Time24 sets g_TimeCheck(1), and
            ' the first branch below then swaps in ReturnTimeCheckPath before playing.
            If Path.GetDirectoryName(g_SoundFile(1)) = _Time12 Or Path.GetDirectoryName(g_SoundFile(1)) = _Time24 Then
                g_TimeCheck(1) = True
            ElseIf Path.GetDirectoryName(g_SoundFile(1)) = _Celsius Or Path.GetDirectoryName(g_SoundFile(1)) = _Fahrenheit Then
                g_TemperatureCheck(1) = True
            End If
        End If

        ' The announcement is loaded just before playing, so it reflects the time at the press
        ' rather than at load. The flag is cleared afterwards, and the folder test above sets it
        ' again next time.
        If g_TimeCheck(1) = True And g_AnnounceTime = True Then
            LoadCart01(ReturnTimeCheckPath)
            g_TimeCheck(1) = False
            g_MediaPlayer(1).Play()
        ElseIf g_TimeCheck(1) = True And g_AnnounceTime = False Then
            g_TimeCheck(1) = False
            ButtonEject01.PerformClick()
            If g_WarnOnLoadDisabledChecks = True Then
                MessageBox.Show("Cart 1 was ejected because Time Checks are disabled.", _DisplayProductTitle, MessageBoxButtons.OK)
            End If
        ElseIf g_TemperatureCheck(1) = True And g_AnnounceTemperature = True And g_WeatherGood = True Then
            LoadCart01(ReturnTemperatureCheckPath)
            g_TemperatureCheck(1) = False
            g_MediaPlayer(1).Play()
        ElseIf g_TemperatureCheck(1) = True And (g_AnnounceTemperature = False Or g_WeatherGood = False) Then
            g_TemperatureCheck(1) = False
            ButtonEject01.PerformClick()
            If g_WarnOnLoadDisabledChecks = True Then
                MessageBox.Show("Cart 1 was ejected because Temperature Checks are disabled or invalid.", _DisplayProductTitle, MessageBoxButtons.OK)
            End If
        Else
            ' Reached for ordinary files and for an empty deck alike, since g_Loaded(1) is not
            ' tested anywhere in this handler.
            g_MediaPlayer(1).Play()
        End If

    End Sub

    ''' <summary>
    ''' Pause does not reset the blink or eject colour the way Play and Stop do.
    ''' </summary>
    Private Sub ButtonPause01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPause01.Click
        g_MediaPlayer(1).Pause()
    End Sub

    ''' <summary>
    ''' Like Play, Stop clears only the elapsed and remaining text. It keeps the total time and
    ''' resets just its colour.
    ''' </summary>
    Private Sub ButtonStop01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStop01.Click
        g_Blink(1) = False
        ButtonEject01.BackColor = g_NormalButtonColor
        LabelTimeElapsed01.Text = ""
        LabelTimeRemaining01.Text = ""
        LabelTimeTotal01.ForeColor = Color.LimeGreen
        LabelTimeElapsed01.ForeColor = Color.LimeGreen
        LabelTimeRemaining01.ForeColor = Color.LimeGreen
        ' Seek(0) after Stop rewinds the deck, so the next Play starts from the beginning.
        g_MediaPlayer(1).Stop()
        g_MediaPlayer(1).Seek(0)
    End Sub

#Region "Cart 2"

    ''' <summary>
    ''' Deck 2 mirrors deck 1 step for step with index 2. Changes to one deck's handlers need the
    ''' same change in the others.
    ''' </summary>
    Private Sub ButtonLoad02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoad02.Click

        g_Blink(2) = False

        ButtonEject02.BackColor = g_NormalButtonColor

        LabelDeck02.BackColor = Color.Transparent

        If CheckBoxChain02.Checked Then
            CheckBoxChain02.Checked = False
            CheckBoxChain02.BackColor = g_NormalButtonColor
            g_Chain(2) = False
        End If

        PictureBoxAlbumArtIndicator02.Visible = False

        PanelVolume02.Visible = Not g_DisplayAlbumArt
        PanelAlbumArt02.Visible = g_DisplayAlbumArt

        PictureBoxAlbumArt02.Image = Nothing
        g_AlbumArtImage(2) = Nothing

        g_TimeCheck(2) = False
        g_TemperatureCheck(2) = False
        g_SoundFile(2) = ""
        ButtonMetaData02.Enabled = False
        ButtonMetaData02.Image = Nothing
        ' g_MetadataFileName is shared, so loading deck 2 also clears metadata chosen on another
        ' deck.
        g_MetadataFileName = ""

        If Directory.Exists(g_LastFolder(2)) = False Then
            OpenFileDialog.InitialDirectory = System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyMusic)
        Else
            OpenFileDialog.InitialDirectory = g_LastFolder(2)
        End If

        OpenFileDialog.FileName = ""
        OpenFileDialog.Filter = g_AudioFiles
        OpenFileDialog.CheckFileExists = True
        OpenFileDialog.Title = "Load Audio File for Deck 2"
        If OpenFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Only an OK result reaches LoadCart02. A cancel leaves deck 2 cleared and unloaded,
            ' though the player itself was never stopped.
            LoadCart02(OpenFileDialog.FileName)
        End If

    End Sub

    ''' <summary>
    ''' Reads the choice from the shared g_FavoriteFileName. An existing file is used before the
    ''' TimeCheck and TemperatureCheck tokens are considered, and any other missing name loads
    ''' nothing.
    ''' </summary>
    Private Sub ButtonLoadFavorite02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoadFavorite02.Click

        g_Blink(2) = False

        ButtonEject02.BackColor = g_NormalButtonColor

        LabelDeck02.BackColor = Color.Transparent

        If CheckBoxChain02.Checked Then
            CheckBoxChain02.Checked = False
            CheckBoxChain02.BackColor = g_NormalButtonColor
            g_Chain(2) = False
        End If

        PictureBoxAlbumArtIndicator02.Visible = False

        PanelVolume02.Visible = Not g_DisplayAlbumArt
        PanelAlbumArt02.Visible = g_DisplayAlbumArt

        PictureBoxAlbumArt02.Image = Nothing
        g_AlbumArtImage(2) = Nothing

        g_TimeCheck(2) = False
        g_TemperatureCheck(2) = False
        g_SoundFile(2) = ""
        ButtonMetaData02.Enabled = False
        ButtonMetaData02.Image = Nothing
        g_MetadataFileName = ""

        If FavoritesDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            If File.Exists(g_FavoriteFileName) Then
                LoadCart02(g_FavoriteFileName)
            Else
                If g_FavoriteFileName = "TimeCheck" Then
                    g_TimeCheck(2) = True
                    g_TemperatureCheck(2) = False
                    ' The token itself goes to LoadCart02. The actual announcement file is chosen
                    ' only when Play is pressed.
                    LoadCart02(g_FavoriteFileName)
                ElseIf g_FavoriteFileName = "TemperatureCheck" Then
                    g_TimeCheck(2) = False
                    g_TemperatureCheck(2) = True
                    LoadCart02(g_FavoriteFileName)
                Else
                    'Do nothing.
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Returns deck 2 to its unloaded state. It is also triggered by ButtonPlay02_Click through
    ''' PerformClick when a check cannot play.
    ''' </summary>
    Private Sub ButtonEject02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEject02.Click

        g_Blink(2) = False

        ButtonEject02.BackColor = g_NormalButtonColor

        LabelDeck02.BackColor = Color.Transparent

        If CheckBoxChain02.Checked = True Then
            CheckBoxChain02.Checked = False
            CheckBoxChain02.BackColor = g_NormalButtonColor
            g_Chain(2) = False
        End If

        g_TimeCheck(2) = False
        g_TemperatureCheck(2) = False
        g_Loaded(2) = False

        g_MediaPlayer(2).Stop()
        g_MediaPlayer(2).Close()

        ' Badge images are cleared along with the text, so no Cold or VBR marker survives the
        ' eject.
        LabelTimeTotal02.Text = ""
        LabelTimeTotal02.Image = Nothing
        LabelTimeElapsed02.Text = ""
        LabelTimeElapsed02.Image = Nothing
        LabelTimeRemaining02.Text = ""

        LabelTimeRemaining02.ForeColor = Color.LimeGreen
        LabelTimeElapsed02.ForeColor = Color.LimeGreen
        LabelTimeTotal02.ForeColor = Color.LimeGreen

        PanelCartLoaded02.Visible = False

        PictureBoxAlbumArtIndicator02.Visible = False

        PanelVolume02.Visible = Not g_DisplayAlbumArt
        PanelAlbumArt02.Visible = g_DisplayAlbumArt

        PictureBoxAlbumArt02.Image = Nothing
        g_AlbumArtImage(2) = Nothing

        g_SoundFile(2) = ""
        ButtonMetaData02.Enabled = False
        ButtonMetaData02.Image = Nothing
        g_MetadataFileName = ""

    End Sub

    ''' <summary>
    ''' Same branch order as deck 1: the folder test may set a flag, then time, temperature and
    ''' plain play are tried in turn. A deck with both flags set takes the time path.
    ''' </summary>
    Private Sub ButtonPlay02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPlay02.Click
        g_Blink(2) = False
        ButtonEject02.BackColor = g_NormalButtonColor
        LabelTimeElapsed02.Text = ""
        LabelTimeRemaining02.Text = ""

        LabelTimeRemaining02.ForeColor = Color.LimeGreen
        LabelTimeElapsed02.ForeColor = Color.LimeGreen
        LabelTimeTotal02.ForeColor = Color.LimeGreen

        ' A file from _Time12, _Time24, _Celsius or _Fahrenheit marks deck 2 as a check again, so
        ' each press loads the announcement for the current moment.
        If File.Exists(g_SoundFile(2)) Then
            If Path.GetDirectoryName(g_SoundFile(2)) = _Time12 Or Path.GetDirectoryName(g_SoundFile(2)) = _Time24 Then
                g_TimeCheck(2) = True
            ElseIf Path.GetDirectoryName(g_SoundFile(2)) = _Celsius Or Path.GetDirectoryName(g_SoundFile(2)) = _Fahrenheit Then
                g_TemperatureCheck(2) = True
            End If
        End If

        If g_TimeCheck(2) = True And g_AnnounceTime = True Then
            LoadCart02(ReturnTimeCheckPath)
            g_TimeCheck(2) = False
            g_MediaPlayer(2).Play()
        ElseIf g_TimeCheck(2) = True And g_AnnounceTime = False Then
            g_TimeCheck(2) = False
            ButtonEject02.PerformClick()
            If g_WarnOnLoadDisabledChecks = True Then
                MessageBox.Show("Cart 2 was ejected because Time Checks are disabled.", _DisplayProductTitle, MessageBoxButtons.OK)
            End If
        ElseIf g_TemperatureCheck(2) = True And g_AnnounceTemperature = True And g_WeatherGood = True Then
            LoadCart02(ReturnTemperatureCheckPath)
            g_TemperatureCheck(2) = False
            g_MediaPlayer(2).Play()
        ElseIf g_TemperatureCheck(2) = True And (g_AnnounceTemperature = False Or g_WeatherGood = False) Then
            g_TemperatureCheck(2) = False
            ButtonEject02.PerformClick()
            If g_WarnOnLoadDisabledChecks = True Then
                MessageBox.Show("Cart 2 was ejected because Temperature Checks are disabled or invalid.", _DisplayProductTitle, MessageBoxButtons.OK)
            End If
        Else
            g_MediaPlayer(2).Play()
        End If

    End Sub

    ''' <summary>
    ''' Pause does not reset g_Blink(2), the eject colour or the time labels. It only forwards to
    ''' the player.
    ''' </summary>
    Private Sub ButtonPause02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPause02.Click
        g_MediaPlayer(2).Pause()
    End Sub

    ''' <summary>
    ''' Stop followed by Seek(0) rewinds deck 2, so the next Play starts at the beginning. The total
    ''' time text is kept.
    ''' </summary>
    Private Sub ButtonStop02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStop02.Click
        g_Blink(2) = False
        ButtonEject02.BackColor = g_NormalButtonColor
        LabelTimeElapsed02.Text = ""
        LabelTimeRemaining02.Text = ""
        LabelTimeTotal02.ForeColor = Color.LimeGreen
        LabelTimeElapsed02.ForeColor = Color.LimeGreen
        LabelTimeRemaining02.ForeColor = Color.LimeGreen
        g_MediaPlayer(2).Stop()
        g_MediaPlayer(2).Seek(0)
    End Sub

#End Region

#End Region

End Class
