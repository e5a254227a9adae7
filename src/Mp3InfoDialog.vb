''' <summary>
''' Shows the ID3v2 tag fields of the MP3 file named by the shared g_MetadataFileName, read through
''' the shared g_Genie analyzer. On load it sets the field captions from the shared
''' g_Mp3RadioFieldNames flag and empties the text boxes. It then checks that the file exists, is an
''' MP3 and carries an ID3v2 tag before filling the boxes, and any failed check shows an error and
''' closes the dialog. Picking a caption set in the combo box relabels the same boxes and writes the
''' choice back to the shared flag, so the next dialog opens with it.
''' </summary>
Public Class Mp3InfoDialog


#Region "Dialog Load"

    Private Sub Mp3InfoForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        LabelFileName.Text = System.IO.Path.GetFileName(g_MetadataFileName)

        'Figure out which field names to use, radio industry names or standard names
        If g_Mp3RadioFieldNames Then
            ComboBoxFieldNames.Text = "Radio Industry"
            SetRadioFieldNames(True)
            LabelNoteFieldNames.Visible = True
        Else
            ComboBoxFieldNames.Text = "Standard"
            SetRadioFieldNames(False)
            LabelNoteFieldNames.Visible = False
        End If

        ' Clearing happens before the checks, so the boxes are already empty if the dialog closes
        ' early.
        ClearTextBoxes()

        'Load the ID3v2 Tag information ......................................................
        'Make sure the file exists before trying to analyze it.
        If System.IO.File.Exists(g_MetadataFileName) Then
            ' The file is analyzed here, before the ID3V2 properties are read below. Any format
            ' result other than MP3 ends the load.
            If Not (g_Genie.AUDIOAnalyzeFile(g_MetadataFileName) = AudioGenieWrapper.AudioGenie2.AudioFormatID.AUDIO_FORMAT_MP3) Then
                MessageBox.Show("File: " & g_MetadataFileName & " is not a valid MP3 file.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Close does not leave this handler, so Exit Sub is needed to stop the later steps
                ' from running.
                Me.Close()
                Exit Sub
            End If
        Else
            MessageBox.Show("File: " & g_MetadataFileName & " could not be found.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            Exit Sub
        End If

        'Test if the Mp3 contains any ID3v2 metadata
        If Not g_Genie.ID3V2Exists Then
            ' A valid MP3 with no ID3v2 tag has nothing to show, so the dialog closes instead of
            ' showing empty boxes.
            MessageBox.Show("File: " & g_MetadataFileName & " does not contain an ID3v2 metadata tag.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            Exit Sub
        End If

        ShowId3v2Data()


    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub

#End Region

#Region "Change Field Names"


    ''' <summary>
    ''' The choice is stored in the shared flag as well as applied, so it lasts beyond this dialog.
    ''' </summary>
    Private Sub ComboBoxFieldNames_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxFieldNames.SelectedIndexChanged

        If ComboBoxFieldNames.Text = "Standard" Then
            SetRadioFieldNames(False)
            g_Mp3RadioFieldNames = False
            LabelNoteFieldNames.Visible = False
        ElseIf ComboBoxFieldNames.Text = "Radio Industry" Then
            SetRadioFieldNames(True)
            g_Mp3RadioFieldNames = True
            LabelNoteFieldNames.Visible = True
        Else
            ' Any text other than the two known captions falls back to standard names and clears
            ' the flag.
            SetRadioFieldNames(False)
            g_Mp3RadioFieldNames = False
            LabelNoteFieldNames.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' True selects the radio captions and False the standard ones. Both branches set the same
    ''' fifteen labels, so switching either way overwrites every caption, and Category and Comments
    ''' read the same in both. Only captions change, never the values in the boxes.
    ''' </summary>
    Private Sub SetRadioFieldNames(ByVal value As Boolean)


        If value Then
            LabelMp3Title.Text = "Description"
            LabelMp3Artist.Text = "Advertiser"
            LabelMp3Album.Text = "Out Cue"
            LabelMp3Genre.Text = "Start Date"
            LabelMp3AlbumArtist.Text = "End Date"
            LabelMp3EncodingSettings.Text = "Intro Time"
            LabelMp3Length.Text = "Segue Time"
            LabelMp3Conductor.Text = "Producer"
            LabelMp3Encoder.Text = "Talent"
            LabelMp3Category.Text = "Category"
            LabelMp3Copyright.Text = "Agency"
            LabelMp3Publisher.Text = "Account Executive"
            LabelMp3Year.Text = "Creation Date"
            LabelMp3Comment.Text = "Comments"
            LabelMp3Lyrics.Text = "Copy"
        Else
            LabelMp3Title.Text = "Title"
            LabelMp3Artist.Text = "Artist"
            LabelMp3Album.Text = "Album"
            LabelMp3Genre.Text = "Genre"
            LabelMp3AlbumArtist.Text = "Album Artist"
            LabelMp3EncodingSettings.Text = "Encoding Settings"
            LabelMp3Length.Text = "Length"
            LabelMp3Conductor.Text = "Conductor"
            LabelMp3Encoder.Text = "Encoder"
            LabelMp3Category.Text = "Category"
            LabelMp3Copyright.Text = "Copyright"
            LabelMp3Publisher.Text = "Publisher"
            LabelMp3Year.Text = "Year"
            LabelMp3Comment.Text = "Comments"
            LabelMp3Lyrics.Text = "Subject"
        End If

    End Sub

#End Region

#Region "Show ID3v2 Tag Information"

    ''' <summary>
    ''' Only direct children of TabPageMp3 are reached, so a text box inside a nested container
    ''' keeps its text.
    ''' </summary>
    Private Sub ClearTextBoxes()

        For Each ctrl As Control In TabPageMp3.Controls
            If TypeOf (ctrl) Is TextBox Then
                Dim tb As TextBox = DirectCast(ctrl, TextBox)
                tb.Text = ""
            End If
        Next

    End Sub
    ''' <summary>
    ''' Makes two passes over the direct children of TabPageMp3, one for text boxes and one for
    ''' labels, setting Enabled on each to the given value.
    ''' </summary>
    Private Sub EnableListControls(ByVal value As Boolean)

        For Each ctrl As Control In TabPageMp3.Controls
            If TypeOf (ctrl) Is TextBox Then
                Dim tb As TextBox = DirectCast(ctrl, TextBox)
                tb.Enabled = value
            End If
        Next

        For Each ctrl As Control In TabPageMp3.Controls
            If TypeOf (ctrl) Is Label Then
                Dim tb As Label = DirectCast(ctrl, Label)
                tb.Enabled = value
            End If
        Next

    End Sub


    ''' <summary>
    ''' The Album Artist box shows the tag's orchestra field.
    ''' </summary>
    Private Sub ShowId3v2Data()

        TextBoxMp3Title.Text = g_Genie.ID3V2Title
        TextBoxMp3Isrc.Text = g_Genie.ID3V2ISRC
        TextBoxMp3Artist.Text = g_Genie.ID3V2Artist
        TextBoxMp3AlbumArtist.Text = g_Genie.ID3V2Orchestra
        ' The comment and lyric counts are checked first. When a count is zero, the box keeps the
        ' empty text from ClearTextBoxes; otherwise the entry at index 1 is shown.
        If (g_Genie.ID3V2GetComments > 0) Then TextBoxMp3Comment.Text = g_Genie.ID3V2GetComment(1)
        TextBoxMp3Copyright.Text = g_Genie.ID3V2Copyright
        TextBoxMp3Year.Text = g_Genie.ID3V2Year
        TextBoxMp3Conductor.Text = g_Genie.ID3V2Conductor
        TextBoxMp3Genre.Text = g_Genie.ID3V2Genre
        TextBoxMp3ArtistUrl.Text = g_Genie.ID3V2ArtistURL
        TextBoxMp3Publisher.Text = g_Genie.ID3V2Publisher
        TextBoxMp3Category.Text = g_Genie.ID3V2Category
        TextBoxMp3EncodingSettings.Text = g_Genie.ID3V2EncodingSettings
        If (g_Genie.ID3V2GetLyrics > 0) Then TextBoxMp3Lyrics.Text = g_Genie.ID3V2GetLyric(1)
        TextBoxMp3Encoder.Text = g_Genie.ID3V2Encoder
        TextBoxMp3Album.Text = g_Genie.ID3V2Album
        TextBoxMp3Track.Text = g_Genie.ID3V2Track
        TextBoxMp3Length.Text = g_Genie.ID3V2Length


    End Sub

#End Region


End Class
