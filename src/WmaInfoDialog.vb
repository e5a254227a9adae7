' Shows the WMA tag fields of the file named in g_MetadataFileName, read through the shared
' g_Genie analyzer. On load, the captions are set from the saved g_WmaRadioFieldNames choice and
' the text boxes are cleared. The file is then checked for existence and WMA format, and the boxes
' are filled from the analyzer's WMA properties. Changing the combo box relabels the captions and
' writes the choice back to the global, so the next opening of the dialog starts with it.
Imports System.IO

Public Class WmaInfoDialog

    ''' <summary>
    ''' The captions and note label are set before the file checks, so they are already correct if
    ''' the checks fail and the dialog closes.
    ''' </summary>
    Private Sub WmaInfoForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LabelFileName.Text = Path.GetFileName(g_MetadataFileName)
        If g_WmaRadioFieldNames Then
            ComboBoxFieldNames.Text = "Radio Industry"
            SetRadioFieldNames(True)
            LabelNoteFieldNames.Visible = True
        Else
            ComboBoxFieldNames.Text = "Standard"
            SetRadioFieldNames(False)
            LabelNoteFieldNames.Visible = False
        End If
        ClearTextBoxes()
        If File.Exists(g_MetadataFileName) Then
            ' AUDIOAnalyzeFile both identifies the format and loads the tag values that
            ' ShowWmaMetadata later reads from g_Genie, so it must run first. Any result other
            ' than FORMAT_WMA shows an error and closes the dialog.
            If g_Genie.AUDIOAnalyzeFile(g_MetadataFileName) <> AudioGenieWrapper.AudioGenie2.AudioFormatID.FORMAT_WMA Then
                MessageBox.Show("File: " & g_MetadataFileName & " is not a valid WMA file.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Close()
                ' Return after Close stops the rest of Load from running, so no metadata is read
                ' for a rejected file.
                Return
            End If
        Else
            MessageBox.Show("File: " & g_MetadataFileName & " could not be found.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Close()
            Return
        End If
        ShowWmaMetadata()
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Close()
    End Sub

    ''' <summary>
    ''' Text other than the two known choices falls back to the Standard captions and stores False.
    ''' </summary>
    Private Sub ComboBoxFieldNames_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxFieldNames.SelectedIndexChanged
        If ComboBoxFieldNames.Text = "Standard" Then
            SetRadioFieldNames(False)
            g_WmaRadioFieldNames = False
            LabelNoteFieldNames.Visible = False
        ElseIf ComboBoxFieldNames.Text = "Radio Industry" Then
            SetRadioFieldNames(True)
            g_WmaRadioFieldNames = True
            LabelNoteFieldNames.Visible = True
        Else
            SetRadioFieldNames(False)
            g_WmaRadioFieldNames = False
            LabelNoteFieldNames.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Only the caption text changes; each text box keeps the same underlying WMA field. For
    ''' example, the Genre value appears under "Start Date" when value is True. Producer and
    ''' Comments read the same in both sets.
    ''' </summary>
    Private Sub SetRadioFieldNames(ByVal value As Boolean)
        If value Then
            LabelWmaTitle.Text = "Description"
            LabelWmaArtist.Text = "Advertiser"
            LabelWmaAlbum.Text = "Out Cue"
            LabelWmaGenre.Text = "Start Date"
            LabelWmaAlbumArtist.Text = "End Date"
            LabelWmaEncodingSettings.Text = "Intro Time"
            LabelWmaEncodingTime.Text = "Segue Time"
            LabelWmaProducer.Text = "Producer"
            LabelWmaEncodedBy.Text = "Talent"
            LabelWmaProvider.Text = "Category"
            LabelWmaCopyright.Text = "Agency"
            LabelWmaToolName.Text = "Account Executive"
            LabelWmaYear.Text = "Creation Date"
            LabelWmaComment.Text = "Comments"
            LabelWmaLyrics.Text = "Copy"
        Else
            LabelWmaTitle.Text = "Title"
            LabelWmaArtist.Text = "Artist"
            LabelWmaAlbum.Text = "Album"
            LabelWmaGenre.Text = "Genre"
            LabelWmaAlbumArtist.Text = "Album Artist"
            LabelWmaEncodingSettings.Text = "Encoding Settings"
            LabelWmaEncodingTime.Text = "Encoding Time"
            LabelWmaProducer.Text = "Producer"
            LabelWmaEncodedBy.Text = "Encoded By"
            LabelWmaProvider.Text = "Provider"
            LabelWmaCopyright.Text = "Copyright"
            LabelWmaToolName.Text = "Tool Name"
            LabelWmaYear.Text = "Year"
            LabelWmaComment.Text = "Comments"
            LabelWmaLyrics.Text = "Lyrics"
        End If
    End Sub

    ''' <summary>
    ''' Enables or disables the text boxes and labels that sit directly in TabPageWma.Controls.
    ''' Controls inside nested containers on the tab are not visited.
    ''' </summary>
    Private Sub EnableListControls(ByVal value As Boolean)
        For Each control As Control In TabPageWma.Controls
            If TypeOf control Is TextBox Then
                Dim textBox As TextBox = DirectCast(control, TextBox)
                textBox.Enabled = value
            End If
        Next
        For Each control As Control In TabPageWma.Controls
            If TypeOf control Is Label Then
                Dim label As Label = DirectCast(control, Label)
                label.Enabled = value
            End If
        Next
    End Sub

    ''' <summary>
    ''' Like EnableListControls, this only reaches text boxes that are direct children of
    ''' TabPageWma.
    ''' </summary>
    Private Sub ClearTextBoxes()
        For Each control As Control In TabPageWma.Controls
            If TypeOf control Is TextBox Then
                Dim textBox As TextBox = DirectCast(control, TextBox)
                textBox.Text = ""
            End If
        Next
    End Sub

    ''' <summary>
    ''' Copies 18 properties from g_Genie, which hold the values of the file most recently passed to
    ''' AUDIOAnalyzeFile. Author URL, ISRC and track number have no counterpart in
    ''' SetRadioFieldNames.
    ''' </summary>
    Private Sub ShowWmaMetadata()
        TextBoxWmaTitle.Text = g_Genie.WMATitle
        TextBoxWmaArtist.Text = g_Genie.WMAArtist
        TextBoxWmaAlbum.Text = g_Genie.WMAAlbum
        TextBoxWmaGenre.Text = g_Genie.WMAGenre
        TextBoxWmaAlbumArtist.Text = g_Genie.WMAAlbumArtist
        TextBoxWmaEncodingSettings.Text = g_Genie.WMAEncodingSettings
        TextBoxWmaEncodingTime.Text = g_Genie.WMAEncodingTime
        TextBoxWmaProducer.Text = g_Genie.WMAProducer
        TextBoxWmaEncodedBy.Text = g_Genie.WMAEncodedBy
        TextBoxWmaProvider.Text = g_Genie.WMAProvider
        TextBoxWmaCopyright.Text = g_Genie.WMACopyright
        TextBoxWmaToolName.Text = g_Genie.WMAToolName
        TextBoxWmaYear.Text = g_Genie.WMAYear
        TextBoxWmaComments.Text = g_Genie.WMAComment
        TextBoxWmaAuthorUrl.Text = g_Genie.WMAAuthorURL
        TextBoxWmaIsrc.Text = g_Genie.WMAISRC
        TextBoxWmaTrack.Text = g_Genie.WMATrackNumber
        TextBoxWmaLyrics.Text = g_Genie.WMALyrics
    End Sub

End Class
