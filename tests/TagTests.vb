''' <summary>
''' Tags through the AudioGenie2 stand-in: loading a cart, the MP3 and WMA viewers, and the rules
''' of AudioGenie they rest on.
''' </summary>
Public Class TagTests

    ''' <summary>The texts of form's controls of these names.</summary>
    Private Shared Function Texts(ByVal form As Form, ByVal ParamArray names As String()) As String()
        ' Single throws unless each name matches exactly one control anywhere in the form's
        ' control tree, so a renamed or duplicated box fails the test.
        Return names.Select(Function(n) form.Controls.Find(n, True).Single().Text).ToArray()
    End Function

    ''' <summary>Clicks deck 1's meta-data button for file and closes the viewer it opens.</summary>
    Private Shared Sub ClickMetadata01(ByVal main As MainForm, ByVal file As String, ByVal viewer As Form)
        ' The click handler reads deck 1's file from g_SoundFile(1), so that entry is set before
        ' the click.
        g_SoundFile(1) = file
        ' Run closes any message box the click raises, and WhenShown closes the viewer once its
        ' Shown event has fired.
        WhenShown(viewer, Sub(shown) shown.Close(), Sub() Run(Sub() CallPrivate(main, "ButtonWaveInfo01_Click", Nothing, EventArgs.Empty)))
        CallPrivate(main, "ButtonEject01_Click", Nothing, EventArgs.Empty)
        ' Run clears Messages first, so this holds only the boxes raised by the click, and none
        ' are allowed.
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub LoadingATaggedMp3ShowsItsTagsAndAlbumArtOnDeck1()
        OnUi(Sub()
                 Dim main As MainForm = StartMainForm()
                 Run(Sub() CallPrivate(main, "LoadCart01", Data("tagged.mp3")))
                 Assert.Empty(Messages)
                 Assert.Equal({"Test Title", "Test Artist", "Test Album", "Rock", "2001", "Track 7", "128 kbps", "44.10 KHz", "Stereo"},
                              {main.LabelTitle01.Text, main.LabelArtist01.Text, main.LabelAlbum01.Text, main.LabelGenre01.Text, main.LabelYear01.Text,
                               main.LabelTrack01.Text, main.LabelBitRate01.Text, main.LabelSampleRate01.Text, main.LabelChannelMode01.Text})
                 ' StartsWith leaves room for any text after the minutes and seconds.
                 Assert.StartsWith("0:02", main.LabelTimeTotal01.Text)
                 Assert.True(main.PictureBoxAlbumArtIndicator01.Visible)
                 ' The indicator's click handler opens the album art panel, which then shows the
                 ' file's 32 by 32 picture.
                 CallPrivate(main, "PictureBoxAlbumArtIndicator01_Click", Nothing, EventArgs.Empty)
                 Assert.True(main.PanelAlbumArt01.Visible)
                 Assert.Equal(New Drawing.Size(32, 32), main.PictureBoxAlbumArt01.Image.Size)
                 CallPrivate(main, "ButtonEject01_Click", Nothing, EventArgs.Empty)
             End Sub)
    End Sub

    <Fact>
    Public Sub Mp3ViewerShowsTheId3v2FieldsAndTheComment()
        OnUi(Sub()
                 Dim viewer As Mp3InfoDialog = QuasaZo.My.MyProject.Forms.Mp3InfoDialog
                 ClickMetadata01(StartMainForm(), Data("tagged.mp3"), viewer)
                 Assert.Equal({"Test Title", "Test Artist", "Test Album", "Rock", "2001", "7", "Test Comment"},
                              Texts(viewer, "TextBoxMp3Title", "TextBoxMp3Artist", "TextBoxMp3Album", "TextBoxMp3Genre", "TextBoxMp3Year", "TextBoxMp3Track", "TextBoxMp3Comment"))
             End Sub)
    End Sub

    <Fact>
    Public Sub WmaViewerShowsTheWmaFields()
        OnUi(Sub()
                 Dim viewer As WmaInfoDialog = QuasaZo.My.MyProject.Forms.WmaInfoDialog
                 ClickMetadata01(StartMainForm(), Data("tagged.wma"), viewer)
                 Assert.Equal({"Wma Title", "Wma Artist", "Wma Album", "Jazz", "3"},
                              Texts(viewer, "TextBoxWmaTitle", "TextBoxWmaArtist", "TextBoxWmaAlbum", "TextBoxWmaGenre", "TextBoxWmaTrack"))
             End Sub)
    End Sub

    <Fact>
    Public Sub AnUntitledFileIsTitledByItsFileNameAndAWavByItsInfoTitle()
        OnUi(Sub()
                 Dim main As MainForm = StartMainForm()
                 Run(Sub() CallPrivate(main, "LoadCart01", Data("untitled~c.wav")))
                 ' With no title tag, the title falls back to the file name without its extension.
                 Assert.Equal("untitled~c", main.LabelTitle01.Text)
                 Run(Sub() CallPrivate(main, "LoadCart01", Data("info.wav")))
                 ' info.wav carries its title and artist in the WAV INFO list and has one channel,
                 ' hence Mono.
                 Assert.Equal({"Wav Title", "Wav Artist", "Mono"}, {main.LabelTitle01.Text, main.LabelArtist01.Text, main.LabelChannelMode01.Text})
                 CallPrivate(main, "ButtonEject01_Click", Nothing, EventArgs.Empty)
             End Sub)
    End Sub

    <Fact>
    Public Sub NumericGenresAreLookedUpAsId3GenreNumbers()
        OnUi(Sub()
                 Dim names As New List(Of String)
                 Try
                     ' Parenthesised numbers index the ID3 genre list: 17 is Rock and 100 is
                     ' Humour, while 255 and 256 have no entry and read as empty. Plain text is
                     ' returned as stored.
                     For Each stored As String In {"(17)", "(100)", "(255)", "(256)", "Blues"}
                         g_Audio.Genre = stored
                         names.Add(g_Audio.Genre)
                     Next
                 Finally
                     ' Finally makes the analyze call run even if a genre read throws.
                     g_Genie.AUDIOAnalyzeFile("")
                 End Try
                 Assert.Equal({"Rock", "Humour", "", "", "Blues"}, names)
             End Sub)
    End Sub

    <Fact>
    Public Sub SoundFileTypeIsBlankWithoutANameAndUnkForAMissingOrNonAudioFile()
        OnUi(Sub()
                 Dim audio As New AudioGenie()
                 Dim types As New List(Of String)
                 ' With no FileName set, the type is blank and one message box is shown.
                 Run(Sub() types.Add(audio.GetSoundFileType()))
                 Assert.Single(Messages)
                 audio.FileName = Data("missing.mp3")
                 ' A missing file yields UNK and again one message. Run clears Messages each time,
                 ' so each count covers one call only.
                 Run(Sub() types.Add(audio.GetSoundFileType()))
                 Assert.Single(Messages)
                 audio.FileName = Data("notaudio.mp3")
                 ' A file that exists but is not audio yields UNK without any message.
                 Run(Sub() types.Add(audio.GetSoundFileType()))
                 Assert.Empty(Messages)
                 Assert.Equal({"", "UNK", "UNK"}, types)
             End Sub)
    End Sub

    <Fact>
    Public Sub VbrAndPictureFlagsBelongToTheFileItself()
        OnUi(Sub()
                 Dim flags As New List(Of Boolean)
                 ' The same g_Audio reads each file in turn, so a flag set by one file must not
                 ' carry over to the next.
                 For Each name As String In {"tagged.mp3", "vbr.mp3", "tagged.wma", "info.wav"}
                     g_Audio.FileName = Data(name)
                     flags.Add(g_Audio.IsVbr)
                     flags.Add(g_Audio.HasPicture)
                 Next
                 ' The values come in IsVbr, HasPicture pairs: tagged.mp3 has a picture, vbr.mp3
                 ' is VBR, and the WMA and WAV have neither.
                 Assert.Equal({False, True, True, False, False, False, False, False}, flags)
             End Sub)
    End Sub

End Class
