#Region " Imports "

Imports System.IO

#End Region

Partial Public Class ChunkInfoDialog
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Private WithEvents LabelCartReferenceLevel As System.Windows.Forms.Label
    Private WithEvents LabelCartUserDefined As System.Windows.Forms.Label
    Private WithEvents LabelCartProducerAppVersion As System.Windows.Forms.Label
    Private WithEvents LabelCartProducerAppID As System.Windows.Forms.Label
    Private WithEvents LabelCartEndDate As System.Windows.Forms.Label
    Private WithEvents LabelCartStartDate As System.Windows.Forms.Label
    Private WithEvents LabelCartOutCue As System.Windows.Forms.Label
    Private WithEvents LabelCartClassification As System.Windows.Forms.Label
    Private WithEvents LabelCartCategory As System.Windows.Forms.Label
    Private WithEvents LabelCartClientID As System.Windows.Forms.Label
    Private WithEvents LabelCartCutID As System.Windows.Forms.Label
    Private WithEvents LabelCartArtist As System.Windows.Forms.Label
    Private WithEvents LabelCartTitle As System.Windows.Forms.Label
    Private WithEvents TextBoxBextVersion As System.Windows.Forms.TextBox
    Private WithEvents LabelBextVersion As System.Windows.Forms.Label
    Private WithEvents TextBoxBextOriginationDate As System.Windows.Forms.TextBox
    Private WithEvents TextBoxBextOriginationTime As System.Windows.Forms.TextBox
    Private WithEvents TextBoxBextTimeReferenceLow As System.Windows.Forms.TextBox
    Private WithEvents TextBoxBextTimeReferenceHigh As System.Windows.Forms.TextBox
    Private WithEvents TextBoxBextCodingHistory As System.Windows.Forms.TextBox
    Private WithEvents TextBoxBextOriginatorReference As System.Windows.Forms.TextBox
    Private WithEvents TextBoxBextOriginator As System.Windows.Forms.TextBox
    Private WithEvents TextBoxBextDescription As System.Windows.Forms.TextBox
    Private WithEvents LabelBextCodingHistory As System.Windows.Forms.Label
    Private WithEvents LabelBextTimeReferenceLow As System.Windows.Forms.Label
    Private WithEvents LabelBextOriginationTime As System.Windows.Forms.Label
    Private WithEvents LabelBextOriginationDate As System.Windows.Forms.Label
    Private WithEvents LabelBextOriginatorReference As System.Windows.Forms.Label
    Private WithEvents LabelBextOriginator As System.Windows.Forms.Label
    Private WithEvents LabelBextDescription As System.Windows.Forms.Label
    Private WithEvents TextBoxUmidCountryCode As System.Windows.Forms.TextBox
    Private WithEvents TextBoxUmidOrganizationCode As System.Windows.Forms.TextBox
    Private WithEvents TextBoxUmidUserCode As System.Windows.Forms.TextBox
    Private WithEvents TextBoxUmidSpatialCoordinates As System.Windows.Forms.TextBox
    Private WithEvents TextBoxUmidTimeDate As System.Windows.Forms.TextBox
    Private WithEvents LabelUmidUserCode As System.Windows.Forms.Label
    Private WithEvents LabelUmidOrganizationCode As System.Windows.Forms.Label
    Private WithEvents LabelUmidCountryCode As System.Windows.Forms.Label
    Private WithEvents LabelUmidSpatialCoordinates As System.Windows.Forms.Label
    Private WithEvents LabelUmidTimeDate As System.Windows.Forms.Label
    Private WithEvents TextBoxUmidLength As System.Windows.Forms.TextBox
    Private WithEvents TextBoxUmidInstanceNumber As System.Windows.Forms.TextBox
    Private WithEvents TextBoxUmidMaterialNumber As System.Windows.Forms.TextBox
    Private WithEvents TextBoxUmidUniversalLabel As System.Windows.Forms.TextBox
    Private WithEvents LabelUmidMaterialNumber As System.Windows.Forms.Label
    Private WithEvents LabelUmidInstanceNumber As System.Windows.Forms.Label
    Private WithEvents LabelUmidLength As System.Windows.Forms.Label
    Private WithEvents LabelUmidUniversalLabel As System.Windows.Forms.Label
#End Region

    Private Sub ChunkInfoDialog_FormClosing( _
            ByVal sender As Object, _
            ByVal e As System.Windows.Forms.FormClosingEventArgs _
            ) Handles Me.FormClosing
        ' Runs however the dialog closes, including the early closes from Load, so the file opened
        ' in Load is released here.
        g_Chunk.CloseFile()
    End Sub

