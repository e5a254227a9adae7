' Loads a sound file, or one of two announcement placeholders, into carts 7, 8 and 9, with one
' method per cart whose body is the same apart from the cart index and the controls it touches.
' Each method records the name in g_SoundFile and then branches. The exact names "TimeCheck" and
' "TemperatureCheck" either mark the cart loaded with a fixed title or eject it when the matching
' announcement is off. Any other name is treated as a path: the type reported by CheckFile sets
' the metadata button, the shared g_Audio values fill the labels, and the cart's g_MediaPlayer
' entry is reset, reopened and used to derive the chain time and time display. The per-cart arrays
' g_SoundFile, g_Loaded, g_ChainTime, g_LastFolder and g_AlbumArtImage are indexed by the cart
' number.
Imports System.IO

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads cart 7. The name is stored in g_SoundFile(7) before any branch runs, so even a
    ''' rejected placeholder is recorded there. Placeholders never touch the media player or
    ''' g_ChainTime, and only a real path that exists on disk reaches the playback setup at the end.
    ''' </summary>
    Private Sub LoadCart07(ByVal filename As String)
        g_SoundFile(7) = filename
        Dim ColdStart As Boolean = False

        ' The placeholder test is an exact comparison on the whole argument, so a path that merely
        ' contains "TimeCheck" falls through to the file branch. With time announcements on, the
        ' cart shows only the fixed title and is flagged loaded.
        If filename = "TimeCheck" And g_AnnounceTime Then
            'don't allow if disabled
            Me.PanelCartLoaded07.Visible = True
            ' Every metadata label is blanked first so that tags from the previously loaded file
            ' don't remain beside the placeholder title.
            Me.LabelTitle07.Text = ""
            Me.LabelArtist07.Text = ""
            Me.LabelAlbum07.Text = ""
            Me.LabelGenre07.Text = ""
            Me.LabelYear07.Text = ""
            Me.LabelTrack07.Text = ""
            Me.LabelBitRate07.Text = ""
            Me.LabelSampleRate07.Text = ""
            Me.LabelChannelMode07.Text = ""

            Me.LabelTitle07.Text = "Time Check"
            g_Loaded(7) = True

        ElseIf filename = "TimeCheck" And Not g_AnnounceTime Then
            'don't allow if disabled
            ButtonEject07.PerformClick()
            ' The cart is ejected by raising its eject button's Click event, so the handler used
            ' for a manual eject runs here. The message is shown only when
            ' g_WarnOnLoadDisabledChecks is set.
            If g_WarnOnLoadDisabledChecks Then
                MessageBox.Show("Cart 7 was ejected because Time Checks are disabled.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK)
            End If

        ElseIf filename = "TemperatureCheck" And g_AnnounceTemperature And g_WeatherGood Then
            'don't allow if disabled
            Me.PanelCartLoaded07.Visible = True
            Me.LabelTitle07.Text = ""
            Me.LabelArtist07.Text = ""
            Me.LabelAlbum07.Text = ""
            Me.LabelGenre07.Text = ""
            Me.LabelYear07.Text = ""
            Me.LabelTrack07.Text = ""
            Me.LabelBitRate07.Text = ""
            Me.LabelSampleRate07.Text = ""
            Me.LabelChannelMode07.Text = ""

            Me.LabelTitle07.Text = "Temperature Check"
            g_Loaded(7) = True

        ElseIf filename = "TemperatureCheck" And (Not g_AnnounceTemperature Or Not g_WeatherGood) Then
            'don't allow if disabled
            ButtonEject07.PerformClick()
            ' This branch is the exact complement of the one above. It is taken when temperature
            ' announcements are off or g_WeatherGood is false, so having announcements on but
            ' weather not good still ejects.
            If g_WarnOnLoadDisabledChecks Then
                MessageBox.Show("Cart 7 was ejected because Temperature Checks are disabled or invalid.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK)
            End If

        Else

            'determine if cold start
            If Path.GetFileNameWithoutExtension(filename).EndsWith("~c") Then
                ' A cold-start file is marked by "~c" at the end of its name without extension,
                ' e.g. "Intro~c.wav". EndsWith is case-sensitive here, so "Intro~C.wav" is not
                ' treated as cold.
                ColdStart = True
            End If

            'only check this stuff regular ole files
            Dim typeCheck As String = CheckFile(filename)

            'wav file stuff
            If typeCheck = "WAV" Then
                ' g_SoundFile(7) holds the same value as filename at this point. The chunk reader
                ' is shared, so it is closed after the check whichever way AnalyzeFile turns out.
                ' If analysis fails, the metadata button keeps whatever state it had from the
                ' cart's previous load.
                g_Chunk.OpenFile(g_SoundFile(7), FileMode.Open, FileAccess.Read)
                If g_Chunk.AnalyzeFile Then
                    'verify chunks
                    If g_Chunk.BextExists Or g_Chunk.CartExists Or g_Chunk.ListExists Or g_Chunk.UmidExists Then
                        ' Any one of the four chunk flags is enough to enable the button. The icon
                        ' is set in both cases, so only the enabled state and tooltip differ.
                        ButtonMetaData07.Image = My.Resources.Wave__Orange_
                        ButtonMetaData07.Enabled = True
                        ToolTip1.SetToolTip(ButtonMetaData07, "Click to display extended wave file information")
                    Else
                        ButtonMetaData07.Image = My.Resources.Wave__Orange_
                        ButtonMetaData07.Enabled = False
                        ToolTip1.SetToolTip(ButtonMetaData07, "Extended wave file information not available")
                    End If
                End If
                g_Chunk.CloseFile()

            ElseIf typeCheck = "WMA" Then
                'wma file stuff
                ButtonMetaData07.Image = My.Resources.WMA_x16
                ButtonMetaData07.Enabled = True
                ToolTip1.SetToolTip(ButtonMetaData07, "Click to display extended WMA file information")

            ElseIf typeCheck = "MP3" Then
                'mp3 file stuff
                If g_Genie.ID3V2Exists Then
                    ' g_Genie is not refreshed in this method, so ID3V2Exists reflects whatever
                    ' the shared object holds after CheckFile has run.
                    ButtonMetaData07.Image = My.Resources.ID3v2_16
                    ButtonMetaData07.Enabled = True
                    ToolTip1.SetToolTip(ButtonMetaData07, "Click to display extended MP3 ID3v2 information")
                Else
                    ButtonMetaData07.Image = My.Resources.ID3v2_16
                    ButtonMetaData07.Enabled = False
                    ToolTip1.SetToolTip(ButtonMetaData07, "Extended MP3 ID3v2 information not available")
                End If

            Else
                'not an audio file type as described in audiogenie
                ButtonMetaData07.Image = Nothing
                ' For any type other than WAV, WMA or MP3, the button's icon, enabled state and
                ' tooltip are all cleared.
                ButtonMetaData07.Enabled = False
                ToolTip1.SetToolTip(ButtonMetaData07, "")
            End If

            g_LastFolder(7) = Path.GetDirectoryName(filename)

            'reset status Labels for cart
            PanelCartLoaded07.Visible = True
            ' The labels are cleared before filling so that an empty tag in the new file shows
            ' blank rather than the previous file's value.
            LabelTitle07.Text = ""
            LabelArtist07.Text = ""
            LabelAlbum07.Text = ""
            LabelGenre07.Text = ""
            LabelYear07.Text = ""
            LabelTrack07.Text = ""
            LabelBitRate07.Text = ""
            LabelSampleRate07.Text = ""
            LabelChannelMode07.Text = ""

            'put values into Labels
            If String.IsNullOrEmpty(g_Audio.Title) Then
                ' With no title tag, the name without extension is used, e.g. "Intro~c" for
                ' "Intro~c.wav". The other fields stay blank when their value is null or empty.
                ' g_Audio is not assigned in this method.
                LabelTitle07.Text = Path.GetFileNameWithoutExtension(filename)
            Else
                LabelTitle07.Text = g_Audio.Title
            End If
            If Not String.IsNullOrEmpty(g_Audio.Artist) Then
                LabelArtist07.Text = g_Audio.Artist
            End If
            If Not String.IsNullOrEmpty(g_Audio.Album) Then
                LabelAlbum07.Text = g_Audio.Album
            End If
            If Not String.IsNullOrEmpty(g_Audio.Genre) Then
                LabelGenre07.Text = g_Audio.Genre
            End If
            If Not String.IsNullOrEmpty(g_Audio.Year) Then
                LabelYear07.Text = g_Audio.Year
            End If
            If Not String.IsNullOrEmpty(g_Audio.Track) Then
                ' The track number gets a prefix, e.g. a value of "3" displays as "Track 3".
                LabelTrack07.Text = "Track " & g_Audio.Track
            End If
            If Not String.IsNullOrEmpty(g_Audio.BitRate) Then
                LabelBitRate07.Text = g_Audio.BitRate
            End If
            If Not String.IsNullOrEmpty(g_Audio.SampleRate) Then
                LabelSampleRate07.Text = g_Audio.SampleRate
            End If
            If Not String.IsNullOrEmpty(g_Audio.ChannelMode) Then
                LabelChannelMode07.Text = g_Audio.ChannelMode
            End If

            'fully reset
            g_MediaPlayer(7).Stop()
            g_MediaPlayer(7).Close()

            If File.Exists(filename) Then
                g_MediaPlayer(7).Open(filename)
                ' g_ChainTime(7) is the player's Duration minus an overlap chosen by length. A
                ' cold start, or a file no longer than g_ShortOverlap, keeps the full length.
                ' g_OverlapCutOver is multiplied by 1000 to compare with Duration. With
                ' g_ShortOverlap 500, g_LongOverlap 2000 and g_OverlapCutOver 30, a 20000 file
                ' gives 19500, a 60000 file gives 58000, and a 400 file gives 400.
                If ColdStart Or g_MediaPlayer(7).Duration <= g_ShortOverlap Then
                    g_ChainTime(7) = g_MediaPlayer(7).Duration
                ElseIf g_MediaPlayer(7).Duration <= g_OverlapCutOver * 1000 Then
                    g_ChainTime(7) = g_MediaPlayer(7).Duration - g_ShortOverlap
                Else
                    g_ChainTime(7) = g_MediaPlayer(7).Duration - g_LongOverlap
                End If
                g_Loaded(7) = True
                ' switch colors everytime a new sound file is loaded
                LabelTimeTotal07.Text = ""
                ' Text and images are cleared so that a Cold or VBR icon from the previous file
                ' doesn't carry over. Each icon is added again below only when it applies.
                LabelTimeTotal07.Image = Nothing
                LabelTimeElapsed07.Text = ""
                LabelTimeElapsed07.Image = Nothing
                LabelTimeRemaining07.Text = ""
                'varisound default to green
                LabelTimeTotal07.ForeColor = Color.LimeGreen
                LabelTimeElapsed07.ForeColor = Color.LimeGreen
                LabelTimeRemaining07.ForeColor = Color.LimeGreen
                ' Both sliders are reset to g_MaxVolume, and the player volume is then read back
                ' from them, so the slider and the player agree after each load.
                TrackBarVolumeLeft07.Value = g_MaxVolume
                TrackBarVolumeRight07.Value = g_MaxVolume
                g_MediaPlayer(7).VolumeLeft = TrackBarVolumeLeft07.Value
                g_MediaPlayer(7).VolumeRight = TrackBarVolumeRight07.Value
                ' The indicator is hidden on every load and shown again only when new art is
                ' obtained. The stored image and the picture box are replaced only when
                ' ReturnAlbumArtImage returns an image.
                PictureBoxAlbumArtIndicator07.Visible = False
                ' Total time is formatted from the opened player's Duration, with tenths when
                ' g_ShowTenths is set.
                LabelTimeTotal07.Text = FormatTime(g_MediaPlayer(7).Duration, g_ShowTenths)
                If ColdStart Then
                    LabelTimeTotal07.Image = My.Resources.Cold
                End If
                If g_Audio.IsVbr Then
                    LabelTimeElapsed07.Image = My.Resources.VBR
                End If
                If g_Audio.HasPicture Then
                    g_AlbumArtImage(7) = ReturnAlbumArtImage(filename)
                    If g_AlbumArtImage(7) IsNot Nothing Then
                        PictureBoxAlbumArtIndicator07.Visible = True
                        Try
                            PictureBoxAlbumArt07.Image = g_AlbumArtImage(7)
                        Catch ex As Exception
                            ' A failed assignment to the picture box hides the indicator again, so
                            ' it stays visible only when the art is actually displayed.
                            PictureBoxAlbumArtIndicator07.Visible = False
                        End Try
                    End If
                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Loads cart 8 with the same steps as LoadCart07, against index 8 and the controls ending in
    ''' 08. Any change to the loading rules has to be repeated in all three methods for the carts to
    ''' behave alike.
    ''' </summary>
    Private Sub LoadCart08(ByVal filename As String)
        g_SoundFile(8) = filename
        Dim ColdStart As Boolean = False

        ' For TimeCheck with g_AnnounceTime set, the cart shows the fixed title and is flagged
        ' loaded. No player, chain time or folder is touched.
        If filename = "TimeCheck" And g_AnnounceTime Then
            'don't allow if disabled
            Me.PanelCartLoaded08.Visible = True
            Me.LabelTitle08.Text = ""
            Me.LabelArtist08.Text = ""
            Me.LabelAlbum08.Text = ""
            Me.LabelGenre08.Text = ""
            Me.LabelYear08.Text = ""
            Me.LabelTrack08.Text = ""
            Me.LabelBitRate08.Text = ""
            Me.LabelSampleRate08.Text = ""
            Me.LabelChannelMode08.Text = ""

            Me.LabelTitle08.Text = "Time Check"
            g_Loaded(8) = True

        ElseIf filename = "TimeCheck" And Not g_AnnounceTime Then
            'don't allow if disabled
            ButtonEject08.PerformClick()
            ' When time announcements are off, the eject button's Click is raised. The warning
            ' appears only if g_WarnOnLoadDisabledChecks is set.
            If g_WarnOnLoadDisabledChecks Then
                MessageBox.Show("Cart 8 was ejected because Time Checks are disabled.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK)
            End If

        ElseIf filename = "TemperatureCheck" And g_AnnounceTemperature And g_WeatherGood Then
            'don't allow if disabled
            Me.PanelCartLoaded08.Visible = True
            Me.LabelTitle08.Text = ""
            Me.LabelArtist08.Text = ""
            Me.LabelAlbum08.Text = ""
            Me.LabelGenre08.Text = ""
            Me.LabelYear08.Text = ""
            Me.LabelTrack08.Text = ""
            Me.LabelBitRate08.Text = ""
            Me.LabelSampleRate08.Text = ""
            Me.LabelChannelMode08.Text = ""

            Me.LabelTitle08.Text = "Temperature Check"
            g_Loaded(8) = True

        ElseIf filename = "TemperatureCheck" And (Not g_AnnounceTemperature Or Not g_WeatherGood) Then
            'don't allow if disabled
            ButtonEject08.PerformClick()
            If g_WarnOnLoadDisabledChecks Then
                ' Reached when either g_AnnounceTemperature or g_WeatherGood is false.
                MessageBox.Show("Cart 8 was ejected because Temperature Checks are disabled or invalid.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK)
            End If

        Else

            'determine if cold start
            If Path.GetFileNameWithoutExtension(filename).EndsWith("~c") Then
                ' e.g. "Sweeper~c.mp3" is a cold start and "Sweeper.mp3" is not.
                ColdStart = True
            End If

            'only check this stuff regular ole files
            Dim typeCheck As String = CheckFile(filename)

            'wav file stuff
            If typeCheck = "WAV" Then
                ' The shared chunk reader is opened read-only and closed once the chunk flags have
                ' been read.
                g_Chunk.OpenFile(g_SoundFile(8), FileMode.Open, FileAccess.Read)
                If g_Chunk.AnalyzeFile Then
                    'verify chunks
                    If g_Chunk.BextExists Or g_Chunk.CartExists Or g_Chunk.ListExists Or g_Chunk.UmidExists Then
                        ButtonMetaData08.Image = My.Resources.Wave__Orange_
                        ButtonMetaData08.Enabled = True
                        ToolTip1.SetToolTip(ButtonMetaData08, "Click to display extended wave file information")
                    Else
                        ButtonMetaData08.Image = My.Resources.Wave__Orange_
                        ButtonMetaData08.Enabled = False
                        ToolTip1.SetToolTip(ButtonMetaData08, "Extended wave file information not available")
                    End If
                End If
                g_Chunk.CloseFile()

            ElseIf typeCheck = "WMA" Then
                'wma file stuff
                ButtonMetaData08.Image = My.Resources.WMA_x16
                ButtonMetaData08.Enabled = True
                ToolTip1.SetToolTip(ButtonMetaData08, "Click to display extended WMA file information")

            ElseIf typeCheck = "MP3" Then
                'mp3 file stuff
                If g_Genie.ID3V2Exists Then
                    ' The ID3v2 icon is shown either way; only the enabled state and tooltip
                    ' depend on ID3V2Exists.
                    ButtonMetaData08.Image = My.Resources.ID3v2_16
                    ButtonMetaData08.Enabled = True
                    ToolTip1.SetToolTip(ButtonMetaData08, "Click to display extended MP3 ID3v2 information")
                Else
                    ButtonMetaData08.Image = My.Resources.ID3v2_16
                    ButtonMetaData08.Enabled = False
                    ToolTip1.SetToolTip(ButtonMetaData08, "Extended MP3 ID3v2 information not available")
                End If

            Else
                'not an audio file type as described in audiogenie
                ButtonMetaData08.Image = Nothing
                ButtonMetaData08.Enabled = False
                ToolTip1.SetToolTip(ButtonMetaData08, "")
            End If

            g_LastFolder(8) = Path.GetDirectoryName(filename)

            'reset status Labels for cart
            PanelCartLoaded08.Visible = True
            LabelTitle08.Text = ""
            LabelArtist08.Text = ""
            LabelAlbum08.Text = ""
            LabelGenre08.Text = ""
            LabelYear08.Text = ""
            LabelTrack08.Text = ""
            LabelBitRate08.Text = ""
            LabelSampleRate08.Text = ""
            LabelChannelMode08.Text = ""

            'put values into Labels
            If String.IsNullOrEmpty(g_Audio.Title) Then
                ' Falls back to the bare file name when g_Audio has no title.
                LabelTitle08.Text = Path.GetFileNameWithoutExtension(filename)
            Else
                LabelTitle08.Text = g_Audio.Title
            End If
            If Not String.IsNullOrEmpty(g_Audio.Artist) Then
                LabelArtist08.Text = g_Audio.Artist
            End If
            If Not String.IsNullOrEmpty(g_Audio.Album) Then
                LabelAlbum08.Text = g_Audio.Album
            End If
            If Not String.IsNullOrEmpty(g_Audio.Genre) Then
                LabelGenre08.Text = g_Audio.Genre
            End If
            If Not String.IsNullOrEmpty(g_Audio.Year) Then
                LabelYear08.Text = g_Audio.Year
            End If
            If Not String.IsNullOrEmpty(g_Audio.Track) Then
                LabelTrack08.Text = "Track " & g_Audio.Track
            End If
            If Not String.IsNullOrEmpty(g_Audio.BitRate) Then
                LabelBitRate08.Text = g_Audio.BitRate
            End If
            If Not String.IsNullOrEmpty(g_Audio.SampleRate) Then
                LabelSampleRate08.Text = g_Audio.SampleRate
            End If
            If Not String.IsNullOrEmpty(g_Audio.ChannelMode) Then
                LabelChannelMode08.Text = g_Audio.ChannelMode
            End If

            'fully reset
            g_MediaPlayer(8).Stop()
            ' Close follows Stop so that cart 8's player no longer holds the old file when the new
            ' one is opened.
            g_MediaPlayer(8).Close()

            If File.Exists(filename) Then
                g_MediaPlayer(8).Open(filename)
                ' Same chain rule as cart 7. With g_ShortOverlap 500, g_LongOverlap 2000 and
                ' g_OverlapCutOver 30, a file of exactly 30000 takes the middle branch because the
                ' test is <= and gets 29500, while 30001 gets 28001.
                If ColdStart Or g_MediaPlayer(8).Duration <= g_ShortOverlap Then
                    g_ChainTime(8) = g_MediaPlayer(8).Duration
                ElseIf g_MediaPlayer(8).Duration <= g_OverlapCutOver * 1000 Then
                    g_ChainTime(8) = g_MediaPlayer(8).Duration - g_ShortOverlap
                Else
                    g_ChainTime(8) = g_MediaPlayer(8).Duration - g_LongOverlap
                End If
                ' Set only after the existing file has been opened.
                g_Loaded(8) = True
                ' switch colors everytime a new sound file is loaded
                LabelTimeTotal08.Text = ""
                LabelTimeTotal08.Image = Nothing
                LabelTimeElapsed08.Text = ""
                LabelTimeElapsed08.Image = Nothing
                LabelTimeRemaining08.Text = ""
                'varisound default to green
                LabelTimeTotal08.ForeColor = Color.LimeGreen
                LabelTimeElapsed08.ForeColor = Color.LimeGreen
                LabelTimeRemaining08.ForeColor = Color.LimeGreen
                ' The player volume is taken from the sliders after they are reset, so both start
                ' at g_MaxVolume.
                TrackBarVolumeLeft08.Value = g_MaxVolume
                TrackBarVolumeRight08.Value = g_MaxVolume
                g_MediaPlayer(8).VolumeLeft = TrackBarVolumeLeft08.Value
                g_MediaPlayer(8).VolumeRight = TrackBarVolumeRight08.Value
                PictureBoxAlbumArtIndicator08.Visible = False
                LabelTimeTotal08.Text = FormatTime(g_MediaPlayer(8).Duration, g_ShowTenths)
                If ColdStart Then
                    LabelTimeTotal08.Image = My.Resources.Cold
                End If
                If g_Audio.IsVbr Then
                    LabelTimeElapsed08.Image = My.Resources.VBR
                End If
                If g_Audio.HasPicture Then
                    ' ReturnAlbumArtImage is called only when g_Audio reports a picture. A Nothing
                    ' result leaves the indicator hidden.
                    g_AlbumArtImage(8) = ReturnAlbumArtImage(filename)
                    If g_AlbumArtImage(8) IsNot Nothing Then
                        PictureBoxAlbumArtIndicator08.Visible = True
                        Try
                            PictureBoxAlbumArt08.Image = g_AlbumArtImage(8)
                        Catch ex As Exception
                            PictureBoxAlbumArtIndicator08.Visible = False
                        End Try
                    End If
                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Loads cart 9. The body matches LoadCart07 and LoadCart08 line for line except for index 9,
    ''' the 09 controls and the cart number in the warning texts.
    ''' </summary>
    Private Sub LoadCart09(ByVal filename As String)
        g_SoundFile(9) = filename
        Dim ColdStart As Boolean = False

        ' Only the two exact placeholder names take the first four branches; every other argument
        ' goes to the file branch.
        If filename = "TimeCheck" And g_AnnounceTime Then
            'don't allow if disabled
            Me.PanelCartLoaded09.Visible = True
            Me.LabelTitle09.Text = ""
            Me.LabelArtist09.Text = ""
            Me.LabelAlbum09.Text = ""
            Me.LabelGenre09.Text = ""
            Me.LabelYear09.Text = ""
            Me.LabelTrack09.Text = ""
            Me.LabelBitRate09.Text = ""
            Me.LabelSampleRate09.Text = ""
            Me.LabelChannelMode09.Text = ""

            Me.LabelTitle09.Text = "Time Check"
            g_Loaded(9) = True

        ElseIf filename = "TimeCheck" And Not g_AnnounceTime Then
            'don't allow if disabled
            ButtonEject09.PerformClick()
            If g_WarnOnLoadDisabledChecks Then
                MessageBox.Show("Cart 9 was ejected because Time Checks are disabled.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK)
            End If

        ElseIf filename = "TemperatureCheck" And g_AnnounceTemperature And g_WeatherGood Then
            'don't allow if disabled
            Me.PanelCartLoaded09.Visible = True
            Me.LabelTitle09.Text = ""
            Me.LabelArtist09.Text = ""
            Me.LabelAlbum09.Text = ""
            Me.LabelGenre09.Text = ""
            Me.LabelYear09.Text = ""
            Me.LabelTrack09.Text = ""
            Me.LabelBitRate09.Text = ""
            Me.LabelSampleRate09.Text = ""
            Me.LabelChannelMode09.Text = ""

            Me.LabelTitle09.Text = "Temperature Check"
            g_Loaded(9) = True

        ElseIf filename = "TemperatureCheck" And (Not g_AnnounceTemperature Or Not g_WeatherGood) Then
            'don't allow if disabled
            ButtonEject09.PerformClick()
            ' For example, with weather data not good the cart is ejected even though temperature
            ' announcements are on.
            If g_WarnOnLoadDisabledChecks Then
                MessageBox.Show("Cart 9 was ejected because Temperature Checks are disabled or invalid.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK)
            End If

        Else

            'determine if cold start
            If Path.GetFileNameWithoutExtension(filename).EndsWith("~c") Then
                ' ColdStart later selects the full-length chain time and puts the Cold icon on the
                ' total-time label.
                ColdStart = True
            End If

            'only check this stuff regular ole files
            Dim typeCheck As String = CheckFile(filename)

            'wav file stuff
            If typeCheck = "WAV" Then
                ' The chunk reader opens the path stored at the top of the method, which is the
                ' same as filename.
                g_Chunk.OpenFile(g_SoundFile(9), FileMode.Open, FileAccess.Read)
                If g_Chunk.AnalyzeFile Then
                    'verify chunks
                    If g_Chunk.BextExists Or g_Chunk.CartExists Or g_Chunk.ListExists Or g_Chunk.UmidExists Then
                        ButtonMetaData09.Image = My.Resources.Wave__Orange_
                        ButtonMetaData09.Enabled = True
                        ToolTip1.SetToolTip(ButtonMetaData09, "Click to display extended wave file information")
                    Else
                        ButtonMetaData09.Image = My.Resources.Wave__Orange_
                        ButtonMetaData09.Enabled = False
                        ToolTip1.SetToolTip(ButtonMetaData09, "Extended wave file information not available")
                    End If
                End If
                g_Chunk.CloseFile()

            ElseIf typeCheck = "WMA" Then
                'wma file stuff
                ButtonMetaData09.Image = My.Resources.WMA_x16
                ButtonMetaData09.Enabled = True
                ToolTip1.SetToolTip(ButtonMetaData09, "Click to display extended WMA file information")

            ElseIf typeCheck = "MP3" Then
                'mp3 file stuff
                If g_Genie.ID3V2Exists Then
                    ButtonMetaData09.Image = My.Resources.ID3v2_16
                    ButtonMetaData09.Enabled = True
                    ToolTip1.SetToolTip(ButtonMetaData09, "Click to display extended MP3 ID3v2 information")
                Else
                    ButtonMetaData09.Image = My.Resources.ID3v2_16
                    ButtonMetaData09.Enabled = False
                    ToolTip1.SetToolTip(ButtonMetaData09, "Extended MP3 ID3v2 information not available")
                End If

            Else
                'not an audio file type as described in audiogenie
                ButtonMetaData09.Image = Nothing
                ButtonMetaData09.Enabled = False
                ToolTip1.SetToolTip(ButtonMetaData09, "")
            End If

            ' This is set before the check on whether the file exists, so the folder is recorded
            ' even for a missing file.
            g_LastFolder(9) = Path.GetDirectoryName(filename)

            'reset status Labels for cart
            PanelCartLoaded09.Visible = True
            LabelTitle09.Text = ""
            LabelArtist09.Text = ""
            LabelAlbum09.Text = ""
            LabelGenre09.Text = ""
            LabelYear09.Text = ""
            LabelTrack09.Text = ""
            LabelBitRate09.Text = ""
            LabelSampleRate09.Text = ""
            LabelChannelMode09.Text = ""

            'put values into Labels
            If String.IsNullOrEmpty(g_Audio.Title) Then
                ' Title falls back to the name without extension; the other labels stay blank
                ' unless g_Audio has a value.
                LabelTitle09.Text = Path.GetFileNameWithoutExtension(filename)
            Else
                LabelTitle09.Text = g_Audio.Title
            End If
            If Not String.IsNullOrEmpty(g_Audio.Artist) Then
                LabelArtist09.Text = g_Audio.Artist
            End If
            If Not String.IsNullOrEmpty(g_Audio.Album) Then
                LabelAlbum09.Text = g_Audio.Album
            End If
            If Not String.IsNullOrEmpty(g_Audio.Genre) Then
                LabelGenre09.Text = g_Audio.Genre
            End If
            If Not String.IsNullOrEmpty(g_Audio.Year) Then
                LabelYear09.Text = g_Audio.Year
            End If
            If Not String.IsNullOrEmpty(g_Audio.Track) Then
                LabelTrack09.Text = "Track " & g_Audio.Track
            End If
            If Not String.IsNullOrEmpty(g_Audio.BitRate) Then
                LabelBitRate09.Text = g_Audio.BitRate
            End If
            If Not String.IsNullOrEmpty(g_Audio.SampleRate) Then
                LabelSampleRate09.Text = g_Audio.SampleRate
            End If
            If Not String.IsNullOrEmpty(g_Audio.ChannelMode) Then
                LabelChannelMode09.Text = g_Audio.ChannelMode
            End If

            'fully reset
            g_MediaPlayer(9).Stop()
            ' Releases the previous file before the existence check below, so a missing path
            ' leaves cart 9 with no open file.
            g_MediaPlayer(9).Close()

            If File.Exists(filename) Then
                g_MediaPlayer(9).Open(filename)
                ' A cold start always takes the full Duration regardless of length, e.g. a 90000
                ' cold file gets 90000 rather than 90000 minus g_LongOverlap.
                If ColdStart Or g_MediaPlayer(9).Duration <= g_ShortOverlap Then
                    g_ChainTime(9) = g_MediaPlayer(9).Duration
                ElseIf g_MediaPlayer(9).Duration <= g_OverlapCutOver * 1000 Then
                    g_ChainTime(9) = g_MediaPlayer(9).Duration - g_ShortOverlap
                Else
                    g_ChainTime(9) = g_MediaPlayer(9).Duration - g_LongOverlap
                End If
                g_Loaded(9) = True
                ' switch colors everytime a new sound file is loaded
                LabelTimeTotal09.Text = ""
                LabelTimeTotal09.Image = Nothing
                LabelTimeElapsed09.Text = ""
                LabelTimeElapsed09.Image = Nothing
                LabelTimeRemaining09.Text = ""
                'varisound default to green
                LabelTimeTotal09.ForeColor = Color.LimeGreen
                LabelTimeElapsed09.ForeColor = Color.LimeGreen
                LabelTimeRemaining09.ForeColor = Color.LimeGreen
                ' Both channel sliders return to g_MaxVolume on every load, so any level set for
                ' the previous file is not kept.
                TrackBarVolumeLeft09.Value = g_MaxVolume
                TrackBarVolumeRight09.Value = g_MaxVolume
                g_MediaPlayer(9).VolumeLeft = TrackBarVolumeLeft09.Value
                g_MediaPlayer(9).VolumeRight = TrackBarVolumeRight09.Value
                PictureBoxAlbumArtIndicator09.Visible = False
                LabelTimeTotal09.Text = FormatTime(g_MediaPlayer(9).Duration, g_ShowTenths)
                If ColdStart Then
                    LabelTimeTotal09.Image = My.Resources.Cold
                End If
                ' The VBR icon goes on the elapsed-time label, apart from the Cold icon on the
                ' total label, so both can show at once.
                If g_Audio.IsVbr Then
                    LabelTimeElapsed09.Image = My.Resources.VBR
                End If
                If g_Audio.HasPicture Then
                    g_AlbumArtImage(9) = ReturnAlbumArtImage(filename)
                    If g_AlbumArtImage(9) IsNot Nothing Then
                        PictureBoxAlbumArtIndicator09.Visible = True
                        Try
                            ' If this assignment throws, the indicator is hidden again and the
                            ' exception goes no further.
                            PictureBoxAlbumArt09.Image = g_AlbumArtImage(9)
                        Catch ex As Exception
                            PictureBoxAlbumArtIndicator09.Visible = False
                        End Try
                    End If
                End If

            End If

        End If

    End Sub

End Class
