Imports Audiogenie
Imports System.IO
Imports MediaPlayer
Imports System.Threading

''' <summary>
''' Module members are shared by the whole process. The deck-indexed arrays below are used with
''' indexes 1 to 12 in this module.
''' </summary>
Module Support
    '   This Class contains general purpose code.

    Friend g_Audio As New AudioGenie
    Friend g_Chunk As New ChunkInfo
    Friend g_Genie As New AudioGenieWrapper.AudioGenie2

    ''' <summary>
    ''' This must stay above g_LogFile. Module fields are initialized in declaration order, and
    ''' g_LogFile is built from this path. It resolves to the roaming per-user application data
    ''' folder plus the company and product names.
    ''' </summary>
    Friend g_UsersAppDataFolder As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData) & "\" & _
        CompanyInfo._CompanyName & "\" & CompanyInfo._ProductName
    Friend g_CommonAppDataFolder As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.CommonApplicationData) & "\" & _
        CompanyInfo._CompanyName & "\" & CompanyInfo._ProductName

    ''' <summary>
    ''' A bound of 13 gives indexes 0 to 13. GetSettings, SaveSettings and the stop timers use only
    ''' 1 to 12, one per deck. Elements stay Nothing until a player is assigned.
    ''' </summary>
    Friend g_MediaPlayer(13) As MediaPlayer.SoundPlayer
    Friend g_MediaPlayerTime As MediaPlayer.SoundPlayer
    Friend g_MediaPlayerTemperature As MediaPlayer.SoundPlayer


    Friend g_TimeCheck(13) As Boolean
    'Ensures we don't announce time twice in a row
    Friend g_TemperatureCheck(13) As Boolean
    Friend Const g_MaxVolume As Integer = 1000
    ' MediaPlayer volume has range of 0 to 1000

    ' Deck numbers, the index of each deck in the deck-indexed arrays.
    Friend Const CartOne As Integer = 1
    Friend Const CartTwo As Integer = 2
    Friend Const CartThree As Integer = 3
    Friend Const CartFour As Integer = 4
    Friend Const CartFive As Integer = 5
    Friend Const CartSix As Integer = 6
    Friend Const CartSeven As Integer = 7
    Friend Const CartEight As Integer = 8
    Friend Const CartNine As Integer = 9
    Friend Const CartTen As Integer = 10
    Friend Const CartEleven As Integer = 11
    Friend Const CartTwelve As Integer = 12

    Friend g_AutoEject As Boolean
    Friend g_Use24HourTime As Boolean
    Friend g_AnnounceTime As Boolean
    Friend g_AnnounceTemperature As Boolean

    Friend g_BlinkRate As Integer
    Friend g_CartEndColor As Color
    Friend g_CelsiusTemperature As Boolean
    Friend g_CheckBoxSetColor As Color
    Friend g_MetadataFileName As String

    Friend g_DeckColor As Color
    Friend g_DeckSize12 As Boolean
    Friend g_DisplayCartEndIndicator As Boolean
    Friend g_DisplayAlbumArt As Boolean
    Friend g_FavoriteFileName As String
    Friend g_FavoriteIndex As Integer
    Friend g_FirstRun As Boolean

    '   Milliseconds left to trigger first warning color
    Friend g_FirstWarning As Long

    Friend g_FirstWarningColor As Color
    Friend g_FlashCartEndIndicator As Boolean
    '   If True, Cannot Eject a playing cart
    Friend g_IdiotProof As Boolean

    Friend g_Initializing As Boolean
    Friend g_InstanceNumber As Integer
    '   Installation Date
    Friend g_InstallationDate As Date
    '   Keeps track of where selected favoritefolder was originally
    Friend g_LastSelectedFavoriteListViewIndex As Integer

    Friend g_LastWarning As Long

    Friend g_LastWarningColor As Color
    '   Log file name 
    Friend g_LogFile As String = g_UsersAppDataFolder & "\CartLog.txt"
    '   Log object 
    Friend g_LogStream As StreamWriter

    '   Duration of Long Overlap in milliseconds
    Friend g_LongOverlap As Long
    '   Maximum size of log file in bytes
    Friend g_MaximumLogSize As Long
    Friend g_Mp3RadioFieldNames As Boolean
    Friend g_NoExitPrompt As Boolean

    Friend g_NormalButtonColor As Color
    Friend g_NormalTimeColor As Color
    '   Cut over point in milliseconds between long and short overlaps
    Friend g_OverlapCutOver As Integer

    '   See if overlap is enabled
    Friend g_OverlapEnabled As Boolean
    '   Alternate Weather Temperatures
    Friend g_Temperature As String
    Friend g_PauseButtonColor As Color

    Friend g_PlayButtonColor As Color
    Friend g_RdsSupported As Boolean
    Friend g_Registered As Boolean
    '   Short Overlap time in milliseconds
    Friend g_ShortOverlap As Long

    Friend g_ShowTenths As Boolean
    Friend g_StopButtonColor As Color
    Friend g_TemperatureChecksDisabled As Boolean
    Friend g_TimeChecksDisabled As Boolean
    Friend g_TimeBackgroundColor As Color

    Friend g_TrialDays As Integer = 30
    Friend g_TrialDaysRemaining As Integer
    '   Vertical Splitter Bar Placement
    Friend g_VerticalSplitterDistance As Integer
    Friend g_WarnOnLoadDisabledChecks As Boolean
    Friend g_WavRadioFieldNames As Boolean
    '   Is TWC Weather Ok?
    Friend g_WeatherGood As Boolean

    Friend g_WmaRadioFieldNames As Boolean
    '   A set of favorite folders

    Friend g_FavoriteFolders As New Specialized.StringCollection


    Friend g_AlbumArtImage(13) As Image

    Friend g_Blink(13) As Boolean
    Friend g_Chain(13) As Boolean

    Friend g_ChainTime(13) As Long
    Friend g_LastFolder(13) As String

    Friend g_Loaded(13) As Boolean

    Friend g_LockVolume(13) As Boolean
    Friend g_SoundFile(13) As String

    Friend g_Started(13) As Boolean

    '   Specifies file types that can be imported into the player
    Friend Const g_AudioFiles As String = "Audio files (*.wav, *.mp3, *.wma)|*.wav;*.mp3;*.wma"
    Friend Const g_SaveSets As String = "Save sets (*.vcm)|*.vcm"

    ''' <summary>
    ''' Copies the stored settings into the g_ fields. The players g_MediaPlayer(1) to (12) must
    ''' already exist, because the volume lines dereference them. Every call resets both channels of
    ''' every deck to full volume.
    ''' </summary>
    Friend Sub GetSettings()

        'Objective: Read user settings

        My.Settings.Reload()

        ' These reads follow Reload, so any change made to My.Settings but not yet saved is
        ' discarded before being copied.
        g_FirstRun = My.Settings.FirstRun
        g_AutoEject = My.Settings.AutoEject
        g_BlinkRate = My.Settings.BlinkRate
        g_CartEndColor = My.Settings.CartEndColor
        g_CheckBoxSetColor = My.Settings.CheckBoxSetColor
        g_DeckColor = My.Settings.DeckColor
        g_DeckSize12 = My.Settings.DeckSize12
        g_DisplayCartEndIndicator = My.Settings.DisplayCartEndIndicator
        g_DisplayAlbumArt = My.Settings.DisplayAlbumArt
        g_FirstWarning = My.Settings.FirstWarning
        g_FirstWarningColor = My.Settings.FirstWarningColor
        g_FlashCartEndIndicator = My.Settings.FlashCartEndIndicator
        g_LastWarning = My.Settings.LastWarning
        g_LastWarningColor = My.Settings.LastWarningColor
        g_LongOverlap = My.Settings.LongOverlap
        g_NormalButtonColor = My.Settings.NormalButtonColor
        g_NormalTimeColor = My.Settings.NormalTimeColor
        g_OverlapCutOver = My.Settings.OverlapCutOver
        g_OverlapEnabled = My.Settings.OverlapEnabled
        g_PauseButtonColor = My.Settings.PauseButtonColor
        g_PlayButtonColor = My.Settings.PlayButtonColor
        g_ShortOverlap = My.Settings.ShortOverlap
        g_ShowTenths = My.Settings.ShowTenths
        g_StopButtonColor = My.Settings.StopButtonColor
        g_TimeBackgroundColor = My.Settings.TimeBackgroundColor
        g_VerticalSplitterDistance = My.Settings.VerticalSplitterDistance

        g_IdiotProof = My.Settings.IdiotProof

        'load players 1-12
        g_LastFolder(1) = My.Settings.LastFolder01
        g_LastFolder(2) = My.Settings.LastFolder02
        g_LastFolder(3) = My.Settings.LastFolder03
        g_LastFolder(4) = My.Settings.LastFolder04
        g_LastFolder(5) = My.Settings.LastFolder05
        g_LastFolder(6) = My.Settings.LastFolder06
        g_LastFolder(7) = My.Settings.LastFolder07
        g_LastFolder(8) = My.Settings.LastFolder08
        g_LastFolder(9) = My.Settings.LastFolder09
        g_LastFolder(10) = My.Settings.LastFolder10
        g_LastFolder(11) = My.Settings.LastFolder11
        g_LastFolder(12) = My.Settings.LastFolder12

        g_LockVolume(1) = My.Settings.LockVolume01
        g_LockVolume(2) = My.Settings.LockVolume02
        g_LockVolume(3) = My.Settings.LockVolume03
        g_LockVolume(4) = My.Settings.LockVolume04
        g_LockVolume(5) = My.Settings.LockVolume05
        g_LockVolume(6) = My.Settings.LockVolume06
        g_LockVolume(7) = My.Settings.LockVolume07
        g_LockVolume(8) = My.Settings.LockVolume08
        g_LockVolume(9) = My.Settings.LockVolume09
        g_LockVolume(10) = My.Settings.LockVolume10
        g_LockVolume(11) = My.Settings.LockVolume11
        g_LockVolume(12) = My.Settings.LockVolume12

        g_MediaPlayer(1).VolumeLeft = g_MaxVolume
        g_MediaPlayer(2).VolumeLeft = g_MaxVolume
        g_MediaPlayer(3).VolumeLeft = g_MaxVolume
        g_MediaPlayer(4).VolumeLeft = g_MaxVolume
        g_MediaPlayer(5).VolumeLeft = g_MaxVolume
        g_MediaPlayer(6).VolumeLeft = g_MaxVolume
        g_MediaPlayer(7).VolumeLeft = g_MaxVolume
        g_MediaPlayer(8).VolumeLeft = g_MaxVolume
        g_MediaPlayer(9).VolumeLeft = g_MaxVolume
        g_MediaPlayer(10).VolumeLeft = g_MaxVolume
        g_MediaPlayer(11).VolumeLeft = g_MaxVolume
        g_MediaPlayer(12).VolumeLeft = g_MaxVolume

        g_MediaPlayer(1).VolumeRight = g_MaxVolume
        g_MediaPlayer(2).VolumeRight = g_MaxVolume
        g_MediaPlayer(3).VolumeRight = g_MaxVolume
        g_MediaPlayer(4).VolumeRight = g_MaxVolume
        g_MediaPlayer(5).VolumeRight = g_MaxVolume
        g_MediaPlayer(6).VolumeRight = g_MaxVolume
        g_MediaPlayer(7).VolumeRight = g_MaxVolume
        g_MediaPlayer(8).VolumeRight = g_MaxVolume
        g_MediaPlayer(9).VolumeRight = g_MaxVolume
        g_MediaPlayer(10).VolumeRight = g_MaxVolume
        g_MediaPlayer(11).VolumeRight = g_MaxVolume
        g_MediaPlayer(12).VolumeRight = g_MaxVolume

        'Load our favorite folders
        If My.Settings.FavoriteFolders Is Nothing Then
            ' Not saved yet; we will set each to the My Music folder
            Dim FolderIndex As Integer
            ' Ten entries are appended to whatever the collection already holds, so the list has
            ' exactly ten only when it starts empty.
            For FolderIndex = 0 To 9
                g_FavoriteFolders.Add(System.Environment.GetFolderPath(Environment.SpecialFolder.MyMusic))
            Next
        Else
            ' String should have been saved when closing
            g_FavoriteFolders = My.Settings.FavoriteFolders
        End If

        g_AnnounceTime = My.Settings.AnnounceTime
        g_AnnounceTemperature = My.Settings.AnnounceTemperature

        g_Use24HourTime = My.Settings.Use24HourTime
        g_CelsiusTemperature = My.Settings.CelsiusTemperature

        'Maximum log size
        g_MaximumLogSize = My.Settings.MaximumLogSize
        g_WarnOnLoadDisabledChecks = My.Settings.WarnOnLoadDisabledChecks
        g_Mp3RadioFieldNames = My.Settings.Mp3RadioFieldNames
        g_WavRadioFieldNames = My.Settings.WaveRadioFieldNames
        g_WmaRadioFieldNames = My.Settings.WmaRadioFieldNames

        g_RdsSupported = My.Settings.RdsSupported

    End Sub

    ''' <summary>
    ''' Writes the g_ fields back into My.Settings. Any setting not assigned here keeps the value
    ''' already stored.
    ''' </summary>
    Friend Sub SaveSettings()

        'Save all application settings

        My.Settings.AutoEject = g_AutoEject
        My.Settings.BlinkRate = g_BlinkRate
        My.Settings.CartEndColor = g_CartEndColor
        My.Settings.CheckBoxSetColor = g_CheckBoxSetColor
        My.Settings.DeckSize12 = g_DeckSize12
        My.Settings.DisplayCartEndIndicator = g_DisplayCartEndIndicator
        My.Settings.DisplayAlbumArt = g_DisplayAlbumArt
        My.Settings.FirstWarning = g_FirstWarning
        My.Settings.FirstWarningColor = g_FirstWarningColor
        My.Settings.FlashCartEndIndicator = g_FlashCartEndIndicator
        My.Settings.LastWarning = g_LastWarning
        My.Settings.LastWarningColor = g_LastWarningColor
        My.Settings.LongOverlap = g_LongOverlap
        My.Settings.NormalButtonColor = g_NormalButtonColor
        My.Settings.NormalTimeColor = g_NormalTimeColor
        My.Settings.OverlapCutOver = g_OverlapCutOver
        My.Settings.OverlapEnabled = g_OverlapEnabled
        My.Settings.PauseButtonColor = g_PauseButtonColor
        My.Settings.PlayButtonColor = g_PlayButtonColor
        My.Settings.ShortOverlap = g_ShortOverlap
        My.Settings.ShowTenths = g_ShowTenths
        My.Settings.StopButtonColor = g_StopButtonColor
        My.Settings.TimeBackgroundColor = g_TimeBackgroundColor
        My.Settings.VerticalSplitterDistance = g_VerticalSplitterDistance

        My.Settings.IdiotProof = g_IdiotProof

        My.Settings.LastFolder01 = g_LastFolder(1)
        My.Settings.LastFolder02 = g_LastFolder(2)
        My.Settings.LastFolder03 = g_LastFolder(3)
        My.Settings.LastFolder04 = g_LastFolder(4)
        My.Settings.LastFolder05 = g_LastFolder(5)
        My.Settings.LastFolder06 = g_LastFolder(6)
        My.Settings.LastFolder07 = g_LastFolder(7)
        My.Settings.LastFolder08 = g_LastFolder(8)
        My.Settings.LastFolder09 = g_LastFolder(9)
        My.Settings.LastFolder10 = g_LastFolder(10)
        My.Settings.LastFolder11 = g_LastFolder(11)
        My.Settings.LastFolder12 = g_LastFolder(12)

        My.Settings.LockVolume01 = g_LockVolume(1)
        My.Settings.LockVolume02 = g_LockVolume(2)
        My.Settings.LockVolume03 = g_LockVolume(3)
        My.Settings.LockVolume04 = g_LockVolume(4)
        My.Settings.LockVolume05 = g_LockVolume(5)
        My.Settings.LockVolume06 = g_LockVolume(6)
        My.Settings.LockVolume07 = g_LockVolume(7)
        My.Settings.LockVolume08 = g_LockVolume(8)
        My.Settings.LockVolume09 = g_LockVolume(9)
        My.Settings.LockVolume10 = g_LockVolume(10)
        My.Settings.LockVolume11 = g_LockVolume(11)
        My.Settings.LockVolume12 = g_LockVolume(12)

        'Save our possibly edited favorite folders
        My.Settings.FavoriteFolders = g_FavoriteFolders

        My.Settings.AnnounceTime = g_AnnounceTime
        My.Settings.AnnounceTemperature = g_AnnounceTemperature

        My.Settings.Use24HourTime = g_Use24HourTime
        My.Settings.CelsiusTemperature = g_CelsiusTemperature

        'Maximum log size
        My.Settings.MaximumLogSize = g_MaximumLogSize

        'Save our current check disabled setting
        My.Settings.WarnOnLoadDisabledChecks = g_WarnOnLoadDisabledChecks
        My.Settings.Mp3RadioFieldNames = g_Mp3RadioFieldNames
        My.Settings.WaveRadioFieldNames = g_WavRadioFieldNames
        My.Settings.WmaRadioFieldNames = g_WmaRadioFieldNames

        'Save whether RDS is active
        My.Settings.RdsSupported = g_RdsSupported
        ' The assignments above only change memory. Nothing reaches the user's settings file until
        ' Save runs.
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Resizes the main window for 6 or 12 decks and recenters it. The window is hidden and layout
    ''' is suspended so the intermediate sizes are not drawn.
    ''' </summary>
    Friend Sub SetDeckSize(ByVal deckSize12 As Boolean)
        'Set deck size

        ' Do not let window be drawn
        MainForm.Opacity = 0
        'To hide redraws
        MainForm.SuspendLayout()

        Dim wid As Integer
        Dim hei As Integer
        ' Both layouts have six rows, so the height is the same and only the width grows by the
        ' second column. Example: rows of 90 px and a 30 px save-set button give 90 * 6 + 30 + 13
        ' = 583.
        If deckSize12 Then
            ' The caption names the other layout, so it reads 6 while twelve decks are shown.
            MainForm.ButtonDecks.Text = "6"
            g_DeckSize12 = True
            'Set New Width and Height
            'I use the button save set as a guide as to the proper height
            wid = MainForm.SplitContainerPlayer01.Width + MainForm.SplitContainerPlayer07.Width
            hei = (MainForm.SplitContainerPlayer01.Height * 6) + MainForm.ButtonSaveSet.Height + 13
        Else
            MainForm.ButtonDecks.Text = "12"
            g_DeckSize12 = False
            wid = MainForm.SplitContainerPlayer01.Width
            hei = (MainForm.SplitContainerPlayer01.Height * 6) + MainForm.ButtonSaveSet.Height + 13
        End If

        'Why are we using 13 pixels instead of 8?  Because a 3D control looks better.  We just need
        'the extra edge...
        MainForm.ClientSize = New Size(wid, hei)


        ' Centering must follow the resize, because it uses the form's new Width and Height.
        CenterForm()


        ' The timer handles the actual updating of the User interface
        MainForm.ResumeLayout()

        ' While g_Initializing is True, the UI timer is not started from here.
        If g_Initializing = False Then
            MainForm.TimerChangeUi.Enabled = True
        End If

        MainForm.Refresh()

    End Sub

    ''' <summary>
    ''' Centers against the size of the primary screen's working area. "/" yields a Double, and the
    ''' assignment rounds halves to even. Example: a width of 1920 and a form of 805 give 960 -
    ''' 402.5 = 557.5, which is set as 558.
    ''' </summary>
    Friend Sub CenterForm()
        'Center the main form on the working area of the primary screen
        MainForm.Left = (Screen.PrimaryScreen.WorkingArea.Width / 2) - (MainForm.Width / 2)
        MainForm.Top = (Screen.PrimaryScreen.WorkingArea.Height / 2) - (MainForm.Height / 2)
    End Sub
    ''' <summary>
    ''' The stop timers run 2 seconds longer than the long overlap, so a 3000 ms overlap gives 5000
    ''' ms. The Long sum is narrowed to Integer, which throws OverflowException above
    ''' Integer.MaxValue. A Timer Interval must also be above zero.
    ''' </summary>
    Friend Sub SetStopTimerIntervals()
        'Objective:  Adjust our set stop interval timers to reflect our current long overlap setting
        Dim intInterval As Integer

        intInterval = g_LongOverlap + 2000

        MainForm.TimerStop01.Interval = intInterval
        MainForm.TimerStop02.Interval = intInterval
        MainForm.TimerStop03.Interval = intInterval
        MainForm.TimerStop04.Interval = intInterval
        MainForm.TimerStop05.Interval = intInterval
        MainForm.TimerStop06.Interval = intInterval
        MainForm.TimerStop07.Interval = intInterval
        MainForm.TimerStop08.Interval = intInterval
        MainForm.TimerStop09.Interval = intInterval
        MainForm.TimerStop10.Interval = intInterval
        MainForm.TimerStop11.Interval = intInterval
        MainForm.TimerStop12.Interval = intInterval
    End Sub

    Friend Sub CloseWeather()
        ' Close Weather Program
    End Sub

    ''' <summary>
    ''' Starts NwsWeather.exe from the application's own folder. A failure is shown in a message box
    ''' and not rethrown, so the caller continues either way.
    ''' </summary>
    Friend Sub LoadWeather()
        'Load the weather app
        Try
            Dim psi As New System.Diagnostics.ProcessStartInfo(My.Application.Info.DirectoryPath + _
                "\NwsWeather.exe")
            System.Diagnostics.Process.Start(psi)
        Catch Ex As Exception
            MessageBox.Show("Unable to load Virtual Cart Machine Weather. The system returned the following information:" & Ex.Message, _
                CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Values from 1e9 up are shown in decimal GHz. The MHz and KHz bands start at 1048576 and 1024
    ''' but divide by 1000000 and 1000. Example: 1000000 is below 1048576 and prints "1,000.00 KHz",
    ''' while 44100 prints "44.10 KHz". Negative numbers, NaN and fractions between bands, such as
    ''' 1023.5, return an empty string. The N formats use the current culture's separators.
    ''' </summary>
    Public Function FormatHertz(ByVal hertz As Double) As String
        'I'll be damned if I can figure out how to make a function accept both doubles and integers (polymorphism)
        ' so I'll just double everything and cast the hertz to a double when calling this function
        Dim frq As Double


        If hertz >= 1000000000.0# Then
            frq = hertz / 1000000000.0#
            Return String.Format("{0:N2}", frq) & " GHz"
        ElseIf hertz >= 1048576 And hertz <= 1073741823 Then
            frq = hertz / 1000000
            Return String.Format("{0:N2}", frq) & " MHz"
        ElseIf hertz >= 1024 And hertz <= 1048575 Then
            frq = hertz / 1000
            Return String.Format("{0:N2}", frq) & " KHz"
        ElseIf hertz >= 0 And hertz <= 1023 Then
            frq = hertz
            Return String.Format("{0:N0}", hertz) & " Hz"
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Hours and seconds are padded to two digits, and minutes are padded only when hours are shown.
    ''' For example, 3725460 ms gives "01:02:05.5" and 65000 ms gives "1:05.0". Hours are left out
    ''' when zero.
    ''' </summary>
    Public Function FormatTime(ByVal millisecs As Long, ByVal showTenths As Boolean) As String
        'Objective:  Take milliseconds and convert to 99:59:59.9 (hours minutes seconds tenths of a second)
        Try
            Dim strHours As String
            Dim strMinutes As String
            Dim strSeconds As String
            Dim strTenths As String
            Dim dblTime As Double
            Dim intTime As Integer
            Dim intHours As Integer
            Dim intMins As Integer
            Dim intSecs As Integer
            Dim intTenths As Integer

            ' Math.Round rounds halves to even, so 1250 ms becomes 1.2 seconds, not 1.3.
            dblTime = Math.Round((millisecs / 1000), 1)
            ' Above Integer.MaxValue tenths, about 59,652 hours, CInt throws OverflowException,
            ' and the Catch turns that into an empty string.
            intTime = CInt(10 * dblTime)

            ' "/" yields a Double and Int floors it. Mod 100 keeps only two hour digits, so
            ' exactly 100 hours shows with no hours part at all.
            intHours = CInt((Int(intTime / 36000)) Mod 100)
            intMins = CInt(Int(intTime / 600) Mod 60)
            intSecs = CInt(Int(intTime / 10) Mod 60)

            intTenths = intTime Mod 10

            strHours = ""
            strMinutes = ""
            strSeconds = ""
            strTenths = ""

            'Just shows minutes and seconds if hours = zero
            If intHours = 0 Then
                strHours = ""
            ElseIf intHours.ToString.Length = 1 Then
                strHours = "0" + intHours.ToString + ":"
            ElseIf intHours.ToString.Length = 2 Then       'Show 10 - 99:59:59.9  
                strHours = intHours.ToString + ":"
            End If

            If intMins = 0 Then
                If intHours = 0 Then strMinutes = "0:" Else strMinutes = "00:"
            ElseIf intMins.ToString.Length = 1 Then
                If intHours = 0 Then strMinutes = intMins.ToString + ":" Else strMinutes = "0" + intMins.ToString + ":"
            ElseIf intMins.ToString.Length = 2 Then
                strMinutes = intMins.ToString + ":"
            End If

            If intSecs = 0 Then
                strSeconds = "00"
            ElseIf intSecs.ToString.Length = 1 Then
                strSeconds = "0" + intSecs.ToString
            ElseIf intSecs.ToString.Length = 2 Then
                strSeconds = intSecs.ToString
            End If


            If intTenths = 0 Then
                strTenths = ".0"
            Else
                strTenths = "." + intTenths.ToString
            End If


            If showTenths = True Then
                'Show the time
                FormatTime = strHours + strMinutes + strSeconds + strTenths
            Else
                FormatTime = strHours + strMinutes + strSeconds
            End If

        Catch ex As OverflowException

            FormatTime = ""

        End Try

    End Function

    ''' <summary>
    ''' Takes seconds, not milliseconds, and pads no field, so 65.0 gives "0:1:5.0". Unlike
    ''' FormatTime there is no Catch, so a value above about 214,748,364 seconds throws
    ''' OverflowException to the caller.
    ''' </summary>
    Public Function FormatSeconds(ByVal time As Double) As String
        'Objective:  Take seconds and convert to 99:59:59.9 (hours minutes seconds tenths of a second)

        Dim intTime As Integer
        Dim intHours As Integer
        Dim intMins As Integer
        Dim intSecs As Integer
        Dim intTenths As Integer

        'round at one decimal position
        time = Math.Round(time, 1)
        intTime = CInt(10 * time)

        intHours = (intTime \ 36000) Mod 100
        intMins = (intTime \ 600) Mod 60
        intSecs = (intTime \ 10) Mod 60

        intTenths = intTime Mod 10

        'Always show hours:minutes:seconds.tenths
        FormatSeconds = intHours.ToString + ":" + intMins.ToString + ":" + intSecs.ToString + "." + intTenths.ToString

    End Function

    ''' <summary>
    ''' Gives the same output as FormatSeconds but from milliseconds, so 65000 gives "0:1:5.0".
    ''' Overflow is not caught here either.
    ''' </summary>
    Public Function FormatMilliSeconds(ByVal millisecs As Long) As String
        'Objective:  Take milliseconds and convert to 99:59:59.9 (hours minutes seconds tenths of a second)

        Dim dblTime As Double
        Dim intTime As Integer
        Dim intHours As Integer
        Dim intMins As Integer
        Dim intSecs As Integer
        Dim intTenths As Integer


        'round at one decimal position
        dblTime = Math.Round((millisecs / 1000), 1)
        intTime = CInt(10 * dblTime)

        intHours = (intTime \ 36000) Mod 100
        intMins = (intTime \ 600) Mod 60
        intSecs = (intTime \ 10) Mod 60

        intTenths = intTime Mod 10

        'Always show hours:minutes:seconds.tenths
        FormatMilliSeconds = intHours.ToString + ":" + intMins.ToString + ":" + intSecs.ToString + "." + intTenths.ToString

    End Function

    ''' <summary>
    ''' Refreshes the weather values only when temperature announcements are on. Otherwise
    ''' g_WeatherGood and g_Temperature keep their previous values.
    ''' </summary>
    Friend Sub UpdateRegistry()

        If g_AnnounceTemperature = True Then
            RegistryModule.ReadRegistry()

            'Read weather information
            g_WeatherGood = _WeatherValid.TWCWeatherValid

            'Get temperature; the weather program writes it in degrees Fahrenheit
            If g_CelsiusTemperature = True And IsNumeric(_TwcCurrentConditions.Temperature) Then
                g_Temperature = CStr(CInt((CInt(_TwcCurrentConditions.Temperature) - 32) * 5 / 9))
            Else
                g_Temperature = _TwcCurrentConditions.Temperature
            End If

        End If

    End Sub

#Region "Logging functions"
    'The return value of these functions is a boolean which tells whether or not the method 
    'successfully completed

    'open log

    Friend Function OpenLog() As Boolean

        ' Returns False instead of throwing on file-not-found, I/O or security errors. The size
        ' limit is checked only here, so the log can grow past it while it stays open.
        Dim success As Boolean

        success = True

        'open log with try catch therein

        Try
            'close existing log
            If Not g_LogStream Is Nothing Then
                ' The old writer is closed first, so its open handle does not block the rename
                ' below.
                g_LogStream.Close()
                g_LogStream = Nothing
            End If

            'create folder if it does not exist
            If Not Directory.Exists(g_UsersAppDataFolder) Then
                Directory.CreateDirectory(g_UsersAppDataFolder)
            End If


            'Check to see if our log size is greater than the maximum
            If File.Exists(g_LogFile) Then
                Dim intLogSize As Long

                My.Settings.Reload()

                'Determine the actual size of the log
                Dim fiFile As FileInfo = New FileInfo(g_LogFile)
                intLogSize = fiFile.Length

                ' Only one backup generation is kept. With g_MaximumLogSize at 0, any non-empty
                ' log is rotated on every open.
                If intLogSize > g_MaximumLogSize Then
                    ' File.Move throws when the destination exists, so the previous backup has to
                    ' be deleted first.
                    If File.Exists(g_LogFile & ".bak") Then
                        File.Delete(g_LogFile & ".bak")
                    End If
                    File.Move(g_LogFile, g_LogFile & ".bak")
                End If

            End If

            'open the file in append mode
            g_LogStream = New StreamWriter(g_LogFile, True)

            'add opening log entry
            AppendLog("Opened Log")

        Catch FileNotFound As FileNotFoundException
            'file not found
            success = False

        Catch IOError As IOException
            'i/O problem
            success = False

        Catch securityError As Security.SecurityException
            'inadequate rights to create a file as they are locked out by administrator
            success = False

        End Try

        'return the success value
        Return success

    End Function

    ''' <summary>
    ''' This may be called before OpenLog, because the NullReferenceException from a missing writer
    ''' is caught and reported as False. The StreamWriter buffers entries, which reach disk on Flush
    ''' or Close. Timestamps use the current culture's short formats and are precise only to the
    ''' minute.
    ''' </summary>
    Friend Function AppendLog(ByVal message As String) As Boolean

        Dim success As Boolean

        success = True

        ' Log Format
        ' short date short time <TAB> string
        '12/07/2008 01:43 PM<TAB>Opened Log

        Try
            'write the line
            g_LogStream.WriteLine(Now.ToShortDateString & " " & Now.ToShortTimeString & vbTab & message)

        Catch ioProblem As IOException
            'io problem
            success = False

        Catch securityError As Security.SecurityException
            'Our app was denied rights to this file/folder
            success = False

        Catch Null As NullReferenceException
            'object is nothing
            success = False

        End Try

        AppendLog = success

    End Function

    ''' <summary>
    ''' Returns True when no log was ever opened.
    ''' </summary>
    Friend Function CloseLog() As Boolean

        Dim success As Boolean

        success = True

        Try
            'close the logfile
            If Not g_LogStream Is Nothing Then
                g_LogStream.Close()
            End If

        Catch ioError As IOException

            'io problem
            success = False

        Catch securityError As Security.SecurityException
            success = False

        End Try

        Return success

    End Function

    Friend Function ViewLog() As Boolean

        Dim success As Boolean

        success = True

        'flush the log and open it in the default viewer
        Try
            ' Flushes first so that entries still buffered in the writer are visible in the
            ' viewer.
            g_LogStream.Flush()

            ' Opens the file through its shell file association, so the program that shows it
            ' depends on the system.
            System.Diagnostics.Process.Start(g_LogFile)

        Catch ex As IOException
            'i/o problem
            success = False

        Catch securityError As Security.SecurityException
            'security
            success = False

        Catch Null As NullReferenceException
            'object is nothing
            success = False

        Catch noViewer As System.ComponentModel.Win32Exception
            'no program is set to open the file
            success = False

        End Try

        Return success

    End Function
#End Region

    ''' <summary>
    ''' Rewrites RDS.txt on each call, so it holds only the latest item. That item is one line of
    ''' nine double-quoted, comma-separated fields, the last being the current local long time. On
    ''' failure it logs the message and returns False.
    ''' </summary>
    Public Function WriteRds( _
        ByVal artist As String, ByVal title As String, _
        ByVal albumArtist As String, ByVal album As String, _
        ByVal duration As String, ByVal track As String, _
        ByVal genre As String, ByVal year As String) As Boolean
        'Objective:  Write out a file with our RDS information

        Dim strFile As String
        Dim tfRds As StreamWriter = Nothing
        Dim blnRds As Boolean
        Dim strTime As String

        If Not System.IO.Directory.Exists(g_UsersAppDataFolder & "\RDS") Then
            System.IO.Directory.CreateDirectory(g_UsersAppDataFolder & "\RDS")
        End If

        strFile = g_UsersAppDataFolder & "\RDS\RDS.txt"

        strTime = Date.Now.ToLongTimeString

        Try

            ' False means overwrite rather than append. StreamWriter defaults to UTF-8 without a
            ' byte order mark.
            tfRds = New StreamWriter(strFile, False)
            tfRds.WriteLine( _
                Chr(34) & artist & Chr(34) & "," & _
                Chr(34) & title & Chr(34) & "," & _
                Chr(34) & albumArtist & Chr(34) & "," & _
                Chr(34) & album & Chr(34) & "," & _
                Chr(34) & duration & Chr(34) & "," & _
                Chr(34) & track & Chr(34) & "," & _
                Chr(34) & genre & Chr(34) & "," & _
                Chr(34) & year & Chr(34) & "," & _
                Chr(34) & strTime & Chr(34))
            blnRds = True

        Catch ex As Exception
            'Log this issue
            AppendLog("An error occurred writing RDS.txt " & ex.Message)
            blnRds = False
        Finally
            ' This runs after a failed write too, so the file is not left open.
            If Not tfRds Is Nothing Then tfRds.Close()
        End Try

        Return blnRds

    End Function

    ''' <summary>
    ''' The named entries end at SynthPop. The blank strings after it give higher indexes an empty
    ''' name instead of an IndexOutOfRangeException, up to Genres.Length - 1.
    ''' </summary>
    Friend Genres As String() = New String() {"Blues", "Classic Rock", "Country", "Dance", "Disco", "Funk", "Grunge", _
    "Hip-Hop", "Jazz", "Metal", "New Age", "Oldies", "Other", "Pop", "R&B", "Rap", "Reggae", "Rock", "Techno", _
    "Industrial", "Alternative", "Ska", "Death Metal", "Pranks", "Sound Track", "Euro-Techno", "Ambient", "Trip-Hop", _
    "Vocal", "Jazz+Funk", "Fusion", "Trance", "Classical", "Instrumental", "Acid", "House", "Game", "Sound Clip", _
    "Gospel", "Noise", "Alternative Rock", "Bass", "Soul", "Punk", "Space", "Meditative", "Instrumental Pop", _
    "Instrumental Rock", "Ethnic", "Gothic", "Darkwave", "Techno-Industrial", "Electronic", "Pop-Folk", "Euro-Dance", _
    "Dream", "Southern Rock", "Comedy", "Cult", "Gangsta", "Top 40", "Christian Rap", "Pop/Funk", "Jungle", _
    "Native US", "Cabaret", "New Wave", "Psychadelic", "Rave", "Showtunes", "Trailer", "Lo-Fi", "Tribal", "Acid Punk", _
    "Acid Jazz", "Polka", "Retro", "Musical", "Rock & Roll", "Hard Rock", "Folk", "Folk-Rock", "National Folk", "Swing", _
    "Fast Fusion", "Bebob", "Latin", "Revival", "Celtic", "Bluegrass", "Avantgarde", "Gothic Rock", "Progressive Rock", _
    "Psychedelic Rock", "Symphonic Rock", "Slow Rock", "Big Band", "Chorus", "Easy Listening", "Acoustic", "Humour", "Speech", _
    "Chanson", "Opera", "Chamber Music", "Sonata", "Symphony", "Booty Bass", "Primus", "Porn Groove", "Satire", _
    "Slow Jam", "Club", "Tango", "Samba", "Folklore", "Ballad", "Power Ballad", "Rhytmic Soul", "Freestyle", "Duet", _
    "Punk Rock", "Drum Solo", "Acapella", "Euro-House", "Dance Hall", "Goa", "Drum & Bass", "Club-House", "Hardcore", _
    "Terror", "Indie", "BritPop", "Negerpunk", "Polsk Punk", "Beat", "Christian Gangsta", "Heavy Metal", "Black Metal", _
    "Crossover", "Contemporary Christian", "Christian Rock", "Merengue", "Salsa", "Thrash Metal", "Anime", "JPop", _
    "SynthPop", _
    "", "", "", "", "", "", "", "", "", "", _
    "", "", "", "", "", "", "", "", "", "", _
    "", "", "", "", "", "", "", "", "", "", _
    "", "", "", "", "", "", "", "", "", "", _
    "", "", "", "", "", "", "", "", "", "", _
    "", "", "", "", "", "", "", "", "", "", _
    "", "", "", "", "", "", "", "", "", "", _
    "", "", "", "", "", "", "", "", "", "", _
    "", "", "", "", "", "", "", "", "", "", _
    "", "", "", "", "", "", "", "", "", "", _
    "", "", "", "", "", "", "", ""}

End Module
