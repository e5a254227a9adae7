<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Controls are grouped by a two-digit suffix. Each group from 03 to 06, and 11 and 12,
    ''' declares a remaining, an elapsed and a total time label, so code can reach a matching set by
    ''' changing only the suffix. Friend access lets any code in the same assembly read or replace
    ''' these fields, not only this form.
    ''' </summary>
    Friend WithEvents LabelTimeRemaining03 As System.Windows.Forms.Label
    Friend WithEvents LabelTimeElapsed03 As System.Windows.Forms.Label
    Friend WithEvents LabelTimeTotal03 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each PanelTime field is declared next to the three time labels with the same suffix. Like
    ''' every field here, it holds Nothing until something assigns it, so reading a member through
    ''' it before then throws NullReferenceException.
    ''' </summary>
    Friend WithEvents PanelTime04 As System.Windows.Forms.Panel
    Friend WithEvents LabelTimeRemaining04 As System.Windows.Forms.Label
    Friend WithEvents LabelTimeElapsed04 As System.Windows.Forms.Label
    Friend WithEvents LabelTimeTotal04 As System.Windows.Forms.Label
    Friend WithEvents PanelTime05 As System.Windows.Forms.Panel
    Friend WithEvents LabelTimeRemaining05 As System.Windows.Forms.Label
    Friend WithEvents LabelTimeElapsed05 As System.Windows.Forms.Label
    Friend WithEvents LabelTimeTotal05 As System.Windows.Forms.Label
    Friend WithEvents PanelTime06 As System.Windows.Forms.Panel
    Friend WithEvents LabelTimeRemaining06 As System.Windows.Forms.Label
    Friend WithEvents LabelTimeElapsed06 As System.Windows.Forms.Label
    Friend WithEvents LabelTimeTotal06 As System.Windows.Forms.Label
    ''' <summary>
    ''' The fields with suffix 12 make up a full set: a split container, panels, transport buttons,
    ''' tag and format labels, a chain check box and volume controls. Because the fields are
    ''' WithEvents, each one is a property. Assigning a new control to it detaches any Handles-bound
    ''' handlers from the old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents SplitContainerPlayer12 As System.Windows.Forms.SplitContainer
    Friend WithEvents PanelPlayer12 As System.Windows.Forms.Panel
    Friend WithEvents PanelTime12 As System.Windows.Forms.Panel
    Friend WithEvents LabelTimeRemaining12 As System.Windows.Forms.Label
    Friend WithEvents LabelTimeElapsed12 As System.Windows.Forms.Label
    Friend WithEvents LabelTimeTotal12 As System.Windows.Forms.Label
    Friend WithEvents ButtonEject12 As System.Windows.Forms.Button
    Friend WithEvents LabelDeck12 As System.Windows.Forms.Label
    Friend WithEvents PanelCartEmpty12 As System.Windows.Forms.Panel
    Friend WithEvents PanelCartLoaded12 As System.Windows.Forms.Panel
    Friend WithEvents LabelSampleRate12 As System.Windows.Forms.Label
    Friend WithEvents LabelChannelMode12 As System.Windows.Forms.Label
    Friend WithEvents LabelGenre12 As System.Windows.Forms.Label
    Friend WithEvents LabelBitRate12 As System.Windows.Forms.Label
    Friend WithEvents LabelYear12 As System.Windows.Forms.Label
    Friend WithEvents LabelTrack12 As System.Windows.Forms.Label
    Friend WithEvents LabelAlbum12 As System.Windows.Forms.Label
    Friend WithEvents LabelArtist12 As System.Windows.Forms.Label
    Friend WithEvents LabelTitle12 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxChain12 As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonLoad12 As System.Windows.Forms.Button
    Friend WithEvents ButtonStop12 As System.Windows.Forms.Button
    Friend WithEvents ButtonPause12 As System.Windows.Forms.Button
    Friend WithEvents ButtonPlay12 As System.Windows.Forms.Button
    ''' <summary>
    ''' A TrackBar reports an Integer Value within its Minimum to Maximum range. Setting Value
    ''' outside that range throws ArgumentOutOfRangeException, so code that copies the left bar's
    ''' value to the right bar, or the reverse, depends on both bars sharing one range.
    ''' </summary>
    Friend WithEvents PanelVolume12 As System.Windows.Forms.Panel
    Friend WithEvents CheckBoxLock12 As System.Windows.Forms.CheckBox
    Friend WithEvents LabelVolumeRight12 As System.Windows.Forms.Label
    Friend WithEvents TrackBarVolumeRight12 As System.Windows.Forms.TrackBar
    Friend WithEvents LabelVolumeLeft12 As System.Windows.Forms.Label
    Friend WithEvents TrackBarVolumeLeft12 As System.Windows.Forms.TrackBar
    ''' <summary>
    ''' The fields with suffix 11 repeat the layout of the 12 set field for field, so a change made
    ''' to one deck's controls usually has a counterpart to mirror in the other.
    ''' </summary>
    Friend WithEvents SplitContainerPlayer11 As System.Windows.Forms.SplitContainer
    Friend WithEvents PanelPlayer11 As System.Windows.Forms.Panel
    Friend WithEvents PanelTime11 As System.Windows.Forms.Panel
    Friend WithEvents LabelTimeRemaining11 As System.Windows.Forms.Label
    Friend WithEvents LabelTimeElapsed11 As System.Windows.Forms.Label
    Friend WithEvents LabelTimeTotal11 As System.Windows.Forms.Label
    Friend WithEvents ButtonEject11 As System.Windows.Forms.Button
    Friend WithEvents LabelDeck11 As System.Windows.Forms.Label
    Friend WithEvents PanelCartEmpty11 As System.Windows.Forms.Panel
    Friend WithEvents PanelCartLoaded11 As System.Windows.Forms.Panel
    Friend WithEvents LabelSampleRate11 As System.Windows.Forms.Label
    Friend WithEvents LabelChannelMode11 As System.Windows.Forms.Label
    Friend WithEvents LabelGenre11 As System.Windows.Forms.Label
    Friend WithEvents LabelBitRate11 As System.Windows.Forms.Label
    Friend WithEvents LabelYear11 As System.Windows.Forms.Label
    Friend WithEvents LabelTrack11 As System.Windows.Forms.Label
    Friend WithEvents LabelAlbum11 As System.Windows.Forms.Label
    Friend WithEvents LabelArtist11 As System.Windows.Forms.Label
    Friend WithEvents LabelTitle11 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxAlbumArt11 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelAlbumArt12 As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxAlbumArt12 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The twelve ButtonMetaData fields are numbered 01 to 12 in the same suffix scheme. Because
    ''' they are WithEvents, a single handler can list all of them in one Handles clause and use its
    ''' sender argument to tell which button raised the event.
    ''' </summary>
    Friend WithEvents ButtonMetaData01 As System.Windows.Forms.Button
    Friend WithEvents ButtonMetaData02 As System.Windows.Forms.Button
    Friend WithEvents ButtonMetaData03 As System.Windows.Forms.Button
    Friend WithEvents ButtonMetaData04 As System.Windows.Forms.Button
    Friend WithEvents ButtonMetaData05 As System.Windows.Forms.Button
    Friend WithEvents ButtonMetaData06 As System.Windows.Forms.Button
    Friend WithEvents ButtonMetaData07 As System.Windows.Forms.Button
    Friend WithEvents ButtonMetaData08 As System.Windows.Forms.Button
    Friend WithEvents ButtonMetaData09 As System.Windows.Forms.Button
    Friend WithEvents ButtonMetaData10 As System.Windows.Forms.Button
    Friend WithEvents ButtonMetaData11 As System.Windows.Forms.Button
    Friend WithEvents ButtonMetaData12 As System.Windows.Forms.Button

#Region " Members "

    ''' <summary>
    ''' A Boolean field starts as False, so any check of this flag reads False until the class
    ''' assigns it.
    ''' </summary>
    Private _Initialized As Boolean

#End Region

End Class
