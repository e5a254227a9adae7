' Stand-in for the AudioGenie2 tag library (a Windows COM DLL that can't be had here). It keeps
' one current file, set by AUDIOAnalyzeFile, and hands the reading and writing of tags on to the
' NuGet package TagLibSharp.
Imports System.Collections.Generic
Imports System.IO

Namespace AudioGenieWrapper

    Public Class AudioGenie2

        Public Enum AudioFormatID
            UNKNOWN = 0
            MP3 = 1
            MPEG = 1
            AUDIO_FORMAT_MP3 = 1
            WMA = 2
            WindowsMedia = 2
            FORMAT_WMA = 2
            MONKEY = 3
            FLAC = 4
            WAVE = 5
            OGGVORBIS = 6
            MPP = 7
            ACC = 8
            MP4 = 9
        End Enum

        ' The current file as TagLibSharp read it (Nothing when none, or it could not be read).
        Private _path As String = ""
        Private _file As TagLib.File

        ' Values set through the AUDIO* properties and not yet saved, by field name. They belong
        ' to _path and survive a new AUDIOAnalyzeFile of the same path, since callers analyze the
        ' file again just before they save.
        Private ReadOnly _edits As New Dictionary(Of String, String)

        ' RIFF LIST/INFO chunk ids used for a WAV's tags.
        Private Shared ReadOnly InfoIds As New Dictionary(Of String, String()) From {
            {"Title", {"INAM"}}, {"Artist", {"IART"}}, {"Album", {"IPRD"}},
            {"Track", {"ITRK", "IPRT"}}, {"Genre", {"IGNR"}}, {"Comment", {"ICMT"}},
            {"Year", {"ICRD"}}}

        Public Sub DisablePopupKey(ByVal key As String)
        End Sub

        Public Function AUDIOAnalyzeFile(ByVal path As String) As AudioFormatID
            If Not SamePath(path, _path) Then _edits.Clear()
            _path = path
            _file = Nothing
            Try
                _file = TagLib.File.Create(path)
            Catch ex As Exception
                Return AudioFormatID.UNKNOWN
            End Try

            Dim video As Boolean = (_file.Properties.MediaTypes And TagLib.MediaTypes.Video) <> 0
            If TypeOf _file Is TagLib.Mpeg.AudioFile Then Return AudioFormatID.MP3
            If TypeOf _file Is TagLib.Asf.File Then Return AudioFormatID.WMA
            If TypeOf _file Is TagLib.Riff.File AndAlso Not video Then Return AudioFormatID.WAVE
            If TypeOf _file Is TagLib.Flac.File Then Return AudioFormatID.FLAC
            If TypeOf _file Is TagLib.Ape.File Then Return AudioFormatID.MONKEY
            If TypeOf _file Is TagLib.MusePack.File Then Return AudioFormatID.MPP
            If TypeOf _file Is TagLib.Aac.File Then Return AudioFormatID.ACC
            If TypeOf _file Is TagLib.Mpeg4.File Then Return AudioFormatID.MP4
            If TypeOf _file Is TagLib.Ogg.File Then
                For Each c As TagLib.ICodec In _file.Properties.Codecs
                    If TypeOf c Is TagLib.Ogg.Codecs.Vorbis Then Return AudioFormatID.OGGVORBIS
                Next
            End If
            Return AudioFormatID.UNKNOWN
        End Function

        Private Shared Function SamePath(ByVal a As String, ByVal b As String) As Boolean
            If String.IsNullOrEmpty(a) OrElse String.IsNullOrEmpty(b) Then Return False
            Try
                Return String.Equals(Path.GetFullPath(a), Path.GetFullPath(b), StringComparison.Ordinal)
            Catch ex As Exception
                Return False
            End Try
        End Function

