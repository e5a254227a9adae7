Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ButtonEject01 = New System.Windows.Forms.Button
        Me.ButtonEject02 = New System.Windows.Forms.Button
        Me.ButtonEject03 = New System.Windows.Forms.Button
        Me.ButtonEject04 = New System.Windows.Forms.Button
        Me.ButtonEject05 = New System.Windows.Forms.Button
        Me.ButtonEject06 = New System.Windows.Forms.Button
        Me.ButtonEject07 = New System.Windows.Forms.Button
        Me.ButtonEject08 = New System.Windows.Forms.Button
        Me.ButtonEject09 = New System.Windows.Forms.Button
        Me.ButtonEject10 = New System.Windows.Forms.Button
        Me.ButtonEject11 = New System.Windows.Forms.Button
        Me.ButtonEject12 = New System.Windows.Forms.Button
        Me.ButtonLoad01 = New System.Windows.Forms.Button
        Me.ButtonLoad02 = New System.Windows.Forms.Button
        Me.ButtonLoad03 = New System.Windows.Forms.Button
        Me.ButtonLoad04 = New System.Windows.Forms.Button
        Me.ButtonLoad05 = New System.Windows.Forms.Button
        Me.ButtonLoad06 = New System.Windows.Forms.Button
        Me.ButtonLoad07 = New System.Windows.Forms.Button
        Me.ButtonLoad08 = New System.Windows.Forms.Button
        Me.ButtonLoad09 = New System.Windows.Forms.Button
        Me.ButtonLoad10 = New System.Windows.Forms.Button
        Me.ButtonLoad11 = New System.Windows.Forms.Button
        Me.ButtonLoad12 = New System.Windows.Forms.Button
        Me.CheckBoxChain01 = New System.Windows.Forms.CheckBox
        Me.CheckBoxChain02 = New System.Windows.Forms.CheckBox
        Me.CheckBoxChain03 = New System.Windows.Forms.CheckBox
        Me.CheckBoxChain04 = New System.Windows.Forms.CheckBox
        Me.CheckBoxChain05 = New System.Windows.Forms.CheckBox
        Me.CheckBoxChain06 = New System.Windows.Forms.CheckBox
        Me.CheckBoxChain07 = New System.Windows.Forms.CheckBox
        Me.CheckBoxChain08 = New System.Windows.Forms.CheckBox
        Me.CheckBoxChain09 = New System.Windows.Forms.CheckBox
        Me.CheckBoxChain10 = New System.Windows.Forms.CheckBox
        Me.CheckBoxChain11 = New System.Windows.Forms.CheckBox
        Me.CheckBoxChain12 = New System.Windows.Forms.CheckBox
        Me.CheckBoxLock01 = New System.Windows.Forms.CheckBox
        Me.CheckBoxLock02 = New System.Windows.Forms.CheckBox
        Me.CheckBoxLock03 = New System.Windows.Forms.CheckBox
        Me.CheckBoxLock04 = New System.Windows.Forms.CheckBox
        Me.CheckBoxLock05 = New System.Windows.Forms.CheckBox
        Me.CheckBoxLock06 = New System.Windows.Forms.CheckBox
        Me.CheckBoxLock07 = New System.Windows.Forms.CheckBox
        Me.CheckBoxLock08 = New System.Windows.Forms.CheckBox
        Me.CheckBoxLock09 = New System.Windows.Forms.CheckBox
        Me.CheckBoxLock10 = New System.Windows.Forms.CheckBox
        Me.CheckBoxLock11 = New System.Windows.Forms.CheckBox
        Me.CheckBoxLock12 = New System.Windows.Forms.CheckBox
        Me.LabelAlbum01 = New System.Windows.Forms.Label
        Me.LabelAlbum02 = New System.Windows.Forms.Label
        Me.LabelAlbum03 = New System.Windows.Forms.Label
        Me.LabelAlbum04 = New System.Windows.Forms.Label
        Me.LabelAlbum05 = New System.Windows.Forms.Label
        Me.LabelAlbum06 = New System.Windows.Forms.Label
        Me.LabelAlbum07 = New System.Windows.Forms.Label
        Me.LabelAlbum08 = New System.Windows.Forms.Label
        Me.LabelAlbum09 = New System.Windows.Forms.Label
        Me.LabelAlbum10 = New System.Windows.Forms.Label
        Me.LabelAlbum11 = New System.Windows.Forms.Label
        Me.LabelAlbum12 = New System.Windows.Forms.Label
        Me.LabelArtist01 = New System.Windows.Forms.Label
        Me.LabelArtist02 = New System.Windows.Forms.Label
        Me.LabelArtist03 = New System.Windows.Forms.Label
        Me.LabelArtist04 = New System.Windows.Forms.Label
        Me.LabelArtist05 = New System.Windows.Forms.Label
        Me.LabelArtist06 = New System.Windows.Forms.Label
        Me.LabelArtist07 = New System.Windows.Forms.Label
        Me.LabelArtist08 = New System.Windows.Forms.Label
        Me.LabelArtist09 = New System.Windows.Forms.Label
        Me.LabelArtist10 = New System.Windows.Forms.Label
        Me.LabelArtist11 = New System.Windows.Forms.Label
        Me.LabelArtist12 = New System.Windows.Forms.Label
        Me.LabelBitRate01 = New System.Windows.Forms.Label
        Me.LabelBitRate02 = New System.Windows.Forms.Label
        Me.LabelBitRate03 = New System.Windows.Forms.Label
        Me.LabelBitRate04 = New System.Windows.Forms.Label
        Me.LabelBitRate05 = New System.Windows.Forms.Label
        Me.LabelBitRate06 = New System.Windows.Forms.Label
        Me.LabelBitRate07 = New System.Windows.Forms.Label
        Me.LabelBitRate08 = New System.Windows.Forms.Label
        Me.LabelBitRate09 = New System.Windows.Forms.Label
        Me.LabelBitRate10 = New System.Windows.Forms.Label
        Me.LabelBitRate11 = New System.Windows.Forms.Label
        Me.LabelBitRate12 = New System.Windows.Forms.Label
        Me.LabelChannelMode01 = New System.Windows.Forms.Label
        Me.LabelChannelMode02 = New System.Windows.Forms.Label
        Me.LabelChannelMode03 = New System.Windows.Forms.Label
        Me.LabelChannelMode04 = New System.Windows.Forms.Label
        Me.LabelChannelMode05 = New System.Windows.Forms.Label
        Me.LabelChannelMode06 = New System.Windows.Forms.Label
        Me.LabelChannelMode07 = New System.Windows.Forms.Label
        Me.LabelChannelMode08 = New System.Windows.Forms.Label
        Me.LabelChannelMode09 = New System.Windows.Forms.Label
        Me.LabelChannelMode10 = New System.Windows.Forms.Label
        Me.LabelChannelMode11 = New System.Windows.Forms.Label
        Me.LabelChannelMode12 = New System.Windows.Forms.Label
        Me.LabelDeck01 = New System.Windows.Forms.Label
        Me.LabelDeck02 = New System.Windows.Forms.Label
        Me.LabelDeck03 = New System.Windows.Forms.Label
        Me.LabelDeck04 = New System.Windows.Forms.Label
        Me.LabelDeck05 = New System.Windows.Forms.Label
        Me.LabelDeck06 = New System.Windows.Forms.Label
        Me.LabelDeck07 = New System.Windows.Forms.Label
        Me.LabelDeck08 = New System.Windows.Forms.Label
        Me.LabelDeck09 = New System.Windows.Forms.Label
        Me.LabelDeck10 = New System.Windows.Forms.Label
        Me.LabelDeck11 = New System.Windows.Forms.Label
        Me.LabelDeck12 = New System.Windows.Forms.Label
        Me.LabelGenre01 = New System.Windows.Forms.Label
        Me.LabelGenre02 = New System.Windows.Forms.Label
        Me.LabelGenre03 = New System.Windows.Forms.Label
        Me.LabelGenre04 = New System.Windows.Forms.Label
        Me.LabelGenre05 = New System.Windows.Forms.Label
        Me.LabelGenre06 = New System.Windows.Forms.Label
        Me.LabelGenre07 = New System.Windows.Forms.Label
        Me.LabelGenre08 = New System.Windows.Forms.Label
        Me.LabelGenre09 = New System.Windows.Forms.Label
        Me.LabelGenre10 = New System.Windows.Forms.Label
        Me.LabelGenre11 = New System.Windows.Forms.Label
        Me.LabelGenre12 = New System.Windows.Forms.Label
        Me.LabelTitle07 = New System.Windows.Forms.Label
        Me.LabelSampleRate01 = New System.Windows.Forms.Label
        Me.LabelSampleRate02 = New System.Windows.Forms.Label
        Me.LabelSampleRate03 = New System.Windows.Forms.Label
        Me.LabelSampleRate04 = New System.Windows.Forms.Label
        Me.LabelSampleRate05 = New System.Windows.Forms.Label
        Me.LabelSampleRate06 = New System.Windows.Forms.Label
        Me.LabelSampleRate07 = New System.Windows.Forms.Label
        Me.LabelSampleRate08 = New System.Windows.Forms.Label
        Me.LabelSampleRate09 = New System.Windows.Forms.Label
        Me.LabelSampleRate10 = New System.Windows.Forms.Label
        Me.LabelSampleRate11 = New System.Windows.Forms.Label
        Me.LabelSampleRate12 = New System.Windows.Forms.Label
        Me.LabelTimeElapsed01 = New System.Windows.Forms.Label
        Me.LabelTimeElapsed02 = New System.Windows.Forms.Label
        Me.LabelTimeElapsed03 = New System.Windows.Forms.Label
        Me.LabelTimeElapsed04 = New System.Windows.Forms.Label
        Me.LabelTimeElapsed05 = New System.Windows.Forms.Label
        Me.LabelTimeElapsed06 = New System.Windows.Forms.Label
        Me.LabelTimeElapsed07 = New System.Windows.Forms.Label
        Me.LabelTimeElapsed08 = New System.Windows.Forms.Label
        Me.LabelTimeElapsed09 = New System.Windows.Forms.Label
        Me.LabelTimeElapsed10 = New System.Windows.Forms.Label
        Me.LabelTimeElapsed11 = New System.Windows.Forms.Label
        Me.LabelTimeElapsed12 = New System.Windows.Forms.Label
        Me.LabelTimeRemaining01 = New System.Windows.Forms.Label
        Me.LabelTimeRemaining02 = New System.Windows.Forms.Label
        Me.LabelTimeRemaining03 = New System.Windows.Forms.Label
        Me.LabelTimeRemaining04 = New System.Windows.Forms.Label
        Me.LabelTimeRemaining05 = New System.Windows.Forms.Label
        Me.LabelTimeRemaining06 = New System.Windows.Forms.Label
        Me.LabelTimeRemaining07 = New System.Windows.Forms.Label
        Me.LabelTimeRemaining08 = New System.Windows.Forms.Label
        Me.LabelTimeRemaining09 = New System.Windows.Forms.Label
        Me.LabelTimeRemaining10 = New System.Windows.Forms.Label
        Me.LabelTimeRemaining11 = New System.Windows.Forms.Label
        Me.LabelTimeRemaining12 = New System.Windows.Forms.Label
        Me.LabelTimeTotal02 = New System.Windows.Forms.Label
        Me.LabelTimeTotal03 = New System.Windows.Forms.Label
        Me.LabelTimeTotal04 = New System.Windows.Forms.Label
        Me.LabelTimeTotal05 = New System.Windows.Forms.Label
        Me.LabelTimeTotal06 = New System.Windows.Forms.Label
        Me.LabelTimeTotal07 = New System.Windows.Forms.Label
        Me.LabelTimeTotal08 = New System.Windows.Forms.Label
        Me.LabelTimeTotal09 = New System.Windows.Forms.Label
        Me.LabelTimeTotal10 = New System.Windows.Forms.Label
        Me.LabelTimeTotal11 = New System.Windows.Forms.Label
        Me.LabelTimeTotal12 = New System.Windows.Forms.Label
        Me.LabelTitle01 = New System.Windows.Forms.Label
        Me.LabelTitle02 = New System.Windows.Forms.Label
        Me.LabelTitle03 = New System.Windows.Forms.Label
        Me.LabelTitle04 = New System.Windows.Forms.Label
        Me.LabelTitle05 = New System.Windows.Forms.Label
        Me.LabelTitle06 = New System.Windows.Forms.Label
        Me.LabelTitle08 = New System.Windows.Forms.Label
        Me.LabelTitle09 = New System.Windows.Forms.Label
        Me.LabelTitle10 = New System.Windows.Forms.Label
        Me.LabelTitle11 = New System.Windows.Forms.Label
        Me.LabelTitle12 = New System.Windows.Forms.Label
        Me.LabelTrack01 = New System.Windows.Forms.Label
        Me.LabelTrack02 = New System.Windows.Forms.Label
        Me.LabelTrack03 = New System.Windows.Forms.Label
        Me.LabelTrack04 = New System.Windows.Forms.Label
        Me.LabelTrack05 = New System.Windows.Forms.Label
        Me.LabelTrack06 = New System.Windows.Forms.Label
        Me.LabelTrack07 = New System.Windows.Forms.Label
        Me.LabelTrack08 = New System.Windows.Forms.Label
        Me.LabelTrack09 = New System.Windows.Forms.Label
        Me.LabelTrack10 = New System.Windows.Forms.Label
        Me.LabelTrack11 = New System.Windows.Forms.Label
        Me.LabelTrack12 = New System.Windows.Forms.Label
        Me.LabelVolumeLeft01 = New System.Windows.Forms.Label
        Me.LabelVolumeLeft02 = New System.Windows.Forms.Label
        Me.LabelVolumeLeft03 = New System.Windows.Forms.Label
        Me.LabelVolumeLeft04 = New System.Windows.Forms.Label
        Me.LabelVolumeLeft05 = New System.Windows.Forms.Label
        Me.LabelVolumeLeft06 = New System.Windows.Forms.Label
        Me.LabelVolumeLeft07 = New System.Windows.Forms.Label
        Me.LabelVolumeLeft08 = New System.Windows.Forms.Label
        Me.LabelVolumeLeft09 = New System.Windows.Forms.Label
        Me.LabelVolumeLeft10 = New System.Windows.Forms.Label
        Me.LabelVolumeLeft11 = New System.Windows.Forms.Label
        Me.LabelVolumeLeft12 = New System.Windows.Forms.Label
        Me.LabelVolumeRight01 = New System.Windows.Forms.Label
        Me.LabelVolumeRight02 = New System.Windows.Forms.Label
        Me.LabelVolumeRight03 = New System.Windows.Forms.Label
        Me.LabelVolumeRight04 = New System.Windows.Forms.Label
        Me.LabelVolumeRight05 = New System.Windows.Forms.Label
        Me.LabelVolumeRight06 = New System.Windows.Forms.Label
        Me.LabelVolumeRight07 = New System.Windows.Forms.Label
        Me.LabelVolumeRight08 = New System.Windows.Forms.Label
        Me.LabelVolumeRight09 = New System.Windows.Forms.Label
        Me.LabelVolumeRight10 = New System.Windows.Forms.Label
        Me.LabelVolumeRight11 = New System.Windows.Forms.Label
        Me.LabelVolumeRight12 = New System.Windows.Forms.Label
        Me.LabelYear01 = New System.Windows.Forms.Label
        Me.LabelYear02 = New System.Windows.Forms.Label
        Me.LabelYear03 = New System.Windows.Forms.Label
        Me.LabelYear04 = New System.Windows.Forms.Label
        Me.LabelYear05 = New System.Windows.Forms.Label
        Me.LabelYear06 = New System.Windows.Forms.Label
        Me.LabelYear07 = New System.Windows.Forms.Label
        Me.LabelYear08 = New System.Windows.Forms.Label
        Me.LabelYear09 = New System.Windows.Forms.Label
        Me.LabelYear10 = New System.Windows.Forms.Label
        Me.LabelYear11 = New System.Windows.Forms.Label
        Me.LabelYear12 = New System.Windows.Forms.Label
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.PanelCartEmpty01 = New System.Windows.Forms.Panel
        Me.PanelCartLoaded01 = New System.Windows.Forms.Panel
        Me.PanelCartEmpty02 = New System.Windows.Forms.Panel
        Me.PanelCartLoaded02 = New System.Windows.Forms.Panel
        Me.PanelCartEmpty03 = New System.Windows.Forms.Panel
        Me.PanelCartLoaded03 = New System.Windows.Forms.Panel
        Me.PanelCartEmpty04 = New System.Windows.Forms.Panel
        Me.PanelCartLoaded04 = New System.Windows.Forms.Panel
        Me.PanelCartEmpty05 = New System.Windows.Forms.Panel
        Me.PanelCartLoaded05 = New System.Windows.Forms.Panel
        Me.PanelCartEmpty06 = New System.Windows.Forms.Panel
        Me.PanelCartLoaded06 = New System.Windows.Forms.Panel
        Me.PanelCartEmpty07 = New System.Windows.Forms.Panel
        Me.PanelCartLoaded07 = New System.Windows.Forms.Panel
        Me.PanelCartEmpty08 = New System.Windows.Forms.Panel
        Me.PanelCartLoaded08 = New System.Windows.Forms.Panel
        Me.PanelCartEmpty09 = New System.Windows.Forms.Panel
        Me.PanelCartLoaded09 = New System.Windows.Forms.Panel
        Me.PanelCartEmpty10 = New System.Windows.Forms.Panel
        Me.PanelCartLoaded10 = New System.Windows.Forms.Panel
        Me.PanelCartEmpty11 = New System.Windows.Forms.Panel
        Me.PanelCartLoaded11 = New System.Windows.Forms.Panel
        Me.PanelCartEmpty12 = New System.Windows.Forms.Panel
        Me.PanelCartLoaded12 = New System.Windows.Forms.Panel
        Me.PanelPlayer01 = New System.Windows.Forms.Panel
        Me.ButtonMetaData01 = New System.Windows.Forms.Button
        Me.ButtonLoadFavorite01 = New System.Windows.Forms.Button
        Me.PanelTime01 = New System.Windows.Forms.Panel
        Me.LabelTimeTotal01 = New System.Windows.Forms.Label
        Me.ButtonStop01 = New System.Windows.Forms.Button
        Me.ButtonPause01 = New System.Windows.Forms.Button
        Me.ButtonPlay01 = New System.Windows.Forms.Button
        Me.PanelPlayer02 = New System.Windows.Forms.Panel
        Me.ButtonMetaData02 = New System.Windows.Forms.Button
        Me.ButtonLoadFavorite02 = New System.Windows.Forms.Button
        Me.PanelTime02 = New System.Windows.Forms.Panel
        Me.ButtonStop02 = New System.Windows.Forms.Button
        Me.ButtonPause02 = New System.Windows.Forms.Button
        Me.ButtonPlay02 = New System.Windows.Forms.Button
        Me.PanelPlayer03 = New System.Windows.Forms.Panel
        Me.ButtonMetaData03 = New System.Windows.Forms.Button
        Me.ButtonLoadFavorite03 = New System.Windows.Forms.Button
        Me.PanelTime03 = New System.Windows.Forms.Panel
        Me.ButtonStop03 = New System.Windows.Forms.Button
        Me.ButtonPause03 = New System.Windows.Forms.Button
        Me.ButtonPlay03 = New System.Windows.Forms.Button
        Me.PanelPlayer04 = New System.Windows.Forms.Panel
        Me.ButtonMetaData04 = New System.Windows.Forms.Button
        Me.ButtonLoadFavorite04 = New System.Windows.Forms.Button
        Me.PanelTime04 = New System.Windows.Forms.Panel
        Me.ButtonStop04 = New System.Windows.Forms.Button
        Me.ButtonPause04 = New System.Windows.Forms.Button
        Me.ButtonPlay04 = New System.Windows.Forms.Button
        Me.PanelPlayer05 = New System.Windows.Forms.Panel
        Me.ButtonMetaData05 = New System.Windows.Forms.Button
        Me.ButtonLoadFavorite05 = New System.Windows.Forms.Button
        Me.PanelTime05 = New System.Windows.Forms.Panel
        Me.ButtonStop05 = New System.Windows.Forms.Button
        Me.ButtonPause05 = New System.Windows.Forms.Button
        Me.ButtonPlay05 = New System.Windows.Forms.Button
        Me.PanelPlayer06 = New System.Windows.Forms.Panel
        Me.ButtonMetaData06 = New System.Windows.Forms.Button
        Me.ButtonLoadFavorite06 = New System.Windows.Forms.Button
        Me.PanelTime06 = New System.Windows.Forms.Panel
        Me.ButtonStop06 = New System.Windows.Forms.Button
        Me.ButtonPause06 = New System.Windows.Forms.Button
        Me.ButtonPlay06 = New System.Windows.Forms.Button
        Me.PanelPlayer07 = New System.Windows.Forms.Panel
        Me.ButtonMetaData07 = New System.Windows.Forms.Button
        Me.ButtonLoadFavorite07 = New System.Windows.Forms.Button
        Me.PanelTime07 = New System.Windows.Forms.Panel
        Me.ButtonStop07 = New System.Windows.Forms.Button
        Me.ButtonPause07 = New System.Windows.Forms.Button
        Me.ButtonPlay07 = New System.Windows.Forms.Button
        Me.PanelPlayer08 = New System.Windows.Forms.Panel
        Me.ButtonMetaData08 = New System.Windows.Forms.Button
        Me.ButtonLoadFavorite08 = New System.Windows.Forms.Button
        Me.PanelTime08 = New System.Windows.Forms.Panel
        Me.ButtonStop08 = New System.Windows.Forms.Button
        Me.ButtonPause08 = New System.Windows.Forms.Button
        Me.ButtonPlay08 = New System.Windows.Forms.Button
        Me.PanelPlayer09 = New System.Windows.Forms.Panel
        Me.ButtonMetaData09 = New System.Windows.Forms.Button
        Me.ButtonLoadFavorite09 = New System.Windows.Forms.Button
        Me.PanelTime09 = New System.Windows.Forms.Panel
        Me.ButtonStop09 = New System.Windows.Forms.Button
        Me.ButtonPause09 = New System.Windows.Forms.Button
        Me.ButtonPlay09 = New System.Windows.Forms.Button
        Me.PanelPlayer10 = New System.Windows.Forms.Panel
        Me.ButtonMetaData10 = New System.Windows.Forms.Button
        Me.ButtonLoadFavorite10 = New System.Windows.Forms.Button
        Me.PanelTime10 = New System.Windows.Forms.Panel
        Me.ButtonStop10 = New System.Windows.Forms.Button
        Me.ButtonPause10 = New System.Windows.Forms.Button
        Me.ButtonPlay10 = New System.Windows.Forms.Button
        Me.PanelPlayer11 = New System.Windows.Forms.Panel
        Me.ButtonMetaData11 = New System.Windows.Forms.Button
        Me.ButtonLoadFavorite11 = New System.Windows.Forms.Button
        Me.PanelTime11 = New System.Windows.Forms.Panel
        Me.ButtonStop11 = New System.Windows.Forms.Button
        Me.ButtonPause11 = New System.Windows.Forms.Button
        Me.ButtonPlay11 = New System.Windows.Forms.Button
        Me.PanelPlayer12 = New System.Windows.Forms.Panel
        Me.ButtonMetaData12 = New System.Windows.Forms.Button
        Me.ButtonLoadFavorite12 = New System.Windows.Forms.Button
        Me.PanelTime12 = New System.Windows.Forms.Panel
        Me.ButtonStop12 = New System.Windows.Forms.Button
        Me.ButtonPause12 = New System.Windows.Forms.Button
        Me.ButtonPlay12 = New System.Windows.Forms.Button
        Me.PanelVolume01 = New System.Windows.Forms.Panel
        Me.PictureBoxAlbumArtIndicator01 = New System.Windows.Forms.PictureBox
        Me.TrackBarVolumeRight01 = New System.Windows.Forms.TrackBar
        Me.TrackBarVolumeLeft01 = New System.Windows.Forms.TrackBar
        Me.PanelVolume02 = New System.Windows.Forms.Panel
        Me.PictureBoxAlbumArtIndicator02 = New System.Windows.Forms.PictureBox
        Me.TrackBarVolumeRight02 = New System.Windows.Forms.TrackBar
        Me.TrackBarVolumeLeft02 = New System.Windows.Forms.TrackBar
        Me.PanelVolume03 = New System.Windows.Forms.Panel
        Me.PictureBoxAlbumArtIndicator03 = New System.Windows.Forms.PictureBox
        Me.TrackBarVolumeRight03 = New System.Windows.Forms.TrackBar
        Me.TrackBarVolumeLeft03 = New System.Windows.Forms.TrackBar
        Me.PanelVolume04 = New System.Windows.Forms.Panel
        Me.PictureBoxAlbumArtIndicator04 = New System.Windows.Forms.PictureBox
        Me.TrackBarVolumeRight04 = New System.Windows.Forms.TrackBar
        Me.TrackBarVolumeLeft04 = New System.Windows.Forms.TrackBar
        Me.PanelVolume05 = New System.Windows.Forms.Panel
        Me.PictureBoxAlbumArtIndicator05 = New System.Windows.Forms.PictureBox
        Me.TrackBarVolumeRight05 = New System.Windows.Forms.TrackBar
        Me.TrackBarVolumeLeft05 = New System.Windows.Forms.TrackBar
        Me.PanelVolume06 = New System.Windows.Forms.Panel
        Me.PictureBoxAlbumArtIndicator06 = New System.Windows.Forms.PictureBox
        Me.TrackBarVolumeRight06 = New System.Windows.Forms.TrackBar
        Me.TrackBarVolumeLeft06 = New System.Windows.Forms.TrackBar
        Me.PanelVolume07 = New System.Windows.Forms.Panel
        Me.PictureBoxAlbumArtIndicator07 = New System.Windows.Forms.PictureBox
        Me.TrackBarVolumeRight07 = New System.Windows.Forms.TrackBar
        Me.TrackBarVolumeLeft07 = New System.Windows.Forms.TrackBar
        Me.PanelVolume08 = New System.Windows.Forms.Panel
        Me.PictureBoxAlbumArtIndicator08 = New System.Windows.Forms.PictureBox
        Me.TrackBarVolumeRight08 = New System.Windows.Forms.TrackBar
        Me.TrackBarVolumeLeft08 = New System.Windows.Forms.TrackBar
        Me.PanelVolume09 = New System.Windows.Forms.Panel
        Me.PictureBoxAlbumArtIndicator09 = New System.Windows.Forms.PictureBox
        Me.TrackBarVolumeRight09 = New System.Windows.Forms.TrackBar
        Me.TrackBarVolumeLeft09 = New System.Windows.Forms.TrackBar
        Me.PanelVolume10 = New System.Windows.Forms.Panel
        Me.PictureBoxAlbumArtIndicator10 = New System.Windows.Forms.PictureBox
        Me.TrackBarVolumeRight10 = New System.Windows.Forms.TrackBar
        Me.TrackBarVolumeLeft10 = New System.Windows.Forms.TrackBar
        Me.PanelVolume11 = New System.Windows.Forms.Panel
        Me.PictureBoxAlbumArtIndicator11 = New System.Windows.Forms.PictureBox
        Me.TrackBarVolumeRight11 = New System.Windows.Forms.TrackBar
        Me.TrackBarVolumeLeft11 = New System.Windows.Forms.TrackBar
        Me.PanelVolume12 = New System.Windows.Forms.Panel
        Me.PictureBoxAlbumArtIndicator12 = New System.Windows.Forms.PictureBox
        Me.TrackBarVolumeRight12 = New System.Windows.Forms.TrackBar
        Me.TrackBarVolumeLeft12 = New System.Windows.Forms.TrackBar
        Me.SplitContainerPlayer01 = New System.Windows.Forms.SplitContainer
        Me.PanelAlbumArt01 = New System.Windows.Forms.Panel
        Me.PictureBoxAlbumArt01 = New System.Windows.Forms.PictureBox
        Me.SplitContainerPlayer02 = New System.Windows.Forms.SplitContainer
        Me.PanelAlbumArt02 = New System.Windows.Forms.Panel
        Me.PictureBoxAlbumArt02 = New System.Windows.Forms.PictureBox
        Me.SplitContainerPlayer03 = New System.Windows.Forms.SplitContainer
        Me.PanelAlbumArt03 = New System.Windows.Forms.Panel
        Me.PictureBoxAlbumArt03 = New System.Windows.Forms.PictureBox
        Me.SplitContainerPlayer04 = New System.Windows.Forms.SplitContainer
        Me.PanelAlbumArt04 = New System.Windows.Forms.Panel
        Me.PictureBoxAlbumArt04 = New System.Windows.Forms.PictureBox
        Me.SplitContainerPlayer05 = New System.Windows.Forms.SplitContainer
        Me.PanelAlbumArt05 = New System.Windows.Forms.Panel
        Me.PictureBoxAlbumArt05 = New System.Windows.Forms.PictureBox
        Me.SplitContainerPlayer06 = New System.Windows.Forms.SplitContainer
        Me.PanelAlbumArt06 = New System.Windows.Forms.Panel
        Me.PictureBoxAlbumArt06 = New System.Windows.Forms.PictureBox
        Me.SplitContainerPlayer07 = New System.Windows.Forms.SplitContainer
        Me.PanelAlbumArt07 = New System.Windows.Forms.Panel
        Me.PictureBoxAlbumArt07 = New System.Windows.Forms.PictureBox
        Me.SplitContainerPlayer08 = New System.Windows.Forms.SplitContainer
        Me.PanelAlbumArt08 = New System.Windows.Forms.Panel
        Me.PictureBoxAlbumArt08 = New System.Windows.Forms.PictureBox
        Me.SplitContainerPlayer09 = New System.Windows.Forms.SplitContainer
        Me.PanelAlbumArt09 = New System.Windows.Forms.Panel
        Me.PictureBoxAlbumArt09 = New System.Windows.Forms.PictureBox
        Me.SplitContainerPlayer10 = New System.Windows.Forms.SplitContainer
        Me.PanelAlbumArt10 = New System.Windows.Forms.Panel
        Me.PictureBoxAlbumArt10 = New System.Windows.Forms.PictureBox
        Me.SplitContainerPlayer11 = New System.Windows.Forms.SplitContainer
        Me.PanelAlbumArt11 = New System.Windows.Forms.Panel
        Me.PictureBoxAlbumArt11 = New System.Windows.Forms.PictureBox
        Me.SplitContainerPlayer12 = New System.Windows.Forms.SplitContainer
        Me.PanelAlbumArt12 = New System.Windows.Forms.Panel
        Me.PictureBoxAlbumArt12 = New System.Windows.Forms.PictureBox
        Me.TimerChangeUi = New System.Windows.Forms.Timer(Me.components)
        Me.TimerUpdate01 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerUpdate02 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerUpdate03 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerUpdate04 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerUpdate05 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerUpdate06 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerUpdate07 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerUpdate08 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerUpdate09 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerUpdate10 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerUpdate11 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerUpdate12 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ButtonAbout = New System.Windows.Forms.Button
        Me.ButtonEjectAll = New System.Windows.Forms.Button
        Me.ButtonOptions = New System.Windows.Forms.Button
        Me.ButtonDecks = New System.Windows.Forms.Button
        Me.ButtonSaveSet = New System.Windows.Forms.Button
        Me.ButtonTemperatureAnnounce = New System.Windows.Forms.Button
        Me.ButtonLoadSet = New System.Windows.Forms.Button
        Me.ButtonTimeAnnounce = New System.Windows.Forms.Button
        Me.TimerFlash = New System.Windows.Forms.Timer(Me.components)
        Me.TimerStop01 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerStop02 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerStop03 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerStop04 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerStop05 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerStop06 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerStop07 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerStop08 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerStop09 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerStop10 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerStop11 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerStop12 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerCheckChain = New System.Windows.Forms.Timer(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.TimerRegistration = New System.Windows.Forms.Timer(Me.components)
        Me.TimerUpdateWeather = New System.Windows.Forms.Timer(Me.components)
        Me.TimerWeatherCheck = New System.Windows.Forms.Timer(Me.components)
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog
        Me.PanelCartEmpty01.SuspendLayout()
        Me.PanelCartLoaded01.SuspendLayout()
        Me.PanelCartEmpty02.SuspendLayout()
        Me.PanelCartLoaded02.SuspendLayout()
        Me.PanelCartEmpty03.SuspendLayout()
        Me.PanelCartLoaded03.SuspendLayout()
        Me.PanelCartEmpty04.SuspendLayout()
        Me.PanelCartLoaded04.SuspendLayout()
        Me.PanelCartEmpty05.SuspendLayout()
        Me.PanelCartLoaded05.SuspendLayout()
        Me.PanelCartEmpty06.SuspendLayout()
        Me.PanelCartLoaded06.SuspendLayout()
        Me.PanelCartEmpty07.SuspendLayout()
        Me.PanelCartLoaded07.SuspendLayout()
        Me.PanelCartEmpty08.SuspendLayout()
        Me.PanelCartLoaded08.SuspendLayout()
        Me.PanelCartEmpty09.SuspendLayout()
        Me.PanelCartLoaded09.SuspendLayout()
        Me.PanelCartEmpty10.SuspendLayout()
        Me.PanelCartLoaded10.SuspendLayout()
        Me.PanelCartEmpty11.SuspendLayout()
        Me.PanelCartLoaded11.SuspendLayout()
        Me.PanelCartEmpty12.SuspendLayout()
        Me.PanelCartLoaded12.SuspendLayout()
        Me.PanelPlayer01.SuspendLayout()
        Me.PanelTime01.SuspendLayout()
        Me.PanelPlayer02.SuspendLayout()
        Me.PanelTime02.SuspendLayout()
        Me.PanelPlayer03.SuspendLayout()
        Me.PanelTime03.SuspendLayout()
        Me.PanelPlayer04.SuspendLayout()
        Me.PanelTime04.SuspendLayout()
        Me.PanelPlayer05.SuspendLayout()
        Me.PanelTime05.SuspendLayout()
        Me.PanelPlayer06.SuspendLayout()
        Me.PanelTime06.SuspendLayout()
        Me.PanelPlayer07.SuspendLayout()
        Me.PanelTime07.SuspendLayout()
        Me.PanelPlayer08.SuspendLayout()
        Me.PanelTime08.SuspendLayout()
        Me.PanelPlayer09.SuspendLayout()
        Me.PanelTime09.SuspendLayout()
        Me.PanelPlayer10.SuspendLayout()
        Me.PanelTime10.SuspendLayout()
        Me.PanelPlayer11.SuspendLayout()
        Me.PanelTime11.SuspendLayout()
        Me.PanelPlayer12.SuspendLayout()
        Me.PanelTime12.SuspendLayout()
        Me.PanelVolume01.SuspendLayout()
        CType(Me.PictureBoxAlbumArtIndicator01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarVolumeRight01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarVolumeLeft01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelVolume02.SuspendLayout()
        CType(Me.PictureBoxAlbumArtIndicator02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarVolumeRight02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarVolumeLeft02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelVolume03.SuspendLayout()
        CType(Me.PictureBoxAlbumArtIndicator03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarVolumeRight03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarVolumeLeft03, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelVolume04.SuspendLayout()
        CType(Me.PictureBoxAlbumArtIndicator04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarVolumeRight04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarVolumeLeft04, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelVolume05.SuspendLayout()
        CType(Me.PictureBoxAlbumArtIndicator05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarVolumeRight05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarVolumeLeft05, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelVolume06.SuspendLayout()
        CType(Me.PictureBoxAlbumArtIndicator06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarVolumeRight06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarVolumeLeft06, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelVolume07.SuspendLayout()
        CType(Me.PictureBoxAlbumArtIndicator07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarVolumeRight07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarVolumeLeft07, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelVolume08.SuspendLayout()
        CType(Me.PictureBoxAlbumArtIndicator08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarVolumeRight08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarVolumeLeft08, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelVolume09.SuspendLayout()
        CType(Me.PictureBoxAlbumArtIndicator09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarVolumeRight09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarVolumeLeft09, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelVolume10.SuspendLayout()
        CType(Me.PictureBoxAlbumArtIndicator10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarVolumeRight10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarVolumeLeft10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelVolume11.SuspendLayout()
        CType(Me.PictureBoxAlbumArtIndicator11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarVolumeRight11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarVolumeLeft11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelVolume12.SuspendLayout()
        CType(Me.PictureBoxAlbumArtIndicator12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarVolumeRight12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarVolumeLeft12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerPlayer01.Panel1.SuspendLayout()
        Me.SplitContainerPlayer01.Panel2.SuspendLayout()
        Me.SplitContainerPlayer01.SuspendLayout()
        Me.PanelAlbumArt01.SuspendLayout()
        CType(Me.PictureBoxAlbumArt01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerPlayer02.Panel1.SuspendLayout()
        Me.SplitContainerPlayer02.Panel2.SuspendLayout()
        Me.SplitContainerPlayer02.SuspendLayout()
        Me.PanelAlbumArt02.SuspendLayout()
        CType(Me.PictureBoxAlbumArt02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerPlayer03.Panel1.SuspendLayout()
        Me.SplitContainerPlayer03.Panel2.SuspendLayout()
        Me.SplitContainerPlayer03.SuspendLayout()
        Me.PanelAlbumArt03.SuspendLayout()
        CType(Me.PictureBoxAlbumArt03, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerPlayer04.Panel1.SuspendLayout()
        Me.SplitContainerPlayer04.Panel2.SuspendLayout()
        Me.SplitContainerPlayer04.SuspendLayout()
        Me.PanelAlbumArt04.SuspendLayout()
        CType(Me.PictureBoxAlbumArt04, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerPlayer05.Panel1.SuspendLayout()
        Me.SplitContainerPlayer05.Panel2.SuspendLayout()
        Me.SplitContainerPlayer05.SuspendLayout()
        Me.PanelAlbumArt05.SuspendLayout()
        CType(Me.PictureBoxAlbumArt05, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerPlayer06.Panel1.SuspendLayout()
        Me.SplitContainerPlayer06.Panel2.SuspendLayout()
        Me.SplitContainerPlayer06.SuspendLayout()
        Me.PanelAlbumArt06.SuspendLayout()
        CType(Me.PictureBoxAlbumArt06, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerPlayer07.Panel1.SuspendLayout()
        Me.SplitContainerPlayer07.Panel2.SuspendLayout()
        Me.SplitContainerPlayer07.SuspendLayout()
        Me.PanelAlbumArt07.SuspendLayout()
        CType(Me.PictureBoxAlbumArt07, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerPlayer08.Panel1.SuspendLayout()
        Me.SplitContainerPlayer08.Panel2.SuspendLayout()
        Me.SplitContainerPlayer08.SuspendLayout()
        Me.PanelAlbumArt08.SuspendLayout()
        CType(Me.PictureBoxAlbumArt08, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerPlayer09.Panel1.SuspendLayout()
        Me.SplitContainerPlayer09.Panel2.SuspendLayout()
        Me.SplitContainerPlayer09.SuspendLayout()
        Me.PanelAlbumArt09.SuspendLayout()
        CType(Me.PictureBoxAlbumArt09, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerPlayer10.Panel1.SuspendLayout()
        Me.SplitContainerPlayer10.Panel2.SuspendLayout()
        Me.SplitContainerPlayer10.SuspendLayout()
        Me.PanelAlbumArt10.SuspendLayout()
        CType(Me.PictureBoxAlbumArt10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerPlayer11.Panel1.SuspendLayout()
        Me.SplitContainerPlayer11.Panel2.SuspendLayout()
        Me.SplitContainerPlayer11.SuspendLayout()
        Me.PanelAlbumArt11.SuspendLayout()
        CType(Me.PictureBoxAlbumArt11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerPlayer12.Panel1.SuspendLayout()
        Me.SplitContainerPlayer12.Panel2.SuspendLayout()
        Me.SplitContainerPlayer12.SuspendLayout()
        Me.PanelAlbumArt12.SuspendLayout()
        CType(Me.PictureBoxAlbumArt12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonEject01
        '
        Me.ButtonEject01.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonEject01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonEject01.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonEject01.ForeColor = System.Drawing.Color.Black
        Me.ButtonEject01.Location = New System.Drawing.Point(42, 67)
        Me.ButtonEject01.Name = "ButtonEject01"
        Me.ButtonEject01.Size = New System.Drawing.Size(46, 23)
        Me.ButtonEject01.TabIndex = 71
        Me.ButtonEject01.Text = "Eject"
        Me.ToolTip1.SetToolTip(Me.ButtonEject01, "Stop, then remove current selection.")
        Me.ButtonEject01.UseVisualStyleBackColor = False
        '
        'ButtonEject02
        '
        Me.ButtonEject02.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonEject02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonEject02.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonEject02.ForeColor = System.Drawing.Color.Black
        Me.ButtonEject02.Location = New System.Drawing.Point(42, 67)
        Me.ButtonEject02.Name = "ButtonEject02"
        Me.ButtonEject02.Size = New System.Drawing.Size(46, 23)
        Me.ButtonEject02.TabIndex = 77
        Me.ButtonEject02.Text = "Eject"
        Me.ToolTip1.SetToolTip(Me.ButtonEject02, "Stop, then remove current selection.")
        Me.ButtonEject02.UseVisualStyleBackColor = False
        '
        'ButtonEject03
        '
        Me.ButtonEject03.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonEject03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonEject03.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonEject03.ForeColor = System.Drawing.Color.Black
        Me.ButtonEject03.Location = New System.Drawing.Point(42, 67)
        Me.ButtonEject03.Name = "ButtonEject03"
        Me.ButtonEject03.Size = New System.Drawing.Size(46, 23)
        Me.ButtonEject03.TabIndex = 77
        Me.ButtonEject03.Text = "Eject"
        Me.ToolTip1.SetToolTip(Me.ButtonEject03, "Stop, then remove current selection.")
        Me.ButtonEject03.UseVisualStyleBackColor = False
        '
        'ButtonEject04
        '
        Me.ButtonEject04.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonEject04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonEject04.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonEject04.ForeColor = System.Drawing.Color.Black
        Me.ButtonEject04.Location = New System.Drawing.Point(42, 67)
        Me.ButtonEject04.Name = "ButtonEject04"
        Me.ButtonEject04.Size = New System.Drawing.Size(46, 23)
        Me.ButtonEject04.TabIndex = 77
        Me.ButtonEject04.Text = "Eject"
        Me.ToolTip1.SetToolTip(Me.ButtonEject04, "Stop, then remove current selection.")
        Me.ButtonEject04.UseVisualStyleBackColor = False
        '
        'ButtonEject05
        '
        Me.ButtonEject05.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonEject05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonEject05.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonEject05.ForeColor = System.Drawing.Color.Black
        Me.ButtonEject05.Location = New System.Drawing.Point(42, 67)
        Me.ButtonEject05.Name = "ButtonEject05"
        Me.ButtonEject05.Size = New System.Drawing.Size(46, 23)
        Me.ButtonEject05.TabIndex = 77
        Me.ButtonEject05.Text = "Eject"
        Me.ToolTip1.SetToolTip(Me.ButtonEject05, "Stop, then remove current selection.")
        Me.ButtonEject05.UseVisualStyleBackColor = False
        '
        'ButtonEject06
        '
        Me.ButtonEject06.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonEject06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonEject06.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonEject06.ForeColor = System.Drawing.Color.Black
        Me.ButtonEject06.Location = New System.Drawing.Point(42, 67)
        Me.ButtonEject06.Name = "ButtonEject06"
        Me.ButtonEject06.Size = New System.Drawing.Size(46, 23)
        Me.ButtonEject06.TabIndex = 77
        Me.ButtonEject06.Text = "Eject"
        Me.ToolTip1.SetToolTip(Me.ButtonEject06, "Stop, then remove current selection.")
        Me.ButtonEject06.UseVisualStyleBackColor = False
        '
        'ButtonEject07
        '
        Me.ButtonEject07.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonEject07.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonEject07.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonEject07.ForeColor = System.Drawing.Color.Black
        Me.ButtonEject07.Location = New System.Drawing.Point(42, 67)
        Me.ButtonEject07.Name = "ButtonEject07"
        Me.ButtonEject07.Size = New System.Drawing.Size(46, 23)
        Me.ButtonEject07.TabIndex = 71
        Me.ButtonEject07.Text = "Eject"
        Me.ToolTip1.SetToolTip(Me.ButtonEject07, "Stop, then remove current selection.")
        Me.ButtonEject07.UseVisualStyleBackColor = False
        '
        'ButtonEject08
        '
        Me.ButtonEject08.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonEject08.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonEject08.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonEject08.ForeColor = System.Drawing.Color.Black
        Me.ButtonEject08.Location = New System.Drawing.Point(42, 67)
        Me.ButtonEject08.Name = "ButtonEject08"
        Me.ButtonEject08.Size = New System.Drawing.Size(46, 23)
        Me.ButtonEject08.TabIndex = 77
        Me.ButtonEject08.Text = "Eject"
        Me.ToolTip1.SetToolTip(Me.ButtonEject08, "Stop, then remove current selection.")
        Me.ButtonEject08.UseVisualStyleBackColor = False
        '
        'ButtonEject09
        '
        Me.ButtonEject09.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonEject09.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonEject09.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonEject09.ForeColor = System.Drawing.Color.Black
        Me.ButtonEject09.Location = New System.Drawing.Point(42, 67)
        Me.ButtonEject09.Name = "ButtonEject09"
        Me.ButtonEject09.Size = New System.Drawing.Size(46, 23)
        Me.ButtonEject09.TabIndex = 77
        Me.ButtonEject09.Text = "Eject"
        Me.ToolTip1.SetToolTip(Me.ButtonEject09, "Stop, then remove current selection.")
        Me.ButtonEject09.UseVisualStyleBackColor = False
        '
        'ButtonEject10
        '
        Me.ButtonEject10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonEject10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonEject10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonEject10.ForeColor = System.Drawing.Color.Black
        Me.ButtonEject10.Location = New System.Drawing.Point(42, 67)
        Me.ButtonEject10.Name = "ButtonEject10"
        Me.ButtonEject10.Size = New System.Drawing.Size(46, 23)
        Me.ButtonEject10.TabIndex = 77
        Me.ButtonEject10.Text = "Eject"
        Me.ToolTip1.SetToolTip(Me.ButtonEject10, "Stop, then remove current selection.")
        Me.ButtonEject10.UseVisualStyleBackColor = False
        '
        'ButtonEject11
        '
        Me.ButtonEject11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonEject11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonEject11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonEject11.ForeColor = System.Drawing.Color.Black
        Me.ButtonEject11.Location = New System.Drawing.Point(42, 67)
        Me.ButtonEject11.Name = "ButtonEject11"
        Me.ButtonEject11.Size = New System.Drawing.Size(46, 23)
        Me.ButtonEject11.TabIndex = 77
        Me.ButtonEject11.Text = "Eject"
        Me.ToolTip1.SetToolTip(Me.ButtonEject11, "Stop, then remove current selection.")
        Me.ButtonEject11.UseVisualStyleBackColor = False
        '
        'ButtonEject12
        '
        Me.ButtonEject12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonEject12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonEject12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonEject12.ForeColor = System.Drawing.Color.Black
        Me.ButtonEject12.Location = New System.Drawing.Point(42, 67)
        Me.ButtonEject12.Name = "ButtonEject12"
        Me.ButtonEject12.Size = New System.Drawing.Size(46, 23)
        Me.ButtonEject12.TabIndex = 77
        Me.ButtonEject12.Text = "Eject"
        Me.ToolTip1.SetToolTip(Me.ButtonEject12, "Stop, then remove current selection.")
        Me.ButtonEject12.UseVisualStyleBackColor = False
        '
        'ButtonLoad01
        '
        Me.ButtonLoad01.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonLoad01.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonLoad01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonLoad01.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonLoad01.ForeColor = System.Drawing.Color.Black
        Me.ButtonLoad01.Location = New System.Drawing.Point(91, 67)
        Me.ButtonLoad01.Name = "ButtonLoad01"
        Me.ButtonLoad01.Size = New System.Drawing.Size(46, 23)
        Me.ButtonLoad01.TabIndex = 30
        Me.ButtonLoad01.Text = "Load"
        Me.ToolTip1.SetToolTip(Me.ButtonLoad01, "Load new audio file.")
        Me.ButtonLoad01.UseVisualStyleBackColor = False
        '
        'ButtonLoad02
        '
        Me.ButtonLoad02.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonLoad02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonLoad02.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonLoad02.ForeColor = System.Drawing.Color.Black
        Me.ButtonLoad02.Location = New System.Drawing.Point(91, 67)
        Me.ButtonLoad02.Name = "ButtonLoad02"
        Me.ButtonLoad02.Size = New System.Drawing.Size(46, 23)
        Me.ButtonLoad02.TabIndex = 30
        Me.ButtonLoad02.Text = "Load"
        Me.ToolTip1.SetToolTip(Me.ButtonLoad02, "Load new audio file.")
        Me.ButtonLoad02.UseVisualStyleBackColor = False
        '
        'ButtonLoad03
        '
        Me.ButtonLoad03.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonLoad03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonLoad03.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonLoad03.ForeColor = System.Drawing.Color.Black
        Me.ButtonLoad03.Location = New System.Drawing.Point(91, 67)
        Me.ButtonLoad03.Name = "ButtonLoad03"
        Me.ButtonLoad03.Size = New System.Drawing.Size(46, 23)
        Me.ButtonLoad03.TabIndex = 30
        Me.ButtonLoad03.Text = "Load"
        Me.ToolTip1.SetToolTip(Me.ButtonLoad03, "Load new audio file.")
        Me.ButtonLoad03.UseVisualStyleBackColor = False
        '
        'ButtonLoad04
        '
        Me.ButtonLoad04.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonLoad04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonLoad04.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonLoad04.ForeColor = System.Drawing.Color.Black
        Me.ButtonLoad04.Location = New System.Drawing.Point(91, 67)
        Me.ButtonLoad04.Name = "ButtonLoad04"
        Me.ButtonLoad04.Size = New System.Drawing.Size(46, 23)
        Me.ButtonLoad04.TabIndex = 30
        Me.ButtonLoad04.Text = "Load"
        Me.ToolTip1.SetToolTip(Me.ButtonLoad04, "Load new audio file.")
        Me.ButtonLoad04.UseVisualStyleBackColor = False
        '
        'ButtonLoad05
        '
        Me.ButtonLoad05.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonLoad05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonLoad05.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonLoad05.ForeColor = System.Drawing.Color.Black
        Me.ButtonLoad05.Location = New System.Drawing.Point(91, 67)
        Me.ButtonLoad05.Name = "ButtonLoad05"
        Me.ButtonLoad05.Size = New System.Drawing.Size(46, 23)
        Me.ButtonLoad05.TabIndex = 30
        Me.ButtonLoad05.Text = "Load"
        Me.ToolTip1.SetToolTip(Me.ButtonLoad05, "Load new audio file.")
        Me.ButtonLoad05.UseVisualStyleBackColor = False
        '
        'ButtonLoad06
        '
        Me.ButtonLoad06.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonLoad06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonLoad06.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonLoad06.ForeColor = System.Drawing.Color.Black
        Me.ButtonLoad06.Location = New System.Drawing.Point(91, 67)
        Me.ButtonLoad06.Name = "ButtonLoad06"
        Me.ButtonLoad06.Size = New System.Drawing.Size(46, 23)
        Me.ButtonLoad06.TabIndex = 30
        Me.ButtonLoad06.Text = "Load"
        Me.ToolTip1.SetToolTip(Me.ButtonLoad06, "Load new audio file.")
        Me.ButtonLoad06.UseVisualStyleBackColor = False
        '
        'ButtonLoad07
        '
        Me.ButtonLoad07.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonLoad07.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonLoad07.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonLoad07.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonLoad07.ForeColor = System.Drawing.Color.Black
        Me.ButtonLoad07.Location = New System.Drawing.Point(91, 67)
        Me.ButtonLoad07.Name = "ButtonLoad07"
        Me.ButtonLoad07.Size = New System.Drawing.Size(46, 23)
        Me.ButtonLoad07.TabIndex = 30
        Me.ButtonLoad07.Text = "Load"
        Me.ToolTip1.SetToolTip(Me.ButtonLoad07, "Load new audio file.")
        Me.ButtonLoad07.UseVisualStyleBackColor = False
        '
        'ButtonLoad08
        '
        Me.ButtonLoad08.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonLoad08.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonLoad08.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonLoad08.ForeColor = System.Drawing.Color.Black
        Me.ButtonLoad08.Location = New System.Drawing.Point(91, 67)
        Me.ButtonLoad08.Name = "ButtonLoad08"
        Me.ButtonLoad08.Size = New System.Drawing.Size(46, 23)
        Me.ButtonLoad08.TabIndex = 30
        Me.ButtonLoad08.Text = "Load"
        Me.ToolTip1.SetToolTip(Me.ButtonLoad08, "Load new audio file.")
        Me.ButtonLoad08.UseVisualStyleBackColor = False
        '
        'ButtonLoad09
        '
        Me.ButtonLoad09.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonLoad09.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonLoad09.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonLoad09.ForeColor = System.Drawing.Color.Black
        Me.ButtonLoad09.Location = New System.Drawing.Point(91, 67)
        Me.ButtonLoad09.Name = "ButtonLoad09"
        Me.ButtonLoad09.Size = New System.Drawing.Size(46, 23)
        Me.ButtonLoad09.TabIndex = 30
        Me.ButtonLoad09.Text = "Load"
        Me.ToolTip1.SetToolTip(Me.ButtonLoad09, "Load new audio file.")
        Me.ButtonLoad09.UseVisualStyleBackColor = False
        '
        'ButtonLoad10
        '
        Me.ButtonLoad10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonLoad10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonLoad10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonLoad10.ForeColor = System.Drawing.Color.Black
        Me.ButtonLoad10.Location = New System.Drawing.Point(91, 67)
        Me.ButtonLoad10.Name = "ButtonLoad10"
        Me.ButtonLoad10.Size = New System.Drawing.Size(46, 23)
        Me.ButtonLoad10.TabIndex = 30
        Me.ButtonLoad10.Text = "Load"
        Me.ToolTip1.SetToolTip(Me.ButtonLoad10, "Load new audio file.")
        Me.ButtonLoad10.UseVisualStyleBackColor = False
        '
        'ButtonLoad11
        '
        Me.ButtonLoad11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonLoad11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonLoad11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonLoad11.ForeColor = System.Drawing.Color.Black
        Me.ButtonLoad11.Location = New System.Drawing.Point(91, 67)
        Me.ButtonLoad11.Name = "ButtonLoad11"
        Me.ButtonLoad11.Size = New System.Drawing.Size(46, 23)
        Me.ButtonLoad11.TabIndex = 30
        Me.ButtonLoad11.Text = "Load"
        Me.ToolTip1.SetToolTip(Me.ButtonLoad11, "Load new audio file.")
        Me.ButtonLoad11.UseVisualStyleBackColor = False
        '
        'ButtonLoad12
        '
        Me.ButtonLoad12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonLoad12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonLoad12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonLoad12.ForeColor = System.Drawing.Color.Black
        Me.ButtonLoad12.Location = New System.Drawing.Point(91, 67)
        Me.ButtonLoad12.Name = "ButtonLoad12"
        Me.ButtonLoad12.Size = New System.Drawing.Size(46, 23)
        Me.ButtonLoad12.TabIndex = 30
        Me.ButtonLoad12.Text = "Load"
        Me.ToolTip1.SetToolTip(Me.ButtonLoad12, "Load new audio file.")
        Me.ButtonLoad12.UseVisualStyleBackColor = False
        '
        'CheckBoxChain01
        '
        Me.CheckBoxChain01.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxChain01.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CheckBoxChain01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxChain01.Enabled = False
        Me.CheckBoxChain01.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CheckBoxChain01.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxChain01.Location = New System.Drawing.Point(229, 67)
        Me.CheckBoxChain01.Name = "CheckBoxChain01"
        Me.CheckBoxChain01.Size = New System.Drawing.Size(46, 23)
        Me.CheckBoxChain01.TabIndex = 68
        Me.CheckBoxChain01.Text = "Chain"
        Me.CheckBoxChain01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
    End Sub

End Class
