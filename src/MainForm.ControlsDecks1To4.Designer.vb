Partial Class MainForm
    Inherits System.Windows.Forms.Form

#Region " Windows Forms Designer generated code "
    Public WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TimerUpdate01 As System.Windows.Forms.Timer
    Friend WithEvents SplitContainerPlayer02 As System.Windows.Forms.SplitContainer
    Friend WithEvents PanelPlayer02 As System.Windows.Forms.Panel
    Friend WithEvents ButtonLoad02 As System.Windows.Forms.Button
    Friend WithEvents ButtonStop02 As System.Windows.Forms.Button
    Friend WithEvents ButtonPause02 As System.Windows.Forms.Button
    Friend WithEvents ButtonPlay02 As System.Windows.Forms.Button
    Friend WithEvents PanelVolume02 As System.Windows.Forms.Panel
    Friend WithEvents LabelVolumeRight02 As System.Windows.Forms.Label
    Friend WithEvents TrackBarVolumeRight02 As System.Windows.Forms.TrackBar
    Friend WithEvents LabelVolumeLeft02 As System.Windows.Forms.Label
    Friend WithEvents TrackBarVolumeLeft02 As System.Windows.Forms.TrackBar
    Friend WithEvents SplitContainerPlayer03 As System.Windows.Forms.SplitContainer
    Friend WithEvents PanelPlayer03 As System.Windows.Forms.Panel
    Friend WithEvents ButtonLoad03 As System.Windows.Forms.Button
    Friend WithEvents ButtonStop03 As System.Windows.Forms.Button
    Friend WithEvents ButtonPause03 As System.Windows.Forms.Button
    Friend WithEvents ButtonPlay03 As System.Windows.Forms.Button
    Friend WithEvents PanelVolume03 As System.Windows.Forms.Panel
    Friend WithEvents LabelVolumeRight03 As System.Windows.Forms.Label
    Friend WithEvents TrackBarVolumeRight03 As System.Windows.Forms.TrackBar
    Friend WithEvents LabelVolumeLeft03 As System.Windows.Forms.Label
    Friend WithEvents TrackBarVolumeLeft03 As System.Windows.Forms.TrackBar
    Friend WithEvents TimerUpdate02 As System.Windows.Forms.Timer
    Friend WithEvents TimerUpdate03 As System.Windows.Forms.Timer
    Friend WithEvents CheckBoxChain02 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxChain03 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxLock02 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxLock03 As System.Windows.Forms.CheckBox
    Friend WithEvents PanelVolume01 As System.Windows.Forms.Panel
    Friend WithEvents CheckBoxLock01 As System.Windows.Forms.CheckBox
    Friend WithEvents LabelVolumeRight01 As System.Windows.Forms.Label
    Friend WithEvents TrackBarVolumeRight01 As System.Windows.Forms.TrackBar
    Friend WithEvents LabelVolumeLeft01 As System.Windows.Forms.Label
    Friend WithEvents TrackBarVolumeLeft01 As System.Windows.Forms.TrackBar
    Friend WithEvents PanelPlayer01 As System.Windows.Forms.Panel
    Friend WithEvents CheckBoxChain01 As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonLoad01 As System.Windows.Forms.Button
    Friend WithEvents ButtonStop01 As System.Windows.Forms.Button
    Friend WithEvents ButtonPause01 As System.Windows.Forms.Button
    Friend WithEvents ButtonPlay01 As System.Windows.Forms.Button
    Friend WithEvents SplitContainerPlayer01 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainerPlayer04 As System.Windows.Forms.SplitContainer
    Friend WithEvents PanelPlayer04 As System.Windows.Forms.Panel
    Friend WithEvents CheckBoxChain04 As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonLoad04 As System.Windows.Forms.Button
    Friend WithEvents ButtonStop04 As System.Windows.Forms.Button
#End Region
End Class
