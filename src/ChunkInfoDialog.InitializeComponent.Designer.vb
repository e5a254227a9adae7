Partial Public Class ChunkInfoDialog
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControlChunk = New System.Windows.Forms.TabControl
        Me.TabPageList = New System.Windows.Forms.TabPage
        Me.TextBoxWaveOriginalMedium = New System.Windows.Forms.TextBox
        Me.LabelWaveOriginalMedium = New System.Windows.Forms.Label
        Me.TextBoxWaveKeywords = New System.Windows.Forms.TextBox
        Me.LabelWaveKeywords = New System.Windows.Forms.Label
        Me.TextBoxWaveName = New System.Windows.Forms.TextBox
        Me.LabelWaveName = New System.Windows.Forms.Label
        Me.TextBoxWaveSoftwarePackage = New System.Windows.Forms.TextBox
        Me.LabelWaveSoftwarePackage = New System.Windows.Forms.Label
        Me.TextBoxWaveDigitizers = New System.Windows.Forms.TextBox
        Me.TextBoxWaveEngineers = New System.Windows.Forms.TextBox
        Me.TextBoxWaveDigitationSource = New System.Windows.Forms.TextBox
        Me.LabelWaveDigitizers = New System.Windows.Forms.Label
        Me.LabelWaveEngineers = New System.Windows.Forms.Label
        Me.LabelWaveDigitationSource = New System.Windows.Forms.Label
        Me.TextBoxWaveSourceSupplier = New System.Windows.Forms.TextBox
        Me.TextBoxWaveSubject = New System.Windows.Forms.TextBox
        Me.TextBoxWaveArchivalLocation = New System.Windows.Forms.TextBox
        Me.LabelWaveSourceSupplier = New System.Windows.Forms.Label
        Me.LabelWaveSubject = New System.Windows.Forms.Label
        Me.LabelWaveArchivalLocation = New System.Windows.Forms.Label
        Me.TextBoxWaveCommissioned = New System.Windows.Forms.TextBox
        Me.TextBoxWaveCopyright = New System.Windows.Forms.TextBox
        Me.TextBoxWaveComments = New System.Windows.Forms.TextBox
        Me.LabelWaveCommissioned = New System.Windows.Forms.Label
        Me.LabelWaveCopyright = New System.Windows.Forms.Label
        Me.LabelWaveComment = New System.Windows.Forms.Label
        Me.TextBoxWaveGenre = New System.Windows.Forms.TextBox
        Me.TextBoxWaveTrack = New System.Windows.Forms.TextBox
        Me.LabelWaveTrack = New System.Windows.Forms.Label
        Me.TextBoxWaveCreationDate = New System.Windows.Forms.TextBox
        Me.TextBoxWaveProductAlbum = New System.Windows.Forms.TextBox
        Me.TextBoxWaveOriginalArtist = New System.Windows.Forms.TextBox
        Me.TextBoxWaveDisplayTitle = New System.Windows.Forms.TextBox
        Me.LabelWaveGenre = New System.Windows.Forms.Label
        Me.LabelWaveCreationDate = New System.Windows.Forms.Label
        Me.LabelWaveProductAlbum = New System.Windows.Forms.Label
        Me.LabelWaveOriginalArtist = New System.Windows.Forms.Label
        Me.LabelWaveDisplayTitle = New System.Windows.Forms.Label
        Me.TabPageCart = New System.Windows.Forms.TabPage
        Me.TextBoxCartUrl = New System.Windows.Forms.TextBox
        Me.LabelCartUrl = New System.Windows.Forms.Label
        Me.ListBoxCartPostTimer = New System.Windows.Forms.ListBox
        Me.TextBoxCartVersion = New System.Windows.Forms.TextBox
        Me.TextBoxCartTagText = New System.Windows.Forms.TextBox
        Me.TextBoxCartEndTime = New System.Windows.Forms.TextBox
        Me.TextBoxCartStartTime = New System.Windows.Forms.TextBox
        Me.TextBoxCartReferenceLevel = New System.Windows.Forms.TextBox
        Me.TextBoxCartUserDefined = New System.Windows.Forms.TextBox
        Me.TextBoxCartProducerAppVersion = New System.Windows.Forms.TextBox
        Me.TextBoxCartProducerAppID = New System.Windows.Forms.TextBox
        Me.TextBoxCartEndDate = New System.Windows.Forms.TextBox
        Me.TextBoxCartStartDate = New System.Windows.Forms.TextBox
        Me.TextBoxCartOutCue = New System.Windows.Forms.TextBox
        Me.TextBoxCartClassification = New System.Windows.Forms.TextBox
        Me.TextBoxCartCategory = New System.Windows.Forms.TextBox
        Me.TextBoxCartClientID = New System.Windows.Forms.TextBox
        Me.TextBoxCartCutNum = New System.Windows.Forms.TextBox
        Me.TextBoxCartArtist = New System.Windows.Forms.TextBox
        Me.TextBoxCartTitle = New System.Windows.Forms.TextBox
        Me.LabelCartVersion = New System.Windows.Forms.Label
        Me.LabelCartTagText = New System.Windows.Forms.Label
        Me.LabelCartEndTime = New System.Windows.Forms.Label
        Me.LabelCartStartTime = New System.Windows.Forms.Label
        Me.LabelCartPostTimer = New System.Windows.Forms.Label
        Me.LabelCartReferenceLevel = New System.Windows.Forms.Label
        Me.LabelCartUserDefined = New System.Windows.Forms.Label
        Me.LabelCartProducerAppVersion = New System.Windows.Forms.Label
        Me.LabelCartProducerAppID = New System.Windows.Forms.Label
        Me.LabelCartEndDate = New System.Windows.Forms.Label
        Me.LabelCartStartDate = New System.Windows.Forms.Label
        Me.LabelCartOutCue = New System.Windows.Forms.Label
        Me.LabelCartClassification = New System.Windows.Forms.Label
        Me.LabelCartCategory = New System.Windows.Forms.Label
        Me.LabelCartClientID = New System.Windows.Forms.Label
        Me.LabelCartCutID = New System.Windows.Forms.Label
        Me.LabelCartArtist = New System.Windows.Forms.Label
        Me.LabelCartTitle = New System.Windows.Forms.Label
        Me.TabPageBext = New System.Windows.Forms.TabPage
        Me.TextBoxBextVersion = New System.Windows.Forms.TextBox
        Me.LabelBextVersion = New System.Windows.Forms.Label
        Me.TextBoxBextOriginationDate = New System.Windows.Forms.TextBox
        Me.TextBoxBextOriginationTime = New System.Windows.Forms.TextBox
        Me.TextBoxBextTimeReferenceLow = New System.Windows.Forms.TextBox
        Me.TextBoxBextTimeReferenceHigh = New System.Windows.Forms.TextBox
        Me.TextBoxBextCodingHistory = New System.Windows.Forms.TextBox
        Me.TextBoxBextOriginatorReference = New System.Windows.Forms.TextBox
        Me.TextBoxBextOriginator = New System.Windows.Forms.TextBox
        Me.TextBoxBextDescription = New System.Windows.Forms.TextBox
        Me.LabelBextCodingHistory = New System.Windows.Forms.Label
        Me.LabelBextTimeReferenceLow = New System.Windows.Forms.Label
        Me.LabelBextOriginationTime = New System.Windows.Forms.Label
        Me.LabelBextOriginationDate = New System.Windows.Forms.Label
        Me.LabelBextOriginatorReference = New System.Windows.Forms.Label
        Me.LabelBextOriginator = New System.Windows.Forms.Label
        Me.LabelBextDescription = New System.Windows.Forms.Label
        Me.TabPageUmid = New System.Windows.Forms.TabPage
        Me.TextBoxUmidCountryCode = New System.Windows.Forms.TextBox
        Me.TextBoxUmidOrganizationCode = New System.Windows.Forms.TextBox
        Me.TextBoxUmidUserCode = New System.Windows.Forms.TextBox
        Me.TextBoxUmidSpatialCoordinates = New System.Windows.Forms.TextBox
        Me.TextBoxUmidTimeDate = New System.Windows.Forms.TextBox
        Me.LabelUmidUserCode = New System.Windows.Forms.Label
        Me.LabelUmidOrganizationCode = New System.Windows.Forms.Label
        Me.LabelUmidCountryCode = New System.Windows.Forms.Label
        Me.LabelUmidSpatialCoordinates = New System.Windows.Forms.Label
        Me.LabelUmidTimeDate = New System.Windows.Forms.Label
        Me.TextBoxUmidLength = New System.Windows.Forms.TextBox
        Me.TextBoxUmidInstanceNumber = New System.Windows.Forms.TextBox
        Me.TextBoxUmidMaterialNumber = New System.Windows.Forms.TextBox
        Me.TextBoxUmidUniversalLabel = New System.Windows.Forms.TextBox
        Me.LabelUmidMaterialNumber = New System.Windows.Forms.Label
        Me.LabelUmidInstanceNumber = New System.Windows.Forms.Label
        Me.LabelUmidLength = New System.Windows.Forms.Label
        Me.LabelUmidUniversalLabel = New System.Windows.Forms.Label
        Me.LabelUmid = New System.Windows.Forms.Label
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.LabelFileName = New System.Windows.Forms.Label
        Me.ComboBoxFieldNames = New System.Windows.Forms.ComboBox
        Me.LabelFieldNames = New System.Windows.Forms.Label
        Me.LabelNoteFieldNames = New System.Windows.Forms.Label
        Me.TabControlChunk.SuspendLayout()
        Me.TabPageList.SuspendLayout()
        Me.TabPageCart.SuspendLayout()
        Me.TabPageBext.SuspendLayout()
        Me.TabPageUmid.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControlChunk
        '
        Me.TabControlChunk.Controls.Add(Me.TabPageList)
        Me.TabControlChunk.Controls.Add(Me.TabPageCart)
        Me.TabControlChunk.Controls.Add(Me.TabPageBext)
        Me.TabControlChunk.Controls.Add(Me.TabPageUmid)
        Me.TabControlChunk.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControlChunk.ItemSize = New System.Drawing.Size(42, 18)
        Me.TabControlChunk.Location = New System.Drawing.Point(7, 43)
        Me.TabControlChunk.Name = "TabControlChunk"
        Me.TabControlChunk.SelectedIndex = 0
        Me.TabControlChunk.Size = New System.Drawing.Size(479, 550)
        Me.TabControlChunk.TabIndex = 1
        Me.TabControlChunk.Tag = "fmt "
        '
        'TabPageList
        '
        Me.TabPageList.Controls.Add(Me.TextBoxWaveOriginalMedium)
        Me.TabPageList.Controls.Add(Me.LabelWaveOriginalMedium)
        Me.TabPageList.Controls.Add(Me.TextBoxWaveKeywords)
        Me.TabPageList.Controls.Add(Me.LabelWaveKeywords)
        Me.TabPageList.Controls.Add(Me.TextBoxWaveName)
        Me.TabPageList.Controls.Add(Me.LabelWaveName)
        Me.TabPageList.Controls.Add(Me.TextBoxWaveSoftwarePackage)
        Me.TabPageList.Controls.Add(Me.LabelWaveSoftwarePackage)
        Me.TabPageList.Controls.Add(Me.TextBoxWaveDigitizers)
        Me.TabPageList.Controls.Add(Me.TextBoxWaveEngineers)
        Me.TabPageList.Controls.Add(Me.TextBoxWaveDigitationSource)
        Me.TabPageList.Controls.Add(Me.LabelWaveDigitizers)
        Me.TabPageList.Controls.Add(Me.LabelWaveEngineers)
        Me.TabPageList.Controls.Add(Me.LabelWaveDigitationSource)
        Me.TabPageList.Controls.Add(Me.TextBoxWaveSourceSupplier)
        Me.TabPageList.Controls.Add(Me.TextBoxWaveSubject)
        Me.TabPageList.Controls.Add(Me.TextBoxWaveArchivalLocation)
        Me.TabPageList.Controls.Add(Me.LabelWaveSourceSupplier)
        Me.TabPageList.Controls.Add(Me.LabelWaveSubject)
        Me.TabPageList.Controls.Add(Me.LabelWaveArchivalLocation)
        Me.TabPageList.Controls.Add(Me.TextBoxWaveCommissioned)
        Me.TabPageList.Controls.Add(Me.TextBoxWaveCopyright)
        Me.TabPageList.Controls.Add(Me.TextBoxWaveComments)
        Me.TabPageList.Controls.Add(Me.LabelWaveCommissioned)
        Me.TabPageList.Controls.Add(Me.LabelWaveCopyright)
        Me.TabPageList.Controls.Add(Me.LabelWaveComment)
        Me.TabPageList.Controls.Add(Me.TextBoxWaveGenre)
        Me.TabPageList.Controls.Add(Me.TextBoxWaveTrack)
        Me.TabPageList.Controls.Add(Me.LabelWaveTrack)
        Me.TabPageList.Controls.Add(Me.TextBoxWaveCreationDate)
        Me.TabPageList.Controls.Add(Me.TextBoxWaveProductAlbum)
        Me.TabPageList.Controls.Add(Me.TextBoxWaveOriginalArtist)
        Me.TabPageList.Controls.Add(Me.TextBoxWaveDisplayTitle)
        Me.TabPageList.Controls.Add(Me.LabelWaveGenre)
        Me.TabPageList.Controls.Add(Me.LabelWaveCreationDate)
        Me.TabPageList.Controls.Add(Me.LabelWaveProductAlbum)
        Me.TabPageList.Controls.Add(Me.LabelWaveOriginalArtist)
        Me.TabPageList.Controls.Add(Me.LabelWaveDisplayTitle)
        Me.TabPageList.Location = New System.Drawing.Point(4, 22)
        Me.TabPageList.Name = "TabPageList"
        Me.TabPageList.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageList.Size = New System.Drawing.Size(471, 524)
        Me.TabPageList.TabIndex = 12
        Me.TabPageList.Text = "Basic Wave Metadata"
        Me.TabPageList.UseVisualStyleBackColor = True
        '
        'TextBoxWaveOriginalMedium
        '
        Me.TextBoxWaveOriginalMedium.BackColor = System.Drawing.Color.White
        Me.TextBoxWaveOriginalMedium.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWaveOriginalMedium.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWaveOriginalMedium.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWaveOriginalMedium.Location = New System.Drawing.Point(131, 168)
        Me.TextBoxWaveOriginalMedium.MaxLength = 0
        Me.TextBoxWaveOriginalMedium.Name = "TextBoxWaveOriginalMedium"
        Me.TextBoxWaveOriginalMedium.ReadOnly = True
        Me.TextBoxWaveOriginalMedium.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxWaveOriginalMedium.TabIndex = 179
        '
        'LabelWaveOriginalMedium
        '
        Me.LabelWaveOriginalMedium.BackColor = System.Drawing.Color.Transparent
        Me.LabelWaveOriginalMedium.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWaveOriginalMedium.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWaveOriginalMedium.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWaveOriginalMedium.Location = New System.Drawing.Point(6, 172)
        Me.LabelWaveOriginalMedium.Name = "LabelWaveOriginalMedium"
        Me.LabelWaveOriginalMedium.Size = New System.Drawing.Size(121, 15)
        Me.LabelWaveOriginalMedium.TabIndex = 178
        Me.LabelWaveOriginalMedium.Text = "Original Medium"
        Me.LabelWaveOriginalMedium.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBoxWaveKeywords
        '
        Me.TextBoxWaveKeywords.BackColor = System.Drawing.Color.White
        Me.TextBoxWaveKeywords.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWaveKeywords.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWaveKeywords.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWaveKeywords.Location = New System.Drawing.Point(131, 118)
        Me.TextBoxWaveKeywords.MaxLength = 0
        Me.TextBoxWaveKeywords.Name = "TextBoxWaveKeywords"
        Me.TextBoxWaveKeywords.ReadOnly = True
        Me.TextBoxWaveKeywords.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxWaveKeywords.TabIndex = 177
        '
        'LabelWaveKeywords
        '
        Me.LabelWaveKeywords.BackColor = System.Drawing.Color.Transparent
        Me.LabelWaveKeywords.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWaveKeywords.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWaveKeywords.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWaveKeywords.Location = New System.Drawing.Point(6, 122)
        Me.LabelWaveKeywords.Name = "LabelWaveKeywords"
        Me.LabelWaveKeywords.Size = New System.Drawing.Size(121, 15)
        Me.LabelWaveKeywords.TabIndex = 176
        Me.LabelWaveKeywords.Text = "Key Words"
        Me.LabelWaveKeywords.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBoxWaveName
        '
        Me.TextBoxWaveName.BackColor = System.Drawing.Color.White
        Me.TextBoxWaveName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWaveName.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWaveName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWaveName.Location = New System.Drawing.Point(131, 68)
        Me.TextBoxWaveName.MaxLength = 0
        Me.TextBoxWaveName.Name = "TextBoxWaveName"
        Me.TextBoxWaveName.ReadOnly = True
        Me.TextBoxWaveName.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxWaveName.TabIndex = 175
        '
        'LabelWaveName
        '
        Me.LabelWaveName.BackColor = System.Drawing.Color.Transparent
        Me.LabelWaveName.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWaveName.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWaveName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWaveName.Location = New System.Drawing.Point(6, 72)
        Me.LabelWaveName.Name = "LabelWaveName"
        Me.LabelWaveName.Size = New System.Drawing.Size(121, 15)
        Me.LabelWaveName.TabIndex = 174
        Me.LabelWaveName.Text = "Name"
        Me.LabelWaveName.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBoxWaveSoftwarePackage
        '
        Me.TextBoxWaveSoftwarePackage.BackColor = System.Drawing.Color.White
        Me.TextBoxWaveSoftwarePackage.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWaveSoftwarePackage.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWaveSoftwarePackage.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWaveSoftwarePackage.Location = New System.Drawing.Point(131, 293)
        Me.TextBoxWaveSoftwarePackage.MaxLength = 0
        Me.TextBoxWaveSoftwarePackage.Name = "TextBoxWaveSoftwarePackage"
        Me.TextBoxWaveSoftwarePackage.ReadOnly = True
        Me.TextBoxWaveSoftwarePackage.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxWaveSoftwarePackage.TabIndex = 173
        '
        'LabelWaveSoftwarePackage
        '
        Me.LabelWaveSoftwarePackage.BackColor = System.Drawing.Color.Transparent
        Me.LabelWaveSoftwarePackage.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWaveSoftwarePackage.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWaveSoftwarePackage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWaveSoftwarePackage.Location = New System.Drawing.Point(6, 297)
        Me.LabelWaveSoftwarePackage.Name = "LabelWaveSoftwarePackage"
        Me.LabelWaveSoftwarePackage.Size = New System.Drawing.Size(121, 15)
        Me.LabelWaveSoftwarePackage.TabIndex = 172
        Me.LabelWaveSoftwarePackage.Text = "Software Package"
        Me.LabelWaveSoftwarePackage.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBoxWaveDigitizers
        '
        Me.TextBoxWaveDigitizers.BackColor = System.Drawing.Color.White
        Me.TextBoxWaveDigitizers.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWaveDigitizers.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWaveDigitizers.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWaveDigitizers.Location = New System.Drawing.Point(131, 218)
        Me.TextBoxWaveDigitizers.MaxLength = 0
        Me.TextBoxWaveDigitizers.Name = "TextBoxWaveDigitizers"
        Me.TextBoxWaveDigitizers.ReadOnly = True
        Me.TextBoxWaveDigitizers.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxWaveDigitizers.TabIndex = 171
        '
        'TextBoxWaveEngineers
        '
        Me.TextBoxWaveEngineers.BackColor = System.Drawing.Color.White
        Me.TextBoxWaveEngineers.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWaveEngineers.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWaveEngineers.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWaveEngineers.Location = New System.Drawing.Point(131, 193)
        Me.TextBoxWaveEngineers.MaxLength = 0
        Me.TextBoxWaveEngineers.Name = "TextBoxWaveEngineers"
        Me.TextBoxWaveEngineers.ReadOnly = True
        Me.TextBoxWaveEngineers.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxWaveEngineers.TabIndex = 169
        '
        'TextBoxWaveDigitationSource
        '
        Me.TextBoxWaveDigitationSource.BackColor = System.Drawing.Color.White
        Me.TextBoxWaveDigitationSource.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWaveDigitationSource.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWaveDigitationSource.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWaveDigitationSource.Location = New System.Drawing.Point(131, 143)
        Me.TextBoxWaveDigitationSource.MaxLength = 0
        Me.TextBoxWaveDigitationSource.Name = "TextBoxWaveDigitationSource"
        Me.TextBoxWaveDigitationSource.ReadOnly = True
        Me.TextBoxWaveDigitationSource.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxWaveDigitationSource.TabIndex = 167
        '
        'LabelWaveDigitizers
        '
        Me.LabelWaveDigitizers.BackColor = System.Drawing.Color.Transparent
        Me.LabelWaveDigitizers.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWaveDigitizers.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWaveDigitizers.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWaveDigitizers.Location = New System.Drawing.Point(6, 222)
        Me.LabelWaveDigitizers.Name = "LabelWaveDigitizers"
        Me.LabelWaveDigitizers.Size = New System.Drawing.Size(121, 15)
        Me.LabelWaveDigitizers.TabIndex = 170
        Me.LabelWaveDigitizers.Text = "Digitizers"
        Me.LabelWaveDigitizers.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelWaveEngineers
        '
        Me.LabelWaveEngineers.BackColor = System.Drawing.Color.Transparent
        Me.LabelWaveEngineers.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWaveEngineers.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWaveEngineers.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWaveEngineers.Location = New System.Drawing.Point(6, 197)
        Me.LabelWaveEngineers.Name = "LabelWaveEngineers"
        Me.LabelWaveEngineers.Size = New System.Drawing.Size(121, 15)
        Me.LabelWaveEngineers.TabIndex = 168
        Me.LabelWaveEngineers.Text = "Engineers"
        Me.LabelWaveEngineers.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelWaveDigitationSource
        '
        Me.LabelWaveDigitationSource.BackColor = System.Drawing.Color.Transparent
        Me.LabelWaveDigitationSource.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWaveDigitationSource.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWaveDigitationSource.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWaveDigitationSource.Location = New System.Drawing.Point(6, 147)
        Me.LabelWaveDigitationSource.Name = "LabelWaveDigitationSource"
        Me.LabelWaveDigitationSource.Size = New System.Drawing.Size(121, 15)
        Me.LabelWaveDigitationSource.TabIndex = 166
        Me.LabelWaveDigitationSource.Text = "Digitation Source"
        Me.LabelWaveDigitationSource.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBoxWaveSourceSupplier
        '
        Me.TextBoxWaveSourceSupplier.BackColor = System.Drawing.Color.White
        Me.TextBoxWaveSourceSupplier.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWaveSourceSupplier.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWaveSourceSupplier.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWaveSourceSupplier.Location = New System.Drawing.Point(131, 243)
        Me.TextBoxWaveSourceSupplier.MaxLength = 0
        Me.TextBoxWaveSourceSupplier.Name = "TextBoxWaveSourceSupplier"
        Me.TextBoxWaveSourceSupplier.ReadOnly = True
        Me.TextBoxWaveSourceSupplier.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxWaveSourceSupplier.TabIndex = 165
        '
        'TextBoxWaveSubject
        '
        Me.TextBoxWaveSubject.BackColor = System.Drawing.Color.White
        Me.TextBoxWaveSubject.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWaveSubject.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWaveSubject.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWaveSubject.Location = New System.Drawing.Point(131, 418)
        Me.TextBoxWaveSubject.MaxLength = 0
        Me.TextBoxWaveSubject.Multiline = True
        Me.TextBoxWaveSubject.Name = "TextBoxWaveSubject"
        Me.TextBoxWaveSubject.ReadOnly = True
        Me.TextBoxWaveSubject.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxWaveSubject.Size = New System.Drawing.Size(325, 44)
        Me.TextBoxWaveSubject.TabIndex = 163
        '
        'TextBoxWaveArchivalLocation
        '
        Me.TextBoxWaveArchivalLocation.BackColor = System.Drawing.Color.White
        Me.TextBoxWaveArchivalLocation.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWaveArchivalLocation.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWaveArchivalLocation.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWaveArchivalLocation.Location = New System.Drawing.Point(131, 393)
        Me.TextBoxWaveArchivalLocation.MaxLength = 0
        Me.TextBoxWaveArchivalLocation.Name = "TextBoxWaveArchivalLocation"
        Me.TextBoxWaveArchivalLocation.ReadOnly = True
        Me.TextBoxWaveArchivalLocation.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxWaveArchivalLocation.TabIndex = 161
        '
        'LabelWaveSourceSupplier
        '
        Me.LabelWaveSourceSupplier.BackColor = System.Drawing.Color.Transparent
        Me.LabelWaveSourceSupplier.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWaveSourceSupplier.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWaveSourceSupplier.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWaveSourceSupplier.Location = New System.Drawing.Point(6, 247)
        Me.LabelWaveSourceSupplier.Name = "LabelWaveSourceSupplier"
        Me.LabelWaveSourceSupplier.Size = New System.Drawing.Size(121, 15)
        Me.LabelWaveSourceSupplier.TabIndex = 164
        Me.LabelWaveSourceSupplier.Text = "Source Supplier"
        Me.LabelWaveSourceSupplier.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelWaveSubject
        '
        Me.LabelWaveSubject.BackColor = System.Drawing.Color.Transparent
        Me.LabelWaveSubject.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWaveSubject.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWaveSubject.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWaveSubject.Location = New System.Drawing.Point(6, 422)
        Me.LabelWaveSubject.Name = "LabelWaveSubject"
        Me.LabelWaveSubject.Size = New System.Drawing.Size(121, 15)
        Me.LabelWaveSubject.TabIndex = 162
        Me.LabelWaveSubject.Text = "Subject"
        Me.LabelWaveSubject.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelWaveArchivalLocation
        '
        Me.LabelWaveArchivalLocation.BackColor = System.Drawing.Color.Transparent
        Me.LabelWaveArchivalLocation.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWaveArchivalLocation.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWaveArchivalLocation.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWaveArchivalLocation.Location = New System.Drawing.Point(6, 397)
        Me.LabelWaveArchivalLocation.Name = "LabelWaveArchivalLocation"
        Me.LabelWaveArchivalLocation.Size = New System.Drawing.Size(121, 15)
        Me.LabelWaveArchivalLocation.TabIndex = 160
        Me.LabelWaveArchivalLocation.Text = "Archival Location"
        Me.LabelWaveArchivalLocation.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBoxWaveCommissioned
        '
        Me.TextBoxWaveCommissioned.BackColor = System.Drawing.Color.White
        Me.TextBoxWaveCommissioned.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWaveCommissioned.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWaveCommissioned.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWaveCommissioned.Location = New System.Drawing.Point(277, 368)
        Me.TextBoxWaveCommissioned.MaxLength = 0
        Me.TextBoxWaveCommissioned.Name = "TextBoxWaveCommissioned"
        Me.TextBoxWaveCommissioned.ReadOnly = True
        Me.TextBoxWaveCommissioned.Size = New System.Drawing.Size(179, 23)
        Me.TextBoxWaveCommissioned.TabIndex = 159
        '
        'TextBoxWaveCopyright
        '
        Me.TextBoxWaveCopyright.BackColor = System.Drawing.Color.White
        Me.TextBoxWaveCopyright.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWaveCopyright.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWaveCopyright.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWaveCopyright.Location = New System.Drawing.Point(131, 268)
        Me.TextBoxWaveCopyright.MaxLength = 0
        Me.TextBoxWaveCopyright.Name = "TextBoxWaveCopyright"
        Me.TextBoxWaveCopyright.ReadOnly = True
        Me.TextBoxWaveCopyright.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxWaveCopyright.TabIndex = 157
        '
        'TextBoxWaveComments
        '
        Me.TextBoxWaveComments.BackColor = System.Drawing.Color.White
        Me.TextBoxWaveComments.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWaveComments.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWaveComments.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWaveComments.Location = New System.Drawing.Point(131, 464)
        Me.TextBoxWaveComments.MaxLength = 0
        Me.TextBoxWaveComments.Multiline = True
        Me.TextBoxWaveComments.Name = "TextBoxWaveComments"
        Me.TextBoxWaveComments.ReadOnly = True
        Me.TextBoxWaveComments.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxWaveComments.Size = New System.Drawing.Size(325, 44)
        Me.TextBoxWaveComments.TabIndex = 155
        '
        'LabelWaveCommissioned
        '
        Me.LabelWaveCommissioned.AutoSize = True
        Me.LabelWaveCommissioned.BackColor = System.Drawing.Color.Transparent
        Me.LabelWaveCommissioned.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWaveCommissioned.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWaveCommissioned.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWaveCommissioned.Location = New System.Drawing.Point(184, 372)
        Me.LabelWaveCommissioned.Name = "LabelWaveCommissioned"
        Me.LabelWaveCommissioned.Size = New System.Drawing.Size(87, 15)
        Me.LabelWaveCommissioned.TabIndex = 158
        Me.LabelWaveCommissioned.Text = "Commissioned"
        Me.LabelWaveCommissioned.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelWaveCopyright
        '
        Me.LabelWaveCopyright.BackColor = System.Drawing.Color.Transparent
        Me.LabelWaveCopyright.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWaveCopyright.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWaveCopyright.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWaveCopyright.Location = New System.Drawing.Point(6, 272)
        Me.LabelWaveCopyright.Name = "LabelWaveCopyright"
        Me.LabelWaveCopyright.Size = New System.Drawing.Size(121, 15)
        Me.LabelWaveCopyright.TabIndex = 156
        Me.LabelWaveCopyright.Text = "Copyright"
        Me.LabelWaveCopyright.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelWaveComment
        '
        Me.LabelWaveComment.BackColor = System.Drawing.Color.Transparent
        Me.LabelWaveComment.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWaveComment.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWaveComment.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWaveComment.Location = New System.Drawing.Point(6, 468)
        Me.LabelWaveComment.Name = "LabelWaveComment"
        Me.LabelWaveComment.Size = New System.Drawing.Size(121, 15)
        Me.LabelWaveComment.TabIndex = 154
        Me.LabelWaveComment.Text = "Comments"
        Me.LabelWaveComment.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBoxWaveGenre
        '
        Me.TextBoxWaveGenre.BackColor = System.Drawing.Color.White
        Me.TextBoxWaveGenre.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWaveGenre.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWaveGenre.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWaveGenre.Location = New System.Drawing.Point(131, 93)
        Me.TextBoxWaveGenre.MaxLength = 0
        Me.TextBoxWaveGenre.Name = "TextBoxWaveGenre"
        Me.TextBoxWaveGenre.ReadOnly = True
        Me.TextBoxWaveGenre.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxWaveGenre.TabIndex = 153
        '
        'TextBoxWaveTrack
        '
        Me.TextBoxWaveTrack.BackColor = System.Drawing.Color.White
        Me.TextBoxWaveTrack.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWaveTrack.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWaveTrack.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWaveTrack.Location = New System.Drawing.Point(131, 368)
        Me.TextBoxWaveTrack.MaxLength = 0
        Me.TextBoxWaveTrack.Name = "TextBoxWaveTrack"
        Me.TextBoxWaveTrack.ReadOnly = True
        Me.TextBoxWaveTrack.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxWaveTrack.TabIndex = 152
        '
        'LabelWaveTrack
        '
        Me.LabelWaveTrack.AutoSize = True
        Me.LabelWaveTrack.BackColor = System.Drawing.Color.Transparent
        Me.LabelWaveTrack.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWaveTrack.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWaveTrack.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWaveTrack.Location = New System.Drawing.Point(79, 372)
        Me.LabelWaveTrack.Name = "LabelWaveTrack"
        Me.LabelWaveTrack.Size = New System.Drawing.Size(46, 15)
        Me.LabelWaveTrack.TabIndex = 151
        Me.LabelWaveTrack.Text = "Track #"
        Me.LabelWaveTrack.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBoxWaveCreationDate
        '
        Me.TextBoxWaveCreationDate.BackColor = System.Drawing.Color.White
        Me.TextBoxWaveCreationDate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWaveCreationDate.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWaveCreationDate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWaveCreationDate.Location = New System.Drawing.Point(131, 318)
        Me.TextBoxWaveCreationDate.MaxLength = 0
        Me.TextBoxWaveCreationDate.Name = "TextBoxWaveCreationDate"
        Me.TextBoxWaveCreationDate.ReadOnly = True
        Me.TextBoxWaveCreationDate.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxWaveCreationDate.TabIndex = 149
        '
        'TextBoxWaveProductAlbum
        '
        Me.TextBoxWaveProductAlbum.BackColor = System.Drawing.Color.White
        Me.TextBoxWaveProductAlbum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWaveProductAlbum.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWaveProductAlbum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWaveProductAlbum.Location = New System.Drawing.Point(131, 343)
        Me.TextBoxWaveProductAlbum.MaxLength = 0
        Me.TextBoxWaveProductAlbum.Name = "TextBoxWaveProductAlbum"
        Me.TextBoxWaveProductAlbum.ReadOnly = True
        Me.TextBoxWaveProductAlbum.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxWaveProductAlbum.TabIndex = 147
        '
        'TextBoxWaveOriginalArtist
        '
        Me.TextBoxWaveOriginalArtist.BackColor = System.Drawing.Color.White
        Me.TextBoxWaveOriginalArtist.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWaveOriginalArtist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWaveOriginalArtist.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWaveOriginalArtist.Location = New System.Drawing.Point(131, 43)
        Me.TextBoxWaveOriginalArtist.MaxLength = 0
        Me.TextBoxWaveOriginalArtist.Name = "TextBoxWaveOriginalArtist"
        Me.TextBoxWaveOriginalArtist.ReadOnly = True
        Me.TextBoxWaveOriginalArtist.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxWaveOriginalArtist.TabIndex = 145
        '
        'TextBoxWaveDisplayTitle
        '
        Me.TextBoxWaveDisplayTitle.BackColor = System.Drawing.Color.White
        Me.TextBoxWaveDisplayTitle.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWaveDisplayTitle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWaveDisplayTitle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWaveDisplayTitle.Location = New System.Drawing.Point(131, 18)
        Me.TextBoxWaveDisplayTitle.MaxLength = 0
        Me.TextBoxWaveDisplayTitle.Name = "TextBoxWaveDisplayTitle"
        Me.TextBoxWaveDisplayTitle.ReadOnly = True
        Me.TextBoxWaveDisplayTitle.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxWaveDisplayTitle.TabIndex = 143
        '
        'LabelWaveGenre
        '
        Me.LabelWaveGenre.BackColor = System.Drawing.Color.Transparent
        Me.LabelWaveGenre.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWaveGenre.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWaveGenre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWaveGenre.Location = New System.Drawing.Point(6, 97)
        Me.LabelWaveGenre.Name = "LabelWaveGenre"
        Me.LabelWaveGenre.Size = New System.Drawing.Size(121, 15)
        Me.LabelWaveGenre.TabIndex = 150
        Me.LabelWaveGenre.Text = "Genre"
        Me.LabelWaveGenre.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelWaveCreationDate
        '
        Me.LabelWaveCreationDate.BackColor = System.Drawing.Color.Transparent
        Me.LabelWaveCreationDate.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWaveCreationDate.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWaveCreationDate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWaveCreationDate.Location = New System.Drawing.Point(6, 322)
        Me.LabelWaveCreationDate.Name = "LabelWaveCreationDate"
        Me.LabelWaveCreationDate.Size = New System.Drawing.Size(121, 15)
        Me.LabelWaveCreationDate.TabIndex = 148
        Me.LabelWaveCreationDate.Text = "Creation Date"
        Me.LabelWaveCreationDate.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelWaveProductAlbum
        '
        Me.LabelWaveProductAlbum.BackColor = System.Drawing.Color.Transparent
        Me.LabelWaveProductAlbum.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWaveProductAlbum.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWaveProductAlbum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWaveProductAlbum.Location = New System.Drawing.Point(6, 347)
        Me.LabelWaveProductAlbum.Name = "LabelWaveProductAlbum"
        Me.LabelWaveProductAlbum.Size = New System.Drawing.Size(121, 15)
        Me.LabelWaveProductAlbum.TabIndex = 146
        Me.LabelWaveProductAlbum.Text = "Product/Album"
        Me.LabelWaveProductAlbum.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelWaveOriginalArtist
        '
        Me.LabelWaveOriginalArtist.BackColor = System.Drawing.Color.Transparent
        Me.LabelWaveOriginalArtist.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWaveOriginalArtist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWaveOriginalArtist.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWaveOriginalArtist.Location = New System.Drawing.Point(6, 47)
        Me.LabelWaveOriginalArtist.Name = "LabelWaveOriginalArtist"
        Me.LabelWaveOriginalArtist.Size = New System.Drawing.Size(121, 15)
        Me.LabelWaveOriginalArtist.TabIndex = 144
        Me.LabelWaveOriginalArtist.Text = "Original Artist"
        Me.LabelWaveOriginalArtist.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelWaveDisplayTitle
        '
        Me.LabelWaveDisplayTitle.BackColor = System.Drawing.Color.Transparent
        Me.LabelWaveDisplayTitle.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWaveDisplayTitle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWaveDisplayTitle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWaveDisplayTitle.Location = New System.Drawing.Point(6, 22)
        Me.LabelWaveDisplayTitle.Name = "LabelWaveDisplayTitle"
        Me.LabelWaveDisplayTitle.Size = New System.Drawing.Size(121, 15)
        Me.LabelWaveDisplayTitle.TabIndex = 142
        Me.LabelWaveDisplayTitle.Text = "Display Title"
        Me.LabelWaveDisplayTitle.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TabPageCart
        '
        Me.TabPageCart.BackColor = System.Drawing.Color.Transparent
        Me.TabPageCart.Controls.Add(Me.TextBoxCartUrl)
        Me.TabPageCart.Controls.Add(Me.LabelCartUrl)
        Me.TabPageCart.Controls.Add(Me.ListBoxCartPostTimer)
        Me.TabPageCart.Controls.Add(Me.TextBoxCartVersion)
        Me.TabPageCart.Controls.Add(Me.TextBoxCartTagText)
        Me.TabPageCart.Controls.Add(Me.TextBoxCartEndTime)
        Me.TabPageCart.Controls.Add(Me.TextBoxCartStartTime)
        Me.TabPageCart.Controls.Add(Me.TextBoxCartReferenceLevel)
        Me.TabPageCart.Controls.Add(Me.TextBoxCartUserDefined)
        Me.TabPageCart.Controls.Add(Me.TextBoxCartProducerAppVersion)
        Me.TabPageCart.Controls.Add(Me.TextBoxCartProducerAppID)
        Me.TabPageCart.Controls.Add(Me.TextBoxCartEndDate)
        Me.TabPageCart.Controls.Add(Me.TextBoxCartStartDate)
        Me.TabPageCart.Controls.Add(Me.TextBoxCartOutCue)
        Me.TabPageCart.Controls.Add(Me.TextBoxCartClassification)
        Me.TabPageCart.Controls.Add(Me.TextBoxCartCategory)
        Me.TabPageCart.Controls.Add(Me.TextBoxCartClientID)
        Me.TabPageCart.Controls.Add(Me.TextBoxCartCutNum)
        Me.TabPageCart.Controls.Add(Me.TextBoxCartArtist)
        Me.TabPageCart.Controls.Add(Me.TextBoxCartTitle)
        Me.TabPageCart.Controls.Add(Me.LabelCartVersion)
        Me.TabPageCart.Controls.Add(Me.LabelCartTagText)
        Me.TabPageCart.Controls.Add(Me.LabelCartEndTime)
        Me.TabPageCart.Controls.Add(Me.LabelCartStartTime)
        Me.TabPageCart.Controls.Add(Me.LabelCartPostTimer)
        Me.TabPageCart.Controls.Add(Me.LabelCartReferenceLevel)
        Me.TabPageCart.Controls.Add(Me.LabelCartUserDefined)
        Me.TabPageCart.Controls.Add(Me.LabelCartProducerAppVersion)
        Me.TabPageCart.Controls.Add(Me.LabelCartProducerAppID)
        Me.TabPageCart.Controls.Add(Me.LabelCartEndDate)
        Me.TabPageCart.Controls.Add(Me.LabelCartStartDate)
        Me.TabPageCart.Controls.Add(Me.LabelCartOutCue)
        Me.TabPageCart.Controls.Add(Me.LabelCartClassification)
        Me.TabPageCart.Controls.Add(Me.LabelCartCategory)
        Me.TabPageCart.Controls.Add(Me.LabelCartClientID)
        Me.TabPageCart.Controls.Add(Me.LabelCartCutID)
        Me.TabPageCart.Controls.Add(Me.LabelCartArtist)
        Me.TabPageCart.Controls.Add(Me.LabelCartTitle)
        Me.TabPageCart.Location = New System.Drawing.Point(4, 22)
        Me.TabPageCart.Name = "TabPageCart"
        Me.TabPageCart.Size = New System.Drawing.Size(471, 524)
        Me.TabPageCart.TabIndex = 5
        Me.TabPageCart.Text = "Cart Chunk"
        Me.TabPageCart.UseVisualStyleBackColor = True
        '
        'TextBoxCartUrl
        '
        Me.TextBoxCartUrl.BackColor = System.Drawing.Color.White
        Me.TextBoxCartUrl.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxCartUrl.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCartUrl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxCartUrl.Location = New System.Drawing.Point(130, 487)
        Me.TextBoxCartUrl.MaxLength = 0
        Me.TextBoxCartUrl.Name = "TextBoxCartUrl"
        Me.TextBoxCartUrl.ReadOnly = True
        Me.TextBoxCartUrl.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxCartUrl.TabIndex = 115
        '
        'LabelCartUrl
        '
        Me.LabelCartUrl.AutoSize = True
        Me.LabelCartUrl.BackColor = System.Drawing.Color.Transparent
        Me.LabelCartUrl.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelCartUrl.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCartUrl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelCartUrl.Location = New System.Drawing.Point(98, 491)
        Me.LabelCartUrl.Name = "LabelCartUrl"
        Me.LabelCartUrl.Size = New System.Drawing.Size(28, 15)
        Me.LabelCartUrl.TabIndex = 114
        Me.LabelCartUrl.Text = "URL"
        Me.LabelCartUrl.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ListBoxCartPostTimer
        '
        Me.ListBoxCartPostTimer.BackColor = System.Drawing.Color.White
        Me.ListBoxCartPostTimer.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListBoxCartPostTimer.Font = New System.Drawing.Font("Lucida Console", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxCartPostTimer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListBoxCartPostTimer.ItemHeight = 12
        Me.ListBoxCartPostTimer.Location = New System.Drawing.Point(130, 343)
        Me.ListBoxCartPostTimer.Name = "ListBoxCartPostTimer"
        Me.ListBoxCartPostTimer.Size = New System.Drawing.Size(196, 40)
        Me.ListBoxCartPostTimer.TabIndex = 111
        '
        'TextBoxCartVersion
        '
        Me.TextBoxCartVersion.BackColor = System.Drawing.Color.White
        Me.TextBoxCartVersion.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxCartVersion.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCartVersion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxCartVersion.Location = New System.Drawing.Point(399, 318)
        Me.TextBoxCartVersion.MaxLength = 0
        Me.TextBoxCartVersion.Name = "TextBoxCartVersion"
        Me.TextBoxCartVersion.ReadOnly = True
        Me.TextBoxCartVersion.Size = New System.Drawing.Size(56, 23)
        Me.TextBoxCartVersion.TabIndex = 79
        '
        'TextBoxCartTagText
        '
        Me.TextBoxCartTagText.BackColor = System.Drawing.Color.White
        Me.TextBoxCartTagText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxCartTagText.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCartTagText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxCartTagText.Location = New System.Drawing.Point(130, 391)
        Me.TextBoxCartTagText.MaxLength = 0
        Me.TextBoxCartTagText.Multiline = True
        Me.TextBoxCartTagText.Name = "TextBoxCartTagText"
        Me.TextBoxCartTagText.ReadOnly = True
        Me.TextBoxCartTagText.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxCartTagText.Size = New System.Drawing.Size(325, 93)
        Me.TextBoxCartTagText.TabIndex = 113
        '
        'TextBoxCartEndTime
        '
        Me.TextBoxCartEndTime.BackColor = System.Drawing.Color.White
        Me.TextBoxCartEndTime.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxCartEndTime.Font = New System.Drawing.Font("Lucida Console", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCartEndTime.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxCartEndTime.Location = New System.Drawing.Point(279, 220)
        Me.TextBoxCartEndTime.MaxLength = 0
        Me.TextBoxCartEndTime.Name = "TextBoxCartEndTime"
        Me.TextBoxCartEndTime.ReadOnly = True
        Me.TextBoxCartEndTime.Size = New System.Drawing.Size(75, 19)
        Me.TextBoxCartEndTime.TabIndex = 101
        '
        'TextBoxCartStartTime
        '
        Me.TextBoxCartStartTime.BackColor = System.Drawing.Color.White
        Me.TextBoxCartStartTime.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxCartStartTime.Font = New System.Drawing.Font("Lucida Console", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCartStartTime.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxCartStartTime.Location = New System.Drawing.Point(279, 195)
        Me.TextBoxCartStartTime.MaxLength = 0
        Me.TextBoxCartStartTime.Name = "TextBoxCartStartTime"
        Me.TextBoxCartStartTime.ReadOnly = True
        Me.TextBoxCartStartTime.Size = New System.Drawing.Size(75, 19)
        Me.TextBoxCartStartTime.TabIndex = 97
        '
        'TextBoxCartReferenceLevel
        '
        Me.TextBoxCartReferenceLevel.BackColor = System.Drawing.Color.White
        Me.TextBoxCartReferenceLevel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxCartReferenceLevel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCartReferenceLevel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxCartReferenceLevel.Location = New System.Drawing.Point(130, 318)
        Me.TextBoxCartReferenceLevel.MaxLength = 0
        Me.TextBoxCartReferenceLevel.Name = "TextBoxCartReferenceLevel"
        Me.TextBoxCartReferenceLevel.ReadOnly = True
        Me.TextBoxCartReferenceLevel.Size = New System.Drawing.Size(84, 23)
        Me.TextBoxCartReferenceLevel.TabIndex = 109
        '
        'TextBoxCartUserDefined
        '
        Me.TextBoxCartUserDefined.BackColor = System.Drawing.Color.White
        Me.TextBoxCartUserDefined.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxCartUserDefined.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCartUserDefined.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxCartUserDefined.Location = New System.Drawing.Point(130, 293)
        Me.TextBoxCartUserDefined.MaxLength = 0
        Me.TextBoxCartUserDefined.Name = "TextBoxCartUserDefined"
        Me.TextBoxCartUserDefined.ReadOnly = True
        Me.TextBoxCartUserDefined.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxCartUserDefined.TabIndex = 107
        '
        'TextBoxCartProducerAppVersion
        '
        Me.TextBoxCartProducerAppVersion.BackColor = System.Drawing.Color.White
        Me.TextBoxCartProducerAppVersion.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxCartProducerAppVersion.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCartProducerAppVersion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxCartProducerAppVersion.Location = New System.Drawing.Point(130, 268)
        Me.TextBoxCartProducerAppVersion.MaxLength = 0
        Me.TextBoxCartProducerAppVersion.Name = "TextBoxCartProducerAppVersion"
        Me.TextBoxCartProducerAppVersion.ReadOnly = True
        Me.TextBoxCartProducerAppVersion.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxCartProducerAppVersion.TabIndex = 105
        '
        'TextBoxCartProducerAppID
        '
        Me.TextBoxCartProducerAppID.BackColor = System.Drawing.Color.White
        Me.TextBoxCartProducerAppID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxCartProducerAppID.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCartProducerAppID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxCartProducerAppID.Location = New System.Drawing.Point(130, 243)
        Me.TextBoxCartProducerAppID.MaxLength = 0
        Me.TextBoxCartProducerAppID.Name = "TextBoxCartProducerAppID"
        Me.TextBoxCartProducerAppID.ReadOnly = True
        Me.TextBoxCartProducerAppID.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxCartProducerAppID.TabIndex = 103
        '
        'TextBoxCartEndDate
        '
        Me.TextBoxCartEndDate.BackColor = System.Drawing.Color.White
        Me.TextBoxCartEndDate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxCartEndDate.Font = New System.Drawing.Font("Lucida Console", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCartEndDate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxCartEndDate.Location = New System.Drawing.Point(130, 220)
        Me.TextBoxCartEndDate.MaxLength = 0
        Me.TextBoxCartEndDate.Name = "TextBoxCartEndDate"
        Me.TextBoxCartEndDate.ReadOnly = True
        Me.TextBoxCartEndDate.Size = New System.Drawing.Size(75, 19)
        Me.TextBoxCartEndDate.TabIndex = 99
        '
        'TextBoxCartStartDate
        '
        Me.TextBoxCartStartDate.BackColor = System.Drawing.Color.White
        Me.TextBoxCartStartDate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxCartStartDate.Font = New System.Drawing.Font("Lucida Console", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCartStartDate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxCartStartDate.Location = New System.Drawing.Point(130, 195)
        Me.TextBoxCartStartDate.MaxLength = 0
        Me.TextBoxCartStartDate.Name = "TextBoxCartStartDate"
        Me.TextBoxCartStartDate.ReadOnly = True
        Me.TextBoxCartStartDate.Size = New System.Drawing.Size(75, 19)
        Me.TextBoxCartStartDate.TabIndex = 95
        '
        'TextBoxCartOutCue
        '
        Me.TextBoxCartOutCue.BackColor = System.Drawing.Color.White
        Me.TextBoxCartOutCue.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxCartOutCue.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCartOutCue.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxCartOutCue.Location = New System.Drawing.Point(130, 168)
        Me.TextBoxCartOutCue.MaxLength = 0
        Me.TextBoxCartOutCue.Name = "TextBoxCartOutCue"
        Me.TextBoxCartOutCue.ReadOnly = True
        Me.TextBoxCartOutCue.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxCartOutCue.TabIndex = 93
        '
        'TextBoxCartClassification
        '
        Me.TextBoxCartClassification.BackColor = System.Drawing.Color.White
        Me.TextBoxCartClassification.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxCartClassification.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCartClassification.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxCartClassification.Location = New System.Drawing.Point(130, 143)
        Me.TextBoxCartClassification.MaxLength = 0
        Me.TextBoxCartClassification.Name = "TextBoxCartClassification"
        Me.TextBoxCartClassification.ReadOnly = True
        Me.TextBoxCartClassification.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxCartClassification.TabIndex = 91
        '
        'TextBoxCartCategory
        '
        Me.TextBoxCartCategory.BackColor = System.Drawing.Color.White
        Me.TextBoxCartCategory.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxCartCategory.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCartCategory.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxCartCategory.Location = New System.Drawing.Point(130, 118)
        Me.TextBoxCartCategory.MaxLength = 0
        Me.TextBoxCartCategory.Name = "TextBoxCartCategory"
        Me.TextBoxCartCategory.ReadOnly = True
        Me.TextBoxCartCategory.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxCartCategory.TabIndex = 89
        '
        'TextBoxCartClientID
        '
        Me.TextBoxCartClientID.BackColor = System.Drawing.Color.White
        Me.TextBoxCartClientID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxCartClientID.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCartClientID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxCartClientID.Location = New System.Drawing.Point(130, 93)
        Me.TextBoxCartClientID.MaxLength = 0
        Me.TextBoxCartClientID.Name = "TextBoxCartClientID"
        Me.TextBoxCartClientID.ReadOnly = True
        Me.TextBoxCartClientID.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxCartClientID.TabIndex = 87
        '
        'TextBoxCartCutNum
        '
        Me.TextBoxCartCutNum.BackColor = System.Drawing.Color.White
        Me.TextBoxCartCutNum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxCartCutNum.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCartCutNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxCartCutNum.Location = New System.Drawing.Point(130, 68)
        Me.TextBoxCartCutNum.MaxLength = 0
        Me.TextBoxCartCutNum.Name = "TextBoxCartCutNum"
        Me.TextBoxCartCutNum.ReadOnly = True
        Me.TextBoxCartCutNum.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxCartCutNum.TabIndex = 85
        '
        'TextBoxCartArtist
        '
        Me.TextBoxCartArtist.BackColor = System.Drawing.Color.White
        Me.TextBoxCartArtist.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxCartArtist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCartArtist.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxCartArtist.Location = New System.Drawing.Point(130, 43)
        Me.TextBoxCartArtist.MaxLength = 0
        Me.TextBoxCartArtist.Name = "TextBoxCartArtist"
        Me.TextBoxCartArtist.ReadOnly = True
        Me.TextBoxCartArtist.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxCartArtist.TabIndex = 83
        '
        'TextBoxCartTitle
        '
        Me.TextBoxCartTitle.BackColor = System.Drawing.Color.White
        Me.TextBoxCartTitle.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxCartTitle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCartTitle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxCartTitle.Location = New System.Drawing.Point(130, 18)
        Me.TextBoxCartTitle.MaxLength = 0
        Me.TextBoxCartTitle.Name = "TextBoxCartTitle"
        Me.TextBoxCartTitle.ReadOnly = True
        Me.TextBoxCartTitle.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxCartTitle.TabIndex = 81
        '
        'LabelCartVersion
        '
        Me.LabelCartVersion.AutoSize = True
        Me.LabelCartVersion.BackColor = System.Drawing.Color.Transparent
        Me.LabelCartVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelCartVersion.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCartVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelCartVersion.Location = New System.Drawing.Point(284, 322)
        Me.LabelCartVersion.Name = "LabelCartVersion"
        Me.LabelCartVersion.Size = New System.Drawing.Size(109, 15)
        Me.LabelCartVersion.TabIndex = 78
        Me.LabelCartVersion.Text = "Cart Chunk Version"
        Me.LabelCartVersion.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelCartTagText
        '
        Me.LabelCartTagText.AutoSize = True
        Me.LabelCartTagText.BackColor = System.Drawing.Color.Transparent
        Me.LabelCartTagText.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelCartTagText.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCartTagText.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelCartTagText.Location = New System.Drawing.Point(74, 398)
        Me.LabelCartTagText.Name = "LabelCartTagText"
        Me.LabelCartTagText.Size = New System.Drawing.Size(52, 15)
        Me.LabelCartTagText.TabIndex = 112
        Me.LabelCartTagText.Text = "Tag Text"
        Me.LabelCartTagText.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelCartEndTime
        '
        Me.LabelCartEndTime.AutoSize = True
        Me.LabelCartEndTime.BackColor = System.Drawing.Color.Transparent
        Me.LabelCartEndTime.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelCartEndTime.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCartEndTime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelCartEndTime.Location = New System.Drawing.Point(218, 222)
        Me.LabelCartEndTime.Name = "LabelCartEndTime"
        Me.LabelCartEndTime.Size = New System.Drawing.Size(57, 15)
        Me.LabelCartEndTime.TabIndex = 100
        Me.LabelCartEndTime.Text = "End Time"
        Me.LabelCartEndTime.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelCartStartTime
        '
        Me.LabelCartStartTime.AutoSize = True
        Me.LabelCartStartTime.BackColor = System.Drawing.Color.Transparent
        Me.LabelCartStartTime.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelCartStartTime.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCartStartTime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelCartStartTime.Location = New System.Drawing.Point(214, 197)
        Me.LabelCartStartTime.Name = "LabelCartStartTime"
        Me.LabelCartStartTime.Size = New System.Drawing.Size(61, 15)
        Me.LabelCartStartTime.TabIndex = 96
        Me.LabelCartStartTime.Text = "Start Time"
        Me.LabelCartStartTime.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelCartPostTimer
        '
        Me.LabelCartPostTimer.AutoSize = True
        Me.LabelCartPostTimer.BackColor = System.Drawing.Color.Transparent
        Me.LabelCartPostTimer.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelCartPostTimer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCartPostTimer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelCartPostTimer.Location = New System.Drawing.Point(62, 347)
        Me.LabelCartPostTimer.Name = "LabelCartPostTimer"
        Me.LabelCartPostTimer.Size = New System.Drawing.Size(64, 15)
        Me.LabelCartPostTimer.TabIndex = 110
        Me.LabelCartPostTimer.Text = "Post Timer"
        Me.LabelCartPostTimer.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelCartReferenceLevel
        '
        Me.LabelCartReferenceLevel.AutoSize = True
        Me.LabelCartReferenceLevel.BackColor = System.Drawing.Color.Transparent
        Me.LabelCartReferenceLevel.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelCartReferenceLevel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCartReferenceLevel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelCartReferenceLevel.Location = New System.Drawing.Point(37, 322)
        Me.LabelCartReferenceLevel.Name = "LabelCartReferenceLevel"
        Me.LabelCartReferenceLevel.Size = New System.Drawing.Size(89, 15)
        Me.LabelCartReferenceLevel.TabIndex = 108
        Me.LabelCartReferenceLevel.Text = "Reference Level"
        Me.LabelCartReferenceLevel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelCartUserDefined
        '
        Me.LabelCartUserDefined.AutoSize = True
        Me.LabelCartUserDefined.BackColor = System.Drawing.Color.Transparent
        Me.LabelCartUserDefined.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelCartUserDefined.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCartUserDefined.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelCartUserDefined.Location = New System.Drawing.Point(52, 297)
        Me.LabelCartUserDefined.Name = "LabelCartUserDefined"
        Me.LabelCartUserDefined.Size = New System.Drawing.Size(74, 15)
        Me.LabelCartUserDefined.TabIndex = 106
        Me.LabelCartUserDefined.Text = "User Defined"
        Me.LabelCartUserDefined.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelCartProducerAppVersion
        '
        Me.LabelCartProducerAppVersion.AutoSize = True
        Me.LabelCartProducerAppVersion.BackColor = System.Drawing.Color.Transparent
        Me.LabelCartProducerAppVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelCartProducerAppVersion.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCartProducerAppVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelCartProducerAppVersion.Location = New System.Drawing.Point(23, 272)
        Me.LabelCartProducerAppVersion.Name = "LabelCartProducerAppVersion"
        Me.LabelCartProducerAppVersion.Size = New System.Drawing.Size(103, 15)
        Me.LabelCartProducerAppVersion.TabIndex = 104
        Me.LabelCartProducerAppVersion.Text = "Producer App Ver."
        Me.LabelCartProducerAppVersion.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelCartProducerAppID
        '
        Me.LabelCartProducerAppID.AutoSize = True
        Me.LabelCartProducerAppID.BackColor = System.Drawing.Color.Transparent
        Me.LabelCartProducerAppID.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelCartProducerAppID.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCartProducerAppID.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelCartProducerAppID.Location = New System.Drawing.Point(32, 247)
        Me.LabelCartProducerAppID.Name = "LabelCartProducerAppID"
        Me.LabelCartProducerAppID.Size = New System.Drawing.Size(94, 15)
        Me.LabelCartProducerAppID.TabIndex = 102
        Me.LabelCartProducerAppID.Text = "Producer App ID"
        Me.LabelCartProducerAppID.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelCartEndDate
        '
        Me.LabelCartEndDate.AutoSize = True
        Me.LabelCartEndDate.BackColor = System.Drawing.Color.Transparent
        Me.LabelCartEndDate.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelCartEndDate.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCartEndDate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelCartEndDate.Location = New System.Drawing.Point(72, 222)
        Me.LabelCartEndDate.Name = "LabelCartEndDate"
        Me.LabelCartEndDate.Size = New System.Drawing.Size(54, 15)
        Me.LabelCartEndDate.TabIndex = 98
        Me.LabelCartEndDate.Text = "End Date"
        Me.LabelCartEndDate.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelCartStartDate
        '
        Me.LabelCartStartDate.AutoSize = True
        Me.LabelCartStartDate.BackColor = System.Drawing.Color.Transparent
        Me.LabelCartStartDate.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelCartStartDate.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCartStartDate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelCartStartDate.Location = New System.Drawing.Point(68, 197)
        Me.LabelCartStartDate.Name = "LabelCartStartDate"
        Me.LabelCartStartDate.Size = New System.Drawing.Size(58, 15)
        Me.LabelCartStartDate.TabIndex = 94
        Me.LabelCartStartDate.Text = "Start Date"
        Me.LabelCartStartDate.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelCartOutCue
        '
        Me.LabelCartOutCue.AutoSize = True
        Me.LabelCartOutCue.BackColor = System.Drawing.Color.Transparent
        Me.LabelCartOutCue.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelCartOutCue.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCartOutCue.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelCartOutCue.Location = New System.Drawing.Point(75, 172)
        Me.LabelCartOutCue.Name = "LabelCartOutCue"
        Me.LabelCartOutCue.Size = New System.Drawing.Size(51, 15)
        Me.LabelCartOutCue.TabIndex = 92
        Me.LabelCartOutCue.Text = "Out Cue"
        Me.LabelCartOutCue.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelCartClassification
        '
        Me.LabelCartClassification.AutoSize = True
        Me.LabelCartClassification.BackColor = System.Drawing.Color.Transparent
        Me.LabelCartClassification.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelCartClassification.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCartClassification.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelCartClassification.Location = New System.Drawing.Point(49, 147)
        Me.LabelCartClassification.Name = "LabelCartClassification"
        Me.LabelCartClassification.Size = New System.Drawing.Size(77, 15)
        Me.LabelCartClassification.TabIndex = 90
        Me.LabelCartClassification.Text = "Classification"
        Me.LabelCartClassification.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelCartCategory
        '
        Me.LabelCartCategory.AutoSize = True
        Me.LabelCartCategory.BackColor = System.Drawing.Color.Transparent
        Me.LabelCartCategory.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelCartCategory.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCartCategory.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelCartCategory.Location = New System.Drawing.Point(71, 122)
        Me.LabelCartCategory.Name = "LabelCartCategory"
        Me.LabelCartCategory.Size = New System.Drawing.Size(55, 15)
        Me.LabelCartCategory.TabIndex = 88
        Me.LabelCartCategory.Text = "Category"
        Me.LabelCartCategory.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelCartClientID
        '
        Me.LabelCartClientID.AutoSize = True
        Me.LabelCartClientID.BackColor = System.Drawing.Color.Transparent
        Me.LabelCartClientID.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelCartClientID.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCartClientID.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelCartClientID.Location = New System.Drawing.Point(74, 97)
        Me.LabelCartClientID.Name = "LabelCartClientID"
        Me.LabelCartClientID.Size = New System.Drawing.Size(52, 15)
        Me.LabelCartClientID.TabIndex = 86
        Me.LabelCartClientID.Text = "Client ID"
        Me.LabelCartClientID.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelCartCutID
        '
        Me.LabelCartCutID.AutoSize = True
        Me.LabelCartCutID.BackColor = System.Drawing.Color.Transparent
        Me.LabelCartCutID.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelCartCutID.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCartCutID.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelCartCutID.Location = New System.Drawing.Point(86, 72)
        Me.LabelCartCutID.Name = "LabelCartCutID"
        Me.LabelCartCutID.Size = New System.Drawing.Size(40, 15)
        Me.LabelCartCutID.TabIndex = 84
        Me.LabelCartCutID.Text = "Cut ID"
        Me.LabelCartCutID.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelCartArtist
        '
        Me.LabelCartArtist.AutoSize = True
        Me.LabelCartArtist.BackColor = System.Drawing.Color.Transparent
        Me.LabelCartArtist.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelCartArtist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCartArtist.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelCartArtist.Location = New System.Drawing.Point(91, 47)
        Me.LabelCartArtist.Name = "LabelCartArtist"
        Me.LabelCartArtist.Size = New System.Drawing.Size(35, 15)
        Me.LabelCartArtist.TabIndex = 82
        Me.LabelCartArtist.Text = "Artist"
        Me.LabelCartArtist.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelCartTitle
        '
        Me.LabelCartTitle.AutoSize = True
        Me.LabelCartTitle.BackColor = System.Drawing.Color.Transparent
        Me.LabelCartTitle.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelCartTitle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCartTitle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelCartTitle.Location = New System.Drawing.Point(96, 22)
        Me.LabelCartTitle.Name = "LabelCartTitle"
        Me.LabelCartTitle.Size = New System.Drawing.Size(30, 15)
        Me.LabelCartTitle.TabIndex = 80
        Me.LabelCartTitle.Text = "Title"
        Me.LabelCartTitle.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TabPageBext
        '
        Me.TabPageBext.BackColor = System.Drawing.Color.Transparent
        Me.TabPageBext.Controls.Add(Me.TextBoxBextVersion)
        Me.TabPageBext.Controls.Add(Me.LabelBextVersion)
        Me.TabPageBext.Controls.Add(Me.TextBoxBextOriginationDate)
        Me.TabPageBext.Controls.Add(Me.TextBoxBextOriginationTime)
        Me.TabPageBext.Controls.Add(Me.TextBoxBextTimeReferenceLow)
        Me.TabPageBext.Controls.Add(Me.TextBoxBextTimeReferenceHigh)
        Me.TabPageBext.Controls.Add(Me.TextBoxBextCodingHistory)
        Me.TabPageBext.Controls.Add(Me.TextBoxBextOriginatorReference)
        Me.TabPageBext.Controls.Add(Me.TextBoxBextOriginator)
        Me.TabPageBext.Controls.Add(Me.TextBoxBextDescription)
        Me.TabPageBext.Controls.Add(Me.LabelBextCodingHistory)
        Me.TabPageBext.Controls.Add(Me.LabelBextTimeReferenceLow)
        Me.TabPageBext.Controls.Add(Me.LabelBextOriginationTime)
        Me.TabPageBext.Controls.Add(Me.LabelBextOriginationDate)
        Me.TabPageBext.Controls.Add(Me.LabelBextOriginatorReference)
        Me.TabPageBext.Controls.Add(Me.LabelBextOriginator)
        Me.TabPageBext.Controls.Add(Me.LabelBextDescription)
        Me.TabPageBext.Location = New System.Drawing.Point(4, 22)
        Me.TabPageBext.Name = "TabPageBext"
        Me.TabPageBext.Size = New System.Drawing.Size(471, 524)
        Me.TabPageBext.TabIndex = 3
        Me.TabPageBext.Text = "EBU Wave Format"
        Me.TabPageBext.UseVisualStyleBackColor = True
        '
        'TextBoxBextVersion
        '
        Me.TextBoxBextVersion.BackColor = System.Drawing.Color.White
        Me.TextBoxBextVersion.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxBextVersion.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBextVersion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxBextVersion.Location = New System.Drawing.Point(420, 214)
        Me.TextBoxBextVersion.MaxLength = 0
        Me.TextBoxBextVersion.Name = "TextBoxBextVersion"
        Me.TextBoxBextVersion.ReadOnly = True
        Me.TextBoxBextVersion.Size = New System.Drawing.Size(35, 23)
        Me.TextBoxBextVersion.TabIndex = 50
        '
        'LabelBextVersion
        '
        Me.LabelBextVersion.AutoSize = True
        Me.LabelBextVersion.BackColor = System.Drawing.Color.Transparent
        Me.LabelBextVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelBextVersion.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBextVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelBextVersion.Location = New System.Drawing.Point(368, 218)
        Me.LabelBextVersion.Name = "LabelBextVersion"
        Me.LabelBextVersion.Size = New System.Drawing.Size(46, 15)
        Me.LabelBextVersion.TabIndex = 49
        Me.LabelBextVersion.Text = "Version"
        Me.LabelBextVersion.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBoxBextOriginationDate
        '
        Me.TextBoxBextOriginationDate.BackColor = System.Drawing.Color.White
        Me.TextBoxBextOriginationDate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxBextOriginationDate.Font = New System.Drawing.Font("Lucida Console", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBextOriginationDate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxBextOriginationDate.Location = New System.Drawing.Point(146, 216)
        Me.TextBoxBextOriginationDate.MaxLength = 0
        Me.TextBoxBextOriginationDate.Name = "TextBoxBextOriginationDate"
        Me.TextBoxBextOriginationDate.ReadOnly = True
        Me.TextBoxBextOriginationDate.Size = New System.Drawing.Size(85, 19)
        Me.TextBoxBextOriginationDate.TabIndex = 43
        '
        'TextBoxBextOriginationTime
        '
        Me.TextBoxBextOriginationTime.BackColor = System.Drawing.Color.White
        Me.TextBoxBextOriginationTime.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxBextOriginationTime.Font = New System.Drawing.Font("Lucida Console", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBextOriginationTime.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxBextOriginationTime.Location = New System.Drawing.Point(277, 216)
        Me.TextBoxBextOriginationTime.MaxLength = 0
        Me.TextBoxBextOriginationTime.Name = "TextBoxBextOriginationTime"
        Me.TextBoxBextOriginationTime.ReadOnly = True
        Me.TextBoxBextOriginationTime.Size = New System.Drawing.Size(85, 19)
        Me.TextBoxBextOriginationTime.TabIndex = 45
        '
        'TextBoxBextTimeReferenceLow
        '
        Me.TextBoxBextTimeReferenceLow.BackColor = System.Drawing.Color.White
        Me.TextBoxBextTimeReferenceLow.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxBextTimeReferenceLow.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBextTimeReferenceLow.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxBextTimeReferenceLow.Location = New System.Drawing.Point(146, 239)
        Me.TextBoxBextTimeReferenceLow.MaxLength = 0
        Me.TextBoxBextTimeReferenceLow.Name = "TextBoxBextTimeReferenceLow"
        Me.TextBoxBextTimeReferenceLow.ReadOnly = True
        Me.TextBoxBextTimeReferenceLow.Size = New System.Drawing.Size(148, 23)
        Me.TextBoxBextTimeReferenceLow.TabIndex = 47
        '
        'TextBoxBextTimeReferenceHigh
        '
        Me.TextBoxBextTimeReferenceHigh.BackColor = System.Drawing.Color.White
        Me.TextBoxBextTimeReferenceHigh.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxBextTimeReferenceHigh.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBextTimeReferenceHigh.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxBextTimeReferenceHigh.Location = New System.Drawing.Point(307, 239)
        Me.TextBoxBextTimeReferenceHigh.MaxLength = 0
        Me.TextBoxBextTimeReferenceHigh.Name = "TextBoxBextTimeReferenceHigh"
        Me.TextBoxBextTimeReferenceHigh.ReadOnly = True
        Me.TextBoxBextTimeReferenceHigh.Size = New System.Drawing.Size(148, 23)
        Me.TextBoxBextTimeReferenceHigh.TabIndex = 48
        '
        'TextBoxBextCodingHistory
        '
        Me.TextBoxBextCodingHistory.BackColor = System.Drawing.Color.White
        Me.TextBoxBextCodingHistory.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxBextCodingHistory.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBextCodingHistory.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxBextCodingHistory.Location = New System.Drawing.Point(146, 264)
        Me.TextBoxBextCodingHistory.MaxLength = 0
        Me.TextBoxBextCodingHistory.Multiline = True
        Me.TextBoxBextCodingHistory.Name = "TextBoxBextCodingHistory"
        Me.TextBoxBextCodingHistory.ReadOnly = True
        Me.TextBoxBextCodingHistory.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxBextCodingHistory.Size = New System.Drawing.Size(309, 241)
        Me.TextBoxBextCodingHistory.TabIndex = 52
        '
        'TextBoxBextOriginatorReference
        '
        Me.TextBoxBextOriginatorReference.BackColor = System.Drawing.Color.White
        Me.TextBoxBextOriginatorReference.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxBextOriginatorReference.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBextOriginatorReference.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxBextOriginatorReference.Location = New System.Drawing.Point(146, 189)
        Me.TextBoxBextOriginatorReference.MaxLength = 0
        Me.TextBoxBextOriginatorReference.Name = "TextBoxBextOriginatorReference"
        Me.TextBoxBextOriginatorReference.ReadOnly = True
        Me.TextBoxBextOriginatorReference.Size = New System.Drawing.Size(309, 23)
        Me.TextBoxBextOriginatorReference.TabIndex = 41
        '
        'TextBoxBextOriginator
        '
        Me.TextBoxBextOriginator.BackColor = System.Drawing.Color.White
        Me.TextBoxBextOriginator.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxBextOriginator.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBextOriginator.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxBextOriginator.Location = New System.Drawing.Point(146, 164)
        Me.TextBoxBextOriginator.MaxLength = 0
        Me.TextBoxBextOriginator.Name = "TextBoxBextOriginator"
        Me.TextBoxBextOriginator.ReadOnly = True
        Me.TextBoxBextOriginator.Size = New System.Drawing.Size(309, 23)
        Me.TextBoxBextOriginator.TabIndex = 39
        '
        'TextBoxBextDescription
        '
        Me.TextBoxBextDescription.BackColor = System.Drawing.Color.White
        Me.TextBoxBextDescription.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxBextDescription.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBextDescription.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxBextDescription.Location = New System.Drawing.Point(146, 25)
        Me.TextBoxBextDescription.MaxLength = 0
        Me.TextBoxBextDescription.Multiline = True
        Me.TextBoxBextDescription.Name = "TextBoxBextDescription"
        Me.TextBoxBextDescription.ReadOnly = True
        Me.TextBoxBextDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxBextDescription.Size = New System.Drawing.Size(309, 137)
        Me.TextBoxBextDescription.TabIndex = 37
        '
        'LabelBextCodingHistory
        '
        Me.LabelBextCodingHistory.AutoSize = True
        Me.LabelBextCodingHistory.BackColor = System.Drawing.Color.Transparent
        Me.LabelBextCodingHistory.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelBextCodingHistory.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBextCodingHistory.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelBextCodingHistory.Location = New System.Drawing.Point(53, 264)
        Me.LabelBextCodingHistory.Name = "LabelBextCodingHistory"
        Me.LabelBextCodingHistory.Size = New System.Drawing.Size(87, 15)
        Me.LabelBextCodingHistory.TabIndex = 51
        Me.LabelBextCodingHistory.Text = "Coding History"
        Me.LabelBextCodingHistory.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelBextTimeReferenceLow
        '
        Me.LabelBextTimeReferenceLow.AutoSize = True
        Me.LabelBextTimeReferenceLow.BackColor = System.Drawing.Color.Transparent
        Me.LabelBextTimeReferenceLow.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelBextTimeReferenceLow.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBextTimeReferenceLow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelBextTimeReferenceLow.Location = New System.Drawing.Point(30, 243)
        Me.LabelBextTimeReferenceLow.Name = "LabelBextTimeReferenceLow"
        Me.LabelBextTimeReferenceLow.Size = New System.Drawing.Size(110, 15)
        Me.LabelBextTimeReferenceLow.TabIndex = 46
        Me.LabelBextTimeReferenceLow.Text = "Time Ref Low/High"
        Me.LabelBextTimeReferenceLow.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelBextOriginationTime
        '
        Me.LabelBextOriginationTime.AutoSize = True
        Me.LabelBextOriginationTime.BackColor = System.Drawing.Color.Transparent
        Me.LabelBextOriginationTime.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelBextOriginationTime.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBextOriginationTime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelBextOriginationTime.Location = New System.Drawing.Point(237, 218)
        Me.LabelBextOriginationTime.Name = "LabelBextOriginationTime"
        Me.LabelBextOriginationTime.Size = New System.Drawing.Size(34, 15)
        Me.LabelBextOriginationTime.TabIndex = 44
        Me.LabelBextOriginationTime.Text = "Time"
        Me.LabelBextOriginationTime.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelBextOriginationDate
        '
        Me.LabelBextOriginationDate.AutoSize = True
        Me.LabelBextOriginationDate.BackColor = System.Drawing.Color.Transparent
        Me.LabelBextOriginationDate.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelBextOriginationDate.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBextOriginationDate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelBextOriginationDate.Location = New System.Drawing.Point(46, 218)
        Me.LabelBextOriginationDate.Name = "LabelBextOriginationDate"
        Me.LabelBextOriginationDate.Size = New System.Drawing.Size(94, 15)
        Me.LabelBextOriginationDate.TabIndex = 42
        Me.LabelBextOriginationDate.Text = "Origination Date"
        Me.LabelBextOriginationDate.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelBextOriginatorReference
        '
        Me.LabelBextOriginatorReference.AutoSize = True
        Me.LabelBextOriginatorReference.BackColor = System.Drawing.Color.Transparent
        Me.LabelBextOriginatorReference.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelBextOriginatorReference.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBextOriginatorReference.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelBextOriginatorReference.Location = New System.Drawing.Point(24, 193)
        Me.LabelBextOriginatorReference.Name = "LabelBextOriginatorReference"
        Me.LabelBextOriginatorReference.Size = New System.Drawing.Size(116, 15)
        Me.LabelBextOriginatorReference.TabIndex = 40
        Me.LabelBextOriginatorReference.Text = "Originator Reference"
        Me.LabelBextOriginatorReference.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelBextOriginator
        '
        Me.LabelBextOriginator.AutoSize = True
        Me.LabelBextOriginator.BackColor = System.Drawing.Color.Transparent
        Me.LabelBextOriginator.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelBextOriginator.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBextOriginator.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelBextOriginator.Location = New System.Drawing.Point(79, 168)
        Me.LabelBextOriginator.Name = "LabelBextOriginator"
        Me.LabelBextOriginator.Size = New System.Drawing.Size(61, 15)
        Me.LabelBextOriginator.TabIndex = 38
        Me.LabelBextOriginator.Text = "Originator"
        Me.LabelBextOriginator.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelBextDescription
        '
        Me.LabelBextDescription.AutoSize = True
        Me.LabelBextDescription.BackColor = System.Drawing.Color.Transparent
        Me.LabelBextDescription.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelBextDescription.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBextDescription.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelBextDescription.Location = New System.Drawing.Point(73, 25)
        Me.LabelBextDescription.Name = "LabelBextDescription"
        Me.LabelBextDescription.Size = New System.Drawing.Size(67, 15)
        Me.LabelBextDescription.TabIndex = 36
        Me.LabelBextDescription.Text = "Description"
        Me.LabelBextDescription.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TabPageUmid
        '
        Me.TabPageUmid.Controls.Add(Me.TextBoxUmidCountryCode)
        Me.TabPageUmid.Controls.Add(Me.TextBoxUmidOrganizationCode)
        Me.TabPageUmid.Controls.Add(Me.TextBoxUmidUserCode)
        Me.TabPageUmid.Controls.Add(Me.TextBoxUmidSpatialCoordinates)
        Me.TabPageUmid.Controls.Add(Me.TextBoxUmidTimeDate)
        Me.TabPageUmid.Controls.Add(Me.LabelUmidUserCode)
        Me.TabPageUmid.Controls.Add(Me.LabelUmidOrganizationCode)
        Me.TabPageUmid.Controls.Add(Me.LabelUmidCountryCode)
        Me.TabPageUmid.Controls.Add(Me.LabelUmidSpatialCoordinates)
        Me.TabPageUmid.Controls.Add(Me.LabelUmidTimeDate)
        Me.TabPageUmid.Controls.Add(Me.TextBoxUmidLength)
        Me.TabPageUmid.Controls.Add(Me.TextBoxUmidInstanceNumber)
        Me.TabPageUmid.Controls.Add(Me.TextBoxUmidMaterialNumber)
        Me.TabPageUmid.Controls.Add(Me.TextBoxUmidUniversalLabel)
        Me.TabPageUmid.Controls.Add(Me.LabelUmidMaterialNumber)
        Me.TabPageUmid.Controls.Add(Me.LabelUmidInstanceNumber)
        Me.TabPageUmid.Controls.Add(Me.LabelUmidLength)
        Me.TabPageUmid.Controls.Add(Me.LabelUmidUniversalLabel)
        Me.TabPageUmid.Controls.Add(Me.LabelUmid)
        Me.TabPageUmid.Location = New System.Drawing.Point(4, 22)
        Me.TabPageUmid.Name = "TabPageUmid"
        Me.TabPageUmid.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageUmid.Size = New System.Drawing.Size(471, 524)
        Me.TabPageUmid.TabIndex = 10
        Me.TabPageUmid.Text = "UMID"
        Me.TabPageUmid.UseVisualStyleBackColor = True
        '
        'TextBoxUmidCountryCode
        '
        Me.TextBoxUmidCountryCode.BackColor = System.Drawing.Color.White
        Me.TextBoxUmidCountryCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxUmidCountryCode.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxUmidCountryCode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxUmidCountryCode.Location = New System.Drawing.Point(179, 179)
        Me.TextBoxUmidCountryCode.MaxLength = 0
        Me.TextBoxUmidCountryCode.Name = "TextBoxUmidCountryCode"
        Me.TextBoxUmidCountryCode.ReadOnly = True
        Me.TextBoxUmidCountryCode.Size = New System.Drawing.Size(75, 23)
        Me.TextBoxUmidCountryCode.TabIndex = 63
        '
        'TextBoxUmidOrganizationCode
        '
        Me.TextBoxUmidOrganizationCode.BackColor = System.Drawing.Color.White
        Me.TextBoxUmidOrganizationCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxUmidOrganizationCode.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxUmidOrganizationCode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxUmidOrganizationCode.Location = New System.Drawing.Point(377, 179)
        Me.TextBoxUmidOrganizationCode.MaxLength = 0
        Me.TextBoxUmidOrganizationCode.Name = "TextBoxUmidOrganizationCode"
        Me.TextBoxUmidOrganizationCode.ReadOnly = True
        Me.TextBoxUmidOrganizationCode.Size = New System.Drawing.Size(75, 23)
        Me.TextBoxUmidOrganizationCode.TabIndex = 65
        '
        'TextBoxUmidUserCode
        '
        Me.TextBoxUmidUserCode.BackColor = System.Drawing.Color.White
        Me.TextBoxUmidUserCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxUmidUserCode.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxUmidUserCode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxUmidUserCode.Location = New System.Drawing.Point(179, 204)
        Me.TextBoxUmidUserCode.MaxLength = 0
        Me.TextBoxUmidUserCode.Name = "TextBoxUmidUserCode"
        Me.TextBoxUmidUserCode.ReadOnly = True
        Me.TextBoxUmidUserCode.Size = New System.Drawing.Size(75, 23)
        Me.TextBoxUmidUserCode.TabIndex = 67
        '
        'TextBoxUmidSpatialCoordinates
        '
        Me.TextBoxUmidSpatialCoordinates.BackColor = System.Drawing.Color.White
        Me.TextBoxUmidSpatialCoordinates.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxUmidSpatialCoordinates.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxUmidSpatialCoordinates.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxUmidSpatialCoordinates.Location = New System.Drawing.Point(179, 154)
        Me.TextBoxUmidSpatialCoordinates.MaxLength = 0
        Me.TextBoxUmidSpatialCoordinates.Name = "TextBoxUmidSpatialCoordinates"
        Me.TextBoxUmidSpatialCoordinates.ReadOnly = True
        Me.TextBoxUmidSpatialCoordinates.Size = New System.Drawing.Size(273, 23)
        Me.TextBoxUmidSpatialCoordinates.TabIndex = 61
        '
        'TextBoxUmidTimeDate
        '
        Me.TextBoxUmidTimeDate.BackColor = System.Drawing.Color.White
        Me.TextBoxUmidTimeDate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxUmidTimeDate.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxUmidTimeDate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxUmidTimeDate.Location = New System.Drawing.Point(179, 129)
        Me.TextBoxUmidTimeDate.MaxLength = 0
        Me.TextBoxUmidTimeDate.Name = "TextBoxUmidTimeDate"
        Me.TextBoxUmidTimeDate.ReadOnly = True
        Me.TextBoxUmidTimeDate.Size = New System.Drawing.Size(273, 23)
        Me.TextBoxUmidTimeDate.TabIndex = 59
        '
        'LabelUmidUserCode
        '
        Me.LabelUmidUserCode.AutoSize = True
        Me.LabelUmidUserCode.BackColor = System.Drawing.Color.Transparent
        Me.LabelUmidUserCode.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelUmidUserCode.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUmidUserCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelUmidUserCode.Location = New System.Drawing.Point(112, 208)
        Me.LabelUmidUserCode.Name = "LabelUmidUserCode"
        Me.LabelUmidUserCode.Size = New System.Drawing.Size(61, 15)
        Me.LabelUmidUserCode.TabIndex = 66
        Me.LabelUmidUserCode.Text = "User Code"
        Me.LabelUmidUserCode.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelUmidOrganizationCode
        '
        Me.LabelUmidOrganizationCode.AutoSize = True
        Me.LabelUmidOrganizationCode.BackColor = System.Drawing.Color.Transparent
        Me.LabelUmidOrganizationCode.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelUmidOrganizationCode.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUmidOrganizationCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelUmidOrganizationCode.Location = New System.Drawing.Point(265, 183)
        Me.LabelUmidOrganizationCode.Name = "LabelUmidOrganizationCode"
        Me.LabelUmidOrganizationCode.Size = New System.Drawing.Size(106, 15)
        Me.LabelUmidOrganizationCode.TabIndex = 64
        Me.LabelUmidOrganizationCode.Text = "Organization Code"
        Me.LabelUmidOrganizationCode.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelUmidCountryCode
        '
        Me.LabelUmidCountryCode.AutoSize = True
        Me.LabelUmidCountryCode.BackColor = System.Drawing.Color.Transparent
        Me.LabelUmidCountryCode.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelUmidCountryCode.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUmidCountryCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelUmidCountryCode.Location = New System.Drawing.Point(92, 183)
        Me.LabelUmidCountryCode.Name = "LabelUmidCountryCode"
        Me.LabelUmidCountryCode.Size = New System.Drawing.Size(81, 15)
        Me.LabelUmidCountryCode.TabIndex = 62
        Me.LabelUmidCountryCode.Text = "Country Code"
        Me.LabelUmidCountryCode.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelUmidSpatialCoordinates
        '
        Me.LabelUmidSpatialCoordinates.AutoSize = True
        Me.LabelUmidSpatialCoordinates.BackColor = System.Drawing.Color.Transparent
        Me.LabelUmidSpatialCoordinates.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelUmidSpatialCoordinates.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUmidSpatialCoordinates.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelUmidSpatialCoordinates.Location = New System.Drawing.Point(64, 158)
        Me.LabelUmidSpatialCoordinates.Name = "LabelUmidSpatialCoordinates"
        Me.LabelUmidSpatialCoordinates.Size = New System.Drawing.Size(109, 15)
        Me.LabelUmidSpatialCoordinates.TabIndex = 60
        Me.LabelUmidSpatialCoordinates.Text = "Spatial Coordinates"
        Me.LabelUmidSpatialCoordinates.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelUmidTimeDate
        '
        Me.LabelUmidTimeDate.AutoSize = True
        Me.LabelUmidTimeDate.BackColor = System.Drawing.Color.Transparent
        Me.LabelUmidTimeDate.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelUmidTimeDate.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUmidTimeDate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelUmidTimeDate.Location = New System.Drawing.Point(104, 133)
        Me.LabelUmidTimeDate.Name = "LabelUmidTimeDate"
        Me.LabelUmidTimeDate.Size = New System.Drawing.Size(69, 15)
        Me.LabelUmidTimeDate.TabIndex = 58
        Me.LabelUmidTimeDate.Text = "Time / Date"
        Me.LabelUmidTimeDate.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBoxUmidLength
        '
        Me.TextBoxUmidLength.BackColor = System.Drawing.Color.White
        Me.TextBoxUmidLength.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxUmidLength.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxUmidLength.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxUmidLength.Location = New System.Drawing.Point(179, 79)
        Me.TextBoxUmidLength.MaxLength = 0
        Me.TextBoxUmidLength.Name = "TextBoxUmidLength"
        Me.TextBoxUmidLength.ReadOnly = True
        Me.TextBoxUmidLength.Size = New System.Drawing.Size(33, 23)
        Me.TextBoxUmidLength.TabIndex = 53
        Me.TextBoxUmidLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxUmidInstanceNumber
        '
        Me.TextBoxUmidInstanceNumber.BackColor = System.Drawing.Color.White
        Me.TextBoxUmidInstanceNumber.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxUmidInstanceNumber.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxUmidInstanceNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxUmidInstanceNumber.Location = New System.Drawing.Point(377, 79)
        Me.TextBoxUmidInstanceNumber.MaxLength = 0
        Me.TextBoxUmidInstanceNumber.Name = "TextBoxUmidInstanceNumber"
        Me.TextBoxUmidInstanceNumber.ReadOnly = True
        Me.TextBoxUmidInstanceNumber.Size = New System.Drawing.Size(75, 23)
        Me.TextBoxUmidInstanceNumber.TabIndex = 55
        '
        'TextBoxUmidMaterialNumber
        '
        Me.TextBoxUmidMaterialNumber.BackColor = System.Drawing.Color.White
        Me.TextBoxUmidMaterialNumber.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxUmidMaterialNumber.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxUmidMaterialNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxUmidMaterialNumber.Location = New System.Drawing.Point(179, 104)
        Me.TextBoxUmidMaterialNumber.MaxLength = 0
        Me.TextBoxUmidMaterialNumber.Name = "TextBoxUmidMaterialNumber"
        Me.TextBoxUmidMaterialNumber.ReadOnly = True
        Me.TextBoxUmidMaterialNumber.Size = New System.Drawing.Size(273, 23)
        Me.TextBoxUmidMaterialNumber.TabIndex = 57
        '
        'TextBoxUmidUniversalLabel
        '
        Me.TextBoxUmidUniversalLabel.BackColor = System.Drawing.Color.White
        Me.TextBoxUmidUniversalLabel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxUmidUniversalLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxUmidUniversalLabel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxUmidUniversalLabel.Location = New System.Drawing.Point(179, 54)
        Me.TextBoxUmidUniversalLabel.MaxLength = 0
        Me.TextBoxUmidUniversalLabel.Name = "TextBoxUmidUniversalLabel"
        Me.TextBoxUmidUniversalLabel.ReadOnly = True
        Me.TextBoxUmidUniversalLabel.Size = New System.Drawing.Size(273, 23)
        Me.TextBoxUmidUniversalLabel.TabIndex = 51
        '
        'LabelUmidMaterialNumber
        '
        Me.LabelUmidMaterialNumber.AutoSize = True
        Me.LabelUmidMaterialNumber.BackColor = System.Drawing.Color.Transparent
        Me.LabelUmidMaterialNumber.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelUmidMaterialNumber.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUmidMaterialNumber.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelUmidMaterialNumber.Location = New System.Drawing.Point(76, 108)
        Me.LabelUmidMaterialNumber.Name = "LabelUmidMaterialNumber"
        Me.LabelUmidMaterialNumber.Size = New System.Drawing.Size(97, 15)
        Me.LabelUmidMaterialNumber.TabIndex = 56
        Me.LabelUmidMaterialNumber.Text = "Material Number"
        Me.LabelUmidMaterialNumber.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelUmidInstanceNumber
        '
        Me.LabelUmidInstanceNumber.AutoSize = True
        Me.LabelUmidInstanceNumber.BackColor = System.Drawing.Color.Transparent
        Me.LabelUmidInstanceNumber.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelUmidInstanceNumber.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUmidInstanceNumber.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelUmidInstanceNumber.Location = New System.Drawing.Point(273, 83)
        Me.LabelUmidInstanceNumber.Name = "LabelUmidInstanceNumber"
        Me.LabelUmidInstanceNumber.Size = New System.Drawing.Size(98, 15)
        Me.LabelUmidInstanceNumber.TabIndex = 54
        Me.LabelUmidInstanceNumber.Text = "Instance Number"
        Me.LabelUmidInstanceNumber.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelUmidLength
        '
        Me.LabelUmidLength.AutoSize = True
        Me.LabelUmidLength.BackColor = System.Drawing.Color.Transparent
        Me.LabelUmidLength.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelUmidLength.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUmidLength.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelUmidLength.Location = New System.Drawing.Point(129, 83)
        Me.LabelUmidLength.Name = "LabelUmidLength"
        Me.LabelUmidLength.Size = New System.Drawing.Size(44, 15)
        Me.LabelUmidLength.TabIndex = 52
        Me.LabelUmidLength.Text = "Length"
        Me.LabelUmidLength.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelUmidUniversalLabel
        '
        Me.LabelUmidUniversalLabel.AutoSize = True
        Me.LabelUmidUniversalLabel.BackColor = System.Drawing.Color.Transparent
        Me.LabelUmidUniversalLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelUmidUniversalLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUmidUniversalLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelUmidUniversalLabel.Location = New System.Drawing.Point(87, 58)
        Me.LabelUmidUniversalLabel.Name = "LabelUmidUniversalLabel"
        Me.LabelUmidUniversalLabel.Size = New System.Drawing.Size(86, 15)
        Me.LabelUmidUniversalLabel.TabIndex = 50
        Me.LabelUmidUniversalLabel.Text = "Universal Label"
        Me.LabelUmidUniversalLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelUmid
        '
        Me.LabelUmid.Location = New System.Drawing.Point(24, 20)
        Me.LabelUmid.Name = "LabelUmid"
        Me.LabelUmid.Size = New System.Drawing.Size(428, 15)
        Me.LabelUmid.TabIndex = 36
        Me.LabelUmid.Text = "SMPTE Unique Material Identifier"
        '
        'ButtonClose
        '
        Me.ButtonClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonClose.Location = New System.Drawing.Point(411, 599)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(75, 23)
        Me.ButtonClose.TabIndex = 2
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'LabelFileName
        '
        Me.LabelFileName.BackColor = System.Drawing.Color.Transparent
        Me.LabelFileName.Location = New System.Drawing.Point(12, 603)
        Me.LabelFileName.Name = "LabelFileName"
        Me.LabelFileName.Size = New System.Drawing.Size(382, 15)
        Me.LabelFileName.TabIndex = 3
        '
        'ComboBoxFieldNames
        '
        Me.ComboBoxFieldNames.FormattingEnabled = True
        Me.ComboBoxFieldNames.Items.AddRange(New Object() {"Standard", "Radio Industry"})
        Me.ComboBoxFieldNames.Location = New System.Drawing.Point(359, 12)
        Me.ComboBoxFieldNames.Name = "ComboBoxFieldNames"
        Me.ComboBoxFieldNames.Size = New System.Drawing.Size(121, 23)
        Me.ComboBoxFieldNames.TabIndex = 4
        Me.ComboBoxFieldNames.Text = "Standard"
        '
        'LabelFieldNames
        '
        Me.LabelFieldNames.AutoSize = True
        Me.LabelFieldNames.Location = New System.Drawing.Point(281, 15)
        Me.LabelFieldNames.Name = "LabelFieldNames"
        Me.LabelFieldNames.Size = New System.Drawing.Size(72, 15)
        Me.LabelFieldNames.TabIndex = 5
        Me.LabelFieldNames.Text = "Field Names"
        '
        'LabelNoteFieldNames
        '
        Me.LabelNoteFieldNames.AutoSize = True
        Me.LabelNoteFieldNames.ForeColor = System.Drawing.Color.OrangeRed
        Me.LabelNoteFieldNames.Location = New System.Drawing.Point(12, 15)
        Me.LabelNoteFieldNames.Name = "LabelNoteFieldNames"
        Me.LabelNoteFieldNames.Size = New System.Drawing.Size(234, 15)
        Me.LabelNoteFieldNames.TabIndex = 8
        Me.LabelNoteFieldNames.Text = "Radio Industry Fields Are Not Standardized."
        Me.LabelNoteFieldNames.Visible = False
        '
        'ChunkInfoDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.ButtonClose
        Me.ClientSize = New System.Drawing.Size(492, 631)
        Me.Controls.Add(Me.LabelNoteFieldNames)
        Me.Controls.Add(Me.LabelFieldNames)
        Me.Controls.Add(Me.ComboBoxFieldNames)
        Me.Controls.Add(Me.LabelFileName)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.TabControlChunk)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "ChunkInfoDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Wave File Information"
        Me.TabControlChunk.ResumeLayout(False)
        Me.TabPageList.ResumeLayout(False)
        Me.TabPageList.PerformLayout()
        Me.TabPageCart.ResumeLayout(False)
        Me.TabPageCart.PerformLayout()
        Me.TabPageBext.ResumeLayout(False)
        Me.TabPageBext.PerformLayout()
        Me.TabPageUmid.ResumeLayout(False)
        Me.TabPageUmid.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
