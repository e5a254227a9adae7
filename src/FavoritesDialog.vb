''' <summary>
''' Lets the user pick a .wav, .wma or .mp3 file from one of ten favourite folders, or choose a time
''' or temperature check, and hands the choice back through the shared g_FavoriteFileName when the
''' dialog closes with OK. Folder paths live in the shared g_FavoriteFolders array, in slots 0 to 9.
''' Each slot has a link label showing the folder's last path segment, a browse link that replaces
''' the path, and an entry at the same index in ComboBoxFavorites. Choosing a favourite through its
''' link or the combo routes into FillListView, which lists the folder's audio files with their full
''' paths in a second column; selecting or double-clicking a row records that path. Load populates
''' the labels and combo first, and every close writes the selected index and the folder array to
''' the application settings and saves them.
''' </summary>
Public Class FavoritesDialog


    ''' <summary>
    ''' Runs on every close, whether through OK, Cancel, a check link or a double-click, so folders
    ''' changed with the browse links are persisted even when the dialog is cancelled.
    ''' </summary>
    Private Sub FavoritesDialog_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        'Save states
        If ComboBoxFavorites.SelectedIndex >= 0 Then
            ' With no combo selection the index is -1, which is stored as 0 so the next Load
            ' selects the first favourite.
            g_FavoriteIndex = ComboBoxFavorites.SelectedIndex
        Else
            g_FavoriteIndex = 0
        End If
        ' Writes the whole shared folder array, including slots replaced through BrowseFolder, to
        ' the user settings; Save commits it so it is there on the next run.
        My.Settings.FavoriteFolders = g_FavoriteFolders
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' Fills the ten link labels, their tooltips and the combo from the shared folder array,
    ''' selects the remembered favourite and decides which check links are offered. The code reads
    ''' slots 0 to 9, so the array needs at least ten entries.
    ''' </summary>
    Private Sub FavoritesDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' When the shared folder array is Nothing, everything below is skipped: the labels keep
        ' their designer text, the combo stays empty and no file list is filled.
        Dim i As Integer

        'Get favorites
        If Not g_FavoriteFolders Is Nothing Then

            'Fill favorites list box
            LinkLabelFavorite01.Text = g_FavoriteFolders(0).Substring(g_FavoriteFolders(0).LastIndexOf("\") + 1)
            ' The label above shows only the text after the last backslash. For example,
            ' C:\Sounds\Jingles gives Jingles, and a path with no backslash is shown whole because
            ' -1 + 1 = 0. C:\ gives an empty label. The tooltip keeps the full path.
            ToolTip1.SetToolTip(LinkLabelFavorite01, g_FavoriteFolders(0))

            LinkLabelFavorite02.Text = g_FavoriteFolders(1).Substring(g_FavoriteFolders(1).LastIndexOf("\") + 1)
            ToolTip1.SetToolTip(LinkLabelFavorite02, g_FavoriteFolders(1))

            LinkLabelFavorite03.Text = g_FavoriteFolders(2).Substring(g_FavoriteFolders(2).LastIndexOf("\") + 1)
            ToolTip1.SetToolTip(LinkLabelFavorite03, g_FavoriteFolders(2))

            LinkLabelFavorite04.Text = g_FavoriteFolders(3).Substring(g_FavoriteFolders(3).LastIndexOf("\") + 1)
            ToolTip1.SetToolTip(LinkLabelFavorite04, g_FavoriteFolders(3))

            LinkLabelFavorite05.Text = g_FavoriteFolders(4).Substring(g_FavoriteFolders(4).LastIndexOf("\") + 1)
            ToolTip1.SetToolTip(LinkLabelFavorite05, g_FavoriteFolders(4))

            LinkLabelFavorite06.Text = g_FavoriteFolders(5).Substring(g_FavoriteFolders(5).LastIndexOf("\") + 1)
            ToolTip1.SetToolTip(LinkLabelFavorite06, g_FavoriteFolders(5))

            LinkLabelFavorite07.Text = g_FavoriteFolders(6).Substring(g_FavoriteFolders(6).LastIndexOf("\") + 1)
            ToolTip1.SetToolTip(LinkLabelFavorite07, g_FavoriteFolders(6))

            LinkLabelFavorite08.Text = g_FavoriteFolders(7).Substring(g_FavoriteFolders(7).LastIndexOf("\") + 1)
            ToolTip1.SetToolTip(LinkLabelFavorite08, g_FavoriteFolders(7))

            LinkLabelFavorite09.Text = g_FavoriteFolders(8).Substring(g_FavoriteFolders(8).LastIndexOf("\") + 1)
            ToolTip1.SetToolTip(LinkLabelFavorite09, g_FavoriteFolders(8))

            LinkLabelFavorite10.Text = g_FavoriteFolders(9).Substring(g_FavoriteFolders(9).LastIndexOf("\") + 1)
            ToolTip1.SetToolTip(LinkLabelFavorite10, g_FavoriteFolders(9))

            ' The combo holds the full paths in slot order, so a combo index equals an array
            ' index, which is the link label number minus one.
            ComboBoxFavorites.Items.Clear()
            For i = 0 To 9
                ComboBoxFavorites.Items.Add(g_FavoriteFolders(i))
            Next

            'Select one, if index valid
            If g_FavoriteIndex <= (ComboBoxFavorites.Items.Count - 1) Then
                ' Setting SelectedIndex raises SelectedIndexChanged, which fills the file list for
                ' the remembered folder. Only an index above the last item falls back to 0; for
                ' example, a stored 12 with ten items selects the first favourite.
                ComboBoxFavorites.SelectedIndex = g_FavoriteIndex
            Else
                ' The fallback also rewrites the shared index, so the highlight below and the
                ' value saved on close agree with the combo.
                ComboBoxFavorites.SelectedIndex = 0
                g_FavoriteIndex = 0
            End If
            ' The highlight follows g_FavoriteIndex, which at this point matches the combo
            ' selection.
            HighlightLinkLabel(g_FavoriteIndex)

            'Announce Time
            If g_AnnounceTime And Not g_TimeChecksDisabled Then
                ' The time check link is shown and usable only when time announcements are on and
                ' time checks are not disabled; otherwise it is hidden and disabled so it cannot
                ' be triggered.
                LinkLabelTimeCheck.Visible = True
                LinkLabelTimeCheck.Enabled = True
            Else
                LinkLabelTimeCheck.Visible = False
                LinkLabelTimeCheck.Enabled = False
            End If

            'Announce Temperature
            If g_AnnounceTemperature And Not g_TemperatureChecksDisabled Then
                ' When temperature announcements are on and not disabled, the link is always
                ' visible, but it is clickable only while g_WeatherGood is true; otherwise
                ' LabelTemperatureStatus is shown instead.
                LinkLabelTemperatureCheck.Visible = True
                If g_WeatherGood Then
                    LinkLabelTemperatureCheck.Enabled = True
                    LabelTemperatureStatus.Visible = False
                Else
                    LinkLabelTemperatureCheck.Enabled = False
                    LabelTemperatureStatus.Visible = True
                End If
            Else
                ' When the feature is off, both controls are hidden and the link's Enabled state
                ' is left unchanged.
                LinkLabelTemperatureCheck.Visible = False
                LabelTemperatureStatus.Visible = False
            End If

        End If

    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click

        'Set the dialog restult with OK  - this will close the form
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        ' Close raises FormClosing, which saves the folder array and combo index before the caller
        ' sees the OK result.
        Me.Close()

    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click

        'Set the dialog restult with Cancel  - this will close the form
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        ' Cancel still goes through FormClosing, so folder edits and the selected index are saved.
        ' g_FavoriteFileName keeps whatever a list selection last put there.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Fills the file list for the folder at the chosen combo slot. It warns when FillListView
    ''' returns an empty string, which covers both a folder with no matching files and a folder that
    ''' cannot be found. The link highlight is not changed here.
    ''' </summary>
    Private Sub ComboBoxFavorites_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxFavorites.SelectedIndexChanged

        Dim index As Integer
        Dim fileCount As String

        index = ComboBoxFavorites.SelectedIndex
        fileCount = FillListView(g_FavoriteFolders(index))
        If String.IsNullOrEmpty(fileCount) Then
            MessageBox.Show("This folder contains no .wav, .wma,  or .mp3 files or cannot be found.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End If

    End Sub

    ''' <summary>
    ''' Replaces favourite slot 0 with a folder picked by the user. An empty return means the
    ''' browser was cancelled, and then nothing changes.
    ''' </summary>
    Private Sub LinkLabelBrowse01_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelBrowse01.LinkClicked

        Dim newFolder As String = ""

        'Browse for new location for Favorites folder
        newFolder = BrowseFolder(g_FavoriteFolders(0))
        If Not String.IsNullOrEmpty(newFolder) Then

            'Save the Favorite Folder
            g_FavoriteFolders(0) = newFolder
            ' The label and tooltip follow the same last-segment and full-path rule as Load.
            LinkLabelFavorite01.Text = g_FavoriteFolders(0).Substring(g_FavoriteFolders(0).LastIndexOf("\") + 1)
            ToolTip1.SetToolTip(LinkLabelFavorite01, g_FavoriteFolders(0))
            ' Rebuilds the combo so the entry for this slot shows the new path; if this slot is
            ' the selected one, the file list is refilled from the new folder.
            UpdateComboBox()

        End If

    End Sub

    ''' <summary>
    ''' Same steps as the first browse link, applied to slot 1 and LinkLabelFavorite02.
    ''' </summary>
    Private Sub LinkLabelBrowse02_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelBrowse02.LinkClicked

        Dim newFolder As String = ""

        'Browse for new location for Favorites folder
        newFolder = BrowseFolder(g_FavoriteFolders(1))
        If Not String.IsNullOrEmpty(newFolder) Then

            'Save the Favorite Folder
            g_FavoriteFolders(1) = newFolder
            LinkLabelFavorite02.Text = g_FavoriteFolders(1).Substring(g_FavoriteFolders(1).LastIndexOf("\") + 1)
            ToolTip1.SetToolTip(LinkLabelFavorite02, g_FavoriteFolders(1))
            UpdateComboBox()

        End If

    End Sub

    ''' <summary>
    ''' Same steps as the first browse link, for slot 2.
    ''' </summary>
    Private Sub LinkLabelBrowse03_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelBrowse03.LinkClicked

        Dim newFolder As String = ""

        'Browse for new location for Favorites folder
        newFolder = BrowseFolder(g_FavoriteFolders(2))
        If Not String.IsNullOrEmpty(newFolder) Then

            'Save the Favorite Folder
            g_FavoriteFolders(2) = newFolder
            LinkLabelFavorite03.Text = g_FavoriteFolders(2).Substring(g_FavoriteFolders(2).LastIndexOf("\") + 1)
            ToolTip1.SetToolTip(LinkLabelFavorite03, g_FavoriteFolders(2))
            UpdateComboBox()

        End If

    End Sub

    ''' <summary>
    ''' Same steps as the first browse link, for slot 3.
    ''' </summary>
    Private Sub LinkLabelBrowse04_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelBrowse04.LinkClicked

        Dim newFolder As String = ""

        'Browse for new location for Favorites folder
        newFolder = BrowseFolder(g_FavoriteFolders(3))
        If Not String.IsNullOrEmpty(newFolder) Then

            'Save the Favorite Folder
            g_FavoriteFolders(3) = newFolder
            LinkLabelFavorite04.Text = g_FavoriteFolders(3).Substring(g_FavoriteFolders(3).LastIndexOf("\") + 1)
            ToolTip1.SetToolTip(LinkLabelFavorite04, g_FavoriteFolders(3))
            UpdateComboBox()

        End If

    End Sub

    ''' <summary>
    ''' Same steps as the first browse link, for slot 4.
    ''' </summary>
    Private Sub LinkLabelBrowse05_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelBrowse05.LinkClicked

        Dim newFolder As String = ""

        'Browse for new location for Favorites folder
        newFolder = BrowseFolder(g_FavoriteFolders(4))
        If Not String.IsNullOrEmpty(newFolder) Then

            'Save the Favorite Folder
            g_FavoriteFolders(4) = newFolder
            LinkLabelFavorite05.Text = g_FavoriteFolders(4).Substring(g_FavoriteFolders(4).LastIndexOf("\") + 1)
            ToolTip1.SetToolTip(LinkLabelFavorite05, g_FavoriteFolders(4))
            UpdateComboBox()

        End If

    End Sub

    ''' <summary>
    ''' Same steps as the first browse link, for slot 5.
    ''' </summary>
    Private Sub LinkLabelBrowse06_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelBrowse06.LinkClicked

        Dim newFolder As String = ""

        'Browse for new location for Favorites folder
        newFolder = BrowseFolder(g_FavoriteFolders(5))
        If Not String.IsNullOrEmpty(newFolder) Then

            'Save the Favorite Folder
            g_FavoriteFolders(5) = newFolder
            LinkLabelFavorite06.Text = g_FavoriteFolders(5).Substring(g_FavoriteFolders(5).LastIndexOf("\") + 1)
            ToolTip1.SetToolTip(LinkLabelFavorite06, g_FavoriteFolders(5))
            UpdateComboBox()

        End If

    End Sub

    ''' <summary>
    ''' Same steps as the first browse link, for slot 6.
    ''' </summary>
    Private Sub LinkLabelBrowse07_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelBrowse07.LinkClicked

        Dim newFolder As String = ""

        'Browse for new location for Favorites folder
        newFolder = BrowseFolder(g_FavoriteFolders(6))
        If Not String.IsNullOrEmpty(newFolder) Then

            'Save the Favorite Folder
            g_FavoriteFolders(6) = newFolder
            LinkLabelFavorite07.Text = g_FavoriteFolders(6).Substring(g_FavoriteFolders(6).LastIndexOf("\") + 1)
            ToolTip1.SetToolTip(LinkLabelFavorite07, g_FavoriteFolders(6))
            UpdateComboBox()

        End If

    End Sub

    ''' <summary>
    ''' Same steps as the first browse link, for slot 7.
    ''' </summary>
    Private Sub LinkLabelBrowse08_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelBrowse08.LinkClicked

        Dim newFolder As String = ""

        'Browse for new location for Favorites folder
        newFolder = BrowseFolder(g_FavoriteFolders(7))
        If Not String.IsNullOrEmpty(newFolder) Then

            'Save the Favorite Folder
            g_FavoriteFolders(7) = newFolder
            LinkLabelFavorite08.Text = g_FavoriteFolders(7).Substring(g_FavoriteFolders(7).LastIndexOf("\") + 1)
            ToolTip1.SetToolTip(LinkLabelFavorite08, g_FavoriteFolders(7))
            UpdateComboBox()

        End If

    End Sub

    ''' <summary>
    ''' Same steps as the first browse link, for slot 8.
    ''' </summary>
    Private Sub LinkLabelBrowse09_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelBrowse09.LinkClicked

        Dim newFolder As String = ""

        'Browse for new location for Favorites folder
        newFolder = BrowseFolder(g_FavoriteFolders(8))
        If Not String.IsNullOrEmpty(newFolder) Then

            'Save the Favorite Folder
            g_FavoriteFolders(8) = newFolder
            LinkLabelFavorite09.Text = g_FavoriteFolders(8).Substring(g_FavoriteFolders(8).LastIndexOf("\") + 1)
            ToolTip1.SetToolTip(LinkLabelFavorite09, g_FavoriteFolders(8))
            UpdateComboBox()

        End If

    End Sub

    ''' <summary>
    ''' Same steps as the first browse link, for slot 9, the last one the array is read at.
    ''' </summary>
    Private Sub LinkLabelBrowse10_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelBrowse10.LinkClicked

        Dim newFolder As String = ""

        'Browse for new location for Favorites folder
        newFolder = BrowseFolder(g_FavoriteFolders(9))
        If Not String.IsNullOrEmpty(newFolder) Then

            'Save the Favorite Folder
            g_FavoriteFolders(9) = newFolder
            LinkLabelFavorite10.Text = g_FavoriteFolders(9).Substring(g_FavoriteFolders(9).LastIndexOf("\") + 1)
            ToolTip1.SetToolTip(LinkLabelFavorite10, g_FavoriteFolders(9))
            UpdateComboBox()

        End If

    End Sub

    ''' <summary>
    ''' Marks slot 0 and shows its files, either through the combo change event or directly when
    ''' slot 0 is already the selected one.
    ''' </summary>
    Private Sub LinkLabelFavorite01_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelFavorite01.LinkClicked

        Dim fileCount As String
        ' Highlighting comes before the early exit, so it applies on both paths.
        HighlightLinkLabel(0)
        ' Setting SelectedIndex raises SelectedIndexChanged, and so fills the list, only when the
        ' index actually changes. The explicit fill below only covers clicking the favourite that
        ' is already selected.
        If ComboBoxFavorites.SelectedIndex <> 0 Then
            ComboBoxFavorites.SelectedIndex = 0
            Exit Sub
        End If
        fileCount = FillListView(g_FavoriteFolders(0))
        If String.IsNullOrEmpty(fileCount) Then
            MessageBox.Show("This folder contains no .wav, .wma,  or .mp3 files or cannot be found.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End If

    End Sub

    ''' <summary>
    ''' Same flow as the first favourite link, for slot 1.
    ''' </summary>
    Private Sub LinkLabelFavorite02_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelFavorite02.LinkClicked

        Dim fileCount As String
        HighlightLinkLabel(1)
        If ComboBoxFavorites.SelectedIndex <> 1 Then
            ComboBoxFavorites.SelectedIndex = 1
            Exit Sub
        End If
        fileCount = FillListView(g_FavoriteFolders(1))
        If String.IsNullOrEmpty(fileCount) Then
            MessageBox.Show("This folder contains no .wav, .wma,  or .mp3 files or cannot be found.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End If

    End Sub

    ''' <summary>
    ''' Same flow as the first favourite link, for slot 2.
    ''' </summary>
    Private Sub LinkLabelFavorite03_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelFavorite03.LinkClicked

        Dim fileCount As String
        HighlightLinkLabel(2)
        If ComboBoxFavorites.SelectedIndex <> 2 Then
            ComboBoxFavorites.SelectedIndex = 2
            Exit Sub
        End If
        fileCount = FillListView(g_FavoriteFolders(2))
        If String.IsNullOrEmpty(fileCount) Then
            MessageBox.Show("This folder contains no .wav, .wma,  or .mp3 files or cannot be found.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End If

    End Sub

    ''' <summary>
    ''' Same flow as the first favourite link, for slot 3.
    ''' </summary>
    Private Sub LinkLabelFavorite04_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelFavorite04.LinkClicked

        Dim fileCount As String
        HighlightLinkLabel(3)
        If ComboBoxFavorites.SelectedIndex <> 3 Then
            ComboBoxFavorites.SelectedIndex = 3
            Exit Sub
        End If
        fileCount = FillListView(g_FavoriteFolders(3))
        If String.IsNullOrEmpty(fileCount) Then
            MessageBox.Show("This folder contains no .wav, .wma,  or .mp3 files or cannot be found.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End If

    End Sub

    ''' <summary>
    ''' Same flow as the first favourite link, for slot 4.
    ''' </summary>
    Private Sub LinkLabelFavorite05_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelFavorite05.LinkClicked

        Dim fileCount As String
        HighlightLinkLabel(4)
        If ComboBoxFavorites.SelectedIndex <> 4 Then
            ComboBoxFavorites.SelectedIndex = 4
            Exit Sub
        End If
        fileCount = FillListView(g_FavoriteFolders(4))
        If String.IsNullOrEmpty(fileCount) Then
            MessageBox.Show("This folder contains no .wav, .wma,  or .mp3 files or cannot be found.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End If

    End Sub

    ''' <summary>
    ''' Same flow as the first favourite link, for slot 5.
    ''' </summary>
    Private Sub LinkLabelFavorite06_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelFavorite06.LinkClicked

        Dim fileCount As String
        HighlightLinkLabel(5)
        If ComboBoxFavorites.SelectedIndex <> 5 Then
            ComboBoxFavorites.SelectedIndex = 5
            Exit Sub
        End If
        fileCount = FillListView(g_FavoriteFolders(5))
        If String.IsNullOrEmpty(fileCount) Then
            MessageBox.Show("This folder contains no .wav, .wma,  or .mp3 files or cannot be found.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End If

    End Sub

    ''' <summary>
    ''' Same flow as the first favourite link, for slot 6.
    ''' </summary>
    Private Sub LinkLabelFavorite07_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelFavorite07.LinkClicked

        Dim fileCount As String
        HighlightLinkLabel(6)
        If ComboBoxFavorites.SelectedIndex <> 6 Then
            ComboBoxFavorites.SelectedIndex = 6
            Exit Sub
        End If
        fileCount = FillListView(g_FavoriteFolders(6))
        If String.IsNullOrEmpty(fileCount) Then
            MessageBox.Show("This folder contains no .wav, .wma,  or .mp3 files or cannot be found.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End If

    End Sub

    ''' <summary>
    ''' Same flow as the first favourite link, for slot 7.
    ''' </summary>
    Private Sub LinkLabelFavorite08_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelFavorite08.LinkClicked

        Dim fileCount As String
        HighlightLinkLabel(7)
        If ComboBoxFavorites.SelectedIndex <> 7 Then
            ComboBoxFavorites.SelectedIndex = 7
            Exit Sub
        End If
        fileCount = FillListView(g_FavoriteFolders(7))
        If String.IsNullOrEmpty(fileCount) Then
            MessageBox.Show("This folder contains no .wav, .wma,  or .mp3 files or cannot be found.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End If

    End Sub

    ''' <summary>
    ''' Same flow as the first favourite link, for slot 8.
    ''' </summary>
    Private Sub LinkLabelFavorite09_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelFavorite09.LinkClicked

        Dim fileCount As String
        HighlightLinkLabel(8)
        If ComboBoxFavorites.SelectedIndex <> 8 Then
            ComboBoxFavorites.SelectedIndex = 8
            Exit Sub
        End If
        fileCount = FillListView(g_FavoriteFolders(8))
        If String.IsNullOrEmpty(fileCount) Then
            MessageBox.Show("This folder contains no .wav, .wma,  or .mp3 files or cannot be found.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End If

    End Sub

    ''' <summary>
    ''' Same flow as the first favourite link, for slot 9.
    ''' </summary>
    Private Sub LinkLabelFavorite10_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelFavorite10.LinkClicked

        Dim fileCount As String
        HighlightLinkLabel(9)
        If ComboBoxFavorites.SelectedIndex <> 9 Then
            ComboBoxFavorites.SelectedIndex = 9
            Exit Sub
        End If
        fileCount = FillListView(g_FavoriteFolders(9))
        If String.IsNullOrEmpty(fileCount) Then
            MessageBox.Show("This folder contains no .wav, .wma,  or .mp3 files or cannot be found.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End If

    End Sub

    Private Sub LinkLabelTimeCheck_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelTimeCheck.LinkClicked

        ' Leaves the fixed text TimeCheck in the shared file name instead of a file path, then
        ' closes with OK. The link can only be clicked when Load enabled it.
        g_FavoriteFileName = "TimeCheck"

        'Set the dialog restult with OK  - this will close the form
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub LinkLabelTemperatureCheck_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelTemperatureCheck.LinkClicked

        ' Works like the time check but leaves the marker TemperatureCheck. Load enables this link
        ' only while g_WeatherGood is true.
        g_FavoriteFileName = "TemperatureCheck"

        'Set the dialog restult with OK  - this will close the form
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    ''' <summary>
    ''' Closes with OK for the double-clicked file, taking its full path from the second column that
    ''' FillListView added.
    ''' </summary>
    Private Sub ListViewFolder_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListViewFolder.DoubleClick

        Try

            If ListViewFolder.SelectedItems.Count > 0 Then
                ' The row comes from the index recorded by ItemSelectionChanged rather than from
                ' SelectedItems, so it is whichever item that event last reported.
                g_FavoriteFileName = ListViewFolder.Items(g_LastSelectedFavoriteListViewIndex).SubItems.Item(1).Text
                'Set the dialog restult with OK  - this will close the form
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
                Me.Close()
            End If

        Catch ex As Exception

            ' Any failure, such as a recorded index that is no longer in the list, is shown to the
            ' user and the dialog stays open.
            MessageBox.Show("Selection error: " & ex.Message, CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        End Try

    End Sub

    ''' <summary>
    ''' Tracks the list selection in shared state. Every select or deselect event records its row
    ''' index. A selection stores that row's full path, and a deselection clears the file name to
    ''' "", so OK with no row selected returns an empty name.
    ''' </summary>
    Private Sub ListViewFolder_ItemSelectionChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ListViewItemSelectionChangedEventArgs) Handles ListViewFolder.ItemSelectionChanged

        Try
            'Get the index of the selected item, and save global for single click from ListView
            g_LastSelectedFavoriteListViewIndex = e.ItemIndex

            'Save file name for return
            If e.IsSelected Then
                ' SubItems(1) is the full path added by FillListView; the visible first column
                ' holds only the file name.
                g_FavoriteFileName = ListViewFolder.Items(e.ItemIndex).SubItems.Item(1).Text
            Else
                g_FavoriteFileName = ""
            End If

        Catch ex As Exception

            ' Errors are reported to the user, and the shared values keep whatever was assigned
            ' before the failure.
            MessageBox.Show("Selection error: " & ex.Message, CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' Opens the folder browser at lastFolder when that directory exists, otherwise at the desktop.
    ''' It returns the chosen path, or "" when the browser is cancelled, and every browse link
    ''' treats "" as no change.
    ''' </summary>
    Private Function BrowseFolder(ByVal lastFolder As String) As String

        Dim result As DialogResult
    
        Me.FolderBrowserDialogFavorites.Description = "Browse for New Favorite Folder"
        If IO.Directory.Exists(lastFolder) Then
            Me.FolderBrowserDialogFavorites.SelectedPath = lastFolder
        Else
            Me.FolderBrowserDialogFavorites.SelectedPath = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        End If
        ' Only existing folders can be chosen; the browser offers no button to create a new one.
        Me.FolderBrowserDialogFavorites.ShowNewFolderButton = False
        result = Me.FolderBrowserDialogFavorites.ShowDialog()
        ' Any result other than OK, for example closing the browser window, yields "".
        If result = System.Windows.Forms.DialogResult.OK Then
            Return Me.FolderBrowserDialogFavorites.SelectedPath
        Else
            Return ""
        End If

    End Function

    ''' <summary>
    ''' Replaces the list contents with the audio files found directly in folder and returns the
    ''' number listed, as text.
    ''' </summary>
    Private Function FillListView(ByVal folder As String) As String

        Dim infoFile As IO.FileInfo
        Dim lvItem As ListViewItem
        Dim strResult As String = ""

        lvItem = Nothing

        Try

            ' Clearing first means a missing folder leaves an empty list, and a failure partway
            ' through leaves only the rows added so far, never the previous folder's files.
            ListViewFolder.Items.Clear()
            If IO.Directory.Exists(folder) Then

                Dim folderInfo As New IO.DirectoryInfo(folder)
                ' GetFiles with *.* lists only the top level of the folder; subfolders are not
                ' searched.
                For Each infoFile In folderInfo.GetFiles("*.*")
                    ' Extensions are lowered before comparing, so Song.MP3 matches .mp3; files of
                    ' any other type are skipped.
                    If infoFile.Extension.ToLower = ".wav" Then
                        'Add wave file
                        lvItem = ListViewFolder.Items.Add(infoFile.Name, 0)
                        ' The full path goes into the second column, which the selection and
                        ' double-click handlers read back.
                        lvItem.SubItems.Add(infoFile.FullName)
                    ElseIf infoFile.Extension.ToLower = ".wma" Then
                        'Add Wma file
                        lvItem = ListViewFolder.Items.Add(infoFile.Name, 1)
                        lvItem.SubItems.Add(infoFile.FullName)
                    ElseIf infoFile.Extension.ToLower = ".mp3" Then
                        'Add Mp3 file
                        lvItem = ListViewFolder.Items.Add(infoFile.Name, 2)
                        lvItem.SubItems.Add(infoFile.FullName)
                    End If
                Next

                ' The count is returned as text. A folder that exists but holds no .wav, .wma or
                ' .mp3 files yields "", as does a missing folder or a failed
                ' listing.
                strResult = ListViewFolder.Items.Count.ToString
                ' For example, two .wav files and one .mp3 among other files give three items and
                ' the result "3", while zero items turn "0" into "".
                If ListViewFolder.Items.Count = 0 Then strResult = ""

            Else

                strResult = ""

            End If

        Catch ex As Exception

            ' The error is reported here and the method still returns. strResult stays "" when the
            ' failure comes before the count, so the caller also shows its no-files message.
            MessageBox.Show("ListView Error: " & ex.Message)

        End Try

        Return strResult

    End Function

    ''' <summary>
    ''' Repopulates the combo from the shared folder array after a browse link changes a slot,
    ''' keeping the same slot selected.
    ''' </summary>
    Private Sub UpdateComboBox()

        Dim i As Integer

        Dim selectedIndex As Integer = ComboBoxFavorites.SelectedIndex

        ' Clearing the items drops the current combo selection, so it is restored after the refill.
        ComboBoxFavorites.Items.Clear()
        For i = 0 To 9
            ComboBoxFavorites.Items.Add(g_FavoriteFolders(i))
        Next
        ' Restoring the index is a change from the cleared selection, so SelectedIndexChanged
        ' fills the file list again from the folder now stored in that slot.
        ComboBoxFavorites.SelectedIndex = selectedIndex

    End Sub

    ''' <summary>
    ''' Marks one favourite link. All ten are reset to the normal control text colour, then the one
    ''' at index (0 to 9) becomes OrangeRed; any other index leaves every link unmarked.
    ''' </summary>
    Private Sub HighlightLinkLabel(ByVal index As Integer)

        LinkLabelFavorite01.LinkColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.ControlText)
        LinkLabelFavorite02.LinkColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.ControlText)
        LinkLabelFavorite03.LinkColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.ControlText)
        LinkLabelFavorite04.LinkColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.ControlText)
        LinkLabelFavorite05.LinkColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.ControlText)
        LinkLabelFavorite06.LinkColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.ControlText)
        LinkLabelFavorite07.LinkColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.ControlText)
        LinkLabelFavorite08.LinkColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.ControlText)
        LinkLabelFavorite09.LinkColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.ControlText)
        LinkLabelFavorite10.LinkColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.ControlText)

        Select Case index
            Case 0
                LinkLabelFavorite01.LinkColor = System.Drawing.Color.OrangeRed
            Case 1
                LinkLabelFavorite02.LinkColor = System.Drawing.Color.OrangeRed
            Case 2
                LinkLabelFavorite03.LinkColor = System.Drawing.Color.OrangeRed
            Case 3
                LinkLabelFavorite04.LinkColor = System.Drawing.Color.OrangeRed
            Case 4
                LinkLabelFavorite05.LinkColor = System.Drawing.Color.OrangeRed
            Case 5
                LinkLabelFavorite06.LinkColor = System.Drawing.Color.OrangeRed
            Case 6
                LinkLabelFavorite07.LinkColor = System.Drawing.Color.OrangeRed
            Case 7
                LinkLabelFavorite08.LinkColor = System.Drawing.Color.OrangeRed
            Case 8
                LinkLabelFavorite09.LinkColor = System.Drawing.Color.OrangeRed
            Case 9
                LinkLabelFavorite10.LinkColor = System.Drawing.Color.OrangeRed
        End Select

    End Sub

End Class