#Region "Common tags"

        Public Property AUDIOArtist As String
            Get
                Return GetField("Artist")
            End Get
            Set(ByVal value As String)
                _edits("Artist") = value
            End Set
        End Property

        Public Property AUDIOTitle As String
            Get
                Return GetField("Title")
            End Get
            Set(ByVal value As String)
                _edits("Title") = value
            End Set
        End Property

        Public Property AUDIOAlbum As String
            Get
                Return GetField("Album")
            End Get
            Set(ByVal value As String)
                _edits("Album") = value
            End Set
        End Property

        Public Property AUDIOTrack As String
            Get
                Return GetField("Track")
            End Get
            Set(ByVal value As String)
                _edits("Track") = value
            End Set
        End Property

        Public Property AUDIOGenre As String
            Get
                Return GetField("Genre")
            End Get
            Set(ByVal value As String)
                _edits("Genre") = value
            End Set
        End Property

        Public Property AUDIOComment As String
            Get
                Return GetField("Comment")
            End Get
            Set(ByVal value As String)
                _edits("Comment") = value
            End Set
        End Property

        Public Property AUDIOYear As String
            Get
                Return GetField("Year")
            End Get
            Set(ByVal value As String)
                _edits("Year") = value
            End Set
        End Property

        ' An unsaved value first, then a WAV's RIFF INFO chunk, then the file's combined tag.
        Private Function GetField(ByVal name As String) As String
            If _edits.ContainsKey(name) Then Return If(_edits(name), "")
            If _file Is Nothing Then Return ""
            Dim info = TryCast(_file.GetTag(TagLib.TagTypes.RiffInfo, False), TagLib.Riff.InfoTag)
            If info IsNot Nothing Then
                For Each id As String In InfoIds(name)
                    Dim v As String = String.Join("; ", info.GetValuesAsStrings(id))
                    If v <> "" Then Return v
                Next
            End If
            Dim t As TagLib.Tag = _file.Tag
            Select Case name
                Case "Title" : Return If(t.Title, "")
                Case "Artist" : Return If(t.JoinedPerformers, "")
                Case "Album" : Return If(t.Album, "")
                Case "Track" : Return If(t.Track = 0, "", t.Track.ToString())
                Case "Genre" : Return If(t.JoinedGenres, "")
                Case "Comment" : Return If(t.Comment, "")
                Case "Year" : Return If(t.Year = 0, "", t.Year.ToString())
            End Select
            Return ""
        End Function

        Public Function AUDIOSaveChangesToFile(ByVal path As String) As Boolean
            Try
                Using f As TagLib.File = TagLib.File.Create(path)
                    Dim info As TagLib.Riff.InfoTag = Nothing
                    If TypeOf f Is TagLib.Riff.File Then
                        ' TagLibSharp adds ID3v2, MovieID and DivX copies of a WAV's tags when it
                        ' reads it; drop those that were not in the file and write the INFO chunk.
                        f.RemoveTags(TagLib.TagTypes.AllTags And Not f.TagTypesOnDisk)
                        info = CType(f.GetTag(TagLib.TagTypes.RiffInfo, True), TagLib.Riff.InfoTag)
                    End If
                    For Each kv As KeyValuePair(Of String, String) In _edits
                        Dim v As String = If(kv.Value, "")
                        Dim values As String() = If(v = "", New String() {}, New String() {v})
                        If info IsNot Nothing Then
                            For Each id As String In InfoIds(kv.Key)
                                info.SetValue(id, values)
                            Next
                            Continue For
                        End If
                        Select Case kv.Key
                            Case "Title" : f.Tag.Title = v
                            Case "Artist" : f.Tag.Performers = values
                            Case "Album" : f.Tag.Album = v
                            Case "Track" : f.Tag.Track = ToNumber(v)
                            Case "Genre" : f.Tag.Genres = values
                            Case "Comment" : f.Tag.Comment = v
                            Case "Year" : f.Tag.Year = ToNumber(v)
                        End Select
                    Next
                    f.Save()
                End Using
            Catch ex As Exception
                Return False
            End Try
            If SamePath(path, _path) Then
                _edits.Clear()
                AUDIOAnalyzeFile(_path)
            End If
            Return True
        End Function

        ' "7/12" gives 7; anything that is not a number gives 0.
        Private Shared Function ToNumber(ByVal s As String) As UInteger
            Dim n As UInteger
            UInteger.TryParse(s.Split("/"c)(0).Trim(), n)
            Return n
        End Function

