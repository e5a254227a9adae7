Partial Public Class ChunkInfoDialog
    Inherits System.Windows.Forms.Form

    Private WithEvents TabControlChunk As System.Windows.Forms.TabControl
    Private WithEvents TabPageBext As System.Windows.Forms.TabPage
    Private WithEvents TabPageCart As System.Windows.Forms.TabPage
    Private WithEvents TabPageUmid As System.Windows.Forms.TabPage

    Private WithEvents TextBoxWaveSoftwarePackage As System.Windows.Forms.TextBox
    Private WithEvents LabelWaveSoftwarePackage As System.Windows.Forms.Label

    Private WithEvents TextBoxWaveDigitizers As System.Windows.Forms.TextBox
    Private WithEvents TextBoxWaveEngineers As System.Windows.Forms.TextBox
    Private WithEvents TextBoxWaveDigitationSource As System.Windows.Forms.TextBox
    Private WithEvents LabelWaveDigitizers As System.Windows.Forms.Label
    Private WithEvents LabelWaveEngineers As System.Windows.Forms.Label
    Private WithEvents LabelWaveDigitationSource As System.Windows.Forms.Label

    Private WithEvents TextBoxWaveSourceSupplier As System.Windows.Forms.TextBox
    Private WithEvents TextBoxWaveSubject As System.Windows.Forms.TextBox
    Private WithEvents TextBoxWaveArchivalLocation As System.Windows.Forms.TextBox
    Private WithEvents LabelWaveSourceSupplier As System.Windows.Forms.Label
    Private WithEvents LabelWaveSubject As System.Windows.Forms.Label
    Private WithEvents LabelWaveArchivalLocation As System.Windows.Forms.Label

    Private WithEvents TextBoxWaveCommissioned As System.Windows.Forms.TextBox
    Private WithEvents TextBoxWaveCopyright As System.Windows.Forms.TextBox
    Private WithEvents TextBoxWaveComments As System.Windows.Forms.TextBox
    Private WithEvents LabelWaveCommissioned As System.Windows.Forms.Label
    Private WithEvents LabelWaveCopyright As System.Windows.Forms.Label
    Private WithEvents LabelWaveComment As System.Windows.Forms.Label

    Private WithEvents TextBoxWaveGenre As System.Windows.Forms.TextBox
    Private WithEvents TextBoxWaveTrack As System.Windows.Forms.TextBox
    Private WithEvents LabelWaveTrack As System.Windows.Forms.Label

    Private WithEvents TextBoxWaveCreationDate As System.Windows.Forms.TextBox
    Private WithEvents TextBoxWaveProductAlbum As System.Windows.Forms.TextBox
    Private WithEvents TextBoxWaveOriginalArtist As System.Windows.Forms.TextBox
    Private WithEvents TextBoxWaveDisplayTitle As System.Windows.Forms.TextBox
    Private WithEvents LabelWaveGenre As System.Windows.Forms.Label
    Private WithEvents LabelWaveCreationDate As System.Windows.Forms.Label
    Private WithEvents LabelWaveProductAlbum As System.Windows.Forms.Label
    Private WithEvents LabelWaveOriginalArtist As System.Windows.Forms.Label
    Private WithEvents LabelWaveDisplayTitle As System.Windows.Forms.Label

    Private WithEvents TextBoxWaveName As System.Windows.Forms.TextBox
    Private WithEvents LabelWaveName As System.Windows.Forms.Label

    Private WithEvents TextBoxWaveKeywords As System.Windows.Forms.TextBox
    Private WithEvents LabelWaveKeywords As System.Windows.Forms.Label

    Private WithEvents TextBoxWaveOriginalMedium As System.Windows.Forms.TextBox
    Private WithEvents LabelWaveOriginalMedium As System.Windows.Forms.Label

    Private WithEvents TextBoxCartUrl As System.Windows.Forms.TextBox
    Private WithEvents LabelCartUrl As System.Windows.Forms.Label

    Private WithEvents ListBoxCartPostTimer As System.Windows.Forms.ListBox

    Private WithEvents TextBoxCartVersion As System.Windows.Forms.TextBox
    Private WithEvents TextBoxCartTagText As System.Windows.Forms.TextBox
    Private WithEvents TextBoxCartEndTime As System.Windows.Forms.TextBox
    Private WithEvents TextBoxCartStartTime As System.Windows.Forms.TextBox
    Private WithEvents TextBoxCartReferenceLevel As System.Windows.Forms.TextBox
    Private WithEvents TextBoxCartUserDefined As System.Windows.Forms.TextBox
    Private WithEvents TextBoxCartProducerAppVersion As System.Windows.Forms.TextBox
    Private WithEvents TextBoxCartProducerAppID As System.Windows.Forms.TextBox
    Private WithEvents TextBoxCartEndDate As System.Windows.Forms.TextBox
    Private WithEvents TextBoxCartStartDate As System.Windows.Forms.TextBox
    Private WithEvents TextBoxCartOutCue As System.Windows.Forms.TextBox
    Private WithEvents TextBoxCartClassification As System.Windows.Forms.TextBox
    Private WithEvents TextBoxCartCategory As System.Windows.Forms.TextBox
    Private WithEvents TextBoxCartClientID As System.Windows.Forms.TextBox
    Private WithEvents TextBoxCartCutNum As System.Windows.Forms.TextBox
    Private WithEvents TextBoxCartArtist As System.Windows.Forms.TextBox
    Private WithEvents TextBoxCartTitle As System.Windows.Forms.TextBox
    Private WithEvents LabelCartVersion As System.Windows.Forms.Label
    Private WithEvents LabelCartTagText As System.Windows.Forms.Label
    Private WithEvents LabelCartEndTime As System.Windows.Forms.Label
    Private WithEvents LabelCartStartTime As System.Windows.Forms.Label
    Private WithEvents LabelCartPostTimer As System.Windows.Forms.Label
End Class
