' Loads a sound file or a special check into one of three cart slots and updates that slot's
' panel. LoadCart01, LoadCart02 and LoadCart03 run the same steps, each on its own controls and on
' index 1, 2 or 3 of the shared per-cart arrays (g_SoundFile, g_Loaded, g_LastFolder,
' g_MediaPlayer, g_ChainTime, g_AlbumArtImage). A name of "TimeCheck" or "TemperatureCheck" is a
' placeholder: it shows a titled panel, or ejects the cart through its eject button when that
' announcement is off. Any other name is classed by CheckFile, which sets the metadata button, and
' the tag fields of the shared g_Audio fill the labels. The cart's player is then stopped, closed
' and reopened on the file if it exists, and the chain time, time labels, volume and album art are
' set from it.
Imports AudioGenieWrapper

Imports System.IO
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports System.Media
Imports System.Security.Permissions

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    '******************************************************************************
#Region "Autoload Sound Files"
    '******************************************************************************

    Private Sub LoadCart01(ByVal filename As String)

        'Handles the display changes due to the loading of cart

        'set file name and clear other string items
        g_SoundFile(1) = filename

        ' ColdStart can only become True in the file branch below, and it later decides both the
        ' chain time and the Cold icon.
        Dim ColdStart As Boolean = False

        ' The name is compared as an exact string, so "TimeCheck" is a placeholder and not a path.
        ' A time check is loaded only while g_AnnounceTime is set.
        If filename = "TimeCheck" And g_AnnounceTime Then

            ' For a placeholder the nine info labels are blanked so nothing from the previous file
            ' remains, and only the title is filled. The player, chain time and time labels are
            ' not touched in this branch.
            PanelCartLoaded01.Visible = True
            LabelTitle01.Text = ""
            LabelArtist01.Text = ""
            LabelAlbum01.Text = ""
            LabelGenre01.Text = ""
            LabelYear01.Text = ""
            LabelTrack01.Text = ""
            LabelBitRate01.Text = ""
            LabelSampleRate01.Text = ""
            LabelChannelMode01.Text = ""

            LabelTitle01.Text = "Time Check"
            ' The slot is marked loaded even though no media was opened for it.
            g_Loaded(1) = True

        ElseIf filename = "TimeCheck" And g_AnnounceTime = False Then

            ' When time checks are off, the cart is emptied by raising the eject button's Click,
            ' so that handler runs as if the user had pressed it. g_SoundFile(1) already holds the
            ' placeholder name at this point.
            ButtonEject01.PerformClick()
            If g_WarnOnLoadDisabledChecks = True Then
                ' The warning appears only when g_WarnOnLoadDisabledChecks is set; otherwise the
                ' eject is silent.
                MessageBox.Show("Cart 1 was ejected because Time Checks are disabled.", _DisplayProductTitle, MessageBoxButtons.OK)
            End If

        ElseIf filename = "TemperatureCheck" And g_AnnounceTemperature And g_WeatherGood Then

            ' A temperature check needs both the announce setting and g_WeatherGood. It gets the
            ' same label clearing as the time check.
            PanelCartLoaded01.Visible = True
            LabelTitle01.Text = ""
            LabelArtist01.Text = ""
            LabelAlbum01.Text = ""
            LabelGenre01.Text = ""
            LabelYear01.Text = ""
            LabelTrack01.Text = ""
            LabelBitRate01.Text = ""
            LabelSampleRate01.Text = ""
            LabelChannelMode01.Text = ""
            LabelTitle01.Text = "Temperature Check"
            g_Loaded(1) = True

        ElseIf filename = "TemperatureCheck" And (g_AnnounceTemperature = False Or g_WeatherGood = False) Then

            ' Either flag being False leads here, so a bad weather state ejects the cart even when
            ' temperature announcements are turned on.
            ButtonEject01.PerformClick()
            If g_WarnOnLoadDisabledChecks = True Then
                MessageBox.Show("Cart 1 was ejected because Temperature Checks are disabled or invalid.", _DisplayProductTitle, MessageBoxButtons.OK)
            End If

        Else

            'Cold start determination
            If Path.GetFileNameWithoutExtension(filename).EndsWith("~c") Then
                ' For example, "Intro~c.mp3" gives "Intro~c", which ends with "~c", so it is a
                ' cold start. "Intro~c2.mp3" gives "Intro~c2" and is not.
                ColdStart = True
            End If

            ' CheckFile's result picks the metadata button style below. Only "WAV", "WMA" and
            ' "MP3" get an icon; any other value clears the button.
            Dim ret As String = CheckFile(filename)

            If ret = "WAV" Then
                ' g_Chunk is opened on g_SoundFile(1), which equals filename because it was set at
                ' the top of the method.
                g_Chunk.OpenFile(g_SoundFile(1), FileMode.Open, FileAccess.Read)
                If g_Chunk.AnalyzeFile() Then
                    ' Any one of the four chunk kinds enables the button. If AnalyzeFile returns
                    ' False, neither branch runs and the button keeps its image, state and tooltip
                    ' from the cart's previous load.
                    If g_Chunk.BextExists = True Or g_Chunk.CartExists = True Or g_Chunk.ListExists = True Or g_Chunk.UmidExists = True Then
                        ButtonMetaData01.Image = My.Resources.Wave__Orange_
                        ButtonMetaData01.Enabled = True
                        ToolTip1.SetToolTip(ButtonMetaData01, "Click to display extended wave file information")
                    Else
                        ButtonMetaData01.Image = My.Resources.Wave__Orange_
                        ButtonMetaData01.Enabled = False
                        ToolTip1.SetToolTip(ButtonMetaData01, "Extended wave file information not available")
                    End If
                End If
                ' The file is closed whether or not analysis succeeded, which frees the shared
                ' g_Chunk for the next cart.
                g_Chunk.CloseFile()
            ElseIf ret = "WMA" Then
                ' WMA files enable the button without inspecting their contents.
                ButtonMetaData01.Image = My.Resources.WMA_x16
                ButtonMetaData01.Enabled = True
                ToolTip1.SetToolTip(ButtonMetaData01, "Click to display extended WMA file information")
            ElseIf ret = "MP3" Then
                ' ID3V2Exists is called without a file name, so its answer depends on what g_Genie
                ' holds at this moment. The icon is the same in both cases; only Enabled and the
                ' tooltip differ.
                If g_Genie.ID3V2Exists() Then
                    ButtonMetaData01.Image = My.Resources.ID3v2_16
                    ButtonMetaData01.Enabled = True
                    ToolTip1.SetToolTip(ButtonMetaData01, "Click to display extended MP3 ID3v2 information")
                Else
                    ButtonMetaData01.Image = My.Resources.ID3v2_16
                    ButtonMetaData01.Enabled = False
                    ToolTip1.SetToolTip(ButtonMetaData01, "Extended MP3 ID3v2 information not available")
                End If
            Else
                ' For an unrecognised type the icon and tooltip are removed, so no icon from an
                ' earlier file stays on the button.
                ButtonMetaData01.Image = Nothing
                ButtonMetaData01.Enabled = False
                ToolTip1.SetToolTip(ButtonMetaData01, "")
            End If

            ' The folder is stored per cart, so each cart remembers its own last location.
            g_LastFolder(1) = Path.GetDirectoryName(filename)
            ' All info labels are blanked before refilling, so a tag missing from this file cannot
            ' show the previous file's value.
            PanelCartLoaded01.Visible = True
            LabelTitle01.Text = ""
            LabelArtist01.Text = ""
            LabelAlbum01.Text = ""
            LabelGenre01.Text = ""
            LabelYear01.Text = ""
            LabelTrack01.Text = ""
            LabelBitRate01.Text = ""
            LabelSampleRate01.Text = ""
            LabelChannelMode01.Text = ""

            ' The title falls back to the bare file name, such as "Intro~c" in the example above,
            ' so the title is never left empty. The other fields simply stay blank when their tag
            ' is missing.
            If String.IsNullOrEmpty(g_Audio.Title) Then
                LabelTitle01.Text = Path.GetFileNameWithoutExtension(filename)
            Else
                LabelTitle01.Text = g_Audio.Title
            End If
            If Not String.IsNullOrEmpty(g_Audio.Artist) Then
                LabelArtist01.Text = g_Audio.Artist
            End If
            If Not String.IsNullOrEmpty(g_Audio.Album) Then
                LabelAlbum01.Text = g_Audio.Album
            End If
            If Not String.IsNullOrEmpty(g_Audio.Genre) Then
                LabelGenre01.Text = g_Audio.Genre
            End If
            If Not String.IsNullOrEmpty(g_Audio.Year) Then
                LabelYear01.Text = g_Audio.Year
            End If
            If Not String.IsNullOrEmpty(g_Audio.Track) Then
                ' The track number gets a prefix; a value of "7" shows as "Track 7".
                LabelTrack01.Text = "Track " & g_Audio.Track
            End If
            If Not String.IsNullOrEmpty(g_Audio.BitRate) Then
                LabelBitRate01.Text = g_Audio.BitRate
            End If
            If Not String.IsNullOrEmpty(g_Audio.SampleRate) Then
                LabelSampleRate01.Text = g_Audio.SampleRate
            End If
            If Not String.IsNullOrEmpty(g_Audio.ChannelMode) Then
                LabelChannelMode01.Text = g_Audio.ChannelMode
            End If

            ' The player is stopped and closed before the existence check, so the old file is
            ' released even when the new path is missing. In that case the method ends with the
            ' new title on the panel, but this call does not set g_Loaded(1).
            g_MediaPlayer(1).Stop()
            g_MediaPlayer(1).Close()


            If File.Exists(filename) Then

                ' Duration is read right after Open, and it drives both the chain time and the
                ' total-time label.
                g_MediaPlayer(1).Open(filename)

                'Determine the chain time length
                If ColdStart = True Or g_MediaPlayer(1).Duration <= g_ShortOverlap Then
                    ' Cold starts and clips no longer than g_ShortOverlap keep their full
                    ' duration, which also stops the subtraction below from going negative. Other
                    ' clips up to g_OverlapCutOver*1000 lose g_ShortOverlap, and longer ones lose
                    ' g_LongOverlap. With g_ShortOverlap 500, g_OverlapCutOver 60 and
                    ' g_LongOverlap 2000, a duration of 400 gives 400, 45000 gives 44500, and
                    ' 180000 gives 178000.
                    g_ChainTime(1) = g_MediaPlayer(1).Duration
                ElseIf g_MediaPlayer(1).Duration <= (g_OverlapCutOver * 1000) Then
                    g_ChainTime(1) = (g_MediaPlayer(1).Duration - g_ShortOverlap)
                Else
                    g_ChainTime(1) = (g_MediaPlayer(1).Duration - g_LongOverlap)
                End If

                '************************************************************
                g_Loaded(1) = True

                'Clear the labels
                LabelTimeTotal01.Text = ""
                ' The images are cleared as well, so Cold and VBR icons from a previous file do
                ' not linger. They are set again below only when they apply.
                LabelTimeTotal01.Image = Nothing
                LabelTimeElapsed01.Text = ""
                LabelTimeElapsed01.Image = Nothing
                LabelTimeRemaining01.Text = ""


                'Set colors for when song is loaded into player
                LabelTimeElapsed01.ForeColor = Color.LimeGreen
                ' Green time text marks the cart as loaded and ready.
                LabelTimeRemaining01.ForeColor = Color.LimeGreen
                LabelTimeTotal01.ForeColor = Color.LimeGreen

                'reset the volume
                TrackBarVolumeLeft01.Value = g_MaxVolume
                ' Both sliders are set first and the player then reads back their Value, so the
                ' sliders and the player's volumes agree.
                TrackBarVolumeRight01.Value = g_MaxVolume
                g_MediaPlayer(1).VolumeLeft = TrackBarVolumeLeft01.Value
                g_MediaPlayer(1).VolumeRight = TrackBarVolumeRight01.Value

                'clear the album art flags
                PictureBoxAlbumArtIndicator01.Visible = False

                'Load the media times
                LabelTimeTotal01.Text = FormatTime(g_MediaPlayer(1).Duration, g_ShowTenths)

                'If Cold Start then annunciate this in total time
                If ColdStart = True Then
                    ' The Cold icon sits on the total-time label; the same flag also chose the
                    ' full-duration chain time above.
                    LabelTimeTotal01.Image = My.Resources.Cold
                End If

                'If a VBR (variable bit rate) mp3 file then annunciate this in elapsed time
                If g_Audio.IsVbr = True Then
                    ' IsVbr is read from the shared g_Audio, like the tag fields above.
                    LabelTimeElapsed01.Image = My.Resources.VBR
                End If

                'Determine if Album Art exists.
                'Attempt to set album art.
                'If successful, set the flag.
                If g_Audio.HasPicture Then
                    ' g_AlbumArtImage(1) is replaced only when HasPicture is True. If
                    ' ReturnAlbumArtImage gives Nothing, the indicator stays hidden.
                    g_AlbumArtImage(1) = ReturnAlbumArtImage(filename)
                    If g_AlbumArtImage(1) IsNot Nothing Then
                        PictureBoxAlbumArtIndicator01.Visible = True
                        Try
                            PictureBoxAlbumArt01.Image = g_AlbumArtImage(1)
                        Catch ex As Exception
                            ' If assigning the image throws, the indicator is hidden again so it
                            ' does not claim art that is not displayed.
                            PictureBoxAlbumArtIndicator01.Visible = False
                        End Try
                    End If
                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs the same steps as LoadCart01, but for cart 2: it writes index 2 of every per-cart array
    ''' and uses the controls ending in 02.
    ''' </summary>
    Private Sub LoadCart02(ByVal filename As String)

        'Handles the display changes due to the loading of cart

        'set file name and clear other string items
        g_SoundFile(2) = filename

        Dim ColdStart As Boolean = False


        ' The placeholder tests come first, so the reserved names "TimeCheck" and
        ' "TemperatureCheck" never reach CheckFile or the player.
        If filename = "TimeCheck" And g_AnnounceTime Then

            PanelCartLoaded02.Visible = True
            LabelTitle02.Text = ""
            LabelArtist02.Text = ""
            LabelAlbum02.Text = ""
            LabelGenre02.Text = ""
            LabelYear02.Text = ""
            LabelTrack02.Text = ""
            LabelBitRate02.Text = ""
            LabelSampleRate02.Text = ""
            LabelChannelMode02.Text = ""

            LabelTitle02.Text = "Time Check"
            g_Loaded(2) = True

        ElseIf filename = "TimeCheck" And g_AnnounceTime = False Then

            ' The eject goes through ButtonEject02's Click, so cart 2's own eject handler does the
            ' emptying.
            ButtonEject02.PerformClick()
            If g_WarnOnLoadDisabledChecks = True Then
                MessageBox.Show("Cart 2 was ejected because Time Checks are disabled.", _DisplayProductTitle, MessageBoxButtons.OK)
            End If

        ElseIf filename = "TemperatureCheck" And g_AnnounceTemperature And g_WeatherGood Then

            PanelCartLoaded02.Visible = True
            LabelTitle02.Text = ""
            LabelArtist02.Text = ""
            LabelAlbum02.Text = ""
            LabelGenre02.Text = ""
            LabelYear02.Text = ""
            LabelTrack02.Text = ""
            LabelBitRate02.Text = ""
            LabelSampleRate02.Text = ""
            LabelChannelMode02.Text = ""
            LabelTitle02.Text = "Temperature Check"
            g_Loaded(2) = True

        ElseIf filename = "TemperatureCheck" And (g_AnnounceTemperature = False Or g_WeatherGood = False) Then

            ButtonEject02.PerformClick()
            If g_WarnOnLoadDisabledChecks = True Then
                MessageBox.Show("Cart 2 was ejected because Temperature Checks are disabled or invalid.", _DisplayProductTitle, MessageBoxButtons.OK)
            End If

        Else

            'Cold start determination
            If Path.GetFileNameWithoutExtension(filename).EndsWith("~c") Then
                ' Only the name without its extension is tested, so "Song~c.wav" is a cold start,
                ' while the folder name and extension cannot trigger it.
                ColdStart = True
            End If

            Dim ret As String = CheckFile(filename)

            If ret = "WAV" Then
                g_Chunk.OpenFile(g_SoundFile(2), FileMode.Open, FileAccess.Read)
                If g_Chunk.AnalyzeFile() Then
                    ' If AnalyzeFile fails, ButtonMetaData02 keeps whatever state it had before
                    ' this load.
                    If g_Chunk.BextExists = True Or g_Chunk.CartExists = True Or g_Chunk.ListExists = True Or g_Chunk.UmidExists = True Then
                        ButtonMetaData02.Image = My.Resources.Wave__Orange_
                        ButtonMetaData02.Enabled = True
                        ToolTip1.SetToolTip(ButtonMetaData02, "Click to display extended wave file information")
                    Else
                        ButtonMetaData02.Image = My.Resources.Wave__Orange_
                        ButtonMetaData02.Enabled = False
                        ToolTip1.SetToolTip(ButtonMetaData02, "Extended wave file information not available")
                    End If
                End If
                g_Chunk.CloseFile()
            ElseIf ret = "WMA" Then
                ButtonMetaData02.Image = My.Resources.WMA_x16
                ButtonMetaData02.Enabled = True
                ToolTip1.SetToolTip(ButtonMetaData02, "Click to display extended WMA file information")
            ElseIf ret = "MP3" Then
                ' As in cart 1, the ID3v2 icon is always shown for MP3; only Enabled and the
                ' tooltip reflect ID3V2Exists.
                If g_Genie.ID3V2Exists() Then
                    ButtonMetaData02.Image = My.Resources.ID3v2_16
                    ButtonMetaData02.Enabled = True
                    ToolTip1.SetToolTip(ButtonMetaData02, "Click to display extended MP3 ID3v2 information")
                Else
                    ButtonMetaData02.Image = My.Resources.ID3v2_16
                    ButtonMetaData02.Enabled = False
                    ToolTip1.SetToolTip(ButtonMetaData02, "Extended MP3 ID3v2 information not available")
                End If
            Else
                ButtonMetaData02.Image = Nothing
                ButtonMetaData02.Enabled = False
                ToolTip1.SetToolTip(ButtonMetaData02, "")
            End If

            ' g_LastFolder(2) is updated before the existence check, so it changes even if the
            ' file then fails to open.
            g_LastFolder(2) = Path.GetDirectoryName(filename)
            PanelCartLoaded02.Visible = True
            LabelTitle02.Text = ""
            LabelArtist02.Text = ""
            LabelAlbum02.Text = ""
            LabelGenre02.Text = ""
            LabelYear02.Text = ""
            LabelTrack02.Text = ""
            LabelBitRate02.Text = ""
            LabelSampleRate02.Text = ""
            LabelChannelMode02.Text = ""

            ' The labels show what the shared g_Audio holds at this point, because g_Audio is
            ' never given this file name here.
            If String.IsNullOrEmpty(g_Audio.Title) Then
                LabelTitle02.Text = Path.GetFileNameWithoutExtension(filename)
            Else
                LabelTitle02.Text = g_Audio.Title
            End If
            If Not String.IsNullOrEmpty(g_Audio.Artist) Then
                LabelArtist02.Text = g_Audio.Artist
            End If
            If Not String.IsNullOrEmpty(g_Audio.Album) Then
                LabelAlbum02.Text = g_Audio.Album
            End If
            If Not String.IsNullOrEmpty(g_Audio.Genre) Then
                LabelGenre02.Text = g_Audio.Genre
            End If
            If Not String.IsNullOrEmpty(g_Audio.Year) Then
                LabelYear02.Text = g_Audio.Year
            End If
            If Not String.IsNullOrEmpty(g_Audio.Track) Then
                LabelTrack02.Text = "Track " & g_Audio.Track
            End If
            If Not String.IsNullOrEmpty(g_Audio.BitRate) Then
                LabelBitRate02.Text = g_Audio.BitRate
            End If
            If Not String.IsNullOrEmpty(g_Audio.SampleRate) Then
                LabelSampleRate02.Text = g_Audio.SampleRate
            End If
            If Not String.IsNullOrEmpty(g_Audio.ChannelMode) Then
                LabelChannelMode02.Text = g_Audio.ChannelMode
            End If

            ' Stop and Close run unconditionally, so a missing file still leaves cart 2's player
            ' closed.
            g_MediaPlayer(2).Stop()
            g_MediaPlayer(2).Close()

            If File.Exists(filename) Then

                g_MediaPlayer(2).Open(filename)

                'Determine the chain time length
                If ColdStart = True Or g_MediaPlayer(2).Duration <= g_ShortOverlap Then
                    ' For example, a cold-start file of 180000 gets the full 180000 as its chain
                    ' time, regardless of the overlap settings.
                    g_ChainTime(2) = g_MediaPlayer(2).Duration
                ElseIf g_MediaPlayer(2).Duration <= (g_OverlapCutOver * 1000) Then
                    g_ChainTime(2) = (g_MediaPlayer(2).Duration - g_ShortOverlap)
                Else
                    g_ChainTime(2) = (g_MediaPlayer(2).Duration - g_LongOverlap)
                End If

                '************************************************************
                g_Loaded(2) = True

                'Clear the labels
                LabelTimeTotal02.Text = ""
                ' Clearing Image here removes a Cold icon left by an earlier cold-start file in
                ' this cart.
                LabelTimeTotal02.Image = Nothing
                LabelTimeElapsed02.Text = ""
                LabelTimeElapsed02.Image = Nothing
                LabelTimeRemaining02.Text = ""

                'Set colors for when song is loaded into player
                LabelTimeElapsed02.ForeColor = Color.LimeGreen
                LabelTimeRemaining02.ForeColor = Color.LimeGreen
                LabelTimeTotal02.ForeColor = Color.LimeGreen

                'reset the volume
                TrackBarVolumeLeft02.Value = g_MaxVolume
                ' The player volume is taken from the slider values after they are set to
                ' g_MaxVolume, so it follows the slider.
                TrackBarVolumeRight02.Value = g_MaxVolume
                g_MediaPlayer(2).VolumeLeft = TrackBarVolumeLeft02.Value
                g_MediaPlayer(2).VolumeRight = TrackBarVolumeRight02.Value

                'clear the album art flags
                PictureBoxAlbumArtIndicator02.Visible = False

                'Load the media times
                LabelTimeTotal02.Text = FormatTime(g_MediaPlayer(2).Duration, g_ShowTenths)

                'If Cold Start then annunciate this in total time
                If ColdStart = True Then
                    ' The Cold icon is shown only when the file reached this point, meaning it
                    ' exists and was opened.
                    LabelTimeTotal02.Image = My.Resources.Cold
                End If

                'If a VBR (variable bit rate) mp3 file then annunciate this in elapsed time
                If g_Audio.IsVbr = True Then
                    LabelTimeElapsed02.Image = My.Resources.VBR
                End If

                'Determine if Album Art exists.
                'Attempt to set album art.
                'If successful, set the flag.
                If g_Audio.HasPicture Then
                    ' When HasPicture is False, g_AlbumArtImage(2) and PictureBoxAlbumArt02 are
                    ' not assigned, and only the indicator is hidden.
                    g_AlbumArtImage(2) = ReturnAlbumArtImage(filename)
                    If g_AlbumArtImage(2) IsNot Nothing Then
                        PictureBoxAlbumArtIndicator02.Visible = True
                        Try
                            PictureBoxAlbumArt02.Image = g_AlbumArtImage(2)
                        Catch ex As Exception
                            ' A failed image assignment hides the indicator, while
                            ' g_AlbumArtImage(2) keeps the image that was returned.
                            PictureBoxAlbumArtIndicator02.Visible = False
                        End Try
                    End If
                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs the same steps as LoadCart01, but for cart 3, using index 3 of the per-cart arrays and
    ''' the controls ending in 03.
    ''' </summary>
    Private Sub LoadCart03(ByVal filename As String)

        'Handles the display changes due to the Loading of cart

        'set file name and clear other string items
        g_SoundFile(3) = filename

        Dim ColdStart As Boolean = False


        ' When time checks are enabled, cart 3 shows a titled panel and is marked loaded without
        ' opening any media.
        If filename = "TimeCheck" And g_AnnounceTime Then

            PanelCartLoaded03.Visible = True
            LabelTitle03.Text = ""
            LabelArtist03.Text = ""
            LabelAlbum03.Text = ""
            LabelGenre03.Text = ""
            LabelYear03.Text = ""
            LabelTrack03.Text = ""
            LabelBitRate03.Text = ""
            LabelSampleRate03.Text = ""
            LabelChannelMode03.Text = ""

            LabelTitle03.Text = "Time Check"
            g_Loaded(3) = True

        ElseIf filename = "TimeCheck" And g_AnnounceTime = False Then

            ' ButtonEject03's Click handler runs exactly as it would on a real button press.
            ButtonEject03.PerformClick()
            If g_WarnOnLoadDisabledChecks = True Then
                MessageBox.Show("Cart 3 was ejected because Time Checks are disabled.", _DisplayProductTitle, MessageBoxButtons.OK)
            End If

        ElseIf filename = "TemperatureCheck" And g_AnnounceTemperature And g_WeatherGood Then

            PanelCartLoaded03.Visible = True
            LabelTitle03.Text = ""
            LabelArtist03.Text = ""
            LabelAlbum03.Text = ""
            LabelGenre03.Text = ""
            LabelYear03.Text = ""
            LabelTrack03.Text = ""
            LabelBitRate03.Text = ""
            LabelSampleRate03.Text = ""
            LabelChannelMode03.Text = ""
            LabelTitle03.Text = "Temperature Check"
            g_Loaded(3) = True

        ElseIf filename = "TemperatureCheck" And (g_AnnounceTemperature = False Or g_WeatherGood = False) Then

            ' A temperature check is rejected when announcements are off or the weather data is
            ' not good; the message covers both cases.
            ButtonEject03.PerformClick()
            If g_WarnOnLoadDisabledChecks = True Then
                MessageBox.Show("Cart 3 was ejected because Temperature Checks are disabled or invalid.", _DisplayProductTitle, MessageBoxButtons.OK)
            End If

        Else

            'Cold start determination
            If Path.GetFileNameWithoutExtension(filename).EndsWith("~c") Then
                ' This flag affects the chain time and the Cold icon only; the file is opened the
                ' same way either way.
                ColdStart = True
            End If

            Dim ret As String = CheckFile(filename)

            ' The same dispatch as cart 1: WAV inspects its chunks, WMA always enables the button,
            ' MP3 asks g_Genie, and anything else clears the button.
            If ret = "WAV" Then
                g_Chunk.OpenFile(g_SoundFile(3), FileMode.Open, FileAccess.Read)
                If g_Chunk.AnalyzeFile() Then
                    If g_Chunk.BextExists = True Or g_Chunk.CartExists = True Or g_Chunk.ListExists = True Or g_Chunk.UmidExists = True Then
                        ButtonMetaData03.Image = My.Resources.Wave__Orange_
                        ButtonMetaData03.Enabled = True
                        ToolTip1.SetToolTip(ButtonMetaData03, "Click to display extended wave file information")
                    Else
                        ButtonMetaData03.Image = My.Resources.Wave__Orange_
                        ButtonMetaData03.Enabled = False
                        ToolTip1.SetToolTip(ButtonMetaData03, "Extended wave file information not available")
                    End If
                End If
                g_Chunk.CloseFile()
            ElseIf ret = "WMA" Then
                ButtonMetaData03.Image = My.Resources.WMA_x16
                ButtonMetaData03.Enabled = True
                ToolTip1.SetToolTip(ButtonMetaData03, "Click to display extended WMA file information")
            ElseIf ret = "MP3" Then
                ' g_Genie is shared by all three carts, so this reports the state it holds right
                ' now.
                If g_Genie.ID3V2Exists() Then
                    ButtonMetaData03.Image = My.Resources.ID3v2_16
                    ButtonMetaData03.Enabled = True
                    ToolTip1.SetToolTip(ButtonMetaData03, "Click to display extended MP3 ID3v2 information")
                Else
                    ButtonMetaData03.Image = My.Resources.ID3v2_16
                    ButtonMetaData03.Enabled = False
                    ToolTip1.SetToolTip(ButtonMetaData03, "Extended MP3 ID3v2 information not available")
                End If
            Else
                ButtonMetaData03.Image = Nothing
                ButtonMetaData03.Enabled = False
                ToolTip1.SetToolTip(ButtonMetaData03, "")
            End If

            ' g_SoundFile(3) and g_LastFolder(3) are both set from the name passed in, before the
            ' file is confirmed to exist.
            g_LastFolder(3) = Path.GetDirectoryName(filename)
            PanelCartLoaded03.Visible = True
            LabelTitle03.Text = ""
            LabelArtist03.Text = ""
            LabelAlbum03.Text = ""
            LabelGenre03.Text = ""
            LabelYear03.Text = ""
            LabelTrack03.Text = ""
            LabelBitRate03.Text = ""
            LabelSampleRate03.Text = ""
            LabelChannelMode03.Text = ""

            ' When g_Audio has no title, the label shows the file name without its extension,
            ' including any "~c" suffix.
            If String.IsNullOrEmpty(g_Audio.Title) Then
                LabelTitle03.Text = Path.GetFileNameWithoutExtension(filename)
            Else
                LabelTitle03.Text = g_Audio.Title
            End If
            If Not String.IsNullOrEmpty(g_Audio.Artist) Then
                LabelArtist03.Text = g_Audio.Artist
            End If
            If Not String.IsNullOrEmpty(g_Audio.Album) Then
                LabelAlbum03.Text = g_Audio.Album
            End If
            If Not String.IsNullOrEmpty(g_Audio.Genre) Then
                LabelGenre03.Text = g_Audio.Genre
            End If
            If Not String.IsNullOrEmpty(g_Audio.Year) Then
                LabelYear03.Text = g_Audio.Year
            End If
            If Not String.IsNullOrEmpty(g_Audio.Track) Then
                LabelTrack03.Text = "Track " & g_Audio.Track
            End If
            If Not String.IsNullOrEmpty(g_Audio.BitRate) Then
                LabelBitRate03.Text = g_Audio.BitRate
            End If
            If Not String.IsNullOrEmpty(g_Audio.SampleRate) Then
                LabelSampleRate03.Text = g_Audio.SampleRate
            End If
            If Not String.IsNullOrEmpty(g_Audio.ChannelMode) Then
                LabelChannelMode03.Text = g_Audio.ChannelMode
            End If

            ' Closing first releases whatever cart 3 held before a new file is opened.
            g_MediaPlayer(3).Stop()
            g_MediaPlayer(3).Close()

            If File.Exists(filename) Then

                g_MediaPlayer(3).Open(filename)

                'Determine the chain time length
                If ColdStart = True Or g_MediaPlayer(3).Duration <= g_ShortOverlap Then
                    ' Keeping the full duration for short clips avoids a chain time below zero.
                    ' For example, with g_ShortOverlap 500, a 300-long clip stays at 300 instead
                    ' of becoming -200.
                    g_ChainTime(3) = g_MediaPlayer(3).Duration
                ElseIf g_MediaPlayer(3).Duration <= (g_OverlapCutOver * 1000) Then
                    g_ChainTime(3) = (g_MediaPlayer(3).Duration - g_ShortOverlap)
                Else
                    g_ChainTime(3) = (g_MediaPlayer(3).Duration - g_LongOverlap)
                End If

                '************************************************************
                g_Loaded(3) = True

                'Clear the labels
                LabelTimeTotal03.Text = ""
                ' Every time label is reset before the new values and icons are applied.
                LabelTimeTotal03.Image = Nothing
                LabelTimeElapsed03.Text = ""
                LabelTimeElapsed03.Image = Nothing
                LabelTimeRemaining03.Text = ""

                'Set colors for when song is loaded into player
                LabelTimeTotal03.ForeColor = Color.LimeGreen
                ' The three time labels turn green together once the file is open; only the order
                ' of the lines differs from the other carts.
                LabelTimeElapsed03.ForeColor = Color.LimeGreen
                LabelTimeRemaining03.ForeColor = Color.LimeGreen

                'reset the volume
                TrackBarVolumeLeft03.Value = g_MaxVolume
                ' Each new load resets both channels to g_MaxVolume, discarding any slider changes
                ' made for the previous file.
                TrackBarVolumeRight03.Value = g_MaxVolume
                g_MediaPlayer(3).VolumeLeft = TrackBarVolumeLeft03.Value
                g_MediaPlayer(3).VolumeRight = TrackBarVolumeRight03.Value

                'clear the album art flags
                PictureBoxAlbumArtIndicator03.Visible = False

                'Load the media times
                LabelTimeTotal03.Text = FormatTime(g_MediaPlayer(3).Duration, g_ShowTenths)

                'If Cold Start then annunciate this in total time
                If ColdStart = True Then
                    ' The Cold icon goes on the total-time label and the VBR icon on the
                    ' elapsed-time label, so both can appear at once.
                    LabelTimeTotal03.Image = My.Resources.Cold
                End If

                'If a VBR (variable bit rate) mp3 file then annunciate this in elapsed time
                If g_Audio.IsVbr = True Then
                    LabelTimeElapsed03.Image = My.Resources.VBR
                End If

                'Determine if Album Art exists.
                'Attempt to set album art.
                'If successful, set the flag.
                If g_Audio.HasPicture Then
                    ' The indicator becomes visible only when an image is returned and accepted by
                    ' the picture box.
                    g_AlbumArtImage(3) = ReturnAlbumArtImage(filename)
                    If g_AlbumArtImage(3) IsNot Nothing Then
                        PictureBoxAlbumArtIndicator03.Visible = True
                        Try
                            PictureBoxAlbumArt03.Image = g_AlbumArtImage(3)
                        Catch ex As Exception
                            ' If the picture box rejects the image, the exception is swallowed and
                            ' only the indicator is hidden.
                            PictureBoxAlbumArtIndicator03.Visible = False
                        End Try
                    End If
                End If

            End If
        End If

    End Sub

#End Region
    '******************************************************************************


End Class
