''' <summary>
''' The WAV chunk viewer and ChunkInfo's chunk rules, the Options and About dialogs, the log and
''' RDS file of a play, and the close prompt.
''' </summary>
Public Class ViewerAndOptionsTests

    ''' <summary>Little-endian bytes of the parts; a String gives its ASCII bytes.</summary>
    Private Shared Function Bytes(ByVal ParamArray parts As Object()) As Byte()
        Using m As New IO.MemoryStream, w As New IO.BinaryWriter(m)
            For Each part As Object In parts
                ' part is an Object, so Write binds late to the overload for its runtime type: an
                ' Integer writes four bytes, a Short two, and a Byte array its bytes as they are.
                ' Write(String) would add a length prefix, so a String's ASCII bytes are written
                ' instead.
                If TypeOf part Is String Then w.Write(Text.Encoding.ASCII.GetBytes(CStr(part))) Else w.Write(part)
            Next
            Return m.ToArray()
        End Using
    End Function

    ''' <summary>Writes a RIFF WAVE file of id, body pairs, an odd body followed by its pad byte.</summary>
    Private Shared Function Wav(ByVal name As String, ByVal ParamArray chunks As Object()) As String
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), name & ".wav")
        Using w As New IO.BinaryWriter(IO.File.Create(path))
            ' The four bytes after RIFF are a zero placeholder for the RIFF size, which is filled
            ' in once the whole file is written.
            w.Write(Bytes("RIFF", 0, "WAVE"))
            For i As Integer = 0 To chunks.Length - 1 Step 2
                Dim body As Byte() = chunks(i + 1)
                ' Each chunk is its id, an Int32 body length, the body, then a pad array whose
                ' upper bound is length Mod 2 minus 1. A 3-byte body gets New Byte(0) {}, one pad
                ' byte, and a 4-byte body gets New Byte(-1) {}, none. The declared length never
                ' counts the pad.
                w.Write(Bytes(chunks(i), body.Length, body, New Byte(body.Length Mod 2 - 1) {}))
            Next
            w.Seek(4, IO.SeekOrigin.Begin)
            ' The RIFF size leaves out the 8 bytes taken by the RIFF id and the size field itself.
            w.Write(CInt(w.BaseStream.Length - 8))
        End Using
        Return path
    End Function

    Private Shared Function Find(ByVal form As Form, ByVal name As String) As Control
        ' The first match is taken and duplicates are not checked, unlike Texts in the tag tests.
        Return form.Controls.Find(name, True)(0)
    End Function

    ''' <summary>Reads a file the program may hold open for writing.</summary>
    Private Shared Function ReadShared(ByVal path As String) As String
        ' FileShare.ReadWrite lets this open succeed while the program's log stream still holds
        ' the file open for writing.
        Using reader As New IO.StreamReader(New IO.FileStream(path, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite))
            Return reader.ReadToEnd()
        End Using
    End Function

    <Fact>
    Public Sub WavViewerShowsTheBextCartAndInfoFieldsOfDeck1sFile()
        ' fmt: extensible, mono 16-bit 8000 Hz. bext: description, originator, then zeros to the
        ' coding history (odd size). cart: version, title padded over the ten texts and four dates
        ' and times, level, post timer 0 ("MRK " at 8000 samples), zeros. INFO items of odd size.
        Dim path As String = Wav("bext_cart_info",
            "fmt ", Bytes(WAVE_FORMAT_EXTENSIBLE, 1S, 8000, 16000, 2S, 16S, 22S, 16S, SPEAKER_FRONT_CENTER, KSDATAFORMAT_SUBTYPE_PCM.ToByteArray()),
            "bext", Bytes("News".PadRight(256, ChrW(0)), "Contoso".PadRight(32, ChrW(0)), New Byte(313) {}, "A=PCM" & vbCrLf),
            "cart", Bytes("0101", "Cart Title".PadRight(64 * 10 + 36, ChrW(0)), 0, "MRK ", 8000, New Byte(56 + 276 + 1023) {}),
            "LIST", Bytes("INFO", "IART", 11, "Wav Artist" & ChrW(0) & ChrW(0), "INAM", 10, "Wav Title" & ChrW(0)),
            "data", New Byte(15) {})
        OnUi(Sub()
                 Dim main As MainForm = StartMainForm()
                 Try
                     CallPrivate(main, "LoadCart01", path)
                     Assert.True(main.ButtonMetaData01.Enabled)
                     Dim shown As New Dictionary(Of String, String)
                     WhenShown(QuasaZo.My.MyProject.Forms.ChunkInfoDialog,
                               Sub(dialog)
                                   For Each name As String In {"TextBoxBextDescription", "TextBoxBextOriginator", "TextBoxBextCodingHistory", "TextBoxCartVersion", "TextBoxCartTitle", "TextBoxCartTagText", "TextBoxWaveOriginalArtist", "TextBoxWaveName"}
                                       ' Trailing NUL padding from the fixed-size bext and cart
                                       ' fields is trimmed before comparing.
                                       shown(name) = Find(dialog, name).Text.TrimEnd(ChrW(0))
                                   Next
                                   ' The first post timer entry is read as the list box formats
                                   ' it: index, id, then the time.
                                   shown("Timer") = CStr(DirectCast(Find(dialog, "ListBoxCartPostTimer"), ListBox).Items(0))
                                   dialog.Close()
                               End Sub,
                               Sub() main.ButtonMetaData01.PerformClick())
                     ' The post timer's 8000 samples at the fmt rate of 8000 Hz come to one
                     ' second, shown as 00:00:01.00. Version 0101 shows as 01.01, and the tag text
                     ' area, left as NUL padding, trims to empty.
                     Assert.Equal({"News", "Contoso", "A=PCM" & vbCrLf, "01.01", "Cart Title", "", "Wav Artist", "Wav Title", "0: MRK   00:00:01.00"}, shown.Values.ToArray())
                     ' The extensible fmt fields parsed while loading stay in g_Chunk after the
                     ' dialog closes: one channel, 8000 Hz, 16 valid bits and the front-centre
                     ' mask.
                     Assert.Equal({1US, 8000UI, 16US, SPEAKER_FRONT_CENTER}, {g_Chunk.Channels, g_Chunk.SamplesPerSec, g_Chunk.ExtValidBitsPerSample, g_Chunk.ExtChannelMask})
                     Assert.Equal(KSDATAFORMAT_SUBTYPE_PCM, g_Chunk.ExtSubFormat)
                 Finally
                     ' Ejecting and deleting the file run even when an assertion fails, so deck 1
                     ' is left empty.
                     main.ButtonEject01.PerformClick()
                     IO.File.Delete(path)
                 End Try
             End Sub)
    End Sub

    <Fact>
    Public Sub ChunkScanSkipsPadBytesRecordsUnknownChunksAndNeedsNoDataChunk()
        ' A 16-byte fmt of a non-PCM format (IEEE float) has no cbSize.
        Dim path As String = Wav("chunk_rules",
            "fmt ", Bytes(WAVE_FORMAT_IEEE_FLOAT, 1S, 8000, 32000, 4S, 32S),
            "abc1", Bytes("xyz"),
            "LIST", Bytes("INFO"))
        OnUi(Sub()
                 Using chunks As New ChunkInfo
                     ' ChunkInfo is used here without any form, and the file is opened read-only.
                     chunks.OpenFile(path, IO.FileMode.Open, IO.FileAccess.Read)
                     ' AnalyzeFile succeeds even though the file has no data chunk, and DataExists
                     ' then reports that the chunk is absent.
                     Assert.True(chunks.AnalyzeFile())
                     Assert.Equal({"fmt ", "abc1", "LIST"}, chunks.ChunkName.ToArray())
                     ' Positions are where each chunk's body starts. The 12-byte RIFF header plus
                     ' the 8-byte fmt header gives 20, and 20 + 16 + 8 gives 44. The 3-byte abc1
                     ' body plus its pad byte ends at 48, so the LIST body starts at 56, not 55.
                     Assert.Equal({20L, 44L, 56L}, chunks.ChunkPosition.ToArray())
                     ' A 16-byte fmt has no cbSize field to read, so CBSize stays 0.
                     Assert.Equal({WAVE_FORMAT_IEEE_FLOAT, 0US}, {chunks.FormatTag, chunks.CBSize})
                     Assert.False(chunks.DataExists)
                 End Using
                 IO.File.Delete(path)
             End Sub)
    End Sub

    ''' <summary>Every setting as stored, to be put back with PutBack.</summary>
    Private Shared Function StoredSettings() As Dictionary(Of String, Object)
        ' Reload comes first so that the captured values are the stored ones, not unsaved changes
        ' held in memory.
        QuasaZo.My.MySettings.Default.Reload()
        Return QuasaZo.My.MySettings.Default.Properties.Cast(Of Configuration.SettingsProperty)().ToDictionary(Function(p) p.Name, Function(p) QuasaZo.My.MySettings.Default(p.Name))
    End Function

    Private Shared Sub PutBack(ByVal stored As Dictionary(Of String, Object))
        For Each setting As KeyValuePair(Of String, Object) In stored
            QuasaZo.My.MySettings.Default(setting.Key) = setting.Value
        Next
        ' Save writes the restored values back to storage, undoing what the test's own saves
        ' wrote.
        QuasaZo.My.MySettings.Default.Save()
    End Sub

    <Fact>
    Public Sub ShowTenthsAndLongOverlapSetInOptionsTakeEffectAndOutlastARestartWhileCancelKeepsTheOldValues()
        OnUi(Sub()
                 Dim main As MainForm = StartMainForm()
                 Dim stored As Dictionary(Of String, Object) = StoredSettings()
                 Dim tenths As Boolean = g_ShowTenths
                 Dim longOverlap As Long = g_LongOverlap
                 ' The lambda opens Options from the main window. When tick is set, it ticks Show
                 ' Tenths and sets the long overlap to 1200 before pressing the named button.
                 Dim options As Action(Of Boolean, String) = Sub(tick, button) WhenShown(QuasaZo.My.MyProject.Forms.OptionsDialog,
                                                                                        Sub(dialog)
                                                                                            If tick Then DirectCast(Find(dialog, "CheckBoxShowTenths"), CheckBox).Checked = True
                                                                                            If tick Then DirectCast(Find(dialog, "NumericUpDownLongOverlap"), NumericUpDown).Value = 1200
                                                                                            DirectCast(Find(dialog, button), Button).PerformClick()
                                                                                        End Sub,
                                                                                        Sub() main.ButtonOptions.PerformClick())
                 Try
                     ' Known starting values make each later change visible.
                     g_ShowTenths = False
                     g_LongOverlap = 700
                     CallPrivate(main, "LoadCart01", Data("untitled~c.wav"))
                     ' Cancel after ticking, and then OK without ticking, must both leave the
                     ' values at False and 700.
                     options(True, "ButtonCancel")
                     options(False, "ButtonOK")
                     Assert.False(g_ShowTenths)
                     Assert.Equal(700L, g_LongOverlap)
                     ' The loaded file's length shows as 0:01 without tenths and as 0:01.0 once
                     ' tenths are on, so the setting reaches the deck display at once.
                     Assert.Equal("0:01", main.LabelTimeTotal01.Text)
                     options(True, "ButtonOK")
                     Assert.True(g_ShowTenths)
                     Assert.Equal("0:01.0", main.LabelTimeTotal01.Text)
                     ' The restart: the close saves the settings and the next start reads them.
                     SaveSettings()
                     ' The globals are reset so that only GetSettings can bring back True and
                     ' 1200.
                     g_ShowTenths = False
                     g_LongOverlap = 700
                     GetSettings()
                     Assert.True(g_ShowTenths)
                     Assert.Equal(1200L, g_LongOverlap)
                 Finally
                     ' The stored settings are put back and saved, and the globals and deck are
                     ' restored, whether or not the asserts pass.
                     PutBack(stored)
                     g_ShowTenths = tenths
                     g_LongOverlap = longOverlap
                     main.ButtonEject01.PerformClick()
                 End Try
             End Sub)
    End Sub

    <Fact>
    Public Sub OptionsViewFlushesTheLogClearEmptiesItAndReadMeIsFoundBesideTheProgram()
        OnUi(Sub()
                 Dim main As MainForm = StartMainForm()
                 Dim viewed As String = Nothing, cleared As New List(Of String), readMe As New List(Of String)
                 WithLogIn(Sub(folder)
                               ' WithLogIn has pointed the log at a temporary folder and left it
                               ' closed, so OpenLog starts a fresh file there.
                               OpenLog()
                               AppendLog("Before Clear")
                               WhenShown(QuasaZo.My.MyProject.Forms.OptionsDialog,
                                         Sub(dialog)
                                             ' Viewing the log flushes it, so reading right
                                             ' afterwards finds the line just appended.
                                             DirectCast(Find(dialog, "ButtonViewLog"), Button).PerformClick()
                                             viewed = ReadShared(g_LogFile)
                                             ' The clear prompt is answered Yes, and its text is
                                             ' copied out of Messages before the next Run clears
                                             ' it.
                                             Run(Sub() DirectCast(Find(dialog, "ButtonClearLog"), Button).PerformClick(), DialogResult.Yes)
                                             cleared.AddRange(Messages)
                                             Run(Sub() DirectCast(Find(dialog, "ButtonViewOptionsReadMe"), Button).PerformClick())
                                             readMe.AddRange(Messages)
                                             DirectCast(Find(dialog, "ButtonCancel"), Button).PerformClick()
                                         End Sub,
                                         Sub() main.ButtonOptions.PerformClick())
                               Assert.Contains(vbTab & "Before Clear", viewed)
                               Assert.Equal({"This will clear all log entries. Are you sure?"}, cleared)
                               ' The log is flushed before reading because the cleared file is
                               ' written again through the still-open stream.
                               g_LogStream.Flush()
                               Assert.DoesNotContain("Before Clear", ReadShared(g_LogFile))
                               ' After the clear, the old entries are gone and the file holds an
                               ' Opened Log line.
                               Assert.Contains(vbTab & "Opened Log", ReadShared(g_LogFile))
                               ' With no viewer installed the open fails and is reported; the file itself is found.
                               Assert.True(readMe.Count = 0 OrElse readMe.Single().StartsWith("Unable to display ""OptionsReadMe.txt"" file."), String.Join("|", readMe))
                           End Sub)
             End Sub)
    End Sub

    <Fact>
    Public Sub AboutShowsTheProductTitleVersionAndTheVendorsContacts()
        OnUi(Sub()
                 Dim main As MainForm = StartMainForm()
                 Dim title As String = Nothing, details As String = Nothing
                 WhenShown(QuasaZo.My.MyProject.Forms.AboutDialog,
                           Sub(dialog)
                               ' Title and details are read inside the shown callback, before OK
                               ' closes the dialog.
                               title = dialog.Text
                               details = dialog.LabelDetails.Text
                               dialog.ButtonOK.PerformClick()
                           End Sub,
                           Sub() main.ButtonAbout.PerformClick())
                 Assert.Equal("About Virtual Cart Machine", title)
                 ' The details must contain the product title with the assembly's own version
                 ' string, plus the vendor's name, street, city, phone, mail and web lines.
                 For Each part As String In {"Virtual Cart Machine Version " & GetType(MainForm).Assembly.GetName().Version.ToString(), "Contoso Audio", "200 Elm Street Suite 100", "Lakeside, ST 00003", "555-555-0103", "support@contoso-audio.example", "http://www.contoso-audio.example"}
                     Assert.Contains(part, details)
                 Next
             End Sub)
    End Sub

    <Fact>
    Public Sub StartAndPlayAreLoggedAndWithRdsOnThePlayingCartsFieldsAreWrittenQuoted()
        OnUi(Sub()
                 Dim main As MainForm = StartMainForm()
                 ' The log opened by the program's start is flushed so that the Application
                 ' Started line is on disk to read.
                 g_LogStream.Flush()
                 Assert.Contains(vbTab & "Application Started", ReadShared(g_LogFile))
                 Dim saved As Boolean = g_RdsSupported
                 WithLogIn(Sub(folder)
                               OpenLog()
                               Try
                                   ' With RDS support on, playing a cart writes its fields to
                                   ' RDS\RDS.txt under the users' data folder, which here is the
                                   ' temporary one.
                                   g_RdsSupported = True
                                   CallPrivate(main, "LoadCart01", Data("tagged.mp3"))
                                   main.ButtonPlay01.PerformClick()
                                   ' Closing the log releases the file so that ReadAllText, unlike
                                   ' ReadShared, can open it.
                                   CloseLog()
                                   Assert.Contains(vbTab & "Test Artist - Test Title - Album: Test Album", IO.File.ReadAllText(g_LogFile))
                                   ' The fields are quoted and comma-separated: artist, title, an
                                   ' empty field, album, length 0:02, track, genre, year, and then
                                   ' more.
                                   Assert.StartsWith("""Test Artist"",""Test Title"","""",""Test Album"",""0:02"",""Track 7"",""Rock"",""2001"",""",
                                                     IO.File.ReadAllText(IO.Path.Combine(folder, "RDS", "RDS.txt")))
                               Finally
                                   ' Stop runs before eject, and the RDS flag is restored, even if
                                   ' an assertion fails.
                                   main.ButtonStop01.PerformClick()
                                   main.ButtonEject01.PerformClick()
                                   g_RdsSupported = saved
                               End Try
                           End Sub)
             End Sub)
    End Sub

    <Fact>
    Public Sub ClosingWithACartLoadedAsksFirstNoKeepsItRunningAndYesSavesTheSettings()
        OnUi(Sub()
                 Dim main As MainForm = StartMainForm()
                 Dim stored As Dictionary(Of String, Object) = StoredSettings()
                 Dim saved As Boolean = g_AutoEject
                 ' The handler itself is called: a real close would end the test run's main window.
                 Dim close As Func(Of DialogResult, FormClosingEventArgs) = Function(answer)
                                                                                ' The event is a UserClosing close whose Cancel
                                                                                ' starts False, and the handler sets Cancel to
                                                                                ' refuse the close.
                                                                                Dim e As New FormClosingEventArgs(CloseReason.UserClosing, False)
                                                                                ' Run answers the close prompt with answer and
                                                                                ' records the prompt's text.
                                                                                Run(Sub() CallPrivate(main, "MainForm_FormClosing", main, e), answer)
                                                                                Return e
                                                                            End Function
                 Try
                     CallPrivate(main, "LoadCart01", Data("untitled~c.wav"))
                     Assert.True(close(DialogResult.No).Cancel)
                     Assert.Equal({"All audio will end immediately." & vbCrLf & "Are you sure you want to close?"}, Messages)
                     ' Refusing the close leaves the window fully opaque.
                     Assert.Equal(1.0, main.Opacity)

                     WithLogIn(Sub(folder)
                                   OpenLog()
                                   ' AutoEject is set opposite to its stored value, so after
                                   ' Reload the stored value matches only if the accepted close
                                   ' saved the settings.
                                   g_AutoEject = Not QuasaZo.My.MySettings.Default.AutoEject
                                   Assert.False(close(DialogResult.Yes).Cancel)
                                   QuasaZo.My.MySettings.Default.Reload()
                                   Assert.Equal(g_AutoEject, QuasaZo.My.MySettings.Default.AutoEject)
                                   ' The accepted close writes Application Closed to the
                                   ' redirected log.
                                   Assert.Contains(vbTab & "Application Closed", IO.File.ReadAllText(g_LogFile))
                               End Sub)
                 Finally
                     PutBack(stored)
                     ' Opacity is put back to 1.0 in case the accepted close changed it.
                     main.Opacity = 1.0
                     g_AutoEject = saved
                     main.ButtonEject01.PerformClick()
                 End Try
             End Sub)
    End Sub

End Class
