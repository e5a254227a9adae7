Imports System.Drawing

''' <summary>
''' The deck players: play, pause and stop, the time display with its warning colours, the end of a
''' cart and a chain into the next deck, and the rules they rest on (the chain time chosen at load,
''' FormatTime).
''' </summary>
Public Class PlayerTests

    ''' <summary>
    ''' Starts the main window with decks 1 and 2 empty, runs body and puts back what it changed:
    ''' both decks ejected, the stop timers' interval and every g_ setting read again from
    ''' My.Settings.
    ''' </summary>
    Private Shared Sub OnDecks(ByVal body As Action(Of MainForm))
        ' Decks 1 and 2 are ejected before body as well as after it, so carts left by earlier
        ' tests cannot change the timings a test measures.
        OnUi(Sub()
                 Dim main As MainForm = StartMainForm()
                 Try
                     CallPrivate(main, "ButtonEject01_Click", Nothing, EventArgs.Empty)
                     CallPrivate(main, "ButtonEject02_Click", Nothing, EventArgs.Empty)
                     body(main)
                 Finally
                     CallPrivate(main, "ButtonEject01_Click", Nothing, EventArgs.Empty)
                     CallPrivate(main, "ButtonEject02_Click", Nothing, EventArgs.Empty)
                     ' GetSettings undoes every g_ value a test set, and SetStopTimerIntervals
                     ' resets the stop timers a test shortened, such as TimerStop01.
                     GetSettings()
                     SetStopTimerIntervals()
                 End Try
             End Sub)
    End Sub

    Private Shared Sub Key(ByVal main As MainForm, ByVal keys As Keys)
        ' The key reaches the window's KeyUp handler with the window as sender, as a released key
        ' would.
        CallPrivate(main, "MainForm_KeyUp", main, New KeyEventArgs(keys))
    End Sub

    <Fact>
    Public Sub FKeysPlayPauseAndStopADeckWhileItsTimesCountAndTurnTheWarningColours()
        OnDecks(Sub(main)
                    ' The warnings are set in milliseconds remaining: yellow from 1700, red from
                    ' 1200.
                    g_ShowTenths = True
                    g_NormalTimeColor = Color.LimeGreen
                    g_FirstWarningColor = Color.Yellow
                    g_LastWarningColor = Color.Red
                    g_FirstWarning = 1700
                    g_LastWarning = 1200
                    CallPrivate(main, "LoadCart01", Data("info.wav"))
                    ' info.wav runs 2 seconds, so with tenths shown its total reads "0:02.0".
                    Assert.Equal("0:02.0", main.LabelTimeTotal01.Text)

                    ' F1 plays deck 1; with 2000 ms in total, the remaining time falls below 1700
                    ' about 300 ms in and turns yellow.
                    Key(main, Keys.F1)
                    Assert.True(WaitFor(Function() main.LabelTimeRemaining01.ForeColor = Color.Yellow, 2))
                    Assert.Equal(Color.LightGreen, main.LabelDeck01.BackColor)
                    Assert.True(g_Started(1))

                    ' Alt+F1 pauses, so 0.3 seconds later both the position and the elapsed text
                    ' must be unchanged.
                    Key(main, Keys.F1 Or Keys.Alt)
                    Dim held As Long = g_MediaPlayer(1).CurrentPosition
                    Dim shown As String = main.LabelTimeElapsed01.Text
                    ' A condition that is never true makes WaitFor simply wait the given 0.3
                    ' seconds.
                    WaitFor(Function() False, 0.3)
                    Assert.Equal(held, g_MediaPlayer(1).CurrentPosition)
                    Assert.Equal(shown, main.LabelTimeElapsed01.Text)

                    ' F1 again resumes from the held position; red follows once under 1200 ms
                    ' remain, about 800 ms into the cart.
                    Key(main, Keys.F1)
                    Assert.True(WaitFor(Function() main.LabelTimeRemaining01.ForeColor = Color.Red, 2))
                    Assert.True(g_MediaPlayer(1).CurrentPosition > held)
                    Assert.NotEqual(shown, main.LabelTimeElapsed01.Text)

                    ' Shift+F1 stops: the position goes back to 0 and started is cleared, but the
                    ' cart stays loaded, and the elapsed label is blank a moment later.
                    Key(main, Keys.F1 Or Keys.Shift)
                    Assert.Equal(0L, g_MediaPlayer(1).CurrentPosition)
                    Assert.False(g_MediaPlayer(1).Playing)
                    Assert.False(g_Started(1))
                    WaitFor(Function() False, 0.1)
                    Assert.Equal("", main.LabelTimeElapsed01.Text)
                    Assert.True(g_Loaded(1))
                End Sub)
    End Sub

    <Fact>
    Public Sub ACartThatEndsFlashesItsEjectButtonIsStoppedLaterAndWithAutoEjectIsEjected()
        OnDecks(Sub(main)
                    g_AutoEject = False
                    g_DisplayCartEndIndicator = True
                    g_FlashCartEndIndicator = True
                    g_NormalButtonColor = Color.WhiteSmoke
                    g_CartEndColor = Color.Red
                    g_ShowTenths = False
                    ' A 300 ms stop timer keeps the wait after the cart's end short.
                    main.TimerStop01.Interval = 300
                    ' untitled~c.wav runs 1 second, shown as "0:01" with tenths off.
                    CallPrivate(main, "LoadCart01", Data("untitled~c.wav"))

                    CallPrivate(main, "ButtonPlay01_Click", Nothing, EventArgs.Empty)
                    ' g_Blink turns on when the cart reaches its end, which must happen within 3
                    ' seconds.
                    Assert.True(WaitFor(Function() g_Blink(1), 3))
                    ' Until the stop timer stops it, the ended cart still counts as started.
                    Assert.True(g_Started(1))
                    ' The ended cart rests at its 1000 ms end, not playing, with elapsed and
                    ' remaining blanked.
                    Assert.Equal(1000L, g_MediaPlayer(1).CurrentPosition)
                    Assert.False(g_MediaPlayer(1).Playing)
                    Assert.Equal("", main.LabelTimeElapsed01.Text)
                    Assert.Equal("", main.LabelTimeRemaining01.Text)
                    Assert.Equal("0:01", main.LabelTimeTotal01.Text)
                    ' The eject button flashes: it must first turn red, then back to the normal
                    ' colour.
                    Assert.True(WaitFor(Function() main.ButtonEject01.BackColor = Color.Red, 2))
                    Assert.True(WaitFor(Function() main.ButtonEject01.BackColor = Color.WhiteSmoke, 2))
                    ' The stop timer then clears started, and with auto eject off the cart stays
                    ' loaded.
                    Assert.True(WaitFor(Function() Not g_Started(1), 2))
                    Assert.True(g_Loaded(1))

                    ' With auto eject on, the same cart played to its end is ejected: its panel is
                    ' hidden, its file is "" and blinking is off.
                    g_AutoEject = True
                    CallPrivate(main, "ButtonPlay01_Click", Nothing, EventArgs.Empty)
                    Assert.True(g_MediaPlayer(1).Playing)
                    Assert.True(WaitFor(Function() Not g_Loaded(1), 3))
                    Assert.False(main.PanelCartLoaded01.Visible)
                    Assert.Equal("", g_SoundFile(1))
                    Assert.False(g_Blink(1))
                End Sub)
    End Sub

    <Fact>
    Public Sub AChainedDeckStartsTheNextLoadedDeckAtItsChainPointAndIsUnchainedAtItsEnd()
        OnDecks(Sub(main)
                    ' info.wav runs 2000 ms, and a 500 ms short overlap with a 30-second cut-over
                    ' puts deck 1's chain point at 2000 - 500 = 1500 ms.
                    g_ShortOverlap = 500
                    g_OverlapCutOver = 30
                    CallPrivate(main, "LoadCart01", Data("info.wav"))
                    CallPrivate(main, "LoadCart02", Data("untitled~c.wav"))
                    ' Ticking the chain box is what sets g_Chain(1).
                    main.CheckBoxChain01.Checked = True
                    Assert.True(g_Chain(1))

                    CallPrivate(main, "ButtonPlay01_Click", Nothing, EventArgs.Empty)
                    ' Deck 1's position is caught at the first check that sees deck 2 started, so
                    ' it must lie between the 1500 ms chain point and the 2000 ms end.
                    Dim handedOver As Long = -1
                    Assert.True(WaitFor(Function()
                                            If g_Started(2) Then handedOver = g_MediaPlayer(1).CurrentPosition
                                            Return g_Started(2)
                                        End Function, 3))
                    Assert.InRange(handedOver, 1500L, 1999L)
                    Assert.True(g_MediaPlayer(1).Playing)
                    Assert.True(g_MediaPlayer(2).Playing)
                    ' Deck 2 starts from its beginning, under 200 ms in when seen, with its update
                    ' timer running while deck 1 still plays.
                    Assert.True(g_MediaPlayer(2).CurrentPosition < 200)
                    Assert.True(main.TimerUpdate02.Enabled)

                    ' When deck 1 ends, both its chain box and g_Chain(1) are cleared.
                    Assert.True(WaitFor(Function() Not main.CheckBoxChain01.Checked, 2))
                    Assert.False(g_Chain(1))
                End Sub)
    End Sub

    ''' <summary>
    ''' Every deck's LoadCart chooses the chain time from the file: the full length for a cold
    ''' start (~c) or a cart no longer than the short overlap, else the length less the short
    ''' overlap up to the cut-over (seconds, inclusive), less the long overlap beyond it.
    ''' </summary>
    <Fact>
    Public Sub EveryDeckChainsAtTheLengthLessTheOverlapTheCartCallsFor()
        OnUi(Sub()
                 Dim main As MainForm = StartMainForm()
                 ' With a 700 ms long overlap: the ~c file chains at its full 1000 ms; 2000 ms of
                 ' info.wav is no longer than a 2000 overlap, so 2000; a 2-second cut-over
                 ' includes 2 s, so 2000 - 300 = 1700; a 1-second cut-over gives 2000 - 700 =
                 ' 1300.
                 Dim cases = {(File:="untitled~c.wav", Overlap:=200L, Cut:=30, Chain:=1000L),
                              (File:="info.wav", Overlap:=2000L, Cut:=30, Chain:=2000L),
                              (File:="info.wav", Overlap:=300L, Cut:=2, Chain:=1700L),
                              (File:="info.wav", Overlap:=300L, Cut:=1, Chain:=1300L)}
                 Try
                     g_LongOverlap = 700
                     For n As Integer = 1 To 12
                         ' Each case loads into the same deck in turn, so every load replaces the
                         ' cart before it.
                         For Each c In cases
                             g_ShortOverlap = c.Overlap
                             g_OverlapCutOver = c.Cut
                             CallPrivate(main, String.Format("LoadCart{0:00}", n), Data(c.File))
                             ' On failure the message gives the deck, the case and the chain time
                             ' found.
                             Assert.True(c.Chain = g_ChainTime(n), String.Format("deck {0}, {1}: {2}", n, c, g_ChainTime(n)))
                         Next
                     Next
                 Finally
                     ' All twelve decks are ejected and the overlap settings are read back, even
                     ' when a case fails.
                     For n As Integer = 1 To 12
                         CallPrivate(main, String.Format("ButtonEject{0:00}_Click", n), Nothing, EventArgs.Empty)
                     Next
                     GetSettings()
                 End Try
             End Sub)
    End Sub

    <Fact>
    Public Sub FormatTimeShowsMinutesAndSecondsWithHoursOnlyWhenThereAreAndTenthsOnRequest()
        ' Times are rounded, not cut: 1260 ms gives 0:01.3 and 0:01, 59960 gives 1:00.0 and 1:00;
        ' hours appear only from 3600000 ms, padded with minutes to two digits, and Long.MaxValue
        ' gives "".
        Dim cases = {(Ms:=0L, Tenths:="0:00.0", Whole:="0:00"),
                     (Ms:=65000L, Tenths:="1:05.0", Whole:="1:05"),
                     (Ms:=1260L, Tenths:="0:01.3", Whole:="0:01"),
                     (Ms:=59960L, Tenths:="1:00.0", Whole:="1:00"),
                     (Ms:=754300L, Tenths:="12:34.3", Whole:="12:34"),
                     (Ms:=4500000L, Tenths:="01:15:00.0", Whole:="01:15:00"),
                     (Ms:=3725460L, Tenths:="01:02:05.5", Whole:="01:02:05"),
                     (Ms:=Long.MaxValue, Tenths:="", Whole:="")}
        ' All cases are compared at once as (tenths, whole) pairs.
        Assert.Equal(cases.Select(Function(c) (c.Tenths, c.Whole)),
                     cases.Select(Function(c) (FormatTime(c.Ms, True), FormatTime(c.Ms, False))))
    End Sub

End Class
