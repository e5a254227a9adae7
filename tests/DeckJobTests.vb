''' <summary>
''' The deck jobs of the main window: eject, volume, sets of carts and the 6/12 deck layout.
''' </summary>
Public Class DeckJobTests

    ''' <summary>Calls the main window's handler name for deck n, e.g. "ButtonEject{0:00}_Click".</summary>
    Private Shared Sub Deck(ByVal main As MainForm, ByVal name As String, ByVal n As Integer)
        ' Deck puts n into name with two digits, so deck 3 gives "ButtonEject03_Click"; the
        ' handler is then called with Nothing as both its sender and its event arguments.
        CallPrivate(main, String.Format(name, n), Nothing, Nothing)
    End Sub

    Private Shared Function Loaded() As Boolean()
        ' Index 0 of g_Loaded is skipped, so the array holds decks 1 to 12 at positions 0 to 11,
        ' and deck 3's state is at position 2.
        Return Enumerable.Range(1, 12).Select(Function(n) g_Loaded(n)).ToArray()
    End Function

    ''' <summary>
    ''' Runs action while a timer fills the file dialog titled title with path and presses its
    ''' Open or Save button, as a user types a name in the dialog.
    ''' </summary>
    Private Shared Sub AnswerFileDialog(ByVal title As String, ByVal path As String, ByVal action As Action)
        ' action does not return while the file dialog waits for its user, so a timer that ticks
        ' every 50 ms on this same thread gives the answer; Using disposes the timer once action
        ' returns.
        Using user As New Timer With {.Interval = 50}
            AddHandler user.Tick, Sub()
                                      ' The dialog is found by its window title among the visible
                                      ' open forms; a tick that comes before the dialog appears
                                      ' returns at once, and the timer keeps ticking until it
                                      ' finds one.
                                      Dim dialog As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Text = title AndAlso f.Visible)
                                      If dialog Is Nothing Then Return
                                      ' The timer is stopped before the dialog is filled, so a
                                      ' later tick cannot fill it again while the click is being
                                      ' handled.
                                      user.Stop()
                                      Dim all As New List(Of Control)
                                      ' walk collects the dialog and every control under it, depth
                                      ' first, so controls inside nested containers are found too.
                                      Dim walk As Action(Of Control) = Sub(c)
                                                                           all.Add(c)
                                                                           For Each child As Control In c.Controls
                                                                               walk(child)
                                                                           Next
                                                                       End Sub
                                      walk(dialog)
                                      ' Single throws unless exactly one editable (DropDown style)
                                      ' combo box is found; that box takes the path as the typed
                                      ' file name.
                                      all.OfType(Of ComboBox).Single(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                                      ' Single also needs exactly one button captioned Open or
                                      ' Save; clicking it closes the dialog with the typed path
                                      ' and lets action carry on.
                                      all.OfType(Of Button).Single(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
                                  End Sub
            user.Start()
            action()
        End Using
    End Sub

    <Fact>
    Public Sub EjectEmptiesOneDeckAndEjectAllEmptiesEveryDeckOnlyAfterYes()
        OnUi(Sub()
                 Dim main As MainForm = StartMainForm()
                 ' All twelve decks are loaded with the same file, so the checks below can tell
                 ' which decks were emptied.
                 Run(Sub()
                         For n As Integer = 1 To 12
                             CallPrivate(main, String.Format("LoadCart{0:00}", n), Data("info.wav"))
                         Next
                     End Sub)
                 ' Ejecting deck 3 must empty only that deck: the expected sequence is True for
                 ' every n except 3.
                 Deck(main, "ButtonEject{0:00}_Click", 3)
                 Assert.Equal(Enumerable.Range(1, 12).Select(Function(n) n <> 3), Loaded())
                 Assert.Equal("", g_SoundFile(3))
                 Assert.False(main.PanelCartLoaded03.Visible)

                 ' Answered No, eject-all shows its one confirmation and empties nothing, so 11
                 ' decks stay loaded.
                 Run(Sub() CallPrivate(main, "ButtonEjectAll_Click", Nothing, EventArgs.Empty), DialogResult.No)
                 Assert.Equal({"Are you sure you want to eject all decks?"}, Messages)
                 Assert.Equal(11, Loaded().Count(Function(b) b))
                 ' Answered Yes, every deck is emptied and each deck's sound file is reset to "".
                 Run(Sub() CallPrivate(main, "ButtonEjectAll_Click", Nothing, EventArgs.Empty), DialogResult.Yes)
                 Assert.DoesNotContain(True, Loaded())
                 Assert.All(Enumerable.Range(1, 12), Sub(n) Assert.Equal("", g_SoundFile(n)))
             End Sub)
    End Sub

    <Fact>
    Public Sub VolumeBarsSetTheirChannelAndWithLockMoveTogether()
        OnUi(Sub()
                 Dim main As MainForm = StartMainForm()
                 For Each n As Integer In Enumerable.Range(1, 12)
                     ' Find with True also searches nested containers; Single fails if any deck's
                     ' bar or lock box is missing or found twice.
                     Dim left As TrackBar = CType(main.Controls.Find(String.Format("TrackBarVolumeLeft{0:00}", n), True).Single(), TrackBar)
                     Dim right As TrackBar = CType(main.Controls.Find(String.Format("TrackBarVolumeRight{0:00}", n), True).Single(), TrackBar)
                     Dim lock As CheckBox = CType(main.Controls.Find(String.Format("CheckBoxLock{0:00}", n), True).Single(), CheckBox)
                     ' The lock state is saved here so the Finally block can put it back for later
                     ' tests.
                     Dim locked As Boolean = lock.Checked
                     ' volume reads both player channels and both bars, so one assertion checks
                     ' that the player and the bars agree.
                     Dim volume As Func(Of Integer()) = Function() {g_MediaPlayer(n).VolumeLeft, g_MediaPlayer(n).VolumeRight, left.Value, right.Value}
                     Try
                         ' Unlocked, each bar's MouseMove sets only its own channel: left 300 then
                         ' right 600 give {300, 600, 300, 600}.
                         lock.Checked = False
                         left.Value = 300
                         Deck(main, "TrackBarVolumeLeft{0:00}_MouseMove", n)
                         right.Value = 600
                         Deck(main, "TrackBarVolumeRight{0:00}_MouseMove", n)
                         Assert.Equal({300, 600, 300, 600}, volume())

                         ' Locked, a move on either bar sets both bars and both channels: left 200
                         ' gives all 200, and then right 800 gives all 800.
                         lock.Checked = True
                         left.Value = 200
                         Deck(main, "TrackBarVolumeLeft{0:00}_MouseMove", n)
                         Assert.Equal({200, 200, 200, 200}, volume())
                         right.Value = 800
                         Deck(main, "TrackBarVolumeRight{0:00}_MouseMove", n)
                         Assert.Equal({800, 800, 800, 800}, volume())
                     Finally
                         ' Both bars and both channels go back to the bar maximum, and the lock to
                         ' its saved state, even when an assertion fails.
                         lock.Checked = locked
                         left.Value = left.Maximum
                         right.Value = right.Maximum
                         g_MediaPlayer(n).VolumeLeft = left.Maximum
                         g_MediaPlayer(n).VolumeRight = right.Maximum
                     End Try
                 Next
             End Sub)
    End Sub

    <Fact>
    Public Sub SaveSetWritesTheTwelveDeckLinesAndLoadSetReloadsThemIntoTheirDecks()
        ' A GUID in the name keeps this set file apart from any other file in the temp folder.
        Dim setFile As String = IO.Path.Combine(IO.Path.GetTempPath(), "DeckJobTests_" & Guid.NewGuid().ToString("N") & ".vcm")
        OnUi(Sub()
                 Dim main As MainForm = StartMainForm()
                 Try
                     CallPrivate(main, "LoadCart02", Data("tagged.mp3"))
                     CallPrivate(main, "LoadCart11", Data("info.wav"))
                     ' With carts in decks 2 and 11 only, the save dialog is answered with
                     ' setFile.
                     AnswerFileDialog("Save Current Set of Carts", setFile, Sub() CallPrivate(main, "ButtonSaveSet_Click", Nothing, EventArgs.Empty))
                     ' The set file holds one line per deck, blank for an empty deck, so only
                     ' indexes 1 and 10 carry paths.
                     Dim lines As String() = Enumerable.Repeat("", 12).ToArray()
                     lines(1) = Data("tagged.mp3")
                     lines(10) = Data("info.wav")
                     Assert.Equal(lines, IO.File.ReadAllLines(setFile))

                     ' Deck 5 is loaded before the set is loaded back; its line in the set is
                     ' blank, so the expected sound file for deck 5 is "", which shows that the
                     ' load replaced every deck.
                     CallPrivate(main, "LoadCart05", Data("tagged.wma"))
                     ' The warning about stopping all carts is answered Yes, then the load dialog
                     ' is answered with setFile.
                     Run(Sub() AnswerFileDialog("Load Set of Saved Carts", setFile, Sub() CallPrivate(main, "ButtonLoadSet_Click", Nothing, EventArgs.Empty)), DialogResult.Yes)
                     Assert.Equal({"Warning: all currently loaded and/or playing carts will be stopped and unloaded. Do you wish to proceed?"}, Messages)
                     Assert.Equal(lines, Enumerable.Range(1, 12).Select(Function(n) g_SoundFile(n)))
                     ' The titles show that each reloaded cart was read in again, not just its
                     ' path stored.
                     Assert.Equal({"Test Title", "Wav Title"}, {main.LabelTitle02.Text, main.LabelTitle11.Text})
                 Finally
                     ' Eject-all (answered Yes) and the file's removal run even when an assertion
                     ' fails.
                     Run(Sub() CallPrivate(main, "ButtonEjectAll_Click", Nothing, EventArgs.Empty), DialogResult.Yes)
                     IO.File.Delete(setFile)
                 End Try
             End Sub)
    End Sub

    <Fact>
    Public Sub DecksButtonSwitchesBetweenTwelveAndSixDecks()
        OnUi(Sub()
                 Dim main As MainForm = StartMainForm()
                 ' twelve adds the widths of the containers for decks 1 and 7, the client width
                 ' the window is expected to have in the 12-deck layout.
                 Dim twelve As Integer = main.SplitContainerPlayer01.Width + main.SplitContainerPlayer07.Width
                 Dim toggle As Action = Sub()
                                            CallPrivate(main, "ButtonDecks_Click", Nothing, EventArgs.Empty)
                                            ' The switch counts as done only once Opacity is back
                                            ' at 1, so each toggle waits for that before any size
                                            ' is read.
                                            Assert.True(WaitFor(Function() main.Opacity >= 1))
                                        End Sub
                 ' The test starts from the 12-deck layout whatever the stored setting, and there
                 ' the button reads "6".
                 If Not g_DeckSize12 Then toggle()
                 Assert.Equal({"6", CStr(twelve)}, {main.ButtonDecks.Text, CStr(main.ClientSize.Width)})
                 ' In the 6-deck layout the button reads "12" and the window narrows to the width
                 ' of deck 1's container.
                 toggle()
                 Assert.False(g_DeckSize12)
                 Assert.Equal({"12", CStr(main.SplitContainerPlayer01.Width)}, {main.ButtonDecks.Text, CStr(main.ClientSize.Width)})
                 ' Switching back must restore exactly the width measured at the start.
                 toggle()
                 Assert.True(g_DeckSize12)
                 Assert.Equal(twelve, main.ClientSize.Width)
             End Sub)
    End Sub

End Class
