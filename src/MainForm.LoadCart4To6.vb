' Loads a sound file, or one of the two special names "TimeCheck" and "TemperatureCheck", into
' carts 4, 5 and 6 of the form. There is one near-identical method per cart, and each writes only
' to its own controls and to slot 4, 5 or 6 of the shared g_ arrays. Each method records the name
' in g_SoundFile and then takes one of three paths: it shows a special cart, ejects that cart
' through its eject button when the matching announcement is off, or loads a real file. For a real
' file it sets the metadata button from the file type and fills the tag labels from g_Audio. It
' then reopens the cart's media player and derives g_ChainTime from the duration, the overlap
' settings and a "~c" cold-end marker in the name. Tag data is read from g_Audio and g_Genie as
' they stand when the method runs; these methods never load tags into them.
Imports System.IO
Imports AudioGenieWrapper


Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Cart 4 loader. Every shared array slot it touches is index 4 and every control carries the
    ''' 04 suffix, so copying it for another cart means changing both together. filename is either a
    ''' full path or one of the two special names.
    ''' </summary>
    Private Sub LoadCart04(ByVal filename As String)

        ' Set only by the "~c" suffix test below. It later makes the chain time the full duration
        ' and puts the Cold icon on the total time.
        Dim ColdStart As Boolean = False
        ' Stored before any branch, so g_SoundFile(4) holds the name even when the cart is then
        ' ejected or the file turns out to be missing.
        g_SoundFile(4) = filename

        ' A special name loads no file. Only the panel and labels change; the player,
        ' g_ChainTime(4), the time labels and the metadata button are left as they were.
        If filename = "TimeCheck" And g_AnnounceTime Then
            PanelCartLoaded04.Visible = True
            ' Every detail label is blanked before the title is set, so nothing from the
            ' previously loaded file stays on screen.
            LabelTitle04.Text = ""
            LabelArtist04.Text = ""
            LabelAlbum04.Text = ""
            LabelGenre04.Text = ""
            LabelYear04.Text = ""
            LabelTrack04.Text = ""
            LabelBitRate04.Text = ""
            LabelSampleRate04.Text = ""
            LabelChannelMode04.Text = ""
            LabelTitle04.Text = "Time Check"
            ' Marked loaded without opening anything, so the cart has no duration from this call.
            g_Loaded(4) = True

        ElseIf filename = "TimeCheck" And Not g_AnnounceTime Then
            ' PerformClick raises the eject button's Click event as if the user pressed it, so
            ' this eject goes through the same handler as a manual one.
            ButtonEject04.PerformClick()
            ' The warning is optional; with g_WarnOnLoadDisabledChecks off the eject happens
            ' silently.
            If g_WarnOnLoadDisabledChecks = True Then
                MessageBox.Show("Cart 4 was ejected because Time Checks are disabled.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK)
            End If

        ElseIf filename = "TemperatureCheck" And g_AnnounceTemperature And g_WeatherGood Then
            PanelCartLoaded04.Visible = True
            LabelTitle04.Text = ""
            LabelArtist04.Text = ""
            LabelAlbum04.Text = ""
            LabelGenre04.Text = ""
            LabelYear04.Text = ""
            LabelTrack04.Text = ""
            LabelBitRate04.Text = ""
            LabelSampleRate04.Text = ""
            LabelChannelMode04.Text = ""
            LabelTitle04.Text = "Temperature Check"
            g_Loaded(4) = True

        ElseIf filename = "TemperatureCheck" And (Not g_AnnounceTemperature Or Not g_WeatherGood) Then
            ButtonEject04.PerformClick()
            If g_WarnOnLoadDisabledChecks = True Then
                MessageBox.Show("Cart 4 was ejected because Temperature Checks are disabled or invalid.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK)
            End If

        Else
            ' Determine if file to load is cold or has cold mix end and prepare accordingly.
            If Path.GetFileNameWithoutExtension(filename).EndsWith("~c") Then
                ' Example: "C:\Carts\Outro~c.wav" has the name "Outro~c", so ColdStart becomes
                ' True. The extension is stripped first, so the marker must sit right before the
                ' dot.
                ColdStart = True
            End If

            ' CheckFile's result decides only the metadata button's image, enabled state and
            ' tooltip; the rest of the load is the same for every type.
            Select Case CheckFile(filename)
                Case "WAV"
                    ' g_Chunk is the one object used by all three cart loaders, so it is opened on
                    ' this cart's path and closed again within this case.
                    g_Chunk.OpenFile(g_SoundFile(4), FileMode.Open, FileAccess.Read)
                    If g_Chunk.AnalyzeFile() Then
                        ' Any one of the four chunk kinds enables the button. The image is the
                        ' same either way; only Enabled and the tooltip differ.
                        If g_Chunk.BextExists Or g_Chunk.CartExists Or g_Chunk.ListExists Or g_Chunk.UmidExists Then
                            ButtonMetaData04.Image = My.Resources.Wave__Orange_
                            ButtonMetaData04.Enabled = True
                            ToolTip1.SetToolTip(ButtonMetaData04, "Click to display extended wave file information")
                        Else
                            ButtonMetaData04.Image = My.Resources.Wave__Orange_
                            ButtonMetaData04.Enabled = False
                            ToolTip1.SetToolTip(ButtonMetaData04, "Extended wave file information not available")
                        End If
                    End If
                    ' Closed whether or not AnalyzeFile succeeded, so g_Chunk has no file open
                    ' when the next loader uses it.
                    g_Chunk.CloseFile()

                Case "WMA"
                    ButtonMetaData04.Image = My.Resources.WMA_x16
                    ButtonMetaData04.Enabled = True
                    ToolTip1.SetToolTip(ButtonMetaData04, "Click to display extended WMA file information")

                Case "MP3"
                    ' ID3V2Exists is read from g_Genie as it stands; this method never opens the
                    ' file in g_Genie.
                    If g_Genie.ID3V2Exists Then
                        ButtonMetaData04.Image = My.Resources.ID3v2_16
                        ButtonMetaData04.Enabled = True
                        ToolTip1.SetToolTip(ButtonMetaData04, "Click to display extended MP3 ID3v2 information")
                    Else
                        ButtonMetaData04.Image = My.Resources.ID3v2_16
                        ButtonMetaData04.Enabled = False
                        ToolTip1.SetToolTip(ButtonMetaData04, "Extended MP3 ID3v2 information not available")
                    End If

                ' Unrecognised types get no icon, a disabled button and an empty tooltip.
                Case Else
                    ButtonMetaData04.Image = Nothing
                    ButtonMetaData04.Enabled = False
                    ToolTip1.SetToolTip(ButtonMetaData04, "")

            End Select

            ' Recorded before the existence check, so even a path that no longer exists updates
            ' the cart's last folder.
            g_LastFolder(4) = Path.GetDirectoryName(filename)

            PanelCartLoaded04.Visible = True
            LabelTitle04.Text = ""
            LabelArtist04.Text = ""
            LabelAlbum04.Text = ""
            LabelGenre04.Text = ""
            LabelYear04.Text = ""
            LabelTrack04.Text = ""
            LabelBitRate04.Text = ""
            LabelSampleRate04.Text = ""
            LabelChannelMode04.Text = ""

            ' g_Audio is not filled here. When it has no title, the file name without extension is
            ' shown; for example "D:\Spots\Promo 1.mp3" shows "Promo 1".
            If String.IsNullOrEmpty(g_Audio.Title) Then
                LabelTitle04.Text = Path.GetFileNameWithoutExtension(filename)
            Else
                LabelTitle04.Text = g_Audio.Title
            End If
            ' Each remaining field is copied only when non-empty, relying on the blanking above to
            ' leave the label empty otherwise.
            If Not String.IsNullOrEmpty(g_Audio.Artist) Then
                LabelArtist04.Text = g_Audio.Artist
            End If
            If Not String.IsNullOrEmpty(g_Audio.Album) Then
                LabelAlbum04.Text = g_Audio.Album
            End If
            If Not String.IsNullOrEmpty(g_Audio.Genre) Then
                LabelGenre04.Text = g_Audio.Genre
            End If
            If Not String.IsNullOrEmpty(g_Audio.Year) Then
                LabelYear04.Text = g_Audio.Year
            End If
            If Not String.IsNullOrEmpty(g_Audio.Track) Then
                ' The track number gets a "Track " prefix, so "7" shows as "Track 7".
                LabelTrack04.Text = "Track " + g_Audio.Track
            End If
            If Not String.IsNullOrEmpty(g_Audio.BitRate) Then
                LabelBitRate04.Text = g_Audio.BitRate
            End If
            If Not String.IsNullOrEmpty(g_Audio.SampleRate) Then
                LabelSampleRate04.Text = g_Audio.SampleRate
            End If
            If Not String.IsNullOrEmpty(g_Audio.ChannelMode) Then
                LabelChannelMode04.Text = g_Audio.ChannelMode
            End If
            ' The player is stopped and closed before the file check, so the previous file is
            ' released even when the new path does not exist.
            g_MediaPlayer(4).Stop()
            g_MediaPlayer(4).Close()

            ' Continue audio file loading
            If IO.File.Exists(filename) Then
                g_MediaPlayer(4).Open(filename)

                ' Duration is compared with g_ShortOverlap directly and with g_OverlapCutOver
                ' times 1000, so both overlaps use Duration's unit. Example with g_ShortOverlap
                ' 500, g_LongOverlap 2000 and g_OverlapCutOver 30: 400 stays 400, 20000 gives
                ' 19500 and 45000 gives 43000. A cold file always keeps its full duration.
                If (ColdStart = True) Or (g_MediaPlayer(4).Duration <= g_ShortOverlap) Then
                    g_ChainTime(4) = g_MediaPlayer(4).Duration
                ElseIf g_MediaPlayer(4).Duration <= (g_OverlapCutOver * 1000) Then
                    g_ChainTime(4) = (g_MediaPlayer(4).Duration - (g_ShortOverlap))
                Else
                    g_ChainTime(4) = (g_MediaPlayer(4).Duration - (g_LongOverlap))
                End If

                g_Loaded(4) = True
                LabelTimeTotal04.Text = ""
                LabelTimeTotal04.Image = Nothing
                LabelTimeElapsed04.Text = ""
                LabelTimeElapsed04.Image = Nothing
                LabelTimeRemaining04.Text = ""
                ' Resetting to LimeGreen undoes any colour left on these labels from the cart's
                ' previous file.
                LabelTimeTotal04.ForeColor = Color.LimeGreen
                LabelTimeElapsed04.ForeColor = Color.LimeGreen
                LabelTimeRemaining04.ForeColor = Color.LimeGreen
                ' Both sliders return to g_MaxVolume, which must lie within each TrackBar's
                ' Minimum and Maximum or setting Value throws. The player then takes its volume
                ' from the sliders so the two agree.
                TrackBarVolumeLeft04.Value = g_MaxVolume
                TrackBarVolumeRight04.Value = g_MaxVolume
                g_MediaPlayer(4).VolumeLeft = TrackBarVolumeLeft04.Value
                g_MediaPlayer(4).VolumeRight = TrackBarVolumeRight04.Value
                PictureBoxAlbumArtIndicator04.Visible = False

                ' The total is formatted from the player's Duration, with tenths shown when
                ' g_ShowTenths is set.
                LabelTimeTotal04.Text = FormatTime(g_MediaPlayer(4).Duration, g_ShowTenths)
                If ColdStart = True Then
                    LabelTimeTotal04.Image = My.Resources.Cold
                End If
                ' The VBR marker goes on the elapsed-time label while the Cold marker goes on the
                ' total.
                If g_Audio.IsVbr Then
                    LabelTimeElapsed04.Image = My.Resources.VBR
                End If
                If g_Audio.HasPicture Then
                    ' Art is fetched only when g_Audio reports a picture, and the indicator
                    ' appears only when a non-null image comes back.
                    g_AlbumArtImage(4) = ReturnAlbumArtImage(filename)
                    If Not g_AlbumArtImage(4) Is Nothing Then
                        PictureBoxAlbumArtIndicator04.Visible = True

                        ' The indicator is shown before the assignment so that a failing
                        ' assignment can hide it again. g_AlbumArtImage(4) keeps the image either
                        ' way, and the exception is discarded.
                        Dim ex As Exception
                        Try
                            PictureBoxAlbumArt04.Image = g_AlbumArtImage(4)
                        Catch ex
                            PictureBoxAlbumArtIndicator04.Visible = False
                        End Try
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same steps as LoadCart04, but with cart 5's controls and index 5 in every shared array. A
    ''' change to one loader has to be repeated by hand in all three.
    ''' </summary>
    Private Sub LoadCart05(ByVal filename As String)

        Dim ColdStart As Boolean = False
        ' Set before branching, so an ejected special name or a missing file still leaves its name
        ' in slot 5.
        g_SoundFile(5) = filename

        ' Both special-name tests rely on exact equality with the whole argument, so a path that
        ' merely contains "TimeCheck" falls through to normal file loading.
        If filename = "TimeCheck" And g_AnnounceTime Then
            PanelCartLoaded05.Visible = True
            LabelTitle05.Text = ""
            LabelArtist05.Text = ""
            LabelAlbum05.Text = ""
            LabelGenre05.Text = ""
            LabelYear05.Text = ""
            LabelTrack05.Text = ""
            LabelBitRate05.Text = ""
            LabelSampleRate05.Text = ""
            LabelChannelMode05.Text = ""
            LabelTitle05.Text = "Time Check"
            g_Loaded(5) = True

        ElseIf filename = "TimeCheck" And Not g_AnnounceTime Then
            ' Ejecting goes through the button's own Click handler; the message only follows when
            ' g_WarnOnLoadDisabledChecks is True.
            ButtonEject05.PerformClick()
            If g_WarnOnLoadDisabledChecks = True Then
                MessageBox.Show("Cart 5 was ejected because Time Checks are disabled.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK)
            End If

        ElseIf filename = "TemperatureCheck" And g_AnnounceTemperature And g_WeatherGood Then
            PanelCartLoaded05.Visible = True
            LabelTitle05.Text = ""
            LabelArtist05.Text = ""
            LabelAlbum05.Text = ""
            LabelGenre05.Text = ""
            LabelYear05.Text = ""
            LabelTrack05.Text = ""
            LabelBitRate05.Text = ""
            LabelSampleRate05.Text = ""
            LabelChannelMode05.Text = ""
            LabelTitle05.Text = "Temperature Check"
            g_Loaded(5) = True

        ElseIf filename = "TemperatureCheck" And (Not g_AnnounceTemperature Or Not g_WeatherGood) Then
            ButtonEject05.PerformClick()
            If g_WarnOnLoadDisabledChecks = True Then
                MessageBox.Show("Cart 5 was ejected because Temperature Checks are disabled or invalid.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK)
            End If

        Else
            ' Determine if file to load is cold or has cold mix end and prepare accordingly.
            If Path.GetFileNameWithoutExtension(filename).EndsWith("~c") Then
                ' Example: "Sting~c.mp3" becomes cold, while "Sting~c (edit).mp3" does not,
                ' because "~c" must end the extension-less name.
                ColdStart = True
            End If

            Select Case CheckFile(filename)
                Case "WAV"
                    ' The shared g_Chunk reads slot 5's path and is closed after the analysis
                    ' whatever the result.
                    g_Chunk.OpenFile(g_SoundFile(5), FileMode.Open, FileAccess.Read)
                    If g_Chunk.AnalyzeFile() Then
                        If g_Chunk.BextExists Or g_Chunk.CartExists Or g_Chunk.ListExists Or g_Chunk.UmidExists Then
                            ButtonMetaData05.Image = My.Resources.Wave__Orange_
                            ButtonMetaData05.Enabled = True
                            ToolTip1.SetToolTip(ButtonMetaData05, "Click to display extended wave file information")
                        Else
                            ButtonMetaData05.Image = My.Resources.Wave__Orange_
                            ButtonMetaData05.Enabled = False
                            ToolTip1.SetToolTip(ButtonMetaData05, "Extended wave file information not available")

                        End If
                    End If
                    g_Chunk.CloseFile()

                Case "WMA"
                    ButtonMetaData05.Image = My.Resources.WMA_x16
                    ButtonMetaData05.Enabled = True
                    ToolTip1.SetToolTip(ButtonMetaData05, "Click to display extended WMA file information")

                Case "MP3"

                    ' ID3v2 presence is taken from g_Genie's current state; the icon is set either
                    ' way, and only the button state and tooltip follow the flag.
                    If g_Genie.ID3V2Exists Then
                        ButtonMetaData05.Image = My.Resources.ID3v2_16
                        ButtonMetaData05.Enabled = True
                        ToolTip1.SetToolTip(ButtonMetaData05, "Click to display extended MP3 ID3v2 information")
                    Else
                        ButtonMetaData05.Image = My.Resources.ID3v2_16
                        ButtonMetaData05.Enabled = False
                        ToolTip1.SetToolTip(ButtonMetaData05, "Extended MP3 ID3v2 information not available")
                    End If

                Case Else
                    ButtonMetaData05.Image = Nothing
                    ButtonMetaData05.Enabled = False
                    ToolTip1.SetToolTip(ButtonMetaData05, "")

            End Select

            ' Slot 5's last folder is the directory part of the path, e.g. "D:\Jingles" for
            ' "D:\Jingles\Top.wav".
            g_LastFolder(5) = Path.GetDirectoryName(filename)

            PanelCartLoaded05.Visible = True
            LabelTitle05.Text = ""
            LabelArtist05.Text = ""
            LabelAlbum05.Text = ""
            LabelGenre05.Text = ""
            LabelYear05.Text = ""
            LabelTrack05.Text = ""
            LabelBitRate05.Text = ""
            LabelSampleRate05.Text = ""
            LabelChannelMode05.Text = ""

            ' These labels fall back to empty text for any g_Audio field that is null or empty;
            ' only the title has a fallback, the bare file name.
            If String.IsNullOrEmpty(g_Audio.Title) Then
                LabelTitle05.Text = Path.GetFileNameWithoutExtension(filename)
            Else
                LabelTitle05.Text = g_Audio.Title
            End If
            If Not String.IsNullOrEmpty(g_Audio.Artist) Then
                LabelArtist05.Text = g_Audio.Artist
            End If
            If Not String.IsNullOrEmpty(g_Audio.Album) Then
                LabelAlbum05.Text = g_Audio.Album
            End If
            If Not String.IsNullOrEmpty(g_Audio.Genre) Then
                LabelGenre05.Text = g_Audio.Genre
            End If
            If Not String.IsNullOrEmpty(g_Audio.Year) Then
                LabelYear05.Text = g_Audio.Year
            End If
            If Not String.IsNullOrEmpty(g_Audio.Track) Then
                LabelTrack05.Text = "Track " + g_Audio.Track
            End If
            If Not String.IsNullOrEmpty(g_Audio.BitRate) Then
                LabelBitRate05.Text = g_Audio.BitRate
            End If
            If Not String.IsNullOrEmpty(g_Audio.SampleRate) Then
                LabelSampleRate05.Text = g_Audio.SampleRate
            End If
            If Not String.IsNullOrEmpty(g_Audio.ChannelMode) Then
                LabelChannelMode05.Text = g_Audio.ChannelMode
            End If
            ' Stop and Close run even when the new file is missing, leaving cart 5 with nothing
            ' open in that case.
            g_MediaPlayer(5).Stop()
            g_MediaPlayer(5).Close()

            ' Continue audio file loading
            If IO.File.Exists(filename) Then
                g_MediaPlayer(5).Open(filename)

                ' Example with g_ShortOverlap 1000, g_LongOverlap 3000 and g_OverlapCutOver 60: a
                ' 900 clip chains at 900, a 40000 clip at 39000 and a 120000 clip at 117000.
                ' Checking the short overlap first keeps clips shorter than it from getting a
                ' negative chain time.
                If (ColdStart = True) Or (g_MediaPlayer(5).Duration <= g_ShortOverlap) Then
                    g_ChainTime(5) = g_MediaPlayer(5).Duration
                ElseIf g_MediaPlayer(5).Duration <= (g_OverlapCutOver * 1000) Then
                    g_ChainTime(5) = (g_MediaPlayer(5).Duration - (g_ShortOverlap))
                Else
                    g_ChainTime(5) = (g_MediaPlayer(5).Duration - (g_LongOverlap))
                End If

                g_Loaded(5) = True
                LabelTimeTotal05.Text = ""
                LabelTimeTotal05.Image = Nothing
                LabelTimeElapsed05.Text = ""
                LabelTimeElapsed05.Image = Nothing
                LabelTimeRemaining05.Text = ""
                LabelTimeTotal05.ForeColor = Color.LimeGreen
                LabelTimeElapsed05.ForeColor = Color.LimeGreen
                LabelTimeRemaining05.ForeColor = Color.LimeGreen
                ' Setting the sliders first and then reading them back keeps the player's left and
                ' right volume equal to what the sliders display.
                TrackBarVolumeLeft05.Value = g_MaxVolume
                TrackBarVolumeRight05.Value = g_MaxVolume
                g_MediaPlayer(5).VolumeLeft = TrackBarVolumeLeft05.Value
                g_MediaPlayer(5).VolumeRight = TrackBarVolumeRight05.Value
                PictureBoxAlbumArtIndicator05.Visible = False

                LabelTimeTotal05.Text = FormatTime(g_MediaPlayer(5).Duration, g_ShowTenths)
                If ColdStart = True Then
                    LabelTimeTotal05.Image = My.Resources.Cold
                End If
                If g_Audio.IsVbr Then
                    LabelTimeElapsed05.Image = My.Resources.VBR
                End If
                ' Album art is optional. The indicator is only shown once an image is actually
                ' returned, and it is hidden again if the picture box rejects it.
                If g_Audio.HasPicture Then
                    g_AlbumArtImage(5) = ReturnAlbumArtImage(filename)
                    If Not g_AlbumArtImage(5) Is Nothing Then
                        PictureBoxAlbumArtIndicator05.Visible = True

                        Dim ex As Exception
                        Try
                            PictureBoxAlbumArt05.Image = g_AlbumArtImage(5)
                        Catch ex
                            PictureBoxAlbumArtIndicator05.Visible = False
                        End Try
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Cart 6 loader with the same flow as LoadCart04: special name, eject, or file load, using
    ''' index 6 and the 06 controls throughout.
    ''' </summary>
    Private Sub LoadCart06(ByVal filename As String)

        Dim ColdStart As Boolean = False
        ' g_SoundFile(6) is overwritten on every call, before the name is checked.
        g_SoundFile(6) = filename

        ' A time check shows only the "Time Check" title and sets g_Loaded(6); no player work is
        ' done for it.
        If filename = "TimeCheck" And g_AnnounceTime Then
            PanelCartLoaded06.Visible = True
            LabelTitle06.Text = ""
            LabelArtist06.Text = ""
            LabelAlbum06.Text = ""
            LabelGenre06.Text = ""
            LabelYear06.Text = ""
            LabelTrack06.Text = ""
            LabelBitRate06.Text = ""
            LabelSampleRate06.Text = ""
            LabelChannelMode06.Text = ""
            LabelTitle06.Text = "Time Check"
            g_Loaded(6) = True

        ElseIf filename = "TimeCheck" And Not g_AnnounceTime Then
            ButtonEject06.PerformClick()
            If g_WarnOnLoadDisabledChecks = True Then
                MessageBox.Show("Cart 6 was ejected because Time Checks are disabled.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK)
            End If

        ElseIf filename = "TemperatureCheck" And g_AnnounceTemperature And g_WeatherGood Then
            PanelCartLoaded06.Visible = True
            LabelTitle06.Text = ""
            LabelArtist06.Text = ""
            LabelAlbum06.Text = ""
            LabelGenre06.Text = ""
            LabelYear06.Text = ""
            LabelTrack06.Text = ""
            LabelBitRate06.Text = ""
            LabelSampleRate06.Text = ""
            LabelChannelMode06.Text = ""
            LabelTitle06.Text = "Temperature Check"
            g_Loaded(6) = True

        ElseIf filename = "TemperatureCheck" And (Not g_AnnounceTemperature Or Not g_WeatherGood) Then
            ' This is reached when temperature checks are off or the weather data is not good; the
            ' message text covers both cases.
            ButtonEject06.PerformClick()
            If g_WarnOnLoadDisabledChecks = True Then
                MessageBox.Show("Cart 6 was ejected because Temperature Checks are disabled or invalid.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK)
            End If

        Else
            ' Determine if file to load is cold or has cold mix end and prepare accordingly.
            If Path.GetFileNameWithoutExtension(filename).EndsWith("~c") Then
                ' A cold file chains only at its very end, with no overlap into the next cart.
                ColdStart = True
            End If

            Select Case CheckFile(filename)
                Case "WAV"
                    ' g_Chunk must be closed on every path of this case, since the other cart
                    ' loaders reopen the same object.
                    g_Chunk.OpenFile(g_SoundFile(6), FileMode.Open, FileAccess.Read)
                    If g_Chunk.AnalyzeFile() Then
                        If g_Chunk.BextExists Or g_Chunk.CartExists Or g_Chunk.ListExists Or g_Chunk.UmidExists Then
                            ButtonMetaData06.Image = My.Resources.Wave__Orange_
                            ButtonMetaData06.Enabled = True
                            ToolTip1.SetToolTip(ButtonMetaData06, "Click to display extended wave file information")
                        Else
                            ButtonMetaData06.Image = My.Resources.Wave__Orange_
                            ButtonMetaData06.Enabled = False
                            ToolTip1.SetToolTip(ButtonMetaData06, "Extended wave file information not available")
                        End If
                    End If
                    g_Chunk.CloseFile()

                Case "WMA"
                    ButtonMetaData06.Image = My.Resources.WMA_x16
                    ButtonMetaData06.Enabled = True
                    ToolTip1.SetToolTip(ButtonMetaData06, "Click to display extended WMA file information")

                Case "MP3"

                    ' The MP3 case never sets the button image to Nothing; the ID3v2 icon stays
                    ' even when the button is disabled.
                    If g_Genie.ID3V2Exists Then
                        ButtonMetaData06.Image = My.Resources.ID3v2_16
                        ButtonMetaData06.Enabled = True
                        ToolTip1.SetToolTip(ButtonMetaData06, "Click to display extended MP3 ID3v2 information")
                    Else
                        ButtonMetaData06.Image = My.Resources.ID3v2_16
                        ButtonMetaData06.Enabled = False
                        ToolTip1.SetToolTip(ButtonMetaData06, "Extended MP3 ID3v2 information not available")
                    End If

                Case Else
                    ButtonMetaData06.Image = Nothing
                    ButtonMetaData06.Enabled = False
                    ToolTip1.SetToolTip(ButtonMetaData06, "")

            End Select

            ' Stored even for a file that is then found missing below.
            g_LastFolder(6) = Path.GetDirectoryName(filename)

            PanelCartLoaded06.Visible = True
            LabelTitle06.Text = ""
            LabelArtist06.Text = ""
            LabelAlbum06.Text = ""
            LabelGenre06.Text = ""
            LabelYear06.Text = ""
            LabelTrack06.Text = ""
            LabelBitRate06.Text = ""
            LabelSampleRate06.Text = ""
            LabelChannelMode06.Text = ""

            ' For example, with g_Audio.Title empty, "E:\Beds\Night Bed.wav" shows "Night Bed" as
            ' the title.
            If String.IsNullOrEmpty(g_Audio.Title) Then
                LabelTitle06.Text = Path.GetFileNameWithoutExtension(filename)
            Else
                LabelTitle06.Text = g_Audio.Title
            End If
            If Not String.IsNullOrEmpty(g_Audio.Artist) Then
                LabelArtist06.Text = g_Audio.Artist
            End If
            If Not String.IsNullOrEmpty(g_Audio.Album) Then
                LabelAlbum06.Text = g_Audio.Album
            End If
            If Not String.IsNullOrEmpty(g_Audio.Genre) Then
                LabelGenre06.Text = g_Audio.Genre
            End If
            If Not String.IsNullOrEmpty(g_Audio.Year) Then
                LabelYear06.Text = g_Audio.Year
            End If
            If Not String.IsNullOrEmpty(g_Audio.Track) Then
                LabelTrack06.Text = "Track " + g_Audio.Track
            End If
            If Not String.IsNullOrEmpty(g_Audio.BitRate) Then
                LabelBitRate06.Text = g_Audio.BitRate
            End If
            If Not String.IsNullOrEmpty(g_Audio.SampleRate) Then
                LabelSampleRate06.Text = g_Audio.SampleRate
            End If
            If Not String.IsNullOrEmpty(g_Audio.ChannelMode) Then
                LabelChannelMode06.Text = g_Audio.ChannelMode
            End If
            ' The previous file in player 6 is released before the new one is opened.
            g_MediaPlayer(6).Stop()
            g_MediaPlayer(6).Close()

            ' Continue audio file loading
            If IO.File.Exists(filename) Then
                g_MediaPlayer(6).Open(filename)

                ' Three outcomes: full duration for cold or very short files, duration minus
                ' g_ShortOverlap up to the cutover, and duration minus g_LongOverlap beyond it.
                ' Example with 500, 2000 and cutover 30: a duration of exactly 30000 still uses
                ' the short overlap and chains at 29500.
                If (ColdStart = True) Or (g_MediaPlayer(6).Duration <= g_ShortOverlap) Then
                    g_ChainTime(6) = g_MediaPlayer(6).Duration
                ElseIf g_MediaPlayer(6).Duration <= (g_OverlapCutOver * 1000) Then
                    g_ChainTime(6) = (g_MediaPlayer(6).Duration - (g_ShortOverlap))
                Else
                    g_ChainTime(6) = (g_MediaPlayer(6).Duration - (g_LongOverlap))
                End If

                ' Set only after a successful Open, unlike the special-name branches, which set it
                ' without any file.
                g_Loaded(6) = True
                LabelTimeTotal06.Text = ""
                LabelTimeTotal06.Image = Nothing
                LabelTimeElapsed06.Text = ""
                LabelTimeElapsed06.Image = Nothing
                LabelTimeRemaining06.Text = ""
                LabelTimeTotal06.ForeColor = Color.LimeGreen
                LabelTimeElapsed06.ForeColor = Color.LimeGreen
                LabelTimeRemaining06.ForeColor = Color.LimeGreen
                ' g_MaxVolume must fit both TrackBars' ranges, or this assignment throws before
                ' the player volume is set.
                TrackBarVolumeLeft06.Value = g_MaxVolume
                TrackBarVolumeRight06.Value = g_MaxVolume
                g_MediaPlayer(6).VolumeLeft = TrackBarVolumeLeft06.Value
                g_MediaPlayer(6).VolumeRight = TrackBarVolumeRight06.Value
                PictureBoxAlbumArtIndicator06.Visible = False

                ' The total time is shown at load; elapsed and remaining stay blank until playback
                ' fills them.
                LabelTimeTotal06.Text = FormatTime(g_MediaPlayer(6).Duration, g_ShowTenths)
                If ColdStart = True Then
                    LabelTimeTotal06.Image = My.Resources.Cold
                End If
                If g_Audio.IsVbr Then
                    LabelTimeElapsed06.Image = My.Resources.VBR
                End If
                If g_Audio.HasPicture Then
                    ' A Nothing result leaves the indicator hidden and the picture box untouched.
                    g_AlbumArtImage(6) = ReturnAlbumArtImage(filename)
                    If Not g_AlbumArtImage(6) Is Nothing Then
                        PictureBoxAlbumArtIndicator06.Visible = True

                        ' The catch only hides the indicator again; the image stays in
                        ' g_AlbumArtImage(6).
                        Dim ex As Exception
                        Try
                            PictureBoxAlbumArt06.Image = g_AlbumArtImage(6)
                        Catch ex
                            PictureBoxAlbumArtIndicator06.Visible = False
                        End Try
                    End If
                End If
            End If
        End If

    End Sub

End Class