#End Region

#Region "Audio properties"

        Public Function AUDIOGetDuration() As Single
            If _file Is Nothing Then Return 0
            Return CSng(_file.Properties.Duration.TotalSeconds)
        End Function

        Public Function AUDIOGetBitrate() As Integer
            If _file Is Nothing Then Return 0
            ' TagLibSharp gives an AAC (ADTS) file's bit rate in bits per second.
            If TypeOf _file Is TagLib.Aac.File Then Return _file.Properties.AudioBitrate \ 1000
            Return _file.Properties.AudioBitrate
        End Function

        Public Function AUDIOGetSampleRate() As Integer
            If _file Is Nothing Then Return 0
            Return _file.Properties.AudioSampleRate
        End Function

        Public Function AUDIOGetChannels() As Integer
            If _file Is Nothing Then Return 0
            Return _file.Properties.AudioChannels
        End Function

        ' True when the MP3's first frame carries a Xing or VBRI header.
        Public ReadOnly Property MPEGIsVBR As Boolean
            Get
                If _file Is Nothing Then Return False
                For Each c As TagLib.ICodec In _file.Properties.Codecs
                    If TypeOf c Is TagLib.Mpeg.AudioHeader Then
                        Dim h As TagLib.Mpeg.AudioHeader = CType(c, TagLib.Mpeg.AudioHeader)
                        Return h.XingHeader.Present OrElse h.VBRIHeader.Present
                    End If
                Next
                Return False
            End Get
        End Property

#End Region