#Region " Public Functions"

    Private Sub ChunkInfoForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only the file name is shown here, while the error messages below show the full path.
        LabelFileName.Text = Path.GetFileName(g_MetadataFileName)
        TabControlChunk.SelectedTab = TabPageList

        ' The last choice is kept in the global, so the dialog opens with the labels picked the
        ' previous time.
        If g_WavRadioFieldNames Then
            ComboBoxFieldNames.Text = "Radio Industry"
            SetRadioFieldNames(True)
            LabelNoteFieldNames.Visible = True
        Else
            ComboBoxFieldNames.Text = "Standard"
            SetRadioFieldNames(False)
            LabelNoteFieldNames.Visible = False
        End If

        ' Cleared first because each section below is filled only when its chunk exists, so
        ' missing sections stay blank.
        ClearTextBoxes()

        ' The file is opened read-only, so nothing in this dialog can alter the WAV file.
        If File.Exists(g_MetadataFileName) Then
            g_Chunk.OpenFile(g_MetadataFileName, FileMode.Open, FileAccess.Read)
        Else
            MessageBox.Show("File: " & g_MetadataFileName & " could not be found.", _
            CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Close does not end this handler, so the Exit Sub is needed; without it AnalyzeFile
            ' would run on a file that was never opened.
            Me.Close()
            Exit Sub
        End If

        If g_Chunk.AnalyzeFile() Then
            ' Each section is filled and enabled only when the file has that chunk. Otherwise it
            ' is greyed out and keeps the blanks from ClearTextBoxes.
            If g_Chunk.BextExists Then
                ShowBextData()
                EnableBextContorls(True)
            Else
                EnableBextContorls(False)
            End If

            If g_Chunk.CartExists Then
                ShowCartData()
                EnableCartControls(True)
            Else
                EnableCartControls(False)
            End If

            If g_Chunk.UmidExists Then
                ' A UMID length of 32 is shown as Basic and 64 as Extended. Any other length is
                ' flagged in red, but its fields are still filled in below.
                If g_Chunk.UmidLength = 32 Then
                    LabelUmid.ForeColor = System.Drawing.Color.FromKnownColor(Drawing.KnownColor.ControlText)
                    LabelUmid.Text = "SMPTE Unique Material Identifier - Basic UMID"
                ElseIf g_Chunk.UmidLength = 64 Then
                    LabelUmid.ForeColor = System.Drawing.Color.FromKnownColor(Drawing.KnownColor.ControlText)
                    LabelUmid.Text = "SMPTE Unique Material Identifier - Extended UMID"
                Else
                    LabelUmid.ForeColor = System.Drawing.Color.Red
                    LabelUmid.Text = "SMPTE Unique Material Identifier - Invalid UMID"
                End If
                ShowUmidData()
                ' For the UMID section only this heading is greyed or ungreyed. Its text boxes
                ' keep their enabled state either way.
                LabelUmid.Enabled = True
            Else
                LabelUmid.ForeColor = System.Drawing.Color.FromKnownColor(Drawing.KnownColor.ControlText)
                LabelUmid.Text = "SMPTE Unique Material Identifier"
                LabelUmid.Enabled = False
            End If

            ' Enabling before filling or after makes no difference here, since neither call reads
            ' the other's result.
            If g_Chunk.ListExists Then
                EnableListControls(True)
                ShowINFOData()
            Else
                EnableListControls(False)
            End If

        Else
            ' If analysis fails the dialog closes, and the file opened above is closed in
            ' FormClosing.
            MessageBox.Show("Unable to analyze file: " & g_MetadataFileName, _
                CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
        End If
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub

    Private Sub ComboBoxFieldNames_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxFieldNames.SelectedIndexChanged
        If ComboBoxFieldNames.Text = "Standard" Then
            SetRadioFieldNames(False)
            g_WavRadioFieldNames = False
            LabelNoteFieldNames.Visible = False
        ElseIf ComboBoxFieldNames.Text = "Radio Industry" Then
            SetRadioFieldNames(True)
            g_WavRadioFieldNames = True
            LabelNoteFieldNames.Visible = True
        Else
            SetRadioFieldNames(False)
            g_WavRadioFieldNames = False
            LabelNoteFieldNames.Visible = False
        End If
    End Sub

#End Region

#Region " Private Functions"

    ''' <summary>
    ''' Only the caption labels change; the INFO values shown beside them stay the same. Creation
    ''' Date and Comments read the same in both sets.
    ''' </summary>
    Private Sub SetRadioFieldNames(ByVal value As Boolean)
        If value Then
            LabelWaveDisplayTitle.Text = "Description"
            LabelWaveOriginalArtist.Text = "Advertiser"
            LabelWaveName.Text = "Out Cue"
            LabelWaveGenre.Text = "Start Date"
            LabelWaveKeywords.Text = "End Date"
            LabelWaveDigitationSource.Text = "Intro Time"
            LabelWaveOriginalMedium.Text = "Segue Time"
            LabelWaveEngineers.Text = "Producer"
            LabelWaveDigitizers.Text = "Talent"
            LabelWaveSourceSupplier.Text = "Category"
            LabelWaveCopyright.Text = "Agency"
            LabelWaveSoftwarePackage.Text = "Account Executive"
            LabelWaveCreationDate.Text = "Creation Date"
            LabelWaveComment.Text = "Comments"
            LabelWaveSubject.Text = "Copy"
            LabelWaveArchivalLocation.Text = "ISRC Code"
        Else
            LabelWaveDisplayTitle.Text = "Display Title"
            LabelWaveOriginalArtist.Text = "Original Artist"
            LabelWaveName.Text = "Name"
            LabelWaveGenre.Text = "Genre"
            LabelWaveKeywords.Text = "Key Words"
            LabelWaveDigitationSource.Text = "Digitation Source"
            LabelWaveOriginalMedium.Text = "Original Medium"
            LabelWaveEngineers.Text = "Engineers"
            LabelWaveDigitizers.Text = "Digitizer"
            LabelWaveSourceSupplier.Text = "Source Supplier"
            LabelWaveCopyright.Text = "Copyright"
            LabelWaveSoftwarePackage.Text = "Software Package"
            LabelWaveCreationDate.Text = "Creation Date"
            LabelWaveComment.Text = "Comments"
            LabelWaveSubject.Text = "Subject"
            LabelWaveArchivalLocation.Text = "Archival Location"
        End If
    End Sub

    ''' <summary>
    ''' Greys or ungreys every text box and label placed directly on the tab page. Controls inside a
    ''' nested container on the page are not reached.
    ''' </summary>
    Private Sub EnableListControls(ByVal value As Boolean)
        Dim Control As System.Windows.Forms.Control
        Dim TextBox As System.Windows.Forms.TextBox
        For Each Control In Me.TabPageList.Controls
            If TypeOf Control Is System.Windows.Forms.TextBox Then
                TextBox = Control
                TextBox.Enabled = value
            End If
        Next

        Dim ControlLabel As System.Windows.Forms.Control
        Dim Label As System.Windows.Forms.Label
        For Each ControlLabel In Me.TabPageList.Controls
            If TypeOf ControlLabel Is System.Windows.Forms.Label Then
                Label = ControlLabel
                Label.Enabled = value
            End If
        Next
    End Sub

    Private Sub EnableCartControls(ByVal value As Boolean)
        Dim Control As System.Windows.Forms.Control
        Dim TextBox As System.Windows.Forms.TextBox
        For Each Control In Me.TabPageCart.Controls
            If TypeOf Control Is System.Windows.Forms.TextBox Then
                TextBox = Control
                TextBox.Enabled = value
            End If
        Next

        Dim ControlLabel As System.Windows.Forms.Control
        Dim Label As System.Windows.Forms.Label
        For Each ControlLabel In Me.TabPageCart.Controls
            If TypeOf ControlLabel Is System.Windows.Forms.Label Then
                Label = ControlLabel
                Label.Enabled = value
            End If
        Next

        ' The list box is neither a TextBox nor a Label, so the loops above miss it and it is set
        ' here.
        ListBoxCartPostTimer.Enabled = value
    End Sub

    ''' <summary>
    ''' Same two passes as for the other tabs, applied to the broadcast extension tab.
    ''' </summary>
    Private Sub EnableBextContorls(ByVal value As Boolean)
        Dim Control As System.Windows.Forms.Control
        Dim TextBox As System.Windows.Forms.TextBox
        For Each Control In Me.TabPageBext.Controls
            If TypeOf Control Is System.Windows.Forms.TextBox Then
                TextBox = Control
                TextBox.Enabled = value
            End If
        Next

        Dim ControlLabel As System.Windows.Forms.Control
        Dim Label As System.Windows.Forms.Label
        For Each ControlLabel In Me.TabPageBext.Controls
            If TypeOf ControlLabel Is System.Windows.Forms.Label Then
                Label = ControlLabel
                Label.Enabled = value
            End If
        Next
    End Sub

#End Region

End Class
