Imports Microsoft.Win32

''' <summary>
''' Makes the clip folders of the default settings (12-hour time, Fahrenheit) as the program wants
''' them, Time12: 1440 HHMM.wma and Fahrenheit: 147 &lt;temperature&gt;.wma, each a copy of one
''' silent clip, and removes what it made.
''' </summary>
Public Class AnnouncementClips
    Implements IDisposable

    Private ReadOnly _made As New List(Of String)
    Private ReadOnly _top As String

    Public Sub New()
        ' The main window is loaded before the clips exist, as in every other test class, so its
        ' start is the same whichever class runs first.
        OnUi(Sub() StartMainForm())
        Dim product As String = g_CommonAppDataFolder
        Dim company As String = IO.Directory.GetParent(product).FullName
        _top = If(Not IO.Directory.Exists(company), company, If(Not IO.Directory.Exists(product), product, Nothing))
        Dim clips As New Dictionary(Of String, IEnumerable(Of String)) From {
            {"Time12", From h In Enumerable.Range(0, 24) From m In Enumerable.Range(0, 60) Select h.ToString("00") & m.ToString("00")},
            {"Fahrenheit", Enumerable.Range(-30, 147).Select(Function(t) t.ToString())}}
        Dim silence As String = Data("announce_silence.wma")
        For Each clip In clips
            If IO.Directory.Exists(Folder(clip.Key)) Then Continue For
            IO.Directory.CreateDirectory(Folder(clip.Key))
            _made.Add(Folder(clip.Key))
            For Each name As String In clip.Value
                IO.File.Copy(silence, IO.Path.Combine(Folder(clip.Key), name & ".wma"))
            Next
        Next
    End Sub

    Friend Shared Function Folder(ByVal name As String) As String
        Return IO.Path.GetFullPath(g_CommonAppDataFolder & "\" & name)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If _top IsNot Nothing Then
            IO.Directory.Delete(_top, True)
        Else
            _made.ForEach(Sub(made) IO.Directory.Delete(made, True))
        End If
    End Sub

End Class

''' <summary>
''' The time and temperature announcements, and the weather reading that the weather program
''' (stubs/NwsWeather) leaves in the registry.
''' </summary>
Public Class AnnouncementTests
    Implements IClassFixture(Of AnnouncementClips)

    Private Const Conditions As String = "Software\QuasaZo\DJPro\TWC Current Conditions"
    Private Const Valid As String = "Software\QuasaZo\DJPro\Weather Valid"

    ''' <summary>Writes what the weather program writes; Nothing leaves a value out.</summary>
    Private Shared Sub WriteWeather(ByVal temperature As String, ByVal weatherValid As String)
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(Conditions)
            If temperature Is Nothing Then key.DeleteValue("Temperature", False) Else key.SetValue("Temperature", temperature)
        End Using
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(Valid)
            If weatherValid Is Nothing Then key.DeleteValue("TWC Weather Valid", False) Else key.SetValue("TWC Weather Valid", weatherValid)
        End Using
    End Sub

    ''' <summary>
    ''' Runs body with the weather values and announcement globals put back afterwards (the
    ''' QuasaZo key removed if it was not there).
    ''' </summary>
    Private Shared Sub PuttingBack(ByVal body As Action)
        Dim existed As Boolean = Registry.CurrentUser.OpenSubKey("Software\QuasaZo") IsNot Nothing
        Dim temperature As Object = Registry.GetValue("HKEY_CURRENT_USER\" & Conditions, "Temperature", Nothing)
        Dim weatherValid As Object = Registry.GetValue("HKEY_CURRENT_USER\" & Valid, "TWC Weather Valid", Nothing)
        Dim globals As Object() = {g_AnnounceTemperature, g_CelsiusTemperature, g_Use24HourTime, g_WeatherGood, g_Temperature}
        Try
            SetRegistryDescriptions()
            body()
        Finally
            If existed Then WriteWeather(CStr(temperature), CStr(weatherValid)) Else Registry.CurrentUser.DeleteSubKeyTree("Software\QuasaZo", False)
            g_AnnounceTemperature = CBool(globals(0)) : g_CelsiusTemperature = CBool(globals(1)) : g_Use24HourTime = CBool(globals(2))
            g_WeatherGood = CBool(globals(3)) : g_Temperature = CStr(globals(4))
        End Try
    End Sub

    ''' <summary>
    ''' Clicks button through its handler, first with the clips at paths moved away, then with them
    ''' back. Returns how many clips player opened each time, whether the button was enabled after
    ''' the first click and whether the second lasted the clip's length.
    ''' </summary>
    Private Shared Function ClickWithoutAndWith(ByVal button As Button, ByVal handler As String, ByVal player As MediaPlayer.SoundPlayer, ByVal paths As String()) As (Without As Integer, EnabledAfter As Boolean, [With] As Integer, Lasted As Boolean)
        Dim opened As Integer = 0
        Dim count As EventHandler(Of MediaPlayer.OpenFileEventArgs) = Sub() opened += 1
        AddHandler player.OpenFile, count
        Try
            Array.ForEach(paths, Sub(p) IO.File.Move(p, p & ".away"))
            CallPrivate(button.FindForm(), handler, Nothing, EventArgs.Empty)
            Dim without As Integer = opened
            Dim enabledAfter As Boolean = button.Enabled
            Array.ForEach(paths, Sub(p) IO.File.Move(p & ".away", p))
            Dim started As Date = Date.Now
            CallPrivate(button.FindForm(), handler, Nothing, EventArgs.Empty)
            Return (without, enabledAfter, opened - without, (Date.Now - started).TotalMilliseconds >= 450)
        Finally
            RemoveHandler player.OpenFile, count
            Array.ForEach(paths, Sub(p) If IO.File.Exists(p & ".away") Then IO.File.Move(p & ".away", p))
        End Try
    End Function

    <Fact>
    Public Sub TimeButtonPlaysTheClipOfTheCurrentMinuteAndIsEnabledAgainWhenItEnds()
        OnUi(Sub()
                 PuttingBack(Sub()
                                    Dim main As MainForm = StartMainForm()
                                    Dim enabled As Boolean = main.ButtonTimeAnnounce.Enabled
                                    g_Use24HourTime = False
                                    ' This minute's and the next one's, should the minute turn meanwhile.
                                    Dim clips As String() = {Date.Now, Date.Now.AddMinutes(1)}.Select(Function(t) IO.Path.Combine(AnnouncementClips.Folder("Time12"), t.ToString("HHmm") & ".wma")).ToArray()
                                    Dim result = ClickWithoutAndWith(main.ButtonTimeAnnounce, "ButtonTimeAnnounce_Click", g_MediaPlayerTime, clips)
                                    ' Without this minute's clip nothing plays and the button is enabled again; with
                                    ' it, the clip plays to its end and the button is enabled again.
                                    Assert.Equal((0, True, 1, True), result)
                                    Assert.True(main.ButtonTimeAnnounce.Enabled)
                                    main.ButtonTimeAnnounce.Enabled = enabled
                                End Sub)
             End Sub)
    End Sub

    <Fact>
    Public Sub TemperatureButtonIsEnabledByAGoodReadingWithAllClipsAndPlaysTheReadTemperature()
        OnUi(Sub()
                 PuttingBack(Sub()
                                    Dim main As MainForm = StartMainForm()
                                    g_AnnounceTemperature = True
                                    g_CelsiusTemperature = False
                                    WriteWeather("72", "True")
                                    CallPrivate(main, "TimerUpdateWeather_Tick", Nothing, EventArgs.Empty)
                                    Dim clip As String = IO.Path.Combine(AnnouncementClips.Folder("Fahrenheit"), "72.wma")
                                    ' A Fahrenheit folder short of its 147 clips keeps the button off.
                                    IO.File.Move(clip, clip & ".away")
                                    CallPrivate(main, "TimerWeatherCheck_Tick", Nothing, EventArgs.Empty)
                                    Assert.False(main.ButtonTemperatureAnnounce.Enabled)
                                    IO.File.Move(clip & ".away", clip)
                                    CallPrivate(main, "TimerWeatherCheck_Tick", Nothing, EventArgs.Empty)
                                    Assert.True(main.ButtonTemperatureAnnounce.Enabled)

                                    Assert.Equal((0, True, 1, True), ClickWithoutAndWith(main.ButtonTemperatureAnnounce, "ButtonTemperatureAnnounce_Click", g_MediaPlayerTemperature, {clip}))
                                    Assert.True(main.ButtonTemperatureAnnounce.Enabled)
                                    ' The check stopped once the button was on; it runs again as at the start.
                                    main.TimerWeatherCheck.Start()
                                End Sub)
             End Sub)
    End Sub

    <Fact>
    Public Sub WeatherReadingTakesWhatTheWeatherProgramWroteWhileTemperatureAnnouncementsAreOn()
        OnUi(Sub()
                 PuttingBack(Sub()
                                    g_AnnounceTemperature = True
                                    WriteWeather("72", "True")
                                    UpdateRegistry()
                                    Assert.True(g_WeatherGood)
                                    Assert.Equal("72", g_Temperature)
                                    ' On the Celsius scale the reading is turned into degrees Celsius, and no reading stays none.
                                    g_CelsiusTemperature = True
                                    UpdateRegistry()
                                    Assert.Equal("22", g_Temperature)

                                    ' Nothing written yet: the last reading stands (the flag that cannot be read is skipped).
                                    WriteWeather(Nothing, Nothing)
                                    UpdateRegistry()
                                    Assert.True(g_WeatherGood)
                                    Assert.Equal("", g_Temperature)
                                    g_CelsiusTemperature = False

                                    ' weather.txt missing or not a whole number: only "False" is written.
                                    WriteWeather("72", "False")
                                    UpdateRegistry()
                                    Assert.False(g_WeatherGood)

                                    ' Announcements off: the registry is not read.
                                    g_AnnounceTemperature = False
                                    WriteWeather("80", "True")
                                    UpdateRegistry()
                                    Assert.False(g_WeatherGood)
                                    Assert.Equal("72", g_Temperature)
                                End Sub)
             End Sub)
    End Sub

End Class