#Region "ID3v2"

        ' The current file's ID3v2 tag, only when one was read from disk.
        Private Function Id3v2() As TagLib.Id3v2.Tag
            If _file Is Nothing OrElse (_file.TagTypesOnDisk And TagLib.TagTypes.Id3v2) = 0 Then Return Nothing
            Return TryCast(_file.GetTag(TagLib.TagTypes.Id3v2, False), TagLib.Id3v2.Tag)
        End Function

        Private Function Id3Text(ByVal ParamArray ids As String()) As String
            Dim t As TagLib.Id3v2.Tag = Id3v2()
            If t Is Nothing Then Return ""
            For Each id As String In ids
                Dim v As String = t.GetTextAsString(id)
                If Not String.IsNullOrEmpty(v) Then Return v
            Next
            Return ""
        End Function

        Private Function Id3Frames(ByVal id As String) As List(Of TagLib.Id3v2.Frame)
            Dim t As TagLib.Id3v2.Tag = Id3v2()
            If t Is Nothing Then Return New List(Of TagLib.Id3v2.Frame)
            Return New List(Of TagLib.Id3v2.Frame)(t.GetFrames(id))
        End Function

        Public ReadOnly Property ID3V2Exists As Boolean
            Get
                Return Id3v2() IsNot Nothing
            End Get
        End Property

        Public ReadOnly Property ID3V2Title As String
            Get
                Return Id3Text("TIT2")
            End Get
        End Property

        Public ReadOnly Property ID3V2Artist As String
            Get
                Return Id3Text("TPE1")
            End Get
        End Property

        Public ReadOnly Property ID3V2Album As String
            Get
                Return Id3Text("TALB")
            End Get
        End Property

        Public ReadOnly Property ID3V2Track As String
            Get
                Return Id3Text("TRCK")
            End Get
        End Property

        Public ReadOnly Property ID3V2Year As String
            Get
                Return Id3Text("TYER", "TDRC")
            End Get
        End Property

        Public ReadOnly Property ID3V2Genre As String
            Get
                Return Id3Text("TCON")
            End Get
        End Property

        Public ReadOnly Property ID3V2ISRC As String
            Get
                Return Id3Text("TSRC")
            End Get
        End Property

        Public ReadOnly Property ID3V2Orchestra As String
            Get
                Return Id3Text("TPE2")
            End Get
        End Property

        Public ReadOnly Property ID3V2Copyright As String
            Get
                Return Id3Text("TCOP")
            End Get
        End Property

        Public ReadOnly Property ID3V2Conductor As String
            Get
                Return Id3Text("TPE3")
            End Get
        End Property

        Public ReadOnly Property ID3V2ArtistURL As String
            Get
                Return Id3Text("WOAR")
            End Get
        End Property

        Public ReadOnly Property ID3V2Publisher As String
            Get
                Return Id3Text("TPUB")
            End Get
        End Property

        Public ReadOnly Property ID3V2Category As String
            Get
                Return Id3Text("TIT1")
            End Get
        End Property

        Public ReadOnly Property ID3V2EncodingSettings As String
            Get
                Return Id3Text("TSSE")
            End Get
        End Property

        Public ReadOnly Property ID3V2Encoder As String
            Get
                Return Id3Text("TENC")
            End Get
        End Property

        Public ReadOnly Property ID3V2Length As String
            Get
                Return Id3Text("TLEN")
            End Get
        End Property

        Public Function ID3V2GetPictures() As Integer
            Return Id3Frames("APIC").Count
        End Function

        Public Function ID3V2GetComments() As Integer
            Return Id3Comments().Count
        End Function

        Public Function ID3V2GetLyrics() As Integer
            Return Id3Frames("USLT").Count
        End Function

        ' Index 1 is the first picture. Out of range gives an empty array.
        Public Function ID3V2GetPictureArray(ByVal index As Integer) As Byte()
            Dim frames As List(Of TagLib.Id3v2.Frame) = Id3Frames("APIC")
            If index < 1 OrElse index > frames.Count Then Return New Byte() {}
            Return CType(frames(index - 1), TagLib.Id3v2.AttachmentFrame).Data.Data
        End Function

        Public Function ID3V2GetComment(ByVal index As Integer) As String
            Dim comments As List(Of String) = Id3Comments()
            If index < 1 OrElse index > comments.Count Then Return ""
            Return comments(index - 1)
        End Function

        ' The COMM frames' texts, then those of TXXX frames described "comment", which is where
        ' ffmpeg writes a comment.
        Private Function Id3Comments() As List(Of String)
            Dim comments As New List(Of String)
            For Each f As TagLib.Id3v2.Frame In Id3Frames("COMM")
                comments.Add(If(CType(f, TagLib.Id3v2.CommentsFrame).Text, ""))
            Next
            For Each f As TagLib.Id3v2.Frame In Id3Frames("TXXX")
                Dim u As TagLib.Id3v2.UserTextInformationFrame = CType(f, TagLib.Id3v2.UserTextInformationFrame)
                If String.Equals(u.Description, "comment", StringComparison.OrdinalIgnoreCase) Then comments.Add(String.Join("; ", u.Text))
            Next
            Return comments
        End Function

        Public Function ID3V2GetLyric(ByVal index As Integer) As String
            Dim frames As List(Of TagLib.Id3v2.Frame) = Id3Frames("USLT")
            If index < 1 OrElse index > frames.Count Then Return ""
            Return If(CType(frames(index - 1), TagLib.Id3v2.UnsynchronisedLyricsFrame).Text, "")
        End Function

#End Region

