Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Drawing.Text
Imports AudioGenie
Imports Microsoft.Win32
Imports System.Drawing.Imaging


Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads cart 10 from a path or from one of the names "TimeCheck" and "TemperatureCheck". Those
    ''' two names are not files. They only fill the panel and mark the cart loaded. No player is
    ''' opened for them and no chain time is set.
    ''' </summary>
    Private Sub LoadCart10(ByVal filename As String)
        ' First make a copy that we can save.
        g_SoundFile(10) = filename      ' filename was created by ObtainFileName, it can be that TimeCheck (etc)

        ' Set only from the "~c" name suffix below. A cold-start cart chains at its full length with
        ' no overlap and shows the Cold badge.
        Dim ColdStart As Boolean = False

        ' g_SoundFile(10) is already set to the name before this check, so a time check is
        ' recorded even when the branch below ejects it.
        If filename = "TimeCheck" And g_AnnounceTime Then
            ' Expose controls.
            Me.PanelCartLoaded10.Visible = True
            Me.LabelTitle10.Text = ""
            Me.LabelArtist10.Text = ""
            Me.LabelAlbum10.Text = ""
            Me.LabelGenre10.Text = ""
            Me.LabelYear10.Text = ""
            Me.LabelTrack10.Text = ""
            Me.LabelBitRate10.Text = ""
            Me.LabelSampleRate10.Text = ""
            Me.LabelChannelMode10.Text = ""

            Me.LabelTitle10.Text = "Time Check"
            ' A spoken check counts as loaded without touching g_MediaPlayer(10) or
            ' g_ChainTime(10).
            g_Loaded(10) = True
        ElseIf filename = "TimeCheck" And g_AnnounceTime = False Then
            ' The eject runs before the optional warning, so the cart is already empty when the
            ' message appears. Exit Sub then skips all file handling.
            ButtonEject10.PerformClick()
            If g_WarnOnLoadDisabledChecks = True Then
                MessageBox.Show("Cart 10 was ejected because Time Checks are disabled.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK)
            End If
            ' Disabled.
            Exit Sub
        ElseIf filename = "TemperatureCheck" And g_AnnounceTemperature = True And g_WeatherGood = True Then
            ' Expose controls.
            Me.PanelCartLoaded10.Visible = True
            Me.LabelTitle10.Text = ""
            Me.LabelArtist10.Text = ""
            Me.LabelAlbum10.Text = ""
            Me.LabelGenre10.Text = ""
            Me.LabelYear10.Text = ""
            Me.LabelTrack10.Text = ""
            Me.LabelBitRate10.Text = ""
            Me.LabelSampleRate10.Text = ""
            Me.LabelChannelMode10.Text = ""

            Me.LabelTitle10.Text = "Temperature Check"
            g_Loaded(10) = True

            ' Exit if loading Temperature checks is disabled. Currently not an option (only disabled with switch below for disable time check disabled)
        ElseIf filename = "TemperatureCheck" And (g_AnnounceTemperature = False Or g_WeatherGood = False) Then
            'reset gui to unloaded state
            ButtonEject10.PerformClick()
            If g_WarnOnLoadDisabledChecks = True Then
                ' Also reached when weather data is not good while temperature announcing is on.
                ' The message covers both cases.
                MessageBox.Show("Cart 10 was ejected because Temperature Checks are disabled or invalid.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK)
            End If
            'force eject
            Exit Sub
        Else
            'Cold start determination
            If Path.GetFileNameWithoutExtension(filename).EndsWith("~c") Then ColdStart = True

            ' CheckFile decides which metadata button style applies. An extension other than WAV,
            ' WMA or MP3 leaves the button blank and disabled.
            Dim soundType = CheckFile(filename)

            If soundType = "WAV" Then
                ' The chunk reader opens the stored g_SoundFile(10), which equals filename at this
                ' point.
                g_Chunk.OpenFile(g_SoundFile(10), FileMode.Open, FileAccess.Read)
                ' If analysis fails, the button keeps whatever image, state and tooltip it had
                ' from the previous track.
                If g_Chunk.AnalyzeFile() Then
                    If g_Chunk.BextExists = True Or g_Chunk.CartExists = True Or g_Chunk.ListExists = True Or g_Chunk.UmidExists = True Then
                        ButtonMetaData10.Image = My.Resources.Resources.Wave__Orange_
                        ButtonMetaData10.Enabled = True
                        Me.ToolTip1.SetToolTip(Me.ButtonMetaData10, "Click to display extended wave file information")
                    Else
                        ButtonMetaData10.Image = My.Resources.Resources.Wave__Orange_
                        ButtonMetaData10.Enabled = False
                        Me.ToolTip1.SetToolTip(Me.ButtonMetaData10, "Extended wave file information not available")
                    End If
                End If
                ' Closed whether or not analysis succeeded, so the file is not left held open by
                ' the chunk reader.
                g_Chunk.CloseFile()
            ElseIf soundType = "WMA" Then
                ButtonMetaData10.Image = My.Resources.Resources.WMA_x16
                ButtonMetaData10.Enabled = True
                Me.ToolTip1.SetToolTip(Me.ButtonMetaData10, "Click to display extended WMA file information")
            ElseIf soundType = "MP3" Then
                ' g_Genie is not refreshed in this method. Its ID3v2 flag must already describe
                ' this file, or the button reflects the previous track.
                If g_Genie.ID3V2Exists = True Then
                    ButtonMetaData10.Image = My.Resources.Resources.ID3v2_16
                    ButtonMetaData10.Enabled = True
                    Me.ToolTip1.SetToolTip(Me.ButtonMetaData10, "Click to display extended MP3 ID3v2 information")
                Else
                    ButtonMetaData10.Image = My.Resources.Resources.ID3v2_16
                    ButtonMetaData10.Enabled = False
                    Me.ToolTip1.SetToolTip(Me.ButtonMetaData10, "Extended MP3 ID3v2 information not available")
                End If
            Else
                ' In case a track was just ejected or played out.
                ButtonMetaData10.Image = Nothing
                ButtonMetaData10.Enabled = False
                Me.ToolTip1.SetToolTip(Me.ButtonMetaData10, "")
            End If
            ' Remembers the folder of the last file loaded into this cart. Set before the
            ' existence check, so it is updated even when the file is missing.
            g_LastFolder(10) = Path.GetDirectoryName(filename)
            ' Expose controls.
            Me.PanelCartLoaded10.Visible = True
            ' Every label is cleared first, so a tag missing from this file does not leave the
            ' previous track's value showing.
            Me.LabelTitle10.Text = ""
            Me.LabelArtist10.Text = ""
            Me.LabelAlbum10.Text = ""
            Me.LabelGenre10.Text = ""
            Me.LabelYear10.Text = ""
            Me.LabelTrack10.Text = ""
            Me.LabelBitRate10.Text = ""
            Me.LabelSampleRate10.Text = ""
            Me.LabelChannelMode10.Text = ""

            ' If no title metadata then show title slug.
            If String.IsNullOrEmpty(g_Audio.Title) = True Then
                ' g_Audio is also not reloaded here. Its fields must already hold this file's
                ' tags. An empty title falls back to the file name without extension.
                Me.LabelTitle10.Text = Path.GetFileNameWithoutExtension(filename)
            Else
                Me.LabelTitle10.Text = g_Audio.Title
            End If

            If String.IsNullOrEmpty(g_Audio.Artist) = False Then
                Me.LabelArtist10.Text = g_Audio.Artist
            End If

            If String.IsNullOrEmpty(g_Audio.Album) = False Then
                Me.LabelAlbum10.Text = g_Audio.Album
            End If

            If String.IsNullOrEmpty(g_Audio.Genre) = False Then
                Me.LabelGenre10.Text = g_Audio.Genre
            End If

            If String.IsNullOrEmpty(g_Audio.Year) = False Then
                Me.LabelYear10.Text = g_Audio.Year
            End If

            If String.IsNullOrEmpty(g_Audio.Track) = False Then
                Me.LabelTrack10.Text = "Track " & g_Audio.Track
            End If

            If String.IsNullOrEmpty(g_Audio.BitRate) = False Then
                Me.LabelBitRate10.Text = g_Audio.BitRate
            End If

            If String.IsNullOrEmpty(g_Audio.SampleRate) = False Then
                Me.LabelSampleRate10.Text = g_Audio.SampleRate
            End If

            If String.IsNullOrEmpty(g_Audio.ChannelMode) = False Then
                Me.LabelChannelMode10.Text = g_Audio.ChannelMode
            End If

            ' The old track is stopped and closed before the existence check. A missing file
            ' therefore still empties the player, but g_Loaded(10) is not set and the timing
            ' labels are not reset.
            g_MediaPlayer(10).Stop()
            g_MediaPlayer(10).Close()
            If File.Exists(filename) Then
                ' Duration is read only after Open. Chain time is when the next cart should start.
                ' It is full length for cold-start carts and for tracks no longer than the short
                ' overlap, since subtracting would give zero or less. Otherwise it is the track
                ' length minus the short overlap up to the cutover, or minus the long overlap
                ' beyond it. g_OverlapCutOver is scaled by 1000 before the compare, so it is held
                ' in units a thousand times those of Duration. For example, with short 500, long
                ' 2000 and cutover 30: a 20000 track chains at 19500, and a 60000 track chains at
                ' 58000.
                g_MediaPlayer(10).Open(filename)
                ' Save value to the array that will be used during playout/fade out portion of Song.
                If (ColdStart Or g_MediaPlayer(10).Duration <= g_ShortOverlap) Then
                    g_ChainTime(10) = g_MediaPlayer(10).Duration
                ElseIf g_MediaPlayer(10).Duration <= g_OverlapCutOver * 1000 Then
                    g_ChainTime(10) = g_MediaPlayer(10).Duration - g_ShortOverlap
                Else
                    g_ChainTime(10) = g_MediaPlayer(10).Duration - g_LongOverlap
                End If
                ' Set only after a successful Open and chain time calculation.
                g_Loaded(10) = True

                Me.LabelTimeTotal10.Text = ""
                Me.LabelTimeTotal10.Image = Nothing
                Me.LabelTimeElapsed10.Text = ""
                Me.LabelTimeElapsed10.Image = Nothing
                Me.LabelTimeRemaining10.Text = ""
                Me.LabelTimeTotal10.ForeColor = Color.LimeGreen
                Me.LabelTimeElapsed10.ForeColor = Color.LimeGreen
                Me.LabelTimeRemaining10.ForeColor = Color.LimeGreen

                ' The track bar is set first and its value copied to the player, so the slider and
                ' the output level start equal at full scale for every new load.
                Me.TrackBarVolumeLeft10.Value = g_MaxVolume ' 100% value should be one thousand
                Me.TrackBarVolumeRight10.Value = g_MaxVolume ' 100% value should be one thousand
                g_MediaPlayer(10).VolumeLeft = TrackBarVolumeLeft10.Value
                g_MediaPlayer(10).VolumeRight = TrackBarVolumeRight10.Value

                ' Hidden before the art lookup, so the indicator from the previous track never
                ' carries over when this file has no picture.
                Me.PictureBoxAlbumArtIndicator10.Visible = False

                ' The total time is shown in tenths only when g_ShowTenths is set.
                Me.LabelTimeTotal10.Text = FormatTime(g_MediaPlayer(10).Duration, g_ShowTenths)

                If (ColdStart) Then
                    Me.LabelTimeTotal10.Image = My.Resources.Resources.Cold
                End If

                If g_Audio.IsVbr Then
                    Me.LabelTimeElapsed10.Image = My.Resources.Resources.VBR
                End If

                ' Load the Album art file if it exists.
                ' Update the jpg file if it is needed (rename, and scale).
                If g_Audio.HasPicture Then
                    ' The art indicator is shown only when an image came back. A failed assignment
                    ' hides it again instead of raising.
                    g_AlbumArtImage(10) = ReturnAlbumArtImage(filename)
                    If Not g_AlbumArtImage(10) Is Nothing Then
                        Me.PictureBoxAlbumArtIndicator10.Visible = True
                        Try
                            Me.PictureBoxAlbumArt10.Image = g_AlbumArtImage(10)
                        Catch ex As Exception
                            ' Took out because it appears in event viewer that program crashed and cannot send error report.
                            Me.PictureBoxAlbumArtIndicator10.Visible = False
                        End Try
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same steps as LoadCart10, applied to cart 11's controls and to index 11 of the shared
    ''' arrays. The chain time rule is identical: full length for a cold start or no longer than the
    ''' short overlap, otherwise length minus the short or long overlap.
    ''' </summary>
    Private Sub LoadCart11(ByVal filename As String)
        ' First make a copy that we can save.
        g_SoundFile(11) = filename

        Dim ColdStart As Boolean = False

        If filename = "TimeCheck" And g_AnnounceTime Then
            ' Expose controls.
            Me.PanelCartLoaded11.Visible = True
            Me.LabelTitle11.Text = ""
            Me.LabelArtist11.Text = ""
            Me.LabelAlbum11.Text = ""
            Me.LabelGenre11.Text = ""
            Me.LabelYear11.Text = ""
            Me.LabelTrack11.Text = ""
            Me.LabelBitRate11.Text = ""
            Me.LabelSampleRate11.Text = ""
            Me.LabelChannelMode11.Text = ""

            Me.LabelTitle11.Text = "Time Check"
            g_Loaded(11) = True
        ElseIf filename = "TimeCheck" And g_AnnounceTime = False Then
            ' Ejected first, then the optional warning, then exit before any file handling.
            ButtonEject11.PerformClick()
            If g_WarnOnLoadDisabledChecks = True Then
                MessageBox.Show("Cart 11 was ejected because Time Checks are disabled.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK)
            End If
            ' Disabled.
            Exit Sub
        ElseIf filename = "TemperatureCheck" And g_AnnounceTemperature = True And g_WeatherGood = True Then
            ' Expose controls.
            Me.PanelCartLoaded11.Visible = True
            Me.LabelTitle11.Text = ""
            Me.LabelArtist11.Text = ""
            Me.LabelAlbum11.Text = ""
            Me.LabelGenre11.Text = ""
            Me.LabelYear11.Text = ""
            Me.LabelTrack11.Text = ""
            Me.LabelBitRate11.Text = ""
            Me.LabelSampleRate11.Text = ""
            Me.LabelChannelMode11.Text = ""

            Me.LabelTitle11.Text = "Temperature Check"
            g_Loaded(11) = True
            ' Exit if loading Temperature checks is disabled. Currently not an option (only disabled with switch below for disable time check disabled)
        ElseIf filename = "TemperatureCheck" And (g_AnnounceTemperature = False Or g_WeatherGood = False) Then
            'reset gui to unloaded state
            ButtonEject11.PerformClick()
            If g_WarnOnLoadDisabledChecks = True Then
                MessageBox.Show("Cart 11 was ejected because Temperature Checks are disabled or invalid.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK)
            End If

            'force eject
            Exit Sub
        Else
            'Cold start determination
            If Path.GetFileNameWithoutExtension(filename).EndsWith("~c") Then ColdStart = True

            ' An extension other than WAV, WMA or MP3 blanks and disables the metadata button.
            Dim soundType = CheckFile(filename)

            If soundType = "WAV" Then
                g_Chunk.OpenFile(g_SoundFile(11), FileMode.Open, FileAccess.Read)
                If g_Chunk.AnalyzeFile() Then
                    If g_Chunk.BextExists = True Or g_Chunk.CartExists = True Or g_Chunk.ListExists = True Or g_Chunk.UmidExists = True Then
                        ButtonMetaData11.Image = My.Resources.Resources.Wave__Orange_
                        ButtonMetaData11.Enabled = True
                        Me.ToolTip1.SetToolTip(Me.ButtonMetaData11, "Click to display extended wave file information")
                    Else
                        ButtonMetaData11.Image = My.Resources.Resources.Wave__Orange_
                        ButtonMetaData11.Enabled = False
                        Me.ToolTip1.SetToolTip(Me.ButtonMetaData11, "Extended wave file information not available")
                    End If
                End If
                ' Closed even when analysis fails. A failed analysis leaves the button as it was.
                g_Chunk.CloseFile()
            ElseIf soundType = "WMA" Then
                ButtonMetaData11.Image = My.Resources.Resources.WMA_x16
                ButtonMetaData11.Enabled = True
                Me.ToolTip1.SetToolTip(Me.ButtonMetaData11, "Click to display extended WMA file information")
            ElseIf soundType = "MP3" Then
                If g_Genie.ID3V2Exists = True Then
                    ButtonMetaData11.Image = My.Resources.Resources.ID3v2_16
                    ButtonMetaData11.Enabled = True
                    Me.ToolTip1.SetToolTip(Me.ButtonMetaData11, "Click to display extended MP3 ID3v2 information")
                Else
                    ButtonMetaData11.Image = My.Resources.Resources.ID3v2_16
                    ButtonMetaData11.Enabled = False
                    Me.ToolTip1.SetToolTip(Me.ButtonMetaData11, "Extended MP3 ID3v2 information not available")
                End If
            Else
                ' In case a track was just ejected or played out.
                ButtonMetaData11.Image = Nothing
                ButtonMetaData11.Enabled = False
                Me.ToolTip1.SetToolTip(Me.ButtonMetaData11, "")
            End If
            g_LastFolder(11) = Path.GetDirectoryName(filename)
            ' Expose controls.
            Me.PanelCartLoaded11.Visible = True
            ' Cleared before filling, so missing tags in this file show blank.
            Me.LabelTitle11.Text = ""
            Me.LabelArtist11.Text = ""
            Me.LabelAlbum11.Text = ""
            Me.LabelGenre11.Text = ""
            Me.LabelYear11.Text = ""
            Me.LabelTrack11.Text = ""
            Me.LabelBitRate11.Text = ""
            Me.LabelSampleRate11.Text = ""
            Me.LabelChannelMode11.Text = ""

            ' If no title metadata then show title slug.
            If String.IsNullOrEmpty(g_Audio.Title) = True Then
                Me.LabelTitle11.Text = Path.GetFileNameWithoutExtension(filename)
            Else
                Me.LabelTitle11.Text = g_Audio.Title
            End If

            If String.IsNullOrEmpty(g_Audio.Artist) = False Then
                Me.LabelArtist11.Text = g_Audio.Artist
            End If

            If String.IsNullOrEmpty(g_Audio.Album) = False Then
                Me.LabelAlbum11.Text = g_Audio.Album
            End If

            If String.IsNullOrEmpty(g_Audio.Genre) = False Then
                Me.LabelGenre11.Text = g_Audio.Genre
            End If

            If String.IsNullOrEmpty(g_Audio.Year) = False Then
                Me.LabelYear11.Text = g_Audio.Year
            End If

            If String.IsNullOrEmpty(g_Audio.Track) = False Then
                Me.LabelTrack11.Text = "Track " & g_Audio.Track
            End If

            If String.IsNullOrEmpty(g_Audio.BitRate) = False Then
                Me.LabelBitRate11.Text = g_Audio.BitRate
            End If

            If String.IsNullOrEmpty(g_Audio.SampleRate) = False Then
                Me.LabelSampleRate11.Text = g_Audio.SampleRate
            End If

            If String.IsNullOrEmpty(g_Audio.ChannelMode) = False Then
                Me.LabelChannelMode11.Text = g_Audio.ChannelMode
            End If

            ' The player is emptied even if the new file does not exist. In that case g_Loaded(11)
            ' stays unchanged.
            g_MediaPlayer(11).Stop()
            g_MediaPlayer(11).Close()
            If File.Exists(filename) Then
                g_MediaPlayer(11).Open(filename)
                ' Save value to the array that will be used during playout/fade out portion of Song.
                ' Appears to be leaving first transition unintentionally. Must be that amount (for byte files).
                If (ColdStart Or g_MediaPlayer(11).Duration <= g_ShortOverlap) Then
                    ' No overlap for a cold-start cart or a track no longer than g_ShortOverlap, so
                    ' the chain time is never cut to zero or below here.
                    g_ChainTime(11) = g_MediaPlayer(11).Duration
                ElseIf g_MediaPlayer(11).Duration <= g_OverlapCutOver * 1000 Then
                    g_ChainTime(11) = g_MediaPlayer(11).Duration - g_ShortOverlap
                Else
                    g_ChainTime(11) = g_MediaPlayer(11).Duration - g_LongOverlap
                End If
                g_Loaded(11) = True

                Me.LabelTimeTotal11.Text = ""
                Me.LabelTimeTotal11.Image = Nothing
                Me.LabelTimeElapsed11.Text = ""
                Me.LabelTimeElapsed11.Image = Nothing
                Me.LabelTimeRemaining11.Text = ""
                Me.LabelTimeTotal11.ForeColor = Color.LimeGreen
                Me.LabelTimeElapsed11.ForeColor = Color.LimeGreen
                Me.LabelTimeRemaining11.ForeColor = Color.LimeGreen

                ' The player volume is copied from the bar, so both start at full scale.
                Me.TrackBarVolumeLeft11.Value = g_MaxVolume ' 100% value should be one thousand
                Me.TrackBarVolumeRight11.Value = g_MaxVolume ' 100% value should be one thousand
                g_MediaPlayer(11).VolumeLeft = TrackBarVolumeLeft11.Value
                g_MediaPlayer(11).VolumeRight = TrackBarVolumeRight11.Value

                ' Hidden up front, so a track without art shows no indicator from the previous
                ' load.
                Me.PictureBoxAlbumArtIndicator11.Visible = False

                Me.LabelTimeTotal11.Text = FormatTime(g_MediaPlayer(11).Duration, g_ShowTenths)

                If ColdStart Then
                    Me.LabelTimeTotal11.Image = My.Resources.Resources.Cold
                End If

                If g_Audio.IsVbr Then
                    Me.LabelTimeElapsed11.Image = My.Resources.Resources.VBR
                End If

                ' Load the Album art file if it exists.
                ' Update the jpg file if it is needed (rename, and scale).
                If g_Audio.HasPicture Then
                    g_AlbumArtImage(11) = ReturnAlbumArtImage(filename)

                    If Not g_AlbumArtImage(11) Is Nothing Then
                        Me.PictureBoxAlbumArtIndicator11.Visible = True
                        Try
                            Me.PictureBoxAlbumArt11.Image = g_AlbumArtImage(11)
                        Catch ex As Exception
                            ' Cannot find this bug to fix it, so I just nullify it.
                            Me.PictureBoxAlbumArtIndicator11.Visible = False
                        End Try
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same steps as LoadCart10, applied to cart 12's controls and to index 12 of the shared
    ''' arrays.
    ''' </summary>
    Private Sub LoadCart12(ByVal filename As String)
        ' First make a copy that we can save.
        g_SoundFile(12) = filename

        Dim ColdStart As Boolean = False

        If filename = "TimeCheck" And g_AnnounceTime Then
            ' Expose controls.
            Me.PanelCartLoaded12.Visible = True
            Me.LabelTitle12.Text = ""
            Me.LabelArtist12.Text = ""
            Me.LabelAlbum12.Text = ""
            Me.LabelGenre12.Text = ""
            Me.LabelYear12.Text = ""
            Me.LabelTrack12.Text = ""
            Me.LabelBitRate12.Text = ""
            Me.LabelSampleRate12.Text = ""
            Me.LabelChannelMode12.Text = ""

            Me.LabelTitle12.Text = "Time Check"
            g_Loaded(12) = True
        ElseIf filename = "TimeCheck" And g_AnnounceTime = False Then
            ' Ejected first, then the optional warning, then exit before any file handling.
            ButtonEject12.PerformClick()
            If g_WarnOnLoadDisabledChecks = True Then
                MessageBox.Show("Cart 12 was ejected because Time Checks are disabled.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK)
            End If
            ' Disabled.
            Exit Sub
        ElseIf filename = "TemperatureCheck" And g_AnnounceTemperature = True And g_WeatherGood = True Then
            ' Expose controls.
            Me.PanelCartLoaded12.Visible = True
            Me.LabelTitle12.Text = ""
            Me.LabelArtist12.Text = ""
            Me.LabelAlbum12.Text = ""
            Me.LabelGenre12.Text = ""
            Me.LabelYear12.Text = ""
            Me.LabelTrack12.Text = ""
            Me.LabelBitRate12.Text = ""
            Me.LabelSampleRate12.Text = ""
            Me.LabelChannelMode12.Text = ""

            Me.LabelTitle12.Text = "Temperature Check"
            g_Loaded(12) = True
            ' Exit if loading Temperature checks is disabled. Currently not an option (only disabled with switch below for disable time check disabled)
        ElseIf filename = "TemperatureCheck" And (g_AnnounceTemperature = False Or g_WeatherGood = False) Then
            'reset gui to unloaded state
            ButtonEject12.PerformClick()
            If g_WarnOnLoadDisabledChecks = True Then
                MessageBox.Show("Cart 12 was ejected because Temperature Checks are disabled or invalid.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK)
            End If
            'force eject
            Exit Sub
        Else
            'Cold start determination
            If Path.GetFileNameWithoutExtension(filename).EndsWith("~c") Then ColdStart = True

            Dim soundType = CheckFile(filename)

            If soundType = "WAV" Then
                ' Reads g_SoundFile(12), which equals filename here.
                g_Chunk.OpenFile(g_SoundFile(12), FileMode.Open, FileAccess.Read)
                If g_Chunk.AnalyzeFile() Then
                    If g_Chunk.BextExists = True Or g_Chunk.CartExists = True Or g_Chunk.ListExists = True Or g_Chunk.UmidExists = True Then
                        ButtonMetaData12.Image = My.Resources.Resources.Wave__Orange_
                        ButtonMetaData12.Enabled = True
                        Me.ToolTip1.SetToolTip(Me.ButtonMetaData12, "Click to display extended wave file information")
                    Else
                        ButtonMetaData12.Image = My.Resources.Resources.Wave__Orange_
                        ButtonMetaData12.Enabled = False
                        Me.ToolTip1.SetToolTip(Me.ButtonMetaData12, "Extended wave file information not available")
                    End If
                End If
                ' Closed whether or not analysis succeeded.
                g_Chunk.CloseFile()
            ElseIf soundType = "WMA" Then
                ButtonMetaData12.Image = My.Resources.Resources.WMA_x16
                ButtonMetaData12.Enabled = True
                Me.ToolTip1.SetToolTip(Me.ButtonMetaData12, "Click to display extended WMA file information")
            ElseIf soundType = "MP3" Then
                If g_Genie.ID3V2Exists = True Then
                    ButtonMetaData12.Image = My.Resources.Resources.ID3v2_16
                    ButtonMetaData12.Enabled = True
                    Me.ToolTip1.SetToolTip(Me.ButtonMetaData12, "Click to display extended MP3 ID3v2 information")
                Else
                    ButtonMetaData12.Image = My.Resources.Resources.ID3v2_16
                    ButtonMetaData12.Enabled = False
                    Me.ToolTip1.SetToolTip(Me.ButtonMetaData12, "Extended MP3 ID3v2 information not available")
                End If
            Else
                ' In case a track was just ejected or played out.
                ButtonMetaData12.Image = Nothing
                ButtonMetaData12.Enabled = False
                Me.ToolTip1.SetToolTip(Me.ButtonMetaData12, "")
            End If
            g_LastFolder(12) = Path.GetDirectoryName(filename)
            ' Expose controls.
            Me.PanelCartLoaded12.Visible = True
            ' Cleared before filling, so missing tags in this file show blank.
            Me.LabelTitle12.Text = ""
            Me.LabelArtist12.Text = ""
            Me.LabelAlbum12.Text = ""
            Me.LabelGenre12.Text = ""
            Me.LabelYear12.Text = ""
            Me.LabelTrack12.Text = ""
            Me.LabelBitRate12.Text = ""
            Me.LabelSampleRate12.Text = ""
            Me.LabelChannelMode12.Text = ""

            ' If no title metadata then show title slug.
            If String.IsNullOrEmpty(g_Audio.Title) = True Then
                Me.LabelTitle12.Text = Path.GetFileNameWithoutExtension(filename)
            Else
                Me.LabelTitle12.Text = g_Audio.Title
            End If

            If String.IsNullOrEmpty(g_Audio.Artist) = False Then
                Me.LabelArtist12.Text = g_Audio.Artist
            End If

            If String.IsNullOrEmpty(g_Audio.Album) = False Then
                Me.LabelAlbum12.Text = g_Audio.Album
            End If

            If String.IsNullOrEmpty(g_Audio.Genre) = False Then
                Me.LabelGenre12.Text = g_Audio.Genre
            End If

            If String.IsNullOrEmpty(g_Audio.Year) = False Then
                Me.LabelYear12.Text = g_Audio.Year
            End If

            If String.IsNullOrEmpty(g_Audio.Track) = False Then
                Me.LabelTrack12.Text = "Track " & g_Audio.Track
            End If

            If String.IsNullOrEmpty(g_Audio.BitRate) = False Then
                Me.LabelBitRate12.Text = g_Audio.BitRate
            End If

            If String.IsNullOrEmpty(g_Audio.SampleRate) = False Then
                Me.LabelSampleRate12.Text = g_Audio.SampleRate
            End If

            If String.IsNullOrEmpty(g_Audio.ChannelMode) = False Then
                Me.LabelChannelMode12.Text = g_Audio.ChannelMode
            End If

            ' The player is emptied before the existence check. A missing file leaves g_Loaded(12)
            ' unchanged and the timing labels as they were.
            g_MediaPlayer(12).Stop()
            g_MediaPlayer(12).Close()
            If File.Exists(filename) Then
                g_MediaPlayer(12).Open(filename)
                ' Save value to the array that will be used during playout/fade out portion of Song.
                ' Appears to be leaving first transition unintentionally. Must be that amount (for byte files).
                If (ColdStart Or g_MediaPlayer(12).Duration <= g_ShortOverlap) Then
                    ' Full length for cold-start carts and very short tracks. The cutover value is
                    ' compared after scaling by 1000.
                    g_ChainTime(12) = g_MediaPlayer(12).Duration
                ElseIf g_MediaPlayer(12).Duration <= g_OverlapCutOver * 1000 Then
                    g_ChainTime(12) = g_MediaPlayer(12).Duration - g_ShortOverlap
                Else
                    g_ChainTime(12) = g_MediaPlayer(12).Duration - g_LongOverlap
                End If
                g_Loaded(12) = True

                Me.LabelTimeTotal12.Text = ""
                Me.LabelTimeTotal12.Image = Nothing
                Me.LabelTimeElapsed12.Text = ""
                Me.LabelTimeElapsed12.Image = Nothing
                Me.LabelTimeRemaining12.Text = ""
                Me.LabelTimeTotal12.ForeColor = Color.LimeGreen
                Me.LabelTimeElapsed12.ForeColor = Color.LimeGreen
                Me.LabelTimeRemaining12.ForeColor = Color.LimeGreen

                ' The bar and the player volume both start at full scale for each new load.
                Me.TrackBarVolumeLeft12.Value = g_MaxVolume ' 100% value should be one thousand
                Me.TrackBarVolumeRight12.Value = g_MaxVolume ' 100% value should be one thousand
                g_MediaPlayer(12).VolumeLeft = TrackBarVolumeLeft12.Value
                g_MediaPlayer(12).VolumeRight = TrackBarVolumeRight12.Value

                ' Hidden before the lookup, so stale art indicators do not carry over.
                Me.PictureBoxAlbumArtIndicator12.Visible = False

                Me.LabelTimeTotal12.Text = FormatTime(g_MediaPlayer(12).Duration, g_ShowTenths)

                If ColdStart Then
                    Me.LabelTimeTotal12.Image = My.Resources.Resources.Cold
                End If

                If g_Audio.IsVbr Then
                    Me.LabelTimeElapsed12.Image = My.Resources.Resources.VBR
                End If

                ' Load the Album art file if it exists.
                ' Update the jpg file if it is needed (rename, and scale).
                If g_Audio.HasPicture Then
                    g_AlbumArtImage(12) = ReturnAlbumArtImage(filename)

                    If Not g_AlbumArtImage(12) Is Nothing Then
                        Me.PictureBoxAlbumArtIndicator12.Visible = True
                        Try
                            Me.PictureBoxAlbumArt12.Image = g_AlbumArtImage(12)
                        Catch ex As Exception
                            ' Cannot find this bug to fix it, so I just nullify it.
                            Me.PictureBoxAlbumArtIndicator12.Visible = False
                        End Try
                    End If
                End If
            End If
        End If
    End Sub

End Class
