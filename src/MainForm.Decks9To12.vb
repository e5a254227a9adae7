Option Strict On
Imports Microsoft.Win32
Imports System.Globalization.CultureInfo
Imports System.Environment
Imports System.Runtime.InteropServices

Partial Public Class MainForm
    Inherits Form

    ''' <summary>
    ''' Every press works out again what kind of cart is loaded. A file in the _Time12 or _Time24
    ''' folder is a time check, and one in _Celsius or _Fahrenheit is a temperature check. A flag
    ''' already set by a favorite also counts. A check cart is reloaded with the current clip before
    ''' it plays, or it is ejected when its announcement is off.
    ''' </summary>
    Private Sub ButtonPlay09_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPlay09.Click
        'Play.
        g_Blink(09) = False
        ' Playing ends any blink on this deck, so the eject button goes back to the normal colour.
        ButtonEject09.BackColor = g_NormalButtonColor
        LabelTimeElapsed09.Text = ""
        LabelTimeRemaining09.Text = ""
        LabelTimeElapsed09.ForeColor = System.Drawing.Color.LimeGreen
        LabelTimeTotal09.ForeColor = System.Drawing.Color.LimeGreen
        LabelTimeRemaining09.ForeColor = System.Drawing.Color.LimeGreen

        'File exists.
        If System.IO.File.Exists(g_SoundFile(09)) Then

            'Set a flag to indicate that the cart was a time check or temperature check.
            'Care should be taken in how these checks are used. If the weather is not set to 'valid' or the weather status cannot be obtained, temperature checks will not play.
            'The reason for not playing temperature checks with invalid or unobtainable weather information is so that epic fail temperatures are not shared. Because, epic fail.
            If System.IO.Path.GetDirectoryName(g_SoundFile(09)) = _Time12 Or System.IO.Path.GetDirectoryName(g_SoundFile(09)) = _Time24 Then
                ' The match compares the whole directory string, so a clip in a subfolder of
                ' _Time12 or _Time24 plays as an ordinary cart. The flag is only set here and is
                ' never cleared here, so a flag left by a favorite still applies when the file
                ' test fails.
                g_TimeCheck(09) = True
            ElseIf System.IO.Path.GetDirectoryName(g_SoundFile(09)) = _Celsius Or System.IO.Path.GetDirectoryName(g_SoundFile(09)) = _Fahrenheit Then
                ' This test runs only when the time folders did not match, so it never sets both
                ' flags for one file.
                g_TemperatureCheck(09) = True
            End If

        End If

        'Cart is a Time Check and announcing time is enabled.
        If g_TimeCheck(09) And g_AnnounceTime Then

            'Get the next time check to play.
            LoadCart09(ReturnTimeCheckPath)

            'Clear the time-check variable.
            g_TimeCheck(09) = False

            'Play from the beginning.
            g_MediaPlayer(09).Play()

            'Cart is a Time Check and announcing time is disabled.
        ElseIf g_TimeCheck(09) And g_AnnounceTime = False Then

            'Clear the time-check variable.
            g_TimeCheck(09) = False

            'Eject the cart.
            ButtonEject09.PerformClick()

            'Warn that the time check has been ejected.
            If g_WarnOnLoadDisabledChecks Then
                ' The eject has already run, so the warning appears after the deck is empty. It is
                ' shown only when g_WarnOnLoadDisabledChecks is set.
                MessageBox.Show("Cart 9 was ejected because Time Checks are disabled.", _DisplayProductTitle, MessageBoxButtons.OK)
            End If

            'Cart is a Temperature Check and announcing temperature is enabled and weather is valid.
        ElseIf g_TemperatureCheck(09) And g_AnnounceTemperature And g_WeatherGood Then

            'Get the next temperature check to play.
            LoadCart09(ReturnTemperatureCheckPath)

            'Clear the temperature-check variable.
            g_TemperatureCheck(09) = False

            'Play from the beginning.
            g_MediaPlayer(09).Play()

            'Cart is a Temperature Check and announcing temperature is disabled or weather is invalid.
        ElseIf g_TemperatureCheck(09) And (g_AnnounceTemperature = False Or g_WeatherGood = False) Then

            'Clear the temperature-check variable.
            g_TemperatureCheck(09) = False

            'Eject the cart.
            ButtonEject09.PerformClick()

            'Warn that the temperature check has been ejected.
            If g_WarnOnLoadDisabledChecks Then
                ' This branch is taken when announcing temperature is off or g_WeatherGood is
                ' False, so an invalid reading is never announced. The message does not say which
                ' of the two applied.
                MessageBox.Show("Cart 9 was ejected because Temperature Checks are disabled or invalid.", _DisplayProductTitle, MessageBoxButtons.OK)
            End If

        Else

            'Play from the beginning.
            g_MediaPlayer(09).Play()

        End If

    End Sub

    ''' <summary>
    ''' Pause leaves the flags, blink and labels as they are. The next Play press runs the full play
    ''' path, so a time or temperature check is reloaded with a fresh clip rather than resumed.
    ''' </summary>
    Private Sub ButtonPause09_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPause09.Click
        g_MediaPlayer(09).Pause()
    End Sub

    ''' <summary>
    ''' Stop resets the elapsed and remaining displays but keeps the cart loaded, unlike eject.
    ''' </summary>
    Private Sub ButtonStop09_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStop09.Click
        g_Blink(09) = False
        ButtonEject09.BackColor = g_NormalButtonColor
        LabelTimeElapsed09.Text = ""
        LabelTimeRemaining09.Text = ""
        LabelTimeTotal09.ForeColor = System.Drawing.Color.LimeGreen
        LabelTimeElapsed09.ForeColor = System.Drawing.Color.LimeGreen
        LabelTimeRemaining09.ForeColor = System.Drawing.Color.LimeGreen

        ' Seek(0) follows Stop so the next Play starts from the top of the clip.
        g_MediaPlayer(09).Stop()
        g_MediaPlayer(09).Seek(0)
    End Sub

    ''' <summary>
    ''' Deck state is cleared before the file dialog opens, so cancelling the dialog still leaves
    ''' g_SoundFile(10) empty.
    ''' </summary>
    Private Sub ButtonLoad10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoad10.Click
        'This will load an audio file into the MediaPlayer object.

        'Stop the blinking.
        g_Blink(10) = False
        'Restore the normal button face colors.
        ButtonEject10.BackColor = g_NormalButtonColor
        'Restore the normal background colors.
        LabelDeck10.BackColor = System.Drawing.Color.Transparent

        'Disable the Chain button if it is depressed.
        If CheckBoxChain10.Checked Then
            ' The chain is released on every load, so a new cart does not inherit a chain set for
            ' the previous one.
            CheckBoxChain10.Checked = False
            CheckBoxChain10.BackColor = g_NormalButtonColor
            g_Chain(10) = False
        End If

        'Hide the PictureBox Album Art Indicator.
        PictureBoxAlbumArtIndicator10.Visible = False
        'Show the volume slider if not displaying album art.
        PanelVolume10.Visible = Not g_DisplayAlbumArt
        'Show or hide album art according to the user setting.
        PanelAlbumArt10.Visible = g_DisplayAlbumArt
        'Clear the PictureBox.
        PictureBoxAlbumArt10.Image = Nothing
        ' Both the PictureBox and the stored image are cleared so no art from the previous cart
        ' stays on this deck.
        g_AlbumArtImage(10) = Nothing

        'Clear the current filename.
        g_TimeCheck(10) = False
        g_TemperatureCheck(10) = False
        g_SoundFile(10) = ""
        'Disable the metadata button.
        ButtonMetaData10.Enabled = False
        ButtonMetaData10.Image = Nothing
        ' g_MetadataFileName is a single value shared by all decks, so loading any deck clears it
        ' for every deck.
        g_MetadataFileName = ""

        'Use the last accessed folder.
        If IO.Directory.Exists(g_LastFolder(10)) = False Then
            ' Directory.Exists returns False for an empty or missing path, so a deck with no
            ' usable last folder opens in the user's Music folder.
            OpenFileDialog.InitialDirectory = GetFolderPath(SpecialFolder.MyMusic)
        Else
            OpenFileDialog.InitialDirectory = g_LastFolder(10)
        End If

        'Pass the starting filename to the dialog.
        OpenFileDialog.FileName = ""
        'Set the file filter for the dialog.
        OpenFileDialog.Filter = g_AudioFiles
        'Require that the file exist before the dialog will close.
        OpenFileDialog.CheckFileExists = True
        'Set the title of the dialog.
        OpenFileDialog.Title = "Load Audio File for Deck 10"

        'Show the dialog.
        If OpenFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then

            'Load the audio file into the media player.
            LoadCart10(OpenFileDialog.FileName)

        End If

    End Sub

    ''' <summary>
    ''' This method does the same reset as Load, then reads g_FavoriteFileName from the favorites
    ''' dialog. An existing file is loaded as it is. The names TimeCheck and TemperatureCheck mark
    ''' the deck as a check cart before loading. Any other name leaves the deck empty.
    ''' </summary>
    Private Sub ButtonLoadFavorite10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoadFavorite10.Click

        'Stop the blinking.
        g_Blink(10) = False
        'Restore the normal button face colors.
        ButtonEject10.BackColor = g_NormalButtonColor
        'Restore the normal background colors.
        LabelDeck10.BackColor = System.Drawing.Color.Transparent

        'Disable the Chain button if it is depressed.
        If CheckBoxChain10.Checked Then
            CheckBoxChain10.Checked = False
            CheckBoxChain10.BackColor = g_NormalButtonColor
            g_Chain(10) = False
        End If

        'Hide the PictureBox Album Art Indicator.
        PictureBoxAlbumArtIndicator10.Visible = False
        'Show the volume slider if not displaying album art.
        PanelVolume10.Visible = Not g_DisplayAlbumArt
        'Show or hide album art according to the user setting.
        PanelAlbumArt10.Visible = g_DisplayAlbumArt
        'Clear the PictureBox.
        PictureBoxAlbumArt10.Image = Nothing
        g_AlbumArtImage(10) = Nothing

        'Clear the current filename.
        g_TimeCheck(10) = False
        g_TemperatureCheck(10) = False
        g_SoundFile(10) = ""
        'Disable the metadata button.
        ButtonMetaData10.Enabled = False
        ButtonMetaData10.Image = Nothing
        g_MetadataFileName = ""

        'Show favorite chooser dialog.
        If FavoritesDialog.ShowDialog = Windows.Forms.DialogResult.OK Then

            'Normal file.
            If System.IO.File.Exists(g_FavoriteFileName) Then

                'Load from file.
                LoadCart10(g_FavoriteFileName)

                'Time check.
            ElseIf g_FavoriteFileName = "TimeCheck" Then

                'Set a flag to indicate that the cart was a time check.
                g_TimeCheck(10) = True
                ' The two check flags are set as a pair so the deck is never both kinds at once.
                ' The file test runs first, so an existing file named TimeCheck in the working
                ' directory would load as an ordinary cart.
                g_TemperatureCheck(10) = False

                'Load the cart.
                LoadCart10(g_FavoriteFileName)

                'Temperature check.
            ElseIf g_FavoriteFileName = "TemperatureCheck" Then

                'Set a flag to indicate that the cart was a temperature check.
                g_TimeCheck(10) = False
                ' Play sees this flag even though no file of this name exists, and swaps in the
                ' current temperature clip.
                g_TemperatureCheck(10) = True

                'Load the cart.
                LoadCart10(g_FavoriteFileName)

            End If


        End If

    End Sub

    ''' <summary>
    ''' Eject returns the deck to its empty state. Play also triggers it through PerformClick when
    ''' it refuses a check cart, so anything added here also runs then.
    ''' </summary>
    Private Sub ButtonEject10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEject10.Click
        'This will eject the loaded audio file from the MediaPlayer object and restore the music player display to the normal state.

        'Stop the blinking.
        g_Blink(10) = False
        'Restore the normal button face colors.
        ButtonEject10.BackColor = g_NormalButtonColor
        'Restore the normal background colors.
        LabelDeck10.BackColor = System.Drawing.Color.Transparent

        'Disable the Chain button if it is depressed.
        If CheckBoxChain10.Checked Then
            CheckBoxChain10.Checked = False
            CheckBoxChain10.BackColor = g_NormalButtonColor
            g_Chain(10) = False
        End If

        'Clear the time-check variables.
        g_TimeCheck(10) = False
        ' Apart from this method, these flags are cleared only when Play acts on them.
        g_TemperatureCheck(10) = False
        'Mark the player as empty.
        g_Loaded(10) = False

        'Stop the player.
        g_MediaPlayer(10).Stop()
        'Eject the CD.
        g_MediaPlayer(10).Close()

        'Clear the time labels.
        LabelTimeElapsed10.Text = ""
        ' The elapsed and total labels can carry an image as well as text, so both are cleared.
        LabelTimeElapsed10.Image = Nothing
        LabelTimeRemaining10.Text = ""
        LabelTimeTotal10.Text = ""
        LabelTimeTotal10.Image = Nothing
        LabelTimeElapsed10.ForeColor = System.Drawing.Color.LimeGreen
        LabelTimeRemaining10.ForeColor = System.Drawing.Color.LimeGreen
        LabelTimeTotal10.ForeColor = System.Drawing.Color.LimeGreen

        'Hide the CD.
        PanelCartLoaded10.Visible = False
        'Hide the PictureBox Album Art Indicator.
        PictureBoxAlbumArtIndicator10.Visible = False
        'Show the volume slider if not displaying album art.
        PanelVolume10.Visible = Not g_DisplayAlbumArt
        'Show or hide album art according to the user setting.
        PanelAlbumArt10.Visible = g_DisplayAlbumArt
        'Clear the PictureBox.
        PictureBoxAlbumArt10.Image = Nothing
        g_AlbumArtImage(10) = Nothing

        'Clear the current filename.
        g_SoundFile(10) = ""
        'Disable the metadata button.
        ButtonMetaData10.Enabled = False
        ButtonMetaData10.Image = Nothing
        ' This clears the shared metadata name for every deck, not just this one.
        g_MetadataFileName = ""

    End Sub

    ''' <summary>
    ''' This method follows the same play path as ButtonPlay09_Click: folder test, then reload and
    ''' play, refuse and eject, or plain play.
    ''' </summary>
    Private Sub ButtonPlay10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPlay10.Click
        'Play.
        g_Blink(10) = False
        ButtonEject10.BackColor = g_NormalButtonColor
        LabelTimeElapsed10.Text = ""
        LabelTimeRemaining10.Text = ""
        LabelTimeElapsed10.ForeColor = System.Drawing.Color.LimeGreen
        LabelTimeTotal10.ForeColor = System.Drawing.Color.LimeGreen
        LabelTimeRemaining10.ForeColor = System.Drawing.Color.LimeGreen

        'File exists.
        If System.IO.File.Exists(g_SoundFile(10)) Then

            'Set a flag to indicate that the cart was a time check or temperature check.
            'Care should be taken in how these checks are used. If the weather is not set to 'valid' or the weather status cannot be obtained, temperature checks will not play.
            'The reason for not playing temperature checks with invalid or unobtainable weather information is so that epic fail temperatures are not shared. Because, epic fail.
            If System.IO.Path.GetDirectoryName(g_SoundFile(10)) = _Time12 Or System.IO.Path.GetDirectoryName(g_SoundFile(10)) = _Time24 Then
                ' The match is an exact whole-directory comparison. A flag set earlier by a
                ' favorite stays set when the file does not exist.
                g_TimeCheck(10) = True
            ElseIf System.IO.Path.GetDirectoryName(g_SoundFile(10)) = _Celsius Or System.IO.Path.GetDirectoryName(g_SoundFile(10)) = _Fahrenheit Then
                g_TemperatureCheck(10) = True
            End If

        End If

        'Cart is a Time Check and announcing time is enabled.
        If g_TimeCheck(10) And g_AnnounceTime Then

            'Get the next time check to play.
            LoadCart10(ReturnTimeCheckPath)

            'Clear the time-check variable.
            g_TimeCheck(10) = False

            'Play from the beginning.
            g_MediaPlayer(10).Play()

            'Cart is a Time Check and announcing time is disabled.
        ElseIf g_TimeCheck(10) And g_AnnounceTime = False Then

            'Clear the time-check variable.
            g_TimeCheck(10) = False

            'Eject the cart.
            ButtonEject10.PerformClick()

            'Warn that the time check has been ejected.
            If g_WarnOnLoadDisabledChecks Then
                ' Reached only after the eject has emptied the deck, and shown only when warnings
                ' are enabled.
                MessageBox.Show("Cart 10 was ejected because Time Checks are disabled.", _DisplayProductTitle, MessageBoxButtons.OK)
            End If

            'Cart is a Temperature Check and announcing temperature is enabled and weather is valid.
        ElseIf g_TemperatureCheck(10) And g_AnnounceTemperature And g_WeatherGood Then

            'Get the next temperature check to play.
            LoadCart10(ReturnTemperatureCheckPath)

            'Clear the temperature-check variable.
            g_TemperatureCheck(10) = False

            'Play from the beginning.
            g_MediaPlayer(10).Play()

            'Cart is a Temperature Check and announcing temperature is disabled or weather is invalid.
        ElseIf g_TemperatureCheck(10) And (g_AnnounceTemperature = False Or g_WeatherGood = False) Then

            'Clear the temperature-check variable.
            g_TemperatureCheck(10) = False

            'Eject the cart.
            ButtonEject10.PerformClick()

            'Warn that the temperature check has been ejected.
            If g_WarnOnLoadDisabledChecks Then
                ' Covers both a disabled announcement and g_WeatherGood being False.
                MessageBox.Show("Cart 10 was ejected because Temperature Checks are disabled or invalid.", _DisplayProductTitle, MessageBoxButtons.OK)
            End If

        Else

            'Play from the beginning.
            g_MediaPlayer(10).Play()

        End If

    End Sub

    ''' <summary>
    ''' On the next Play, a check cart is reloaded rather than resumed.
    ''' </summary>
    Private Sub ButtonPause10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPause10.Click
        g_MediaPlayer(10).Pause()
    End Sub

    Private Sub ButtonStop10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStop10.Click
        g_Blink(10) = False
        ButtonEject10.BackColor = g_NormalButtonColor
        LabelTimeElapsed10.Text = ""
        LabelTimeRemaining10.Text = ""
        LabelTimeTotal10.ForeColor = System.Drawing.Color.LimeGreen
        LabelTimeElapsed10.ForeColor = System.Drawing.Color.LimeGreen
        LabelTimeRemaining10.ForeColor = System.Drawing.Color.LimeGreen

        ' The rewind after Stop makes the next Play start from the beginning.
        g_MediaPlayer(10).Stop()
        g_MediaPlayer(10).Seek(0)
    End Sub

    ''' <summary>
    ''' Clearing happens before the dialog, so a cancelled dialog leaves g_SoundFile(11) empty.
    ''' </summary>
    Private Sub ButtonLoad11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoad11.Click
        'This will load an audio file into the MediaPlayer object.

        'Stop the blinking.
        g_Blink(11) = False
        'Restore the normal button face colors.
        ButtonEject11.BackColor = g_NormalButtonColor
        'Restore the normal background colors.
        LabelDeck11.BackColor = System.Drawing.Color.Transparent

        'Disable the Chain button if it is depressed.
        If CheckBoxChain11.Checked Then
            CheckBoxChain11.Checked = False
            CheckBoxChain11.BackColor = g_NormalButtonColor
            ' The chain is released so a new cart does not inherit it.
            g_Chain(11) = False
        End If

        'Hide the PictureBox Album Art Indicator.
        PictureBoxAlbumArtIndicator11.Visible = False
        'Show the volume slider if not displaying album art.
        PanelVolume11.Visible = Not g_DisplayAlbumArt
        'Show or hide album art according to the user setting.
        PanelAlbumArt11.Visible = g_DisplayAlbumArt
        'Clear the PictureBox.
        PictureBoxAlbumArt11.Image = Nothing
        g_AlbumArtImage(11) = Nothing

        'Clear the current filename.
        g_TimeCheck(11) = False
        g_TemperatureCheck(11) = False
        g_SoundFile(11) = ""
        'Disable the metadata button.
        ButtonMetaData11.Enabled = False
        ButtonMetaData11.Image = Nothing
        ' Shared by all decks, so this clears it everywhere.
        g_MetadataFileName = ""

        'Use the last accessed folder.
        If IO.Directory.Exists(g_LastFolder(11)) = False Then
            ' An empty or missing last folder falls back to the Music folder.
            OpenFileDialog.InitialDirectory = GetFolderPath(SpecialFolder.MyMusic)
        Else
            OpenFileDialog.InitialDirectory = g_LastFolder(11)
        End If

        'Pass the starting filename to the dialog.
        OpenFileDialog.FileName = ""
        'Set the file filter for the dialog.
        OpenFileDialog.Filter = g_AudioFiles
        'Require that the file exist before the dialog will close.
        OpenFileDialog.CheckFileExists = True
        'Set the title of the dialog.
        OpenFileDialog.Title = "Load Audio File for Deck 11"

        'Show the dialog.
        If OpenFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then

            'Load the audio file into the media player.
            LoadCart11(OpenFileDialog.FileName)

        End If

    End Sub

    ''' <summary>
    ''' An existing file loads as it is, and the TimeCheck and TemperatureCheck names set a check
    ''' flag first. Any other name leaves the deck empty.
    ''' </summary>
    Private Sub ButtonLoadFavorite11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoadFavorite11.Click

        'Stop the blinking.
        g_Blink(11) = False
        'Restore the normal button face colors.
        ButtonEject11.BackColor = g_NormalButtonColor
        'Restore the normal background colors.
        LabelDeck11.BackColor = System.Drawing.Color.Transparent

        'Disable the Chain button if it is depressed.
        If CheckBoxChain11.Checked Then
            CheckBoxChain11.Checked = False
            CheckBoxChain11.BackColor = g_NormalButtonColor
            g_Chain(11) = False
        End If

        'Hide the PictureBox Album Art Indicator.
        PictureBoxAlbumArtIndicator11.Visible = False
        'Show the volume slider if not displaying album art.
        PanelVolume11.Visible = Not g_DisplayAlbumArt
        'Show or hide album art according to the user setting.
        PanelAlbumArt11.Visible = g_DisplayAlbumArt
        'Clear the PictureBox.
        PictureBoxAlbumArt11.Image = Nothing
        g_AlbumArtImage(11) = Nothing

        'Clear the current filename.
        g_TimeCheck(11) = False
        g_TemperatureCheck(11) = False
        g_SoundFile(11) = ""
        'Disable the metadata button.
        ButtonMetaData11.Enabled = False
        ButtonMetaData11.Image = Nothing
        g_MetadataFileName = ""

        'Show favorite chooser dialog.
        If FavoritesDialog.ShowDialog = Windows.Forms.DialogResult.OK Then

            'Normal file.
            If System.IO.File.Exists(g_FavoriteFileName) Then

                'Load from file.
                LoadCart11(g_FavoriteFileName)

                'Time check.
            ElseIf g_FavoriteFileName = "TimeCheck" Then

                'Set a flag to indicate that the cart was a time check.
                g_TimeCheck(11) = True
                ' The flags are set as an exclusive pair. Because the file test comes first, an
                ' existing file with this name loads as an ordinary cart.
                g_TemperatureCheck(11) = False

                'Load the cart.
                LoadCart11(g_FavoriteFileName)

                'Temperature check.
            ElseIf g_FavoriteFileName = "TemperatureCheck" Then

                'Set a flag to indicate that the cart was a temperature check.
                g_TimeCheck(11) = False
                ' Play picks up this flag without a matching file and loads the current
                ' temperature clip.
                g_TemperatureCheck(11) = True

                'Load the cart.
                LoadCart11(g_FavoriteFileName)

            End If


        End If

    End Sub

    ''' <summary>
    ''' Play also runs this method through PerformClick when it refuses a check cart.
    ''' </summary>
    Private Sub ButtonEject11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEject11.Click
        'This will eject the loaded audio file from the MediaPlayer object and restore the music player display to the normal state.

        'Stop the blinking.
        g_Blink(11) = False
        'Restore the normal button face colors.
        ButtonEject11.BackColor = g_NormalButtonColor
        'Restore the normal background colors.
        LabelDeck11.BackColor = System.Drawing.Color.Transparent

        'Disable the Chain button if it is depressed.
        If CheckBoxChain11.Checked Then
            CheckBoxChain11.Checked = False
            CheckBoxChain11.BackColor = g_NormalButtonColor
            g_Chain(11) = False
        End If

        'Clear the time-check variables.
        g_TimeCheck(11) = False
        ' Apart from this method, these flags are cleared only when Play acts on them.
        g_TemperatureCheck(11) = False
        'Mark the player as empty.
        g_Loaded(11) = False

        'Stop the player.
        g_MediaPlayer(11).Stop()
        'Eject the CD.
        g_MediaPlayer(11).Close()

        'Clear the time labels.
        LabelTimeElapsed11.Text = ""
        LabelTimeElapsed11.Image = Nothing
        LabelTimeRemaining11.Text = ""
        LabelTimeTotal11.Text = ""
        LabelTimeTotal11.Image = Nothing
        LabelTimeElapsed11.ForeColor = System.Drawing.Color.LimeGreen
        LabelTimeRemaining11.ForeColor = System.Drawing.Color.LimeGreen
        LabelTimeTotal11.ForeColor = System.Drawing.Color.LimeGreen

        'Hide the CD.
        PanelCartLoaded11.Visible = False
        'Hide the PictureBox Album Art Indicator.
        PictureBoxAlbumArtIndicator11.Visible = False
        'Show the volume slider if not displaying album art.
        PanelVolume11.Visible = Not g_DisplayAlbumArt
        'Show or hide album art according to the user setting.
        PanelAlbumArt11.Visible = g_DisplayAlbumArt
        'Clear the PictureBox.
        PictureBoxAlbumArt11.Image = Nothing
        g_AlbumArtImage(11) = Nothing

        'Clear the current filename.
        g_SoundFile(11) = ""
        'Disable the metadata button.
        ButtonMetaData11.Enabled = False
        ButtonMetaData11.Image = Nothing
        ' This also clears the metadata name shared by every deck.
        g_MetadataFileName = ""

    End Sub

    ''' <summary>
    ''' This method follows the same play path as ButtonPlay09_Click.
    ''' </summary>
    Private Sub ButtonPlay11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPlay11.Click
        'Play.
        g_Blink(11) = False
        ButtonEject11.BackColor = g_NormalButtonColor
        LabelTimeElapsed11.Text = ""
        LabelTimeRemaining11.Text = ""
        LabelTimeElapsed11.ForeColor = System.Drawing.Color.LimeGreen
        LabelTimeTotal11.ForeColor = System.Drawing.Color.LimeGreen
        LabelTimeRemaining11.ForeColor = System.Drawing.Color.LimeGreen

        'File exists.
        If System.IO.File.Exists(g_SoundFile(11)) Then

            'Set a flag to indicate that the cart was a time check or temperature check.
            'Care should be taken in how these checks are used. If the weather is not set to 'valid' or the weather status cannot be obtained, temperature checks will not play.
            'The reason for not playing temperature checks with invalid or unobtainable weather information is so that epic fail temperatures are not shared. Because, epic fail.
            If System.IO.Path.GetDirectoryName(g_SoundFile(11)) = _Time12 Or System.IO.Path.GetDirectoryName(g_SoundFile(11)) = _Time24 Then
                ' The match is an exact whole-directory comparison, and a flag set by a favorite
                ' stays set when no file exists.
                g_TimeCheck(11) = True
            ElseIf System.IO.Path.GetDirectoryName(g_SoundFile(11)) = _Celsius Or System.IO.Path.GetDirectoryName(g_SoundFile(11)) = _Fahrenheit Then
                g_TemperatureCheck(11) = True
            End If

        End If

        'Cart is a Time Check and announcing time is enabled.
        If g_TimeCheck(11) And g_AnnounceTime Then

            'Get the next time check to play.
            LoadCart11(ReturnTimeCheckPath)

            'Clear the time-check variable.
            g_TimeCheck(11) = False

            'Play from the beginning.
            g_MediaPlayer(11).Play()

            'Cart is a Time Check and announcing time is disabled.
        ElseIf g_TimeCheck(11) And g_AnnounceTime = False Then

            'Clear the time-check variable.
            g_TimeCheck(11) = False

            'Eject the cart.
            ButtonEject11.PerformClick()

            'Warn that the time check has been ejected.
            If g_WarnOnLoadDisabledChecks Then
                ' The deck is already empty here, and the warning depends on
                ' g_WarnOnLoadDisabledChecks.
                MessageBox.Show("Cart 11 was ejected because Time Checks are disabled.", _DisplayProductTitle, MessageBoxButtons.OK)
            End If

            'Cart is a Temperature Check and announcing temperature is enabled and weather is valid.
        ElseIf g_TemperatureCheck(11) And g_AnnounceTemperature And g_WeatherGood Then

            'Get the next temperature check to play.
            LoadCart11(ReturnTemperatureCheckPath)

            'Clear the temperature-check variable.
            g_TemperatureCheck(11) = False

            'Play from the beginning.
            g_MediaPlayer(11).Play()

            'Cart is a Temperature Check and announcing temperature is disabled or weather is invalid.
        ElseIf g_TemperatureCheck(11) And (g_AnnounceTemperature = False Or g_WeatherGood = False) Then

            'Clear the temperature-check variable.
            g_TemperatureCheck(11) = False

            'Eject the cart.
            ButtonEject11.PerformClick()

            'Warn that the temperature check has been ejected.
            If g_WarnOnLoadDisabledChecks Then
                ' Covers both a disabled announcement and invalid weather.
                MessageBox.Show("Cart 11 was ejected because Temperature Checks are disabled or invalid.", _DisplayProductTitle, MessageBoxButtons.OK)
            End If

        Else

            'Play from the beginning.
            g_MediaPlayer(11).Play()

        End If

    End Sub

    ''' <summary>
    ''' On the next Play, a check cart is reloaded rather than resumed.
    ''' </summary>
    Private Sub ButtonPause11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPause11.Click
        g_MediaPlayer(11).Pause()
    End Sub

    Private Sub ButtonStop11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStop11.Click
        g_Blink(11) = False
        ButtonEject11.BackColor = g_NormalButtonColor
        LabelTimeElapsed11.Text = ""
        LabelTimeRemaining11.Text = ""
        LabelTimeTotal11.ForeColor = System.Drawing.Color.LimeGreen
        LabelTimeElapsed11.ForeColor = System.Drawing.Color.LimeGreen
        LabelTimeRemaining11.ForeColor = System.Drawing.Color.LimeGreen

        ' The rewind after Stop makes the next Play start from the beginning.
        g_MediaPlayer(11).Stop()
        g_MediaPlayer(11).Seek(0)
    End Sub

    ''' <summary>
    ''' Clearing happens before the dialog, so a cancelled dialog leaves g_SoundFile(12) empty.
    ''' </summary>
    Private Sub ButtonLoad12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoad12.Click
        'This will load an audio file into the MediaPlayer object.

        'Stop the blinking.
        g_Blink(12) = False
        'Restore the normal button face colors.
        ButtonEject12.BackColor = g_NormalButtonColor
        'Restore the normal background colors.
        LabelDeck12.BackColor = System.Drawing.Color.Transparent

        'Disable the Chain button if it is depressed.
        If CheckBoxChain12.Checked Then
            CheckBoxChain12.Checked = False
            CheckBoxChain12.BackColor = g_NormalButtonColor
            ' The chain is released so a new cart does not inherit it.
            g_Chain(12) = False
        End If

        'Hide the PictureBox Album Art Indicator.
        PictureBoxAlbumArtIndicator12.Visible = False
        'Show the volume slider if not displaying album art.
        PanelVolume12.Visible = Not g_DisplayAlbumArt
        'Show or hide album art according to the user setting.
        PanelAlbumArt12.Visible = g_DisplayAlbumArt
        'Clear the PictureBox.
        PictureBoxAlbumArt12.Image = Nothing
        g_AlbumArtImage(12) = Nothing

        'Clear the current filename.
        g_TimeCheck(12) = False
        g_TemperatureCheck(12) = False
        g_SoundFile(12) = ""
        'Disable the metadata button.
        ButtonMetaData12.Enabled = False
        ButtonMetaData12.Image = Nothing
        ' Shared by all decks, so this clears it everywhere.
        g_MetadataFileName = ""

        'Use the last accessed folder.
        If IO.Directory.Exists(g_LastFolder(12)) = False Then
            ' An empty or missing last folder falls back to the Music folder.
            OpenFileDialog.InitialDirectory = GetFolderPath(SpecialFolder.MyMusic)
        Else
            OpenFileDialog.InitialDirectory = g_LastFolder(12)
        End If

        'Pass the starting filename to the dialog.
        OpenFileDialog.FileName = ""
        'Set the file filter for the dialog.
        OpenFileDialog.Filter = g_AudioFiles
        'Require that the file exist before the dialog will close.
        OpenFileDialog.CheckFileExists = True
        'Set the title of the dialog.
        OpenFileDialog.Title = "Load Audio File for Deck 12"

        'Show the dialog.
        If OpenFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then

            'Load the audio file into the media player.
            LoadCart12(OpenFileDialog.FileName)

        End If

    End Sub

    ''' <summary>
    ''' An existing file loads as it is, and the TimeCheck and TemperatureCheck names set a check
    ''' flag first. Any other name leaves the deck empty.
    ''' </summary>
    Private Sub ButtonLoadFavorite12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoadFavorite12.Click

        'Stop the blinking.
        g_Blink(12) = False
        'Restore the normal button face colors.
        ButtonEject12.BackColor = g_NormalButtonColor
        'Restore the normal background colors.
        LabelDeck12.BackColor = System.Drawing.Color.Transparent

        'Disable the Chain button if it is depressed.
        If CheckBoxChain12.Checked Then
            CheckBoxChain12.Checked = False
            CheckBoxChain12.BackColor = g_NormalButtonColor
            g_Chain(12) = False
        End If

        'Hide the PictureBox Album Art Indicator.
        PictureBoxAlbumArtIndicator12.Visible = False
        'Show the volume slider if not displaying album art.
        PanelVolume12.Visible = Not g_DisplayAlbumArt
        'Show or hide album art according to the user setting.
        PanelAlbumArt12.Visible = g_DisplayAlbumArt
        'Clear the PictureBox.
        PictureBoxAlbumArt12.Image = Nothing
        g_AlbumArtImage(12) = Nothing

        'Clear the current filename.
        g_TimeCheck(12) = False
        g_TemperatureCheck(12) = False
        g_SoundFile(12) = ""
        'Disable the metadata button.
        ButtonMetaData12.Enabled = False
        ButtonMetaData12.Image = Nothing
        g_MetadataFileName = ""

        'Show favorite chooser dialog.
        If FavoritesDialog.ShowDialog = Windows.Forms.DialogResult.OK Then

            'Normal file.
            If System.IO.File.Exists(g_FavoriteFileName) Then

                'Load from file.
                LoadCart12(g_FavoriteFileName)

                'Time check.
            ElseIf g_FavoriteFileName = "TimeCheck" Then

                'Set a flag to indicate that the cart was a time check.
                g_TimeCheck(12) = True
                ' The flags are set as an exclusive pair. An existing file with this name would
                ' load as an ordinary cart.
                g_TemperatureCheck(12) = False

                'Load the cart.
                LoadCart12(g_FavoriteFileName)

                'Temperature check.
            ElseIf g_FavoriteFileName = "TemperatureCheck" Then

                'Set a flag to indicate that the cart was a temperature check.
                g_TimeCheck(12) = False
                ' Play picks up this flag without a matching file and loads the current
                ' temperature clip.
                g_TemperatureCheck(12) = True

                'Load the cart.
                LoadCart12(g_FavoriteFileName)

            End If


        End If

    End Sub

    ''' <summary>
    ''' Play also runs this method through PerformClick when it refuses a check cart.
    ''' </summary>
    Private Sub ButtonEject12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEject12.Click
        'This will eject the loaded audio file from the MediaPlayer object and restore the music player display to the normal state.

        'Stop the blinking.
        g_Blink(12) = False
        'Restore the normal button face colors.
        ButtonEject12.BackColor = g_NormalButtonColor
        'Restore the normal background colors.
        LabelDeck12.BackColor = System.Drawing.Color.Transparent

        'Disable the Chain button if it is depressed.
        If CheckBoxChain12.Checked Then
            CheckBoxChain12.Checked = False
            CheckBoxChain12.BackColor = g_NormalButtonColor
            g_Chain(12) = False
        End If

        'Clear the time-check variables.
        g_TimeCheck(12) = False
        ' Apart from this method, these flags are cleared only when Play acts on them.
        g_TemperatureCheck(12) = False
        'Mark the player as empty.
        g_Loaded(12) = False

        'Stop the player.
        g_MediaPlayer(12).Stop()
        'Eject the CD.
        g_MediaPlayer(12).Close()

        'Clear the time labels.
        LabelTimeElapsed12.Text = ""
        LabelTimeElapsed12.Image = Nothing
        LabelTimeRemaining12.Text = ""
        LabelTimeTotal12.Text = ""
        LabelTimeTotal12.Image = Nothing
        LabelTimeElapsed12.ForeColor = System.Drawing.Color.LimeGreen
        LabelTimeRemaining12.ForeColor = System.Drawing.Color.LimeGreen
        LabelTimeTotal12.ForeColor = System.Drawing.Color.LimeGreen

        'Hide the CD.
        PanelCartLoaded12.Visible = False
        'Hide the PictureBox Album Art Indicator.
        PictureBoxAlbumArtIndicator12.Visible = False
        'Show the volume slider if not displaying album art.
        PanelVolume12.Visible = Not g_DisplayAlbumArt
        'Show or hide album art according to the user setting.
        PanelAlbumArt12.Visible = g_DisplayAlbumArt
        'Clear the PictureBox.
        PictureBoxAlbumArt12.Image = Nothing
        g_AlbumArtImage(12) = Nothing

        'Clear the current filename.
        g_SoundFile(12) = ""
        'Disable the metadata button.
        ButtonMetaData12.Enabled = False
        ButtonMetaData12.Image = Nothing
        ' This also clears the metadata name shared by every deck.
        g_MetadataFileName = ""

    End Sub

    ''' <summary>
    ''' This method follows the same play path as ButtonPlay09_Click.
    ''' </summary>
    Private Sub ButtonPlay12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPlay12.Click
        'Play.
        g_Blink(12) = False
        ButtonEject12.BackColor = g_NormalButtonColor
        LabelTimeElapsed12.Text = ""
        LabelTimeRemaining12.Text = ""
        LabelTimeElapsed12.ForeColor = System.Drawing.Color.LimeGreen
        LabelTimeTotal12.ForeColor = System.Drawing.Color.LimeGreen
        LabelTimeRemaining12.ForeColor = System.Drawing.Color.LimeGreen

        'File exists.
        If System.IO.File.Exists(g_SoundFile(12)) Then

            'Set a flag to indicate that the cart was a time check or temperature check.
            'Care should be taken in how these checks are used. If the weather is not set to 'valid' or the weather status cannot be obtained, temperature checks will not play.
            'The reason for not playing temperature checks with invalid or unobtainable weather information is so that epic fail temperatures are not shared. Because, epic fail.
            If System.IO.Path.GetDirectoryName(g_SoundFile(12)) = _Time12 Or System.IO.Path.GetDirectoryName(g_SoundFile(12)) = _Time24 Then
                ' The match is an exact whole-directory comparison, and a flag set by a favorite
                ' stays set when no file exists.
                g_TimeCheck(12) = True
            ElseIf System.IO.Path.GetDirectoryName(g_SoundFile(12)) = _Celsius Or System.IO.Path.GetDirectoryName(g_SoundFile(12)) = _Fahrenheit Then
                g_TemperatureCheck(12) = True
            End If

        End If

        'Cart is a Time Check and announcing time is enabled.
        If g_TimeCheck(12) And g_AnnounceTime Then

            'Get the next time check to play.
            LoadCart12(ReturnTimeCheckPath)

            'Clear the time-check variable.
            g_TimeCheck(12) = False

            'Play from the beginning.
            g_MediaPlayer(12).Play()

            'Cart is a Time Check and announcing time is disabled.
        ElseIf g_TimeCheck(12) And g_AnnounceTime = False Then

            'Clear the time-check variable.
            g_TimeCheck(12) = False

            'Eject the cart.
            ButtonEject12.PerformClick()

            'Warn that the time check has been ejected.
            If g_WarnOnLoadDisabledChecks Then
                ' The deck is already empty here, and the warning depends on
                ' g_WarnOnLoadDisabledChecks.
                MessageBox.Show("Cart 12 was ejected because Time Checks are disabled.", _DisplayProductTitle, MessageBoxButtons.OK)
            End If

            'Cart is a Temperature Check and announcing temperature is enabled and weather is valid.
        ElseIf g_TemperatureCheck(12) And g_AnnounceTemperature And g_WeatherGood Then

            'Get the next temperature check to play.
            LoadCart12(ReturnTemperatureCheckPath)

            'Clear the temperature-check variable.
            g_TemperatureCheck(12) = False

            'Play from the beginning.
            g_MediaPlayer(12).Play()

            'Cart is a Temperature Check and announcing temperature is disabled or weather is invalid.
        ElseIf g_TemperatureCheck(12) And (g_AnnounceTemperature = False Or g_WeatherGood = False) Then

            'Clear the temperature-check variable.
            g_TemperatureCheck(12) = False

            'Eject the cart.
            ButtonEject12.PerformClick()

            'Warn that the temperature check has been ejected.
            If g_WarnOnLoadDisabledChecks Then
                ' Covers both a disabled announcement and invalid weather.
                MessageBox.Show("Cart 12 was ejected because Temperature Checks are disabled or invalid.", _DisplayProductTitle, MessageBoxButtons.OK)
            End If

        Else

            'Play from the beginning.
            g_MediaPlayer(12).Play()

        End If

    End Sub

    ''' <summary>
    ''' On the next Play, a check cart is reloaded rather than resumed.
    ''' </summary>
    Private Sub ButtonPause12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPause12.Click
        g_MediaPlayer(12).Pause()
    End Sub

    Private Sub ButtonStop12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStop12.Click
        g_Blink(12) = False
        ButtonEject12.BackColor = g_NormalButtonColor
        LabelTimeElapsed12.Text = ""
        LabelTimeRemaining12.Text = ""
        LabelTimeTotal12.ForeColor = System.Drawing.Color.LimeGreen
        LabelTimeElapsed12.ForeColor = System.Drawing.Color.LimeGreen
        LabelTimeRemaining12.ForeColor = System.Drawing.Color.LimeGreen

        ' The rewind after Stop makes the next Play start from the beginning.
        g_MediaPlayer(12).Stop()
        g_MediaPlayer(12).Seek(0)
    End Sub

End Class
