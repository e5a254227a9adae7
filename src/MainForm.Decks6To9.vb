Imports System.IO ' required for file functions like existence, read, write

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "Cart 06-09"

    Private Sub ButtonEject06_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEject06.Click

        ' Blinking stops and the eject button returns to its normal colour whenever the deck
        ' is emptied.
        g_Blink(6) = False
        ButtonEject06.BackColor = g_NormalButtonColor
        LabelDeck06.BackColor = Color.Transparent

        ' The chain box, its colour and g_Chain(6) are reset together so they stay in step.
        If CheckBoxChain06.Checked Then
            CheckBoxChain06.Checked = False
            CheckBoxChain06.BackColor = g_NormalButtonColor
            g_Chain(6) = False
        End If

        ' Clearing the check flags here keeps a later Play on this deck from treating the next
        ' cart as a time or temperature check.
        g_TimeCheck(6) = False
        g_TemperatureCheck(6) = False
        g_Loaded(6) = False

        ' Stop runs before Close, so playback ends before the media is released.
        g_MediaPlayer(6).Stop()
        g_MediaPlayer(6).Close()

        LabelTimeElapsed06.Text = "" ' clear time elapsed value
        LabelTimeElapsed06.Image = Nothing ' clear negative image
        LabelTimeRemaining06.Text = "" ' clear time remaining value
        LabelTimeTotal06.Text = "" ' clear total length value
        LabelTimeTotal06.Image = Nothing ' clear negative image
        LabelTimeElapsed06.ForeColor = Color.LimeGreen ' reset time elapsed color
        LabelTimeRemaining06.ForeColor = Color.LimeGreen ' reset time remaining color
        LabelTimeTotal06.ForeColor = Color.LimeGreen ' reset total length color
        PanelCartLoaded06.Visible = False ' reset Song Title textbox
        PictureBoxAlbumArtIndicator06.Visible = False ' hide the album art indicator button

        ' Exactly one of the volume and album art panels is shown, chosen by the global
        ' setting.
        PanelVolume06.Visible = Not g_DisplayAlbumArt
        PanelAlbumArt06.Visible = g_DisplayAlbumArt
        PictureBoxAlbumArt06.Image = Nothing
        g_AlbumArtImage(6) = Nothing
        g_SoundFile(6) = ""
        ButtonMetaData06.Enabled = False
        ButtonMetaData06.Image = Nothing
        ' g_MetadataFileName is one value shared by every deck rather than indexed by deck, so
        ' ejecting any deck clears it.
        g_MetadataFileName = ""

    End Sub

    Private Sub ButtonPlay06_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPlay06.Click

        ' Stale times from the previous play are cleared before any reload or eject below.
        g_Blink(6) = False
        ButtonEject06.BackColor = g_NormalButtonColor

        LabelTimeElapsed06.Text = "" ' clear time elapsed value
        LabelTimeRemaining06.Text = "" ' clear time remaining value
        LabelTimeElapsed06.ForeColor = Color.LimeGreen ' reset time elapsed color
        LabelTimeTotal06.ForeColor = Color.LimeGreen ' reset total length color
        LabelTimeRemaining06.ForeColor = Color.LimeGreen ' reset time remaining color

        ' Flags are only ever set here, never cleared, so a flag set by the favourites loader
        ' still counts when this test finds no match.
        If File.Exists(g_SoundFile(6)) Then ' test if audio file exist
            ' This is an exact match on the file's own directory, so a file in a subfolder of
            ' these folders is not treated as a check.
            If Path.GetDirectoryName(g_SoundFile(6)) = _Time12 Or Path.GetDirectoryName(g_SoundFile(6)) = _Time24 Then ' test if loaded cart is a time check
                g_TimeCheck(6) = True ' announce time is True
            ElseIf Path.GetDirectoryName(g_SoundFile(6)) = _Celsius Or Path.GetDirectoryName(g_SoundFile(6)) = _Fahrenheit Then ' test if loaded cart is a temperature check
                g_TemperatureCheck(6) = True ' announce temp is True
            End If
        End If

        ' Time takes precedence, so if both flags are set only the time branch runs. For each
        ' kind, the two branches cover every value of its settings, so the final Else plays
        ' only when neither flag is set.
        If g_TimeCheck(6) And g_AnnounceTime Then ' when playing time and settings say yes to announce time
            LoadCart06(ReturnTimeCheckPath) 'then reload current time
            ' The flag is cleared only after the reload. The next Play sets it again through
            ' the folder test above, but only if the reloaded file sits in one of those
            ' folders.
            g_TimeCheck(6) = False
            g_MediaPlayer(6).Play()
        ElseIf g_TimeCheck(6) And g_AnnounceTime = False Then ' when playing time check and settings say no to time checks
            g_TimeCheck(6) = False
            ' PerformClick runs the eject handler, which clears both flags and g_Loaded(6) and
            ' closes the player, so this teardown lives in one place. Click is raised only
            ' when the button can be selected, so a disabled or hidden eject button leaves the
            ' cart loaded.
            ButtonEject06.PerformClick() ' eject the cart
            ' The message comes after the eject, so the deck is already empty while this modal
            ' box waits.
            If g_WarnOnLoadDisabledChecks Then MessageBox.Show("Cart 6 was ejected because Time Checks are disabled.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK)
        ElseIf g_TemperatureCheck(6) And g_AnnounceTemperature And g_WeatherGood Then ' when playing temperature check and settings say yes to temp checks and internet is good
            LoadCart06(ReturnTemperatureCheckPath) 'then reload current temperature
            g_TemperatureCheck(6) = False
            g_MediaPlayer(6).Play()
        ElseIf g_TemperatureCheck(6) And (g_AnnounceTemperature = False Or g_WeatherGood = False) Then ' when playing temperature check and settings say no to temperature checks
            g_TemperatureCheck(6) = False
            ButtonEject06.PerformClick() ' eject the cart
            If g_WarnOnLoadDisabledChecks Then MessageBox.Show("Cart 6 was ejected because Temperature Checks are disabled or invalid.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK)
        Else
            g_MediaPlayer(6).Play()
        End If

    End Sub

    Private Sub ButtonPause06_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPause06.Click
        g_MediaPlayer(6).Pause()
    End Sub

    Private Sub ButtonStop06_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStop06.Click
        g_Blink(6) = False
        ButtonEject06.BackColor = g_NormalButtonColor
        LabelTimeElapsed06.Text = "" 'clear time elapsed value
        LabelTimeRemaining06.Text = "" ' clear time remaining value
        LabelTimeTotal06.ForeColor = Color.LimeGreen
        LabelTimeElapsed06.ForeColor = Color.LimeGreen ' reset time elapsed color
        LabelTimeRemaining06.ForeColor = Color.LimeGreen ' reset time remaining color
        ' Seek(0) after Stop puts the next Play at the start of the clip. Pause, by contrast,
        ' leaves the position and the labels untouched.
        g_MediaPlayer(6).Stop()
        g_MediaPlayer(6).Seek(0)
    End Sub

    Private Sub ButtonLoad07_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoad07.Click

        g_Blink(7) = False
        ButtonEject07.BackColor = g_NormalButtonColor
        LabelDeck07.BackColor = Color.Transparent

        ' Loading a new cart unchains the deck, and the box colour and g_Chain(7) are reset
        ' together so they stay in step.
        If CheckBoxChain07.Checked Then
            CheckBoxChain07.Checked = False
            CheckBoxChain07.BackColor = g_NormalButtonColor
            g_Chain(7) = False
        End If

        ' The deck's art and file are cleared before the dialog opens, so cancelling the
        ' dialog still leaves them cleared.
        PictureBoxAlbumArtIndicator07.Visible = False
        PanelVolume07.Visible = Not g_DisplayAlbumArt
        PanelAlbumArt07.Visible = g_DisplayAlbumArt
        PictureBoxAlbumArt07.Image = Nothing
        g_AlbumArtImage(7) = Nothing
        g_TimeCheck(7) = False
        g_TemperatureCheck(7) = False
        g_SoundFile(7) = ""
        ButtonMetaData07.Enabled = False
        ButtonMetaData07.Image = Nothing
        g_MetadataFileName = ""

        ' Directory.Exists is False for an empty or unset folder, so a deck with no remembered
        ' folder starts in My Music.
        If Not Directory.Exists(g_LastFolder(7)) Then
            OpenFileDialog.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyMusic)
        Else
            OpenFileDialog.InitialDirectory = g_LastFolder(7)
        End If

        ' One OpenFileDialog serves every deck, so its file name, filter and title are set
        ' again on each load. Clearing FileName keeps the previous deck's choice from being
        ' offered.
        OpenFileDialog.FileName = ""
        OpenFileDialog.Filter = g_AudioFiles
        ' With CheckFileExists set, the dialog returns OK only for an existing file, so this
        ' path never hands LoadCart07 a missing file.
        OpenFileDialog.CheckFileExists = True
        OpenFileDialog.Title = "Load Audio File for Cart 7"

        If OpenFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            LoadCart07(OpenFileDialog.FileName)
        End If

    End Sub

    Private Sub ButtonLoadFavorite07_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoadFavorite07.Click

        g_Blink(7) = False
        ButtonEject07.BackColor = g_NormalButtonColor
        LabelDeck07.BackColor = Color.Transparent

        If CheckBoxChain07.Checked Then
            CheckBoxChain07.Checked = False
            CheckBoxChain07.BackColor = g_NormalButtonColor
            g_Chain(7) = False
        End If

        ' As with a file load, the deck is cleared before the dialog, so cancelling leaves it
        ' empty of art and file.
        PictureBoxAlbumArtIndicator07.Visible = False
        PanelVolume07.Visible = Not g_DisplayAlbumArt
        PanelAlbumArt07.Visible = g_DisplayAlbumArt
        PictureBoxAlbumArt07.Image = Nothing
        g_AlbumArtImage(7) = Nothing
        g_TimeCheck(7) = False
        g_TemperatureCheck(7) = False
        g_SoundFile(7) = ""
        ButtonMetaData07.Enabled = False
        ButtonMetaData07.Image = Nothing
        g_MetadataFileName = ""

        If FavoritesDialog.ShowDialog = DialogResult.OK Then

            ' The file test comes first, so the names TimeCheck and TemperatureCheck are
            ' compared only when the name is not an existing file. Any other name loads
            ' nothing and leaves the deck cleared.
            If File.Exists(g_FavoriteFileName) Then ' if the file name is an actual file, then its a song and copy it to the deck
                LoadCart07(g_FavoriteFileName)
            ElseIf g_FavoriteFileName = "TimeCheck" Then ' otherwise, return select path files instead
                ' Both flags are written, so a flag left by an earlier favourite cannot stay
                ' set alongside this one.
                g_TimeCheck(7) = True
                g_TemperatureCheck(7) = False
                LoadCart07(g_FavoriteFileName)
            ElseIf g_FavoriteFileName = "TemperatureCheck" Then
                g_TimeCheck(7) = False
                g_TemperatureCheck(7) = True
                LoadCart07(g_FavoriteFileName)
            End If

        End If

    End Sub

    Private Sub ButtonEject07_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEject07.Click

        g_Blink(7) = False
        ButtonEject07.BackColor = g_NormalButtonColor
        LabelDeck07.BackColor = Color.Transparent

        If CheckBoxChain07.Checked Then
            CheckBoxChain07.Checked = False
            CheckBoxChain07.BackColor = g_NormalButtonColor
            g_Chain(7) = False
        End If

        ' Clearing both check flags stops a later Play from treating the next cart as a check.
        g_TimeCheck(7) = False
        g_TemperatureCheck(7) = False
        g_Loaded(7) = False

        g_MediaPlayer(7).Stop()
        g_MediaPlayer(7).Close()

        LabelTimeElapsed07.Text = "" ' clear time elapsed value
        LabelTimeElapsed07.Image = Nothing ' clear negative image
        LabelTimeRemaining07.Text = "" ' clear time remaining value
        LabelTimeTotal07.Text = "" ' clear total length value
        LabelTimeTotal07.Image = Nothing ' clear negative image
        LabelTimeElapsed07.ForeColor = Color.LimeGreen ' reset time elapsed color
        LabelTimeRemaining07.ForeColor = Color.LimeGreen ' reset time remaining color
        ' g_MetadataFileName below is shared by all decks, so this eject clears it for every
        ' deck.
        LabelTimeTotal07.ForeColor = Color.LimeGreen ' reset total length color
        PanelCartLoaded07.Visible = False ' reset Song Title textbox
        PictureBoxAlbumArtIndicator07.Visible = False ' hide the album art indicator button

        PanelVolume07.Visible = Not g_DisplayAlbumArt
        PanelAlbumArt07.Visible = g_DisplayAlbumArt
        PictureBoxAlbumArt07.Image = Nothing
        g_AlbumArtImage(7) = Nothing
        g_SoundFile(7) = ""
        ButtonMetaData07.Enabled = False
        ButtonMetaData07.Image = Nothing
        g_MetadataFileName = ""

    End Sub

    Private Sub ButtonPlay07_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPlay07.Click

        g_Blink(7) = False
        ButtonEject07.BackColor = g_NormalButtonColor
        LabelTimeElapsed07.Text = "" ' clear time elapsed value
        LabelTimeRemaining07.Text = "" ' clear time remaining value
        LabelTimeElapsed07.ForeColor = Color.LimeGreen ' reset time elapsed color
        LabelTimeTotal07.ForeColor = Color.LimeGreen ' reset total length color
        LabelTimeRemaining07.ForeColor = Color.LimeGreen ' reset time remaining color

        If File.Exists(g_SoundFile(7)) Then ' test if audio file exist

            If Path.GetDirectoryName(g_SoundFile(7)) = _Time12 Or Path.GetDirectoryName(g_SoundFile(7)) = _Time24 Then ' test if loaded cart is a time check
                g_TimeCheck(7) = True ' announce time is True
            ElseIf Path.GetDirectoryName(g_SoundFile(7)) = _Celsius Or Path.GetDirectoryName(g_SoundFile(7)) = _Fahrenheit Then ' test if loaded cart is a temperature check
                g_TemperatureCheck(7) = True ' announce temp is True
            End If

        End If

        ' The same order applies as on deck 6: time first, then temperature, and Else plays
        ' only when no flag is set.
        If g_TimeCheck(7) And g_AnnounceTime Then ' when playing time and settings say yes to announce time

            LoadCart07(ReturnTimeCheckPath) 'then reload current time
            g_TimeCheck(7) = False
            g_MediaPlayer(7).Play()

        ElseIf g_TimeCheck(7) And g_AnnounceTime = False Then ' when playing time check and settings say no to time checks

            g_TimeCheck(7) = False
            ' The eject handler does the full reset, including g_Loaded(7) and closing the
            ' player. It runs only if the eject button can be selected.
            ButtonEject07.PerformClick() ' eject the cart
            If g_WarnOnLoadDisabledChecks Then MessageBox.Show("Cart 7 was ejected because Time Checks are disabled.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK)

        ElseIf g_TemperatureCheck(7) And g_AnnounceTemperature And g_WeatherGood Then 'when playing temperature check and settings say yes to temp checks and internet is good

            LoadCart07(ReturnTemperatureCheckPath) 'then reload current temperature
            g_TemperatureCheck(7) = False
            g_MediaPlayer(7).Play()

        ElseIf g_TemperatureCheck(7) And (g_AnnounceTemperature = False Or g_WeatherGood = False) Then ' when playing temperature check and settings say no to temperature checks

            g_TemperatureCheck(7) = False
            ButtonEject07.PerformClick() ' eject the cart
            If g_WarnOnLoadDisabledChecks Then MessageBox.Show("Cart 7 was ejected because Temperature Checks are disabled or invalid.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK)

        Else

            g_MediaPlayer(7).Play()

        End If

    End Sub

    Private Sub ButtonPause07_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPause07.Click
        g_MediaPlayer(7).Pause()
    End Sub

    Private Sub ButtonStop07_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStop07.Click
        g_Blink(7) = False
        ButtonEject07.BackColor = g_NormalButtonColor
        LabelTimeElapsed07.Text = "" 'clear time elapsed value
        LabelTimeRemaining07.Text = "" ' clear time remaining value
        LabelTimeTotal07.ForeColor = Color.LimeGreen
        LabelTimeElapsed07.ForeColor = Color.LimeGreen ' reset time elapsed color
        LabelTimeRemaining07.ForeColor = Color.LimeGreen ' reset time remaining color
        ' Rewinding after Stop makes the next Play start from the beginning.
        g_MediaPlayer(7).Stop()
        g_MediaPlayer(7).Seek(0)
    End Sub

    Private Sub ButtonLoad08_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoad08.Click

        g_Blink(8) = False
        ButtonEject08.BackColor = g_NormalButtonColor
        LabelDeck08.BackColor = Color.Transparent

        If CheckBoxChain08.Checked Then
            CheckBoxChain08.Checked = False
            CheckBoxChain08.BackColor = g_NormalButtonColor
            g_Chain(8) = False
        End If

        PictureBoxAlbumArtIndicator08.Visible = False
        PanelVolume08.Visible = Not g_DisplayAlbumArt
        PanelAlbumArt08.Visible = g_DisplayAlbumArt
        PictureBoxAlbumArt08.Image = Nothing
        g_AlbumArtImage(8) = Nothing
        g_TimeCheck(8) = False
        g_TemperatureCheck(8) = False
        g_SoundFile(8) = ""
        ButtonMetaData08.Enabled = False
        ButtonMetaData08.Image = Nothing
        g_MetadataFileName = ""

        ' A missing or unset remembered folder falls back to My Music.
        If Not Directory.Exists(g_LastFolder(8)) Then
            OpenFileDialog.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyMusic)
        Else
            OpenFileDialog.InitialDirectory = g_LastFolder(8)
        End If

        ' The shared dialog is reconfigured because another deck may have changed it.
        OpenFileDialog.FileName = ""
        OpenFileDialog.Filter = g_AudioFiles
        OpenFileDialog.CheckFileExists = True
        OpenFileDialog.Title = "Load Audio File for Deck 8"

        If OpenFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            LoadCart08(OpenFileDialog.FileName)
        End If

    End Sub

    Private Sub ButtonLoadFavorite08_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoadFavorite08.Click

        g_Blink(8) = False
        ButtonEject08.BackColor = g_NormalButtonColor
        LabelDeck08.BackColor = Color.Transparent

        If CheckBoxChain08.Checked Then
            CheckBoxChain08.Checked = False
            CheckBoxChain08.BackColor = g_NormalButtonColor
            g_Chain(8) = False
        End If

        ' The deck is cleared before the dialog, so cancelling leaves it empty of art and
        ' file.
        PictureBoxAlbumArtIndicator08.Visible = False
        PanelVolume08.Visible = Not g_DisplayAlbumArt
        PanelAlbumArt08.Visible = g_DisplayAlbumArt
        PictureBoxAlbumArt08.Image = Nothing
        g_AlbumArtImage(8) = Nothing
        g_TimeCheck(8) = False
        g_TemperatureCheck(8) = False
        g_SoundFile(8) = ""
        ButtonMetaData08.Enabled = False
        ButtonMetaData08.Image = Nothing
        g_MetadataFileName = ""

        If FavoritesDialog.ShowDialog = DialogResult.OK Then

            ' The existing-file test runs before the marker names, and an unmatched name loads
            ' nothing.
            If File.Exists(g_FavoriteFileName) Then ' if the file name is an actual file, then its a song and copy it to the deck
                LoadCart08(g_FavoriteFileName)
            ElseIf g_FavoriteFileName = "TimeCheck" Then ' otherwise, return select path files instead
                g_TimeCheck(8) = True
                g_TemperatureCheck(8) = False
                LoadCart08(g_FavoriteFileName)
            ElseIf g_FavoriteFileName = "TemperatureCheck" Then
                g_TimeCheck(8) = False
                g_TemperatureCheck(8) = True
                LoadCart08(g_FavoriteFileName)
            End If

        End If

    End Sub

    Private Sub ButtonEject08_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEject08.Click

        g_Blink(8) = False
        ButtonEject08.BackColor = g_NormalButtonColor
        LabelDeck08.BackColor = Color.Transparent

        If CheckBoxChain08.Checked Then
            CheckBoxChain08.Checked = False
            CheckBoxChain08.BackColor = g_NormalButtonColor
            g_Chain(8) = False
        End If

        ' Clearing both check flags stops a later Play from treating the next cart as a check.
        g_TimeCheck(8) = False
        g_TemperatureCheck(8) = False
        g_Loaded(8) = False

        g_MediaPlayer(8).Stop()
        g_MediaPlayer(8).Close()

        LabelTimeElapsed08.Text = "" ' clear time elapsed value
        LabelTimeElapsed08.Image = Nothing ' clear negative image
        LabelTimeRemaining08.Text = "" ' clear time remaining value
        LabelTimeTotal08.Text = "" ' clear total length value
        LabelTimeTotal08.Image = Nothing ' clear negative image
        LabelTimeElapsed08.ForeColor = Color.LimeGreen ' reset time elapsed color
        LabelTimeRemaining08.ForeColor = Color.LimeGreen ' reset time remaining color
        LabelTimeTotal08.ForeColor = Color.LimeGreen ' reset total length color
        PanelCartLoaded08.Visible = False ' reset Song Title textbox
        PictureBoxAlbumArtIndicator08.Visible = False ' hide the album art indicator button

        ' Exactly one of the volume and album art panels is shown, chosen by the global
        ' setting.
        PanelVolume08.Visible = Not g_DisplayAlbumArt
        PanelAlbumArt08.Visible = g_DisplayAlbumArt
        PictureBoxAlbumArt08.Image = Nothing
        g_AlbumArtImage(8) = Nothing
        g_SoundFile(8) = ""
        ButtonMetaData08.Enabled = False
        ButtonMetaData08.Image = Nothing
        g_MetadataFileName = ""

    End Sub

    Private Sub ButtonPlay08_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPlay08.Click

        g_Blink(8) = False
        ButtonEject08.BackColor = g_NormalButtonColor
        LabelTimeElapsed08.Text = "" ' clear time elapsed value
        LabelTimeRemaining08.Text = "" ' clear time remaining value
        LabelTimeElapsed08.ForeColor = Color.LimeGreen ' reset time elapsed color
        LabelTimeTotal08.ForeColor = Color.LimeGreen ' reset total length color
        LabelTimeRemaining08.ForeColor = Color.LimeGreen ' reset time remaining color

        If File.Exists(g_SoundFile(8)) Then ' test if audio file exist

            If Path.GetDirectoryName(g_SoundFile(8)) = _Time12 Or Path.GetDirectoryName(g_SoundFile(8)) = _Time24 Then ' test if loaded cart is a time check
                g_TimeCheck(8) = True ' announce time is True
            ElseIf Path.GetDirectoryName(g_SoundFile(8)) = _Celsius Or Path.GetDirectoryName(g_SoundFile(8)) = _Fahrenheit Then ' test if loaded cart is a temperature check
                g_TemperatureCheck(8) = True ' announce temp is True
            End If

        End If

        ' The same order applies as on deck 6: time first, then temperature, and Else plays
        ' only when no flag is set.
        If g_TimeCheck(8) And g_AnnounceTime Then ' when playing time check and settings say yes to time checks
            LoadCart08(ReturnTimeCheckPath) 'then reload current time
            g_TimeCheck(8) = False
            g_MediaPlayer(8).Play()
        ElseIf g_TimeCheck(8) And g_AnnounceTime = False Then ' when playing time check and settings say no to time checks
            g_TimeCheck(8) = False
            ' The eject handler does the full reset, including g_Loaded(8) and closing the
            ' player. It runs only if the eject button can be selected.
            ButtonEject08.PerformClick() ' eject the cart
            If g_WarnOnLoadDisabledChecks Then MessageBox.Show("Cart 8 was ejected because Time Checks are disabled.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK)
        ElseIf g_TemperatureCheck(8) And g_AnnounceTemperature And g_WeatherGood Then ' when playing temperature check and settings say yes to temp checks and internet is good
            LoadCart08(ReturnTemperatureCheckPath) 'then reload current temperature
            g_TemperatureCheck(8) = False
            g_MediaPlayer(8).Play()
        ElseIf g_TemperatureCheck(8) And (g_AnnounceTemperature = False Or g_WeatherGood = False) Then ' when playing temperature check and settings say no to temperature checks
            g_TemperatureCheck(8) = False
            ButtonEject08.PerformClick() ' eject the cart
            If g_WarnOnLoadDisabledChecks Then MessageBox.Show("Cart 8 was ejected because Temperature Checks are disabled or invalid.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK)
        Else
            g_MediaPlayer(8).Play()
        End If

    End Sub

    Private Sub ButtonPause08_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPause08.Click
        g_MediaPlayer(8).Pause()
    End Sub

    Private Sub ButtonStop08_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStop08.Click
        g_Blink(8) = False
        ButtonEject08.BackColor = g_NormalButtonColor
        LabelTimeElapsed08.Text = "" 'clear time elapsed value
        LabelTimeRemaining08.Text = "" ' clear time remaining value
        LabelTimeTotal08.ForeColor = Color.LimeGreen
        LabelTimeElapsed08.ForeColor = Color.LimeGreen ' reset time elapsed color
        LabelTimeRemaining08.ForeColor = Color.LimeGreen ' reset time remaining color
        ' Rewinding after Stop makes the next Play start from the beginning.
        g_MediaPlayer(8).Stop()
        g_MediaPlayer(8).Seek(0)
    End Sub

    Private Sub ButtonLoad09_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoad09.Click

        g_Blink(9) = False
        ButtonEject09.BackColor = g_NormalButtonColor
        LabelDeck09.BackColor = Color.Transparent

        If CheckBoxChain09.Checked Then
            CheckBoxChain09.Checked = False
            CheckBoxChain09.BackColor = g_NormalButtonColor
            g_Chain(9) = False
        End If

        PictureBoxAlbumArtIndicator09.Visible = False
        PanelVolume09.Visible = Not g_DisplayAlbumArt
        PanelAlbumArt09.Visible = g_DisplayAlbumArt
        PictureBoxAlbumArt09.Image = Nothing
        g_AlbumArtImage(9) = Nothing
        g_TimeCheck(9) = False
        g_TemperatureCheck(9) = False
        g_SoundFile(9) = ""
        ButtonMetaData09.Enabled = False
        ButtonMetaData09.Image = Nothing
        g_MetadataFileName = ""

        ' A missing or unset remembered folder falls back to My Music.
        If Not Directory.Exists(g_LastFolder(9)) Then
            OpenFileDialog.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyMusic)
        Else
            OpenFileDialog.InitialDirectory = g_LastFolder(9)
        End If

        ' The shared dialog is reconfigured because another deck may have changed it.
        OpenFileDialog.FileName = ""
        OpenFileDialog.Filter = g_AudioFiles
        OpenFileDialog.CheckFileExists = True
        OpenFileDialog.Title = "Load Audio File for Deck 9"

        If OpenFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            LoadCart09(OpenFileDialog.FileName)
        End If

    End Sub

    Private Sub ButtonLoadFavorite09_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoadFavorite09.Click

        g_Blink(9) = False
        ButtonEject09.BackColor = g_NormalButtonColor
        LabelDeck09.BackColor = Color.Transparent

        If CheckBoxChain09.Checked Then
            CheckBoxChain09.Checked = False
            CheckBoxChain09.BackColor = g_NormalButtonColor
            g_Chain(9) = False
        End If

        ' The deck is cleared before the dialog, so cancelling leaves it empty of art and
        ' file.
        PictureBoxAlbumArtIndicator09.Visible = False
        PanelVolume09.Visible = Not g_DisplayAlbumArt
        PanelAlbumArt09.Visible = g_DisplayAlbumArt
        PictureBoxAlbumArt09.Image = Nothing
        g_AlbumArtImage(9) = Nothing
        g_TimeCheck(9) = False
        g_TemperatureCheck(9) = False
        g_SoundFile(9) = ""
        ButtonMetaData09.Enabled = False
        ButtonMetaData09.Image = Nothing
        g_MetadataFileName = ""

        If FavoritesDialog.ShowDialog = DialogResult.OK Then

            ' The existing-file test runs before the marker names, and an unmatched name loads
            ' nothing.
            If File.Exists(g_FavoriteFileName) Then ' if the file name is an actual file, then its a song and copy it to the deck
                LoadCart09(g_FavoriteFileName)
            ElseIf g_FavoriteFileName = "TimeCheck" Then ' otherwise, return select path files instead
                g_TimeCheck(9) = True
                g_TemperatureCheck(9) = False
                LoadCart09(g_FavoriteFileName)
            ElseIf g_FavoriteFileName = "TemperatureCheck" Then
                g_TimeCheck(9) = False
                g_TemperatureCheck(9) = True
                LoadCart09(g_FavoriteFileName)
            End If

        End If

    End Sub

    Private Sub ButtonEject09_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEject09.Click

        g_Blink(9) = False
        ButtonEject09.BackColor = g_NormalButtonColor
        LabelDeck09.BackColor = Color.Transparent

        If CheckBoxChain09.Checked Then
            CheckBoxChain09.Checked = False
            CheckBoxChain09.BackColor = g_NormalButtonColor
            g_Chain(9) = False
        End If

        ' Clearing both check flags stops a later Play from treating the next cart as a check.
        g_TimeCheck(9) = False
        g_TemperatureCheck(9) = False
        g_Loaded(9) = False

        g_MediaPlayer(9).Stop()
        g_MediaPlayer(9).Close()

        LabelTimeElapsed09.Text = "" ' clear time elapsed value
        LabelTimeElapsed09.Image = Nothing ' clear negative image
        LabelTimeRemaining09.Text = "" ' clear time remaining value
        LabelTimeTotal09.Text = "" ' clear total length value
        LabelTimeTotal09.Image = Nothing ' clear negative image
        LabelTimeElapsed09.ForeColor = Color.LimeGreen ' reset time elapsed color
        LabelTimeRemaining09.ForeColor = Color.LimeGreen ' reset time remaining color
        LabelTimeTotal09.ForeColor = Color.LimeGreen ' reset total length color
        PanelCartLoaded09.Visible = False ' reset Song Title textbox
        PictureBoxAlbumArtIndicator09.Visible = False ' hide the album art indicator button

        ' Exactly one of the volume and album art panels is shown, chosen by the global
        ' setting.
        PanelVolume09.Visible = Not g_DisplayAlbumArt
        PanelAlbumArt09.Visible = g_DisplayAlbumArt
        PictureBoxAlbumArt09.Image = Nothing
        g_AlbumArtImage(9) = Nothing
        g_SoundFile(9) = ""
        ButtonMetaData09.Enabled = False
        ButtonMetaData09.Image = Nothing
        g_MetadataFileName = ""

    End Sub

#End Region

End Class