#Region "WMA"

        Private Function Asf() As TagLib.Asf.Tag
            If _file Is Nothing Then Return Nothing
            Return TryCast(_file.GetTag(TagLib.TagTypes.Asf, False), TagLib.Asf.Tag)
        End Function

        Private Function WmaText(ByVal name As String) As String
            Dim t As TagLib.Asf.Tag = Asf()
            If t Is Nothing Then Return ""
            ' ToString also gives numbers, such as a WM/TrackNumber stored as a DWORD.
            For Each d As TagLib.Asf.ContentDescriptor In t.GetDescriptors(name)
                Return If(d.ToString(), "")
            Next
            Return ""
        End Function

        Public ReadOnly Property WMATitle As String
            Get
                Dim t As TagLib.Asf.Tag = Asf()
                Return If(t Is Nothing, "", If(t.Title, ""))
            End Get
        End Property

        Public ReadOnly Property WMAArtist As String
            Get
                Dim t As TagLib.Asf.Tag = Asf()
                Return If(t Is Nothing, "", If(t.JoinedPerformers, ""))
            End Get
        End Property

        Public ReadOnly Property WMACopyright As String
            Get
                Dim t As TagLib.Asf.Tag = Asf()
                Return If(t Is Nothing, "", If(t.Copyright, ""))
            End Get
        End Property

        Public ReadOnly Property WMAComment As String
            Get
                Dim t As TagLib.Asf.Tag = Asf()
                Return If(t Is Nothing, "", If(t.Comment, ""))
            End Get
        End Property

        Public ReadOnly Property WMAAlbum As String
            Get
                Return WmaText("WM/AlbumTitle")
            End Get
        End Property

        Public ReadOnly Property WMAGenre As String
            Get
                Return WmaText("WM/Genre")
            End Get
        End Property

        Public ReadOnly Property WMAAlbumArtist As String
            Get
                Return WmaText("WM/AlbumArtist")
            End Get
        End Property

        Public ReadOnly Property WMAEncodingSettings As String
            Get
                Return WmaText("WM/EncodingSettings")
            End Get
        End Property

        Public ReadOnly Property WMAEncodingTime As String
            Get
                Return WmaText("WM/EncodingTime")
            End Get
        End Property

        Public ReadOnly Property WMAProducer As String
            Get
                Return WmaText("WM/Producer")
            End Get
        End Property

        Public ReadOnly Property WMAEncodedBy As String
            Get
                Return WmaText("WM/EncodedBy")
            End Get
        End Property

        Public ReadOnly Property WMAProvider As String
            Get
                Return WmaText("WM/Provider")
            End Get
        End Property

        Public ReadOnly Property WMAToolName As String
            Get
                Return WmaText("WM/ToolName")
            End Get
        End Property

        Public ReadOnly Property WMAYear As String
            Get
                Return WmaText("WM/Year")
            End Get
        End Property

        Public ReadOnly Property WMAAuthorURL As String
            Get
                Return WmaText("WM/AuthorURL")
            End Get
        End Property

        Public ReadOnly Property WMAISRC As String
            Get
                Return WmaText("WM/ISRC")
            End Get
        End Property

        Public ReadOnly Property WMATrackNumber As String
            Get
                Return WmaText("WM/TrackNumber")
            End Get
        End Property

        Public ReadOnly Property WMALyrics As String
            Get
                Return WmaText("WM/Lyrics")
            End Get
        End Property

        Public Function WMAGetPictures() As Integer
            Dim t As TagLib.Asf.Tag = Asf()
            If t Is Nothing Then Return 0
            Return t.Pictures.Length
        End Function

        ' Index 1 is the first picture. Out of range gives an empty array.
        Public Function WMAGetPictureArray(ByVal index As Integer) As Byte()
            Dim t As TagLib.Asf.Tag = Asf()
            If t Is Nothing Then Return New Byte() {}
            Dim pics As TagLib.IPicture() = t.Pictures
            If index < 1 OrElse index > pics.Length Then Return New Byte() {}
            Return pics(index - 1).Data.Data
        End Function

#End Region

#Region "MP4"

        Public Function MP4GetPictureCount() As Integer
            If _file Is Nothing OrElse Not TypeOf _file Is TagLib.Mpeg4.File Then Return 0
            Return _file.Tag.Pictures.Length
        End Function

#End Region

    End Class

End Namespace
