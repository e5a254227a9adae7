' Click handlers for decks 3 to 6 of a multi-deck cart player. Each deck uses its own slot,
' indexed by deck number, in shared arrays such as g_Blink, g_Chain, g_TimeCheck,
' g_TemperatureCheck, g_SoundFile, g_AlbumArtImage, g_Loaded and g_MediaPlayer. Load and
' load-favorite clear the deck's flags and visuals first, then pass a chosen path, or a
' "TimeCheck" or "TemperatureCheck" keyword, to that deck's LoadCart routine. Play decides at
' press time whether to swap in a freshly resolved time or temperature path, eject the cart, or
' just play it. Eject is the full teardown that Play falls back on. Stop and Pause keep the cart
' loaded.
Option Strict On
Imports System.IO

Partial Public Class MainForm
	Inherits System.Windows.Forms.Form

#Region " Methods - Click Events "

#Region " Deck 3 Buttons "

	''' <summary>
	''' The deck's blink, chain, album art, check flags and sound file are cleared before the dialog
	''' opens, so cancelling it still leaves g_SoundFile(3) empty. g_Loaded and the media player are
	''' not touched here; only Eject resets them.
	''' </summary>
	Private Sub ButtonLoad03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoad03.Click

		g_Blink(3) = False
		ButtonEject03.BackColor = g_NormalButtonColor
		LabelDeck03.BackColor = Color.Transparent

		' Chaining is switched off whenever a new cart goes in, so the new cart never inherits a
		' chain set for the previous one.
		If CheckBoxChain03.Checked = True Then
			CheckBoxChain03.Checked = False
			CheckBoxChain03.BackColor = g_NormalButtonColor
			g_Chain(3) = False
		End If

		PictureBoxAlbumArtIndicator03.Visible = False
		' Exactly one of the volume panel and the album-art panel is shown, chosen by the global
		' g_DisplayAlbumArt setting.
		PanelVolume03.Visible = Not g_DisplayAlbumArt
		PanelAlbumArt03.Visible = g_DisplayAlbumArt
		PictureBoxAlbumArt03.Image = Nothing
		g_AlbumArtImage(3) = Nothing

		g_TimeCheck(3) = False
		g_TemperatureCheck(3) = False
		g_SoundFile(3) = ""
		ButtonMetaData03.Enabled = False
		ButtonMetaData03.Image = Nothing
		' g_MetadataFileName is a single field, not indexed by deck, so clearing it here also
		' drops a value set through any other deck.
		g_MetadataFileName = ""

		' Directory.Exists returns False for an empty or Nothing path, so a deck with no
		' remembered folder opens in My Music, the same as one whose folder was deleted.
		If Directory.Exists(g_LastFolder(3)) = False Then
			OpenFileDialog.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyMusic)
		Else
			OpenFileDialog.InitialDirectory = g_LastFolder(3)
		End If
		OpenFileDialog.FileName = ""
		OpenFileDialog.Filter = g_AudioFiles
		' With CheckFileExists set, the dialog refuses typed names of files that do not exist, so
		' an OK result hands LoadCart03 an existing path.
		OpenFileDialog.CheckFileExists = True
		OpenFileDialog.Title = "Load Audio File for Deck 3"

		If OpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then

			LoadCart03(OpenFileDialog.FileName)

		End If

	End Sub

	''' <summary>
	''' Performs the same reset as the plain load button. The favorites dialog then reports its
	''' choice through the shared g_FavoriteFileName rather than a return value.
	''' </summary>
	Private Sub ButtonLoadFavorite03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoadFavorite03.Click

		g_Blink(3) = False
		ButtonEject03.BackColor = g_NormalButtonColor
		LabelDeck03.BackColor = Color.Transparent

		If CheckBoxChain03.Checked = True Then
			CheckBoxChain03.Checked = False
			CheckBoxChain03.BackColor = g_NormalButtonColor
			g_Chain(3) = False
		End If

		PictureBoxAlbumArtIndicator03.Visible = False
		PanelVolume03.Visible = Not g_DisplayAlbumArt
		PanelAlbumArt03.Visible = g_DisplayAlbumArt
		PictureBoxAlbumArt03.Image = Nothing
		g_AlbumArtImage(3) = Nothing

		g_TimeCheck(3) = False
		g_TemperatureCheck(3) = False
		g_SoundFile(3) = ""
		ButtonMetaData03.Enabled = False
		ButtonMetaData03.Image = Nothing
		g_MetadataFileName = ""

		If FavoritesDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then

			' A real file is checked first. Otherwise the two keywords mark the deck as a time or
			' temperature check and are passed to LoadCart03 unchanged, with the flags already set
			' when it runs. A name that matches neither and no longer exists loads nothing,
			' leaving the deck cleared. For example, a favorite whose file was moved leaves deck 3
			' empty.
			If File.Exists(g_FavoriteFileName) Then
				LoadCart03(g_FavoriteFileName)
			ElseIf g_FavoriteFileName = "TimeCheck" Then
				g_TimeCheck(3) = True
				g_TemperatureCheck(3) = False
				LoadCart03(g_FavoriteFileName)
			ElseIf g_FavoriteFileName = "TemperatureCheck" Then
				g_TimeCheck(3) = False
				g_TemperatureCheck(3) = True
				LoadCart03(g_FavoriteFileName)
			End If

		End If

	End Sub

	''' <summary>
	''' Unlike Stop, Eject also closes the player, clears g_Loaded and the sound file, and hides the
	''' cart-loaded panel. Play calls it through PerformClick to discard a check cart that cannot be
	''' announced.
	''' </summary>
	Private Sub ButtonEject03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEject03.Click

		g_Blink(3) = False
		ButtonEject03.BackColor = g_NormalButtonColor
		LabelDeck03.BackColor = Color.Transparent

		If CheckBoxChain03.Checked = True Then
			CheckBoxChain03.Checked = False
			CheckBoxChain03.BackColor = g_NormalButtonColor
			g_Chain(3) = False
		End If

		g_TimeCheck(3) = False
		g_TemperatureCheck(3) = False
		g_Loaded(3) = False
		' Stop comes before Close, so playback halts before the media is released.
		g_MediaPlayer(3).Stop()
		g_MediaPlayer(3).Close()

		LabelTimeRemaining03.Text = ""
		LabelTimeElapsed03.Text = ""
		LabelTimeElapsed03.Image = Nothing
		LabelTimeTotal03.Text = ""
		LabelTimeTotal03.Image = Nothing

		' Restores the default green to all three time labels, so a reset deck never keeps a
		' colour left from the previous cart.
		LabelTimeRemaining03.ForeColor = Color.LimeGreen
		LabelTimeElapsed03.ForeColor = Color.LimeGreen
		LabelTimeTotal03.ForeColor = Color.LimeGreen

		PanelCartLoaded03.Visible = False
		PictureBoxAlbumArtIndicator03.Visible = False
		PanelVolume03.Visible = Not g_DisplayAlbumArt
		PanelAlbumArt03.Visible = g_DisplayAlbumArt
		PictureBoxAlbumArt03.Image = Nothing
		g_AlbumArtImage(3) = Nothing

		g_SoundFile(3) = ""
		ButtonMetaData03.Enabled = False
		ButtonMetaData03.Image = Nothing
		g_MetadataFileName = ""

	End Sub

	''' <summary>
	''' Play works out again, from the loaded file's folder, whether the cart is a check. For
	''' example, a file lying directly in the _Time12 folder sets g_TimeCheck(3), so the cart is
	''' replaced by ReturnTimeCheckPath before playing. A file in a subfolder of _Time12 fails the
	''' exact GetDirectoryName comparison and plays as an ordinary cart.
	''' </summary>
	Private Sub ButtonPlay03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPlay03.Click

		g_Blink(3) = False
		ButtonEject03.BackColor = g_NormalButtonColor

		LabelTimeElapsed03.Text = ""
		LabelTimeRemaining03.Text = ""
		LabelTimeRemaining03.ForeColor = Color.LimeGreen
		LabelTimeElapsed03.ForeColor = Color.LimeGreen
		LabelTimeTotal03.ForeColor = Color.LimeGreen

		' File.Exists is False for the bare "TimeCheck" or "TemperatureCheck" keyword, so flags
		' set by a favorite load pass through this block unchanged.
		If File.Exists(g_SoundFile(3)) = True Then
			If Path.GetDirectoryName(g_SoundFile(3)) = _Time12 Or Path.GetDirectoryName(g_SoundFile(3)) = _Time24 Then
				g_TimeCheck(3) = True
			ElseIf Path.GetDirectoryName(g_SoundFile(3)) = _Celsius Or Path.GetDirectoryName(g_SoundFile(3)) = _Fahrenheit Then
				g_TemperatureCheck(3) = True
			End If
		End If

		' Time is tested before temperature. Loading resets both flags, and each favorite keyword
		' sets only one, so at most one is normally True here. The flag is cleared after the
		' replacement load, so only the folder test above can set it again on a later press.
		If g_TimeCheck(3) = True And g_AnnounceTime = True Then
			LoadCart03(ReturnTimeCheckPath)
			g_TimeCheck(3) = False
			g_MediaPlayer(3).Play()
		ElseIf g_TimeCheck(3) = True And g_AnnounceTime = False Then
			g_TimeCheck(3) = False
			ButtonEject03.PerformClick()
			If g_WarnOnLoadDisabledChecks = True Then
				MessageBox.Show("Cart 3 was ejected because Time Checks are disabled.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK)
			End If
		ElseIf g_TemperatureCheck(3) = True And g_AnnounceTemperature = True And g_WeatherGood = True Then
			LoadCart03(ReturnTemperatureCheckPath)
			g_TemperatureCheck(3) = False
			g_MediaPlayer(3).Play()
		ElseIf g_TemperatureCheck(3) = True And (g_AnnounceTemperature = False Or g_WeatherGood = False) Then
			g_TemperatureCheck(3) = False
			ButtonEject03.PerformClick()
			If g_WarnOnLoadDisabledChecks = True Then
				MessageBox.Show("Cart 3 was ejected because Temperature Checks are disabled or invalid.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK)
			End If
		Else
			g_MediaPlayer(3).Play()
		End If

	End Sub

	''' <summary>
	''' Pause leaves the time labels and blink state alone, so a later Play resumes where it
	''' stopped.
	''' </summary>
	Private Sub ButtonPause03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPause03.Click

		g_MediaPlayer(3).Pause()

	End Sub

	''' <summary>
	''' Seek(0) after Stop rewinds the cart so the next Play starts at the top. The cart stays
	''' loaded and its total-time text is kept, unlike Eject.
	''' </summary>
	Private Sub ButtonStop03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStop03.Click

		g_Blink(3) = False
		ButtonEject03.BackColor = g_NormalButtonColor

		LabelTimeElapsed03.Text = ""
		LabelTimeRemaining03.Text = ""

		LabelTimeTotal03.ForeColor = Color.LimeGreen
		LabelTimeRemaining03.ForeColor = Color.LimeGreen
		LabelTimeElapsed03.ForeColor = Color.LimeGreen

		g_MediaPlayer(3).Stop()
		g_MediaPlayer(3).Seek(0)

	End Sub

#End Region

#Region " Deck 4 Buttons "

	''' <summary>
	''' Deck 4 counterpart of the deck 3 load handler, using index 4 in every shared array and
	''' calling LoadCart04. Cancelling the dialog still leaves the deck's sound file empty.
	''' </summary>
	Private Sub ButtonLoad04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoad04.Click

		g_Blink(4) = False
		ButtonEject04.BackColor = g_NormalButtonColor
		LabelDeck04.BackColor = Color.Transparent

		If CheckBoxChain04.Checked = True Then
			CheckBoxChain04.Checked = False
			CheckBoxChain04.BackColor = g_NormalButtonColor
			g_Chain(4) = False
		End If

		PictureBoxAlbumArtIndicator04.Visible = False
		PanelVolume04.Visible = Not g_DisplayAlbumArt
		PanelAlbumArt04.Visible = g_DisplayAlbumArt
		PictureBoxAlbumArt04.Image = Nothing
		g_AlbumArtImage(4) = Nothing

		g_TimeCheck(4) = False
		g_TemperatureCheck(4) = False
		g_SoundFile(4) = ""
		ButtonMetaData04.Enabled = False
		ButtonMetaData04.Image = Nothing
		g_MetadataFileName = ""

		' Deck 4 remembers its own folder through g_LastFolder(4), independent of the other decks.
		If Directory.Exists(g_LastFolder(4)) = False Then
			OpenFileDialog.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyMusic)
		Else
			OpenFileDialog.InitialDirectory = g_LastFolder(4)
		End If
		OpenFileDialog.FileName = ""
		OpenFileDialog.Filter = g_AudioFiles
		OpenFileDialog.CheckFileExists = True
		OpenFileDialog.Title = "Load Audio File for Deck 4"

		If OpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then

			LoadCart04(OpenFileDialog.FileName)

		End If

	End Sub

	''' <summary>
	''' Deck 4 favorites follow the same sequence: reset first, then read the choice from
	''' g_FavoriteFileName after OK.
	''' </summary>
	Private Sub ButtonLoadFavorite04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoadFavorite04.Click

		g_Blink(4) = False
		ButtonEject04.BackColor = g_NormalButtonColor
		LabelDeck04.BackColor = Color.Transparent

		If CheckBoxChain04.Checked = True Then
			CheckBoxChain04.Checked = False
			CheckBoxChain04.BackColor = g_NormalButtonColor
			g_Chain(4) = False
		End If

		PictureBoxAlbumArtIndicator04.Visible = False
		PanelVolume04.Visible = Not g_DisplayAlbumArt
		PanelAlbumArt04.Visible = g_DisplayAlbumArt
		PictureBoxAlbumArt04.Image = Nothing
		g_AlbumArtImage(4) = Nothing

		g_TimeCheck(4) = False
		g_TemperatureCheck(4) = False
		g_SoundFile(4) = ""
		ButtonMetaData04.Enabled = False
		ButtonMetaData04.Image = Nothing
		g_MetadataFileName = ""

		If FavoritesDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then

			' An existing path loads directly. The keywords set exactly one check flag before
			' LoadCart04 runs. Any other missing name leaves deck 4 empty.
			If File.Exists(g_FavoriteFileName) Then
				LoadCart04(g_FavoriteFileName)
			ElseIf g_FavoriteFileName = "TimeCheck" Then
				g_TimeCheck(4) = True
				g_TemperatureCheck(4) = False
				LoadCart04(g_FavoriteFileName)
			ElseIf g_FavoriteFileName = "TemperatureCheck" Then
				g_TimeCheck(4) = False
				g_TemperatureCheck(4) = True
				LoadCart04(g_FavoriteFileName)
			End If

		End If

	End Sub

	''' <summary>
	''' Full teardown of deck 4: the chain is unlinked, the player is stopped and closed, and
	''' labels, album art and metadata are cleared.
	''' </summary>
	Private Sub ButtonEject04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEject04.Click

		g_Blink(4) = False
		ButtonEject04.BackColor = g_NormalButtonColor
		LabelDeck04.BackColor = Color.Transparent

		If CheckBoxChain04.Checked = True Then
			CheckBoxChain04.Checked = False
			CheckBoxChain04.BackColor = g_NormalButtonColor
			g_Chain(4) = False
		End If

		g_TimeCheck(4) = False
		g_TemperatureCheck(4) = False
		' g_Loaded(4) is cleared before the player is closed, in the same order as the other
		' decks.
		g_Loaded(4) = False
		g_MediaPlayer(4).Stop()
		g_MediaPlayer(4).Close()

		LabelTimeElapsed04.Text = ""
		LabelTimeElapsed04.Image = Nothing
		LabelTimeRemaining04.Text = ""
		LabelTimeTotal04.Text = ""
		LabelTimeTotal04.Image = Nothing

		LabelTimeElapsed04.ForeColor = Color.LimeGreen
		LabelTimeRemaining04.ForeColor = Color.LimeGreen
		LabelTimeTotal04.ForeColor = Color.LimeGreen

		PanelCartLoaded04.Visible = False
		PictureBoxAlbumArtIndicator04.Visible = False
		PanelVolume04.Visible = Not g_DisplayAlbumArt
		PanelAlbumArt04.Visible = g_DisplayAlbumArt
		PictureBoxAlbumArt04.Image = Nothing
		g_AlbumArtImage(4) = Nothing

		g_SoundFile(4) = ""
		ButtonMetaData04.Enabled = False
		ButtonMetaData04.Image = Nothing
		g_MetadataFileName = ""

	End Sub

	''' <summary>
	''' Deck 4 play, with the same folder-based check detection as deck 3.
	''' </summary>
	Private Sub ButtonPlay04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPlay04.Click

		g_Blink(4) = False
		ButtonEject04.BackColor = g_NormalButtonColor

		LabelTimeElapsed04.Text = ""
		LabelTimeRemaining04.Text = ""

		LabelTimeRemaining04.ForeColor = Color.LimeGreen
		LabelTimeElapsed04.ForeColor = Color.LimeGreen
		LabelTimeTotal04.ForeColor = Color.LimeGreen

		If File.Exists(g_SoundFile(4)) = True Then
			If Path.GetDirectoryName(g_SoundFile(4)) = _Time12 Or Path.GetDirectoryName(g_SoundFile(4)) = _Time24 Then
				g_TimeCheck(4) = True
			ElseIf Path.GetDirectoryName(g_SoundFile(4)) = _Celsius Or Path.GetDirectoryName(g_SoundFile(4)) = _Fahrenheit Then
				g_TemperatureCheck(4) = True
			End If
		End If

		' Each branch clears the check flag it acted on, so a check cart that was ejected or
		' replaced does not trigger the same branch on the next press.
		If g_TimeCheck(4) = True And g_AnnounceTime = True Then
			LoadCart04(ReturnTimeCheckPath)
			g_TimeCheck(4) = False
			g_MediaPlayer(4).Play()
		ElseIf g_TimeCheck(4) = True And g_AnnounceTime = False Then
			g_TimeCheck(4) = False
			ButtonEject04.PerformClick()
			If g_WarnOnLoadDisabledChecks = True Then
				MessageBox.Show("Cart 4 was ejected because Time Checks are disabled.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK)
			End If
		ElseIf g_TemperatureCheck(4) = True And g_AnnounceTemperature = True And g_WeatherGood = True Then
			LoadCart04(ReturnTemperatureCheckPath)
			g_TemperatureCheck(4) = False
			g_MediaPlayer(4).Play()
		ElseIf g_TemperatureCheck(4) = True And (g_AnnounceTemperature = False Or g_WeatherGood = False) Then
			g_TemperatureCheck(4) = False
			ButtonEject04.PerformClick()
			If g_WarnOnLoadDisabledChecks = True Then
				MessageBox.Show("Cart 4 was ejected because Temperature Checks are disabled or invalid.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK)
			End If
		Else
			g_MediaPlayer(4).Play()
		End If

	End Sub

	''' <summary>
	''' Pauses deck 4 only; no labels or flags change.
	''' </summary>
	Private Sub ButtonPause04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPause04.Click

		g_MediaPlayer(4).Pause()

	End Sub

	''' <summary>
	''' Stop and rewind deck 4, leaving the cart loaded for replay.
	''' </summary>
	Private Sub ButtonStop04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStop04.Click

		g_Blink(4) = False
		ButtonEject04.BackColor = g_NormalButtonColor

		LabelTimeElapsed04.Text = ""
		LabelTimeRemaining04.Text = ""

		LabelTimeTotal04.ForeColor = Color.LimeGreen
		LabelTimeRemaining04.ForeColor = Color.LimeGreen
		LabelTimeElapsed04.ForeColor = Color.LimeGreen

		g_MediaPlayer(4).Stop()
		g_MediaPlayer(4).Seek(0)

	End Sub

#End Region

#Region " Deck 5 Buttons "

	''' <summary>
	''' Deck 5 load handler, identical in order to deck 3. The reset happens before the dialog,
	''' whatever its result.
	''' </summary>
	Private Sub ButtonLoad05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoad05.Click

		g_Blink(5) = False
		ButtonEject05.BackColor = g_NormalButtonColor
		LabelDeck05.BackColor = Color.Transparent

		If CheckBoxChain05.Checked = True Then
			CheckBoxChain05.Checked = False
			CheckBoxChain05.BackColor = g_NormalButtonColor
			g_Chain(5) = False
		End If

		PictureBoxAlbumArtIndicator05.Visible = False
		PanelVolume05.Visible = Not g_DisplayAlbumArt
		PanelAlbumArt05.Visible = g_DisplayAlbumArt
		PictureBoxAlbumArt05.Image = Nothing
		g_AlbumArtImage(5) = Nothing

		g_TimeCheck(5) = False
		g_TemperatureCheck(5) = False
		g_SoundFile(5) = ""
		ButtonMetaData05.Enabled = False
		ButtonMetaData05.Image = Nothing
		g_MetadataFileName = ""

		If Directory.Exists(g_LastFolder(5)) = False Then
			OpenFileDialog.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyMusic)
		Else
			OpenFileDialog.InitialDirectory = g_LastFolder(5)
		End If
		' The file name is blanked each time, so the dialog does not preselect the file chosen for
		' this or another deck earlier.
		OpenFileDialog.FileName = ""
		OpenFileDialog.Filter = g_AudioFiles
		OpenFileDialog.CheckFileExists = True
		OpenFileDialog.Title = "Load Audio File for Deck 5"

		If OpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then

			LoadCart05(OpenFileDialog.FileName)

		End If

	End Sub

	''' <summary>
	''' Deck 5 favorites: reset, show the favorites dialog, then dispatch on g_FavoriteFileName.
	''' </summary>
	Private Sub ButtonLoadFavorite05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoadFavorite05.Click

		g_Blink(5) = False
		ButtonEject05.BackColor = g_NormalButtonColor
		LabelDeck05.BackColor = Color.Transparent

		If CheckBoxChain05.Checked = True Then
			CheckBoxChain05.Checked = False
			CheckBoxChain05.BackColor = g_NormalButtonColor
			g_Chain(5) = False
		End If

		PictureBoxAlbumArtIndicator05.Visible = False
		PanelVolume05.Visible = Not g_DisplayAlbumArt
		PanelAlbumArt05.Visible = g_DisplayAlbumArt
		PictureBoxAlbumArt05.Image = Nothing
		g_AlbumArtImage(5) = Nothing

		g_TimeCheck(5) = False
		g_TemperatureCheck(5) = False
		g_SoundFile(5) = ""
		ButtonMetaData05.Enabled = False
		ButtonMetaData05.Image = Nothing
		g_MetadataFileName = ""

		If FavoritesDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then

			' The File.Exists test runs first, so a real file whose path equals a keyword string
			' would load as an ordinary file rather than as a check.
			If File.Exists(g_FavoriteFileName) Then
				LoadCart05(g_FavoriteFileName)
			ElseIf g_FavoriteFileName = "TimeCheck" Then
				g_TimeCheck(5) = True
				g_TemperatureCheck(5) = False
				LoadCart05(g_FavoriteFileName)
			ElseIf g_FavoriteFileName = "TemperatureCheck" Then
				g_TimeCheck(5) = False
				g_TemperatureCheck(5) = True
				LoadCart05(g_FavoriteFileName)
			End If

		End If

	End Sub

	''' <summary>
	''' Deck 5 eject, which Play also uses to drop a check cart when announcements are off.
	''' </summary>
	Private Sub ButtonEject05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEject05.Click

		g_Blink(5) = False
		ButtonEject05.BackColor = g_NormalButtonColor
		LabelDeck05.BackColor = Color.Transparent

		If CheckBoxChain05.Checked = True Then
			CheckBoxChain05.Checked = False
			CheckBoxChain05.BackColor = g_NormalButtonColor
			g_Chain(5) = False
		End If

		g_TimeCheck(5) = False
		g_TemperatureCheck(5) = False
		g_Loaded(5) = False
		' The shared player slot g_MediaPlayer(5) stays in the array after Close, so a later
		' LoadCart05 can reuse it.
		g_MediaPlayer(5).Stop()
		g_MediaPlayer(5).Close()

		LabelTimeElapsed05.Text = ""
		LabelTimeElapsed05.Image = Nothing
		LabelTimeRemaining05.Text = ""
		LabelTimeTotal05.Text = ""
		LabelTimeTotal05.Image = Nothing

		LabelTimeElapsed05.ForeColor = Color.LimeGreen
		LabelTimeRemaining05.ForeColor = Color.LimeGreen
		LabelTimeTotal05.ForeColor = Color.LimeGreen

		PanelCartLoaded05.Visible = False
		PictureBoxAlbumArtIndicator05.Visible = False
		PanelVolume05.Visible = Not g_DisplayAlbumArt
		PanelAlbumArt05.Visible = g_DisplayAlbumArt
		PictureBoxAlbumArt05.Image = Nothing
		g_AlbumArtImage(5) = Nothing

		g_SoundFile(5) = ""
		ButtonMetaData05.Enabled = False
		ButtonMetaData05.Image = Nothing
		g_MetadataFileName = ""

	End Sub

	''' <summary>
	''' Deck 5 play. The label reset happens before any branch, so even an ejected check cart ends
	''' with blank, green time labels.
	''' </summary>
	Private Sub ButtonPlay05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPlay05.Click

		g_Blink(5) = False
		ButtonEject05.BackColor = g_NormalButtonColor

		LabelTimeElapsed05.Text = ""
		LabelTimeRemaining05.Text = ""

		LabelTimeElapsed05.ForeColor = Color.LimeGreen
		LabelTimeTotal05.ForeColor = Color.LimeGreen
		LabelTimeRemaining05.ForeColor = Color.LimeGreen

		If File.Exists(g_SoundFile(5)) = True Then
			If Path.GetDirectoryName(g_SoundFile(5)) = _Time12 Or Path.GetDirectoryName(g_SoundFile(5)) = _Time24 Then
				g_TimeCheck(5) = True
			ElseIf Path.GetDirectoryName(g_SoundFile(5)) = _Celsius Or Path.GetDirectoryName(g_SoundFile(5)) = _Fahrenheit Then
				g_TemperatureCheck(5) = True
			End If
		End If

		' If announcements are on, LoadCart05 replaces the cart with the current time path before
		' Play, so the sound heard reflects the time of the press, not of the load.
		If g_TimeCheck(5) = True And g_AnnounceTime = True Then
			LoadCart05(ReturnTimeCheckPath)
			g_TimeCheck(5) = False
			g_MediaPlayer(5).Play()
		ElseIf g_TimeCheck(5) = True And g_AnnounceTime = False Then
			g_TimeCheck(5) = False
			ButtonEject05.PerformClick()
			If g_WarnOnLoadDisabledChecks = True Then
				MessageBox.Show("Cart 5 was ejected because Time Checks are disabled.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK)
			End If
		ElseIf g_TemperatureCheck(5) = True And g_AnnounceTemperature = True And g_WeatherGood = True Then
			LoadCart05(ReturnTemperatureCheckPath)
			g_TemperatureCheck(5) = False
			g_MediaPlayer(5).Play()
		ElseIf g_TemperatureCheck(5) = True And (g_AnnounceTemperature = False Or g_WeatherGood = False) Then
			' Eject runs through PerformClick, so the full deck 5 eject handler, including chain
			' and metadata reset, runs before the optional warning.
			g_TemperatureCheck(5) = False
			ButtonEject05.PerformClick()
			If g_WarnOnLoadDisabledChecks = True Then
				MessageBox.Show("Cart 5 was ejected because Temperature Checks are disabled or invalid.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK)
			End If
		Else
			g_MediaPlayer(5).Play()
		End If

	End Sub

	''' <summary>
	''' Pauses deck 5 only.
	''' </summary>
	Private Sub ButtonPause05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPause05.Click

		g_MediaPlayer(5).Pause()

	End Sub

	''' <summary>
	''' Stop then Seek(0) rewinds deck 5. Blink is cleared, but chain and album art are kept.
	''' </summary>
	Private Sub ButtonStop05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStop05.Click

		g_Blink(5) = False
		ButtonEject05.BackColor = g_NormalButtonColor

		LabelTimeElapsed05.Text = ""
		LabelTimeRemaining05.Text = ""

		LabelTimeTotal05.ForeColor = Color.LimeGreen
		LabelTimeElapsed05.ForeColor = Color.LimeGreen
		LabelTimeRemaining05.ForeColor = Color.LimeGreen

		g_MediaPlayer(5).Stop()
		g_MediaPlayer(5).Seek(0)

	End Sub

#End Region

#Region " Deck 6 Buttons "

	''' <summary>
	''' Deck 6 load handler, following the same reset-then-dialog order as decks 3 to 5 and calling
	''' LoadCart06.
	''' </summary>
	Private Sub ButtonLoad06_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoad06.Click

		g_Blink(6) = False
		ButtonEject06.BackColor = g_NormalButtonColor
		LabelDeck06.BackColor = Color.Transparent

		If CheckBoxChain06.Checked = True Then
			CheckBoxChain06.Checked = False
			CheckBoxChain06.BackColor = g_NormalButtonColor
			g_Chain(6) = False
		End If

		PictureBoxAlbumArtIndicator06.Visible = False
		PanelVolume06.Visible = Not g_DisplayAlbumArt
		PanelAlbumArt06.Visible = g_DisplayAlbumArt
		PictureBoxAlbumArt06.Image = Nothing
		g_AlbumArtImage(6) = Nothing

		g_TimeCheck(6) = False
		g_TemperatureCheck(6) = False
		g_SoundFile(6) = ""
		ButtonMetaData06.Enabled = False
		ButtonMetaData06.Image = Nothing
		g_MetadataFileName = ""

		' Falls back to My Music when deck 6 has no usable remembered folder.
		If Directory.Exists(g_LastFolder(6)) = False Then
			OpenFileDialog.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyMusic)
		Else
			OpenFileDialog.InitialDirectory = g_LastFolder(6)
		End If
		OpenFileDialog.FileName = ""
		OpenFileDialog.Filter = g_AudioFiles
		OpenFileDialog.CheckFileExists = True
		OpenFileDialog.Title = "Load Audio File for Deck 6"

		If OpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then

			LoadCart06(OpenFileDialog.FileName)

		End If

	End Sub

	''' <summary>
	''' Deck 6 favorites: the same reset as loading, then a choice read from g_FavoriteFileName.
	''' </summary>
	Private Sub ButtonLoadFavorite06_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoadFavorite06.Click

		g_Blink(6) = False
		ButtonEject06.BackColor = g_NormalButtonColor
		LabelDeck06.BackColor = Color.Transparent

		If CheckBoxChain06.Checked = True Then
			CheckBoxChain06.Checked = False
			CheckBoxChain06.BackColor = g_NormalButtonColor
			g_Chain(6) = False
		End If

		PictureBoxAlbumArtIndicator06.Visible = False
		PanelVolume06.Visible = Not g_DisplayAlbumArt
		PanelAlbumArt06.Visible = g_DisplayAlbumArt
		PictureBoxAlbumArt06.Image = Nothing
		g_AlbumArtImage(6) = Nothing

		g_TimeCheck(6) = False
		g_TemperatureCheck(6) = False
		g_SoundFile(6) = ""
		ButtonMetaData06.Enabled = False
		ButtonMetaData06.Image = Nothing
		g_MetadataFileName = ""

		If FavoritesDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then

			' An existing file loads directly. Otherwise the "TimeCheck" or "TemperatureCheck"
			' keyword sets exactly one deck 6 check flag before calling LoadCart06. Any other name
			' leaves the deck cleared.
			If File.Exists(g_FavoriteFileName) Then
				LoadCart06(g_FavoriteFileName)
			ElseIf g_FavoriteFileName = "TimeCheck" Then
				g_TimeCheck(6) = True
				g_TemperatureCheck(6) = False
				LoadCart06(g_FavoriteFileName)
			ElseIf g_FavoriteFileName = "TemperatureCheck" Then
				g_TimeCheck(6) = False
				g_TemperatureCheck(6) = True
				LoadCart06(g_FavoriteFileName)
			End If

		End If

	End Sub

#End Region

#End Region

End Class
