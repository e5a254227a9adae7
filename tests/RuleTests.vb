Imports System.Globalization
Imports Microsoft.Win32

''' <summary>
''' The rules the jobs rest on: the registry helpers, the time and frequency formats, and the log.
''' </summary>
Public Class RuleTests

    <Fact>
    Public Sub RegistryHelpersRoundTripAndReadMissingOrNonNumericEntriesAsZeroOrBlank()
        ' On the UI thread, as a missing key is logged.
        OnUi(Sub()
                 Try
                     ' A negative number round-trips through the numeric helpers.
                     Assert.True(SetNumericValue("QuasaZoTests", "Rules", "Keys", "Count", -1))
                     Assert.Equal(-1, GetNumericValue("QuasaZoTests", "Rules", "Keys", "Count"))
                     Assert.True(SetStringValue("QuasaZoTests", "Rules", "Keys", "Name", "Cart"))
                     Assert.Equal("Cart", GetStringValue("QuasaZoTests", "Rules", "Keys", "Name"))
                     ' A text value read through GetNumericValue gives 0.
                     Assert.Equal(0, GetNumericValue("QuasaZoTests", "Rules", "Keys", "Name"))
                     ' An empty string is still written, over the old value, but reported False.
                     Assert.False(SetStringValue("QuasaZoTests", "Rules", "Keys", "Name", ""))
                     Assert.Equal("", GetStringValue("QuasaZoTests", "Rules", "Keys", "Name"))
                     ' A missing subkey reads as 0 for a number and "" for a string.
                     Assert.Equal(0, GetNumericValue("QuasaZoTests", "Rules", "Missing", "Count"))
                     Assert.Equal("", GetStringValue("QuasaZoTests", "Rules", "Missing", "Name"))
                 Finally
                     ' DeleteSubKeyTree with False does not throw when the tree is absent, so this
                     ' cleanup also works when nothing was written.
                     Registry.CurrentUser.DeleteSubKeyTree("Software\QuasaZoTests", False)
                 End Try
             End Sub)
    End Sub

    <Fact>
    Public Sub HertzSecondsAndMillisecondsFormat()
        Dim culture As CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        ' The invariant culture fixes the decimal point, so "44.10" cannot come out with a comma.
        Threading.Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        Try
            ' Each unit is 1000 times the last, with two decimals above Hz: 44100 gives 44.10 KHz;
            ' a negative value gives "".
            Assert.Equal({"500 Hz", "44.10 KHz", "2.00 MHz", "2.00 GHz", ""},
                         {FormatHertz(500), FormatHertz(44100), FormatHertz(2000000), FormatHertz(2000000000.0), FormatHertz(-1)})
            ' These two formats do not pad: 3725.46 s is 1 h 2 min 5.46 s, shown as 1:2:5.5.
            Assert.Equal("1:2:5.5", FormatSeconds(3725.46))
            Assert.Equal("1:2:5.5", FormatMilliSeconds(3725460))
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub LogAppendsNothingBeforeItIsOpenedAndIsSetAsideOncePastItsMaximumSize()
        OnUi(Sub()
                 ' The maximum log size is saved here and restored afterwards, since other tests
                 ' use the same global.
                 Dim saved As Long = g_MaximumLogSize
                 Try
                     WithLogIn(Sub(folder)
                                   ' AppendLog reports False until OpenLog has been called.
                                   Assert.False(AppendLog("Too early"))
                                   g_MaximumLogSize = 1000
                                   ' Under a 1000-character limit, two open and close cycles leave
                                   ' both "Opened Log" entries in one file.
                                   For i As Integer = 1 To 2
                                       Assert.True(OpenLog())
                                       CloseLog()
                                   Next
                                   Dim kept As String = IO.File.ReadAllText(g_LogFile)
                                   Assert.Equal(2, kept.Split({"Opened Log"}, StringSplitOptions.None).Length - 1)
                                   ' One character under the kept size makes the next open move
                                   ' the whole file to .bak and start a new log with one entry.
                                   g_MaximumLogSize = kept.Length - 1
                                   Assert.True(OpenLog())
                                   CloseLog()
                                   Assert.Equal(kept, IO.File.ReadAllText(g_LogFile & ".bak"))
                                   Assert.Equal(1, IO.File.ReadAllText(g_LogFile).Split({"Opened Log"}, StringSplitOptions.None).Length - 1)
                               End Sub)
                 Finally
                     g_MaximumLogSize = saved
                 End Try
             End Sub)
    End Sub

End Class
