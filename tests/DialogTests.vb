Imports Microsoft.Win32

''' <summary>
''' The registration dialog and the favourites dialog, each driven as a user would while it is
''' open.
''' </summary>
Public Class DialogTests

    ''' <summary>The start's registration step (Startup.RegistrationHandler) with act done on the dialog.</summary>
    Private Shared Function Register(ByVal act As Action(Of RegistrationForm)) As DialogResult
        ' The dialog is the project's default form instance, so after the start step its
        ' DialogResult is the result the dialog closed with.
        Dim dialog As RegistrationForm = QuasaZo.My.MyProject.Forms.RegistrationForm
        ' WhenShown runs act once the dialog is shown, while the start step's non-public shared
        ' method, reached by reflection, runs inside Run.
        WhenShown(dialog, act,
                  Sub() Run(Sub() GetType(Startup).GetMethod("RegistrationHandler", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).Invoke(Nothing, Nothing)))
        Return dialog.DialogResult
    End Function

    <Fact>
    Public Sub RegistrationRefusesAWrongKeyAndContinueCarriesOnWhileTrialDaysRemain()
        OnUi(Sub()
                 SetCompany()
                 ' Unregistered with five trial days left, so Continue is expected to close the
                 ' dialog with OK.
                 g_Registered = False
                 g_TrialDaysRemaining = 5
                 ' stored reads the Registered value under the registration key, or Nothing when
                 ' the key is absent, so the test can see that a refused key writes nothing.
                 Dim stored As Func(Of Object) = Function()
                                                     Using key As RegistryKey = Registry.CurrentUser.OpenSubKey(_RegistrationKey)
                                                         Return If(key Is Nothing, Nothing, key.GetValue("Registered"))
                                                     End Using
                                                 End Function
                 Dim before As Object = stored()

                 ' A well-formed but wrong key is refused: the error message is shown and the
                 ' dialog ends with No.
                 Assert.Equal(DialogResult.No, Register(Sub(dialog)
                                                            dialog.TextBoxName.Text = "Test User"
                                                            dialog.TextBoxProductKey.Text = "ABCDE-ABCDE-ABCDE-ABCDE-AB"
                                                            dialog.ButtonActivate.PerformClick()
                                                        End Sub))
                 Assert.Equal({"Sorry, either you have mistyped your name or product key or the product key is invalid."}, Messages)
                 Assert.False(g_Registered)
                 ' The value matches the one read before the attempt, so the refused key left the
                 ' registry as it was.
                 Assert.Equal(before, stored())

                 ' Continue during the trial ends with OK and shows no message at all.
                 Assert.Equal(DialogResult.OK, Register(Sub(dialog) dialog.ButtonContinue.PerformClick()))
                 Assert.Empty(Messages)
             End Sub)
    End Sub

    <Fact>
    Public Sub FavouriteFolderSetWithBrowseListsItsAudioFilesLoadsAndPlaysThePickedOneAfterATimeCheckAndIsKept()
        ' The folder gets three audio files and one text file; the listing must leave the text
        ' file out.
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "DialogTests_" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        For Each name As String In {"info.wav", "tagged.wma", "tagged.mp3"}
            IO.File.Copy(Data(name), IO.Path.Combine(folder, name))
        Next
        IO.File.WriteAllText(IO.Path.Combine(folder, "notes.txt"), "not audio")
        OnUi(Sub()
                 Dim main As MainForm = StartMainForm()
                 ' The first favourite folder and the time-check setting are saved here so Finally
                 ' can put them back, in the saved settings too.
                 Dim saved As String = g_FavoriteFolders(0)
                 Dim dialog As FavoritesDialog = QuasaZo.My.MyProject.Forms.FavoritesDialog
                 Dim listed As String() = Nothing
                 Dim announceTime As Boolean = g_AnnounceTime
                 Try
                     ' The deck held a time check before the file is picked.
                     g_AnnounceTime = True
                     ' With g_AnnounceTime on, the time-check link fills deck 1 with a time check,
                     ' so the later pick must replace a cart already loaded.
                     WhenShown(dialog, Sub(shown) CallPrivate(dialog, "LinkLabelTimeCheck_LinkClicked", Nothing, Nothing),
                               Sub() Run(Sub() CallPrivate(main, "ButtonLoadFavorite01_Click", Nothing, EventArgs.Empty)))
                     Assert.Equal("Time Check", main.LabelTitle01.Text)
                     WhenShown(dialog, Sub(shown)
                                           ' Browse: the folder browser is answered with the folder as a user picks it.
                                           Using picker As New Timer With {.Interval = 50}
                                               ' The folder browser is found by its title; setting
                                               ' SelectedPath and then DialogResult to OK closes it
                                               ' as if the user had chosen the folder.
                                               AddHandler picker.Tick, Sub()
                                                                           Dim browser As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Text = "Browse For Folder" AndAlso f.Visible)
                                                                           If browser Is Nothing Then Return
                                                                           picker.Stop()
                                                                           dialog.FolderBrowserDialogFavorites.SelectedPath = folder
                                                                           browser.DialogResult = DialogResult.OK
                                                                       End Sub
                                               picker.Start()
                                               ' This call waits until the folder browser closes,
                                               ' which the picker timer brings about.
                                               CallPrivate(dialog, "LinkLabelBrowse01_LinkClicked", Nothing, Nothing)
                                           End Using
                                           ' The favourite link lists the folder's files in
                                           ' ListViewFolder; listed is sorted so the check does
                                           ' not depend on the listing order.
                                           CallPrivate(dialog, "LinkLabelFavorite01_LinkClicked", Nothing, Nothing)
                                           listed = dialog.ListViewFolder.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).OrderBy(Function(t) t).ToArray()
                                           dialog.ListViewFolder.Items.Cast(Of ListViewItem).Single(Function(i) i.Text = "tagged.mp3").Selected = True
                                           ' Double-clicking with tagged.mp3 selected loads that
                                           ' file into deck 1.
                                           CallPrivate(dialog, "ListViewFolder_DoubleClick", Nothing, EventArgs.Empty)
                                       End Sub,
                               Sub() Run(Sub() CallPrivate(main, "ButtonLoadFavorite01_Click", Nothing, EventArgs.Empty)))

                     ' Only the three audio files are listed; notes.txt is left out.
                     Assert.Equal({"info.wav", "tagged.mp3", "tagged.wma"}, listed)
                     Assert.Equal(IO.Path.Combine(folder, "tagged.mp3"), g_SoundFile(1))
                     Assert.Equal("Test Title", main.LabelTitle01.Text)
                     ' After play the deck still holds the picked file, so the earlier time check
                     ' did not come back.
                     CallPrivate(main, "ButtonPlay01_Click", Nothing, EventArgs.Empty)
                     Assert.Equal(IO.Path.Combine(folder, "tagged.mp3"), g_SoundFile(1))
                     Assert.True(g_MediaPlayer(1).Playing)
                     ' A restart reads the folders back from the saved settings.
                     QuasaZo.My.Settings.Reload()
                     ' GetSettings copies the reloaded settings into the g_ variables, as a start
                     ' does.
                     GetSettings()
                     Assert.Equal(folder, g_FavoriteFolders(0))
                 Finally
                     g_AnnounceTime = announceTime
                     ' Deck 1 is ejected, folder 0 is restored and saved for later runs, and the
                     ' temp folder is deleted last.
                     CallPrivate(main, "ButtonEject01_Click", Nothing, EventArgs.Empty)
                     g_FavoriteFolders(0) = saved
                     QuasaZo.My.Settings.FavoriteFolders = g_FavoriteFolders
                     QuasaZo.My.Settings.Save()
                     IO.Directory.Delete(folder, True)
                 End Try
             End Sub)
    End Sub

End Class
