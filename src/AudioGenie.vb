' Wraps a shared AudioGenie instance, g_Genie, to detect a sound file's format, read and write its
' tag fields, report stream details and save tag edits back to disk. FileName must be set first,
' since GetSoundFileType, IsVbr and HasPicture analyze that path with AUDIOAnalyzeFile. The tag
' and stream getters read g_Genie directly and do not analyze anything themselves, so they return
' whatever g_Genie currently holds. Tag setters write straight into g_Genie, and nothing reaches
' the file until SaveChangesToSoundTag runs.
Imports System.IO
Imports AudioGenieWrapper

Public Class AudioGenie

    ''' <summary>
    ''' Each private field below only records the value last read or written through its property;
    ''' the getters always fetch fresh values from g_Genie and never return the field alone.
    ''' </summary>
    Private _FileName As String
    Private _Artist As String
    Private _Title As String
    Private _Album As String
    Private _Track As String
    Private _Genre As String
    Private _Comment As String
    Private _Year As String
    Private _Channels As Integer
    Private _BitRate As Integer
    Private _SampleRate As Integer
    Private _Duration As Single
    Private _IsVbr As Boolean
    Private _HasPicture As Boolean
    ''' <summary>
    ''' Returns a short format code: "UNK" for an unrecognized format or a path that does not exist,
    ''' and "" for a blank FileName or any exception. SaveChangesToSoundTag relies on this
    ''' difference, treating "" as a silent failure and "UNK" as a failure it reports.
    ''' </summary>
    Public Function GetSoundFileType() As String
        Try
            If String.IsNullOrEmpty(_FileName) = False Then
                If File.Exists(_FileName) = True Then
                    ' Analyzing the file also loads it into g_Genie, which the later tag and
                    ' stream reads depend on.
                    Dim audioFormat As AudioGenie2.AudioFormatID = g_Genie.AUDIOAnalyzeFile(_FileName)
                    ' Any other value falls to Case Else and is treated as unknown.
                    Select Case audioFormat
                        Case AudioGenie2.AudioFormatID.UNKNOWN ' Unknown File Type
                            Return "UNK"
                        Case AudioGenie2.AudioFormatID.MP3 ' MP3
                            Return "MP3"
                        Case AudioGenie2.AudioFormatID.WMA ' Windows Media Audio
                            Return "WMA"
                        Case AudioGenie2.AudioFormatID.MONKEY ' Monkey's Audio
                            Return "MONKEY"
                        Case AudioGenie2.AudioFormatID.FLAC ' FLAC
                            Return "FLAC"
                        Case AudioGenie2.AudioFormatID.WAVE ' Wave File
                            Return "WAV"
                        Case AudioGenie2.AudioFormatID.OGGVORBIS ' Ogg Vorbis
                            Return "OGG VORBIS"
                        Case AudioGenie2.AudioFormatID.MPP ' MPP
                            Return "MPP"
                        Case AudioGenie2.AudioFormatID.ACC ' ACC
                            Return "ACC"
                        Case AudioGenie2.AudioFormatID.MP4 ' MP4
                            Return "MP4"
                        Case Else
                            Return "UNK"
                    End Select
                Else
                    ' This branch runs when FileName is set but no file exists at that path.
                    MessageBox.Show("Unknown or damaged sound file. Unable to analyze.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return "UNK"
                End If
            Else
                ' This branch runs when FileName is null or empty.
                MessageBox.Show("File: " & _FileName & " does not exist or cannot be found.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return ""
            End If
        Catch ex As Exception
            ' Any exception gives "", so callers see it the same way as a blank FileName, with no
            ' message shown.
            Return ""
        End Try

    End Function

    ''' <summary>
    ''' Re-detects the format and then commits all pending tag edits held in g_Genie to the file. It
    ''' returns True only when AUDIOSaveChangesToFile succeeds.
    ''' </summary>
    Public Function SaveChangesToSoundTag() As Boolean
        Dim soundType As String = GetSoundFileType()
        If String.IsNullOrEmpty(soundType) = False Then
            Select Case soundType
                ' Unrecognized formats and missing files both arrive here as "UNK" and are refused
                ' before any write.
                Case "UNK"
                    MessageBox.Show("Unknown sound file type. Unable to save information.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                Case "WAV"
                    MessageBox.Show("WAV sound files are not generally supported for tagging by most audio applications." & vbCrLf & _
                                    "However, a professional version of tagging especially for broadcasters does exist." & vbCrLf & _
                                    "This feature may be made available for " & My.Application.Info.Title & " in the future, " & vbCrLf & _
                                    "possible at some additional cost. Please check with your vendor from time to time for details.", _
                                    My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return False
                ' MP3 and WMA save without a notice. Every other recognized type, such as FLAC,
                ' shows the "not supported" notice first, but the save is still attempted and its
                ' result still decides the return value.
                Case Else
                    If soundType <> "MP3" AndAlso soundType <> "WMA" Then
                        MessageBox.Show(soundType & " sound files are not supported for tagging.", My.Application.Info.Title, _
                                        MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                    Dim saved As Boolean = g_Genie.AUDIOSaveChangesToFile(_FileName)
                    If saved = False Then
                        MessageBox.Show("Unable to save sound tag information to file: " & vbCrLf & _
                                        _FileName & vbCrLf & _
                                        "If you are currently playing the file, this is probably the reason." & vbCrLf & _
                                        "Please wait until the file has finished playing and try again.", _
                                        My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Return False
                    Else
                        Return True
                    End If
            End Select
        Else
            ' "" from GetSoundFileType means a blank name or an exception; no message is shown
            ' here because none was shown there either.
            Return False
        End If

    End Function

    ''' <summary>
    ''' The setter checks only that the folder exists, not the file. An invalid value shows an error
    ''' and leaves the previous _FileName in place.
    ''' </summary>
    Public Property FileName() As String
        Get
            Return _FileName
        End Get
        Set(ByVal value As String)
            If String.IsNullOrEmpty(value) = False Then
                ' A bare name such as "song.mp3" has an empty directory part, so Directory.Exists
                ' returns False and the value is rejected.
                If Directory.Exists(Path.GetDirectoryName(value)) = True Then
                    _FileName = value
                Else
                    MessageBox.Show("Invalid or non-existant folder.", My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Else
                MessageBox.Show("FileName cannot be blank!", My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Set
    End Property

    Public Property Artist() As String
        Get
            _Artist = g_Genie.AUDIOArtist
            Return _Artist
        End Get
        Set(ByVal value As String)
            _Artist = value
            g_Genie.AUDIOArtist = value
        End Set
    End Property

    ''' <summary>
    ''' Title is the only setter with a fallback for empty input.
    ''' </summary>
    Public Property Title() As String
        Get
            _Title = g_Genie.AUDIOTitle
            Return _Title
        End Get
        Set(ByVal value As String)
            ' When the new title is empty, the setter uses the file name without its extension.
            ' For example, with FileName "C:\Music\song.mp3", setting Title to "" stores "song".
            ' With no FileName set, it stores "".
            If Not (String.IsNullOrEmpty(value)) Then
                _Title = value
                g_Genie.AUDIOTitle = value
            Else
                If String.IsNullOrEmpty(_FileName) = False Then
                    _Title = Path.GetFileNameWithoutExtension(_FileName)
                    g_Genie.AUDIOTitle = _Title
                Else
                    _Title = ""
                    g_Genie.AUDIOTitle = ""
                End If
            End If
        End Set
    End Property

    Public Property Album() As String
        Get
            _Album = g_Genie.AUDIOAlbum
            Return _Album
        End Get
        Set(ByVal value As String)
            _Album = value
            g_Genie.AUDIOAlbum = value
        End Set
    End Property

    Public Property Track() As String
        Get
            _Track = g_Genie.AUDIOTrack
            Return _Track
        End Get
        Set(ByVal value As String)
            _Track = value
            g_Genie.AUDIOTrack = value
        End Set
    End Property

    ''' <summary>
    ''' The setter stores the text exactly as given; only the getter strips brackets and turns
    ''' numeric values into names.
    ''' </summary>
    Public Property Genre() As String
        Get
            _Genre = g_Genie.AUDIOGenre
            ' Clean up unwanted junk caused by old software that encoded the tag wrong
            _Genre = _Genre.Replace("(", "").Replace(")", "")
            ' A stored value of "(17)" becomes "17" and is looked up as Genres(17), while "300" is
            ' outside 0 to 255 and yields "". IsNumeric also accepts decimals, and CInt rounds
            ' them, so "3.6" looks up index 4.
            If IsNumeric(_Genre) Then
                Dim genreIndex As Integer = CInt(_Genre)
                If genreIndex >= 0 And genreIndex <= 255 Then
                    Return Genres(genreIndex)
                Else
                    Return ""
                End If
            Else
                ' Non-numeric text is returned with its brackets already removed, so "(Rock)"
                ' comes back as "Rock".
                Return _Genre
            End If
        End Get
        Set(ByVal value As String)
            _Genre = value
            g_Genie.AUDIOGenre = value
        End Set
    End Property

    Public Property Comment() As String
        Get
            _Comment = g_Genie.AUDIOComment()
            Return _Comment
        End Get
        Set(ByVal value As String)
            _Comment = value
            g_Genie.AUDIOComment = value
        End Set
    End Property

    Public Property Year() As String
        Get
            _Year = g_Genie.AUDIOYear
            Return _Year
        End Get
        Set(ByVal value As String)
            _Year = value
            g_Genie.AUDIOYear = value
        End Set
    End Property

    ''' <summary>
    ''' A count of 6 gives "Multi-Channel". Zero or a negative count falls through to "Unknown".
    ''' </summary>
    Public ReadOnly Property ChannelMode() As String
        Get
            _Channels = g_Genie.AUDIOGetChannels()
            Select Case _Channels
                Case 1
                    Return "Mono"
                Case 2
                    Return "Stereo"
                Case Is > 2
                    Return "Multi-Channel"
                Case Else
                    Return "Unknown"
            End Select
        End Get
    End Property

    Public ReadOnly Property BitRate() As String
        Get
            _BitRate = g_Genie.AUDIOGetBitrate()
            ' The raw rate is shown with a fixed unit, so 192 becomes "192 kbps", and 0 becomes "0
            ' kbps".
            Return _BitRate.ToString & " kbps"
        End Get
    End Property

    Public ReadOnly Property SampleRate() As String
        Get
            _SampleRate = g_Genie.AUDIOGetSampleRate()
            Return FormatHertz(_SampleRate)
        End Get
    End Property

    Public ReadOnly Property Duration() As String
        Get
            _Duration = g_Genie.AUDIOGetDuration()
            ' The duration is read as seconds and multiplied by 1000 for FormatTime, so 12.5
            ' becomes 12500. CLng rounds any fraction of a millisecond.
            Return FormatTime(CLng(_Duration * 1000), True)
        End Get
    End Property

    ''' <summary>
    ''' Each read analyzes FileName again. Only MP3 files are checked for a variable bit rate; every
    ''' other format reports False.
    ''' </summary>
    Public ReadOnly Property IsVbr() As Boolean
        Get
            Dim format As AudioGenie2.AudioFormatID = g_Genie.AUDIOAnalyzeFile(_FileName)
            If format = AudioGenie2.AudioFormatID.MP3 Then
                _IsVbr = g_Genie.MPEGIsVBR
                Return _IsVbr
            Else
                _IsVbr = False
                Return _IsVbr
            End If
        End Get
    End Property

    ''' <summary>
    ''' Each read analyzes FileName again and checks for embedded pictures by format. MP3 counts
    ''' only ID3v2 pictures, WMA and MP4 use their own counters, and every other format, including
    ''' unknown ones, reports False.
    ''' </summary>
    Public ReadOnly Property HasPicture() As Boolean
        Get
            Dim format As AudioGenie2.AudioFormatID = g_Genie.AUDIOAnalyzeFile(_FileName)
            Select Case format
                Case AudioGenie2.AudioFormatID.UNKNOWN
                    _HasPicture = False
                    Return _HasPicture
                Case AudioGenie2.AudioFormatID.MP3
                    _HasPicture = False
                    ' An MP3 with no ID3v2 tag keeps the False set just above, because
                    ' ID3V2GetPictures is not called.
                    If g_Genie.ID3V2Exists() Then
                        Dim NumPictures As Integer = g_Genie.ID3V2GetPictures()
                        If NumPictures > 0 Then
                            _HasPicture = True
                        Else
                            _HasPicture = False
                        End If
                    End If
                    Return _HasPicture
                Case AudioGenie2.AudioFormatID.WMA
                    Dim NumPictures As Integer = g_Genie.WMAGetPictures()
                    If NumPictures > 0 Then
                        _HasPicture = True
                    Else
                        _HasPicture = False
                    End If
                    Return _HasPicture
                Case AudioGenie2.AudioFormatID.MONKEY
                    _HasPicture = False
                    Return _HasPicture
                Case AudioGenie2.AudioFormatID.FLAC
                    _HasPicture = False
                    Return _HasPicture
                Case AudioGenie2.AudioFormatID.WAVE
                    _HasPicture = False
                    Return _HasPicture
                Case AudioGenie2.AudioFormatID.OGGVORBIS
                    _HasPicture = False
                    Return _HasPicture
                Case AudioGenie2.AudioFormatID.MPP
                    _HasPicture = False
                    Return _HasPicture
                Case AudioGenie2.AudioFormatID.ACC
                    _HasPicture = False
                    Return _HasPicture
                Case AudioGenie2.AudioFormatID.MP4
                    Dim NumPictures As Integer = g_Genie.MP4GetPictureCount()
                    If NumPictures > 0 Then
                        _HasPicture = True
                    Else
                        _HasPicture = False
                    End If
                    Return _HasPicture
                Case Else
                    _HasPicture = False
                    Return _HasPicture
            End Select
        End Get
    End Property

End Class
