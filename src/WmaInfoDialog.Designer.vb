<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WmaInfoDialog
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControlWmaMetadata = New System.Windows.Forms.TabControl
        Me.TabPageWma = New System.Windows.Forms.TabPage
        Me.TextBoxWmaEncodingTime = New System.Windows.Forms.TextBox
        Me.LabelWmaEncodingTime = New System.Windows.Forms.Label
        Me.TextBoxWmaAlbumArtist = New System.Windows.Forms.TextBox
        Me.LabelWmaAlbumArtist = New System.Windows.Forms.Label
        Me.TextBoxWmaAlbum = New System.Windows.Forms.TextBox
        Me.LabelWmaAlbum = New System.Windows.Forms.Label
        Me.TextBoxWmaToolName = New System.Windows.Forms.TextBox
        Me.LabelWmaToolName = New System.Windows.Forms.Label
        Me.TextBoxWmaEncodedBy = New System.Windows.Forms.TextBox
        Me.TextBoxWmaProducer = New System.Windows.Forms.TextBox
        Me.TextBoxWmaEncodingSettings = New System.Windows.Forms.TextBox
        Me.LabelWmaEncodedBy = New System.Windows.Forms.Label
        Me.LabelWmaProducer = New System.Windows.Forms.Label
        Me.LabelWmaEncodingSettings = New System.Windows.Forms.Label
        Me.TextBoxWmaProvider = New System.Windows.Forms.TextBox
        Me.TextBoxWmaLyrics = New System.Windows.Forms.TextBox
        Me.TextBoxWmaIsrc = New System.Windows.Forms.TextBox
        Me.LabelWmaProvider = New System.Windows.Forms.Label
        Me.LabelWmaLyrics = New System.Windows.Forms.Label
        Me.LabelWmaIsrc = New System.Windows.Forms.Label
        Me.TextBoxWmaCopyright = New System.Windows.Forms.TextBox
        Me.TextBoxWmaComments = New System.Windows.Forms.TextBox
        Me.LabelWmaCopyright = New System.Windows.Forms.Label
        Me.LabelWmaComment = New System.Windows.Forms.Label
        Me.TextBoxWmaGenre = New System.Windows.Forms.TextBox
        Me.TextBoxWmaTrack = New System.Windows.Forms.TextBox
        Me.LabelWmaTrack = New System.Windows.Forms.Label
        Me.TextBoxWmaYear = New System.Windows.Forms.TextBox
        Me.TextBoxWmaAuthorUrl = New System.Windows.Forms.TextBox
        Me.TextBoxWmaArtist = New System.Windows.Forms.TextBox
        Me.TextBoxWmaTitle = New System.Windows.Forms.TextBox
        Me.LabelWmaGenre = New System.Windows.Forms.Label
        Me.LabelWmaYear = New System.Windows.Forms.Label
        Me.LabelWmaAuthorUrl = New System.Windows.Forms.Label
        Me.LabelWmaArtist = New System.Windows.Forms.Label
        Me.LabelWmaTitle = New System.Windows.Forms.Label
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.LabelFileName = New System.Windows.Forms.Label
        Me.ComboBoxFieldNames = New System.Windows.Forms.ComboBox
        Me.LabelFieldNames = New System.Windows.Forms.Label
        Me.LabelNoteFieldNames = New System.Windows.Forms.Label
        Me.TabControlWmaMetadata.SuspendLayout()
        Me.TabPageWma.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControlWmaMetadata
        '
        Me.TabControlWmaMetadata.Controls.Add(Me.TabPageWma)
        Me.TabControlWmaMetadata.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControlWmaMetadata.ItemSize = New System.Drawing.Size(42, 18)
        Me.TabControlWmaMetadata.Location = New System.Drawing.Point(7, 43)
        Me.TabControlWmaMetadata.Name = "TabControlWmaMetadata"
        Me.TabControlWmaMetadata.SelectedIndex = 0
        Me.TabControlWmaMetadata.Size = New System.Drawing.Size(479, 550)
        Me.TabControlWmaMetadata.TabIndex = 1
        Me.TabControlWmaMetadata.Tag = "fmt "
        '
        'TabPageWma
        '
        Me.TabPageWma.Controls.Add(Me.TextBoxWmaEncodingTime)
        Me.TabPageWma.Controls.Add(Me.LabelWmaEncodingTime)
        Me.TabPageWma.Controls.Add(Me.TextBoxWmaAlbumArtist)
        Me.TabPageWma.Controls.Add(Me.LabelWmaAlbumArtist)
        Me.TabPageWma.Controls.Add(Me.TextBoxWmaAlbum)
        Me.TabPageWma.Controls.Add(Me.LabelWmaAlbum)
        Me.TabPageWma.Controls.Add(Me.TextBoxWmaToolName)
        Me.TabPageWma.Controls.Add(Me.LabelWmaToolName)
        Me.TabPageWma.Controls.Add(Me.TextBoxWmaEncodedBy)
        Me.TabPageWma.Controls.Add(Me.TextBoxWmaProducer)
        Me.TabPageWma.Controls.Add(Me.TextBoxWmaEncodingSettings)
        Me.TabPageWma.Controls.Add(Me.LabelWmaEncodedBy)
        Me.TabPageWma.Controls.Add(Me.LabelWmaProducer)
        Me.TabPageWma.Controls.Add(Me.LabelWmaEncodingSettings)
        Me.TabPageWma.Controls.Add(Me.TextBoxWmaProvider)
        Me.TabPageWma.Controls.Add(Me.TextBoxWmaLyrics)
        Me.TabPageWma.Controls.Add(Me.TextBoxWmaIsrc)
        Me.TabPageWma.Controls.Add(Me.LabelWmaProvider)
        Me.TabPageWma.Controls.Add(Me.LabelWmaLyrics)
        Me.TabPageWma.Controls.Add(Me.LabelWmaIsrc)
        Me.TabPageWma.Controls.Add(Me.TextBoxWmaCopyright)
        Me.TabPageWma.Controls.Add(Me.TextBoxWmaComments)
        Me.TabPageWma.Controls.Add(Me.LabelWmaCopyright)
        Me.TabPageWma.Controls.Add(Me.LabelWmaComment)
        Me.TabPageWma.Controls.Add(Me.TextBoxWmaGenre)
        Me.TabPageWma.Controls.Add(Me.TextBoxWmaTrack)
        Me.TabPageWma.Controls.Add(Me.LabelWmaTrack)
        Me.TabPageWma.Controls.Add(Me.TextBoxWmaYear)
        Me.TabPageWma.Controls.Add(Me.TextBoxWmaAuthorUrl)
        Me.TabPageWma.Controls.Add(Me.TextBoxWmaArtist)
        Me.TabPageWma.Controls.Add(Me.TextBoxWmaTitle)
        Me.TabPageWma.Controls.Add(Me.LabelWmaGenre)
        Me.TabPageWma.Controls.Add(Me.LabelWmaYear)
        Me.TabPageWma.Controls.Add(Me.LabelWmaAuthorUrl)
        Me.TabPageWma.Controls.Add(Me.LabelWmaArtist)
        Me.TabPageWma.Controls.Add(Me.LabelWmaTitle)
        Me.TabPageWma.Location = New System.Drawing.Point(4, 22)
        Me.TabPageWma.Name = "TabPageWma"
        Me.TabPageWma.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageWma.Size = New System.Drawing.Size(471, 524)
        Me.TabPageWma.TabIndex = 12
        Me.TabPageWma.Text = "Windows Media Metadata"
        Me.TabPageWma.UseVisualStyleBackColor = True
        '
        'TextBoxWmaEncodingTime
        '
        Me.TextBoxWmaEncodingTime.BackColor = System.Drawing.Color.White
        Me.TextBoxWmaEncodingTime.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWmaEncodingTime.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWmaEncodingTime.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWmaEncodingTime.Location = New System.Drawing.Point(131, 168)
        Me.TextBoxWmaEncodingTime.MaxLength = 0
        Me.TextBoxWmaEncodingTime.Name = "TextBoxWmaEncodingTime"
        Me.TextBoxWmaEncodingTime.ReadOnly = True
        Me.TextBoxWmaEncodingTime.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxWmaEncodingTime.TabIndex = 179
        '
        'LabelWmaEncodingTime
        '
        Me.LabelWmaEncodingTime.BackColor = System.Drawing.Color.Transparent
        Me.LabelWmaEncodingTime.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWmaEncodingTime.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWmaEncodingTime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWmaEncodingTime.Location = New System.Drawing.Point(6, 172)
        Me.LabelWmaEncodingTime.Name = "LabelWmaEncodingTime"
        Me.LabelWmaEncodingTime.Size = New System.Drawing.Size(121, 15)
        Me.LabelWmaEncodingTime.TabIndex = 178
        Me.LabelWmaEncodingTime.Text = "Encoding Time"
        Me.LabelWmaEncodingTime.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBoxWmaAlbumArtist
        '
        Me.TextBoxWmaAlbumArtist.BackColor = System.Drawing.Color.White
        Me.TextBoxWmaAlbumArtist.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWmaAlbumArtist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWmaAlbumArtist.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWmaAlbumArtist.Location = New System.Drawing.Point(131, 118)
        Me.TextBoxWmaAlbumArtist.MaxLength = 0
        Me.TextBoxWmaAlbumArtist.Name = "TextBoxWmaAlbumArtist"
        Me.TextBoxWmaAlbumArtist.ReadOnly = True
        Me.TextBoxWmaAlbumArtist.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxWmaAlbumArtist.TabIndex = 177
        '
        'LabelWmaAlbumArtist
        '
        Me.LabelWmaAlbumArtist.BackColor = System.Drawing.Color.Transparent
        Me.LabelWmaAlbumArtist.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWmaAlbumArtist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWmaAlbumArtist.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWmaAlbumArtist.Location = New System.Drawing.Point(6, 122)
        Me.LabelWmaAlbumArtist.Name = "LabelWmaAlbumArtist"
        Me.LabelWmaAlbumArtist.Size = New System.Drawing.Size(121, 15)
        Me.LabelWmaAlbumArtist.TabIndex = 176
        Me.LabelWmaAlbumArtist.Text = "Album Artist"
        Me.LabelWmaAlbumArtist.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBoxWmaAlbum
        '
        Me.TextBoxWmaAlbum.BackColor = System.Drawing.Color.White
        Me.TextBoxWmaAlbum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWmaAlbum.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWmaAlbum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWmaAlbum.Location = New System.Drawing.Point(131, 68)
        Me.TextBoxWmaAlbum.MaxLength = 0
        Me.TextBoxWmaAlbum.Name = "TextBoxWmaAlbum"
        Me.TextBoxWmaAlbum.ReadOnly = True
        Me.TextBoxWmaAlbum.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxWmaAlbum.TabIndex = 175
        '
        'LabelWmaAlbum
        '
        Me.LabelWmaAlbum.BackColor = System.Drawing.Color.Transparent
        Me.LabelWmaAlbum.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWmaAlbum.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWmaAlbum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWmaAlbum.Location = New System.Drawing.Point(6, 72)
        Me.LabelWmaAlbum.Name = "LabelWmaAlbum"
        Me.LabelWmaAlbum.Size = New System.Drawing.Size(121, 15)
        Me.LabelWmaAlbum.TabIndex = 174
        Me.LabelWmaAlbum.Text = "Album"
        Me.LabelWmaAlbum.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBoxWmaToolName
        '
        Me.TextBoxWmaToolName.BackColor = System.Drawing.Color.White
        Me.TextBoxWmaToolName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWmaToolName.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWmaToolName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWmaToolName.Location = New System.Drawing.Point(131, 293)
        Me.TextBoxWmaToolName.MaxLength = 0
        Me.TextBoxWmaToolName.Name = "TextBoxWmaToolName"
        Me.TextBoxWmaToolName.ReadOnly = True
        Me.TextBoxWmaToolName.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxWmaToolName.TabIndex = 173
        '
        'LabelWmaToolName
        '
        Me.LabelWmaToolName.BackColor = System.Drawing.Color.Transparent
        Me.LabelWmaToolName.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWmaToolName.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWmaToolName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWmaToolName.Location = New System.Drawing.Point(6, 297)
        Me.LabelWmaToolName.Name = "LabelWmaToolName"
        Me.LabelWmaToolName.Size = New System.Drawing.Size(121, 15)
        Me.LabelWmaToolName.TabIndex = 172
        Me.LabelWmaToolName.Text = "Tool Name"
        Me.LabelWmaToolName.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBoxWmaEncodedBy
        '
        Me.TextBoxWmaEncodedBy.BackColor = System.Drawing.Color.White
        Me.TextBoxWmaEncodedBy.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWmaEncodedBy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWmaEncodedBy.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWmaEncodedBy.Location = New System.Drawing.Point(131, 218)
        Me.TextBoxWmaEncodedBy.MaxLength = 0
        Me.TextBoxWmaEncodedBy.Name = "TextBoxWmaEncodedBy"
        Me.TextBoxWmaEncodedBy.ReadOnly = True
        Me.TextBoxWmaEncodedBy.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxWmaEncodedBy.TabIndex = 171
        '
        'TextBoxWmaProducer
        '
        Me.TextBoxWmaProducer.BackColor = System.Drawing.Color.White
        Me.TextBoxWmaProducer.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWmaProducer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWmaProducer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWmaProducer.Location = New System.Drawing.Point(131, 193)
        Me.TextBoxWmaProducer.MaxLength = 0
        Me.TextBoxWmaProducer.Name = "TextBoxWmaProducer"
        Me.TextBoxWmaProducer.ReadOnly = True
        Me.TextBoxWmaProducer.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxWmaProducer.TabIndex = 169
        '
        'TextBoxWmaEncodingSettings
        '
        Me.TextBoxWmaEncodingSettings.BackColor = System.Drawing.Color.White
        Me.TextBoxWmaEncodingSettings.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWmaEncodingSettings.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWmaEncodingSettings.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWmaEncodingSettings.Location = New System.Drawing.Point(131, 143)
        Me.TextBoxWmaEncodingSettings.MaxLength = 0
        Me.TextBoxWmaEncodingSettings.Name = "TextBoxWmaEncodingSettings"
        Me.TextBoxWmaEncodingSettings.ReadOnly = True
        Me.TextBoxWmaEncodingSettings.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxWmaEncodingSettings.TabIndex = 167
        '
        'LabelWmaEncodedBy
        '
        Me.LabelWmaEncodedBy.BackColor = System.Drawing.Color.Transparent
        Me.LabelWmaEncodedBy.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWmaEncodedBy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWmaEncodedBy.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWmaEncodedBy.Location = New System.Drawing.Point(6, 222)
        Me.LabelWmaEncodedBy.Name = "LabelWmaEncodedBy"
        Me.LabelWmaEncodedBy.Size = New System.Drawing.Size(121, 15)
        Me.LabelWmaEncodedBy.TabIndex = 170
        Me.LabelWmaEncodedBy.Text = "Encoded By"
        Me.LabelWmaEncodedBy.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelWmaProducer
        '
        Me.LabelWmaProducer.BackColor = System.Drawing.Color.Transparent
        Me.LabelWmaProducer.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWmaProducer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWmaProducer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWmaProducer.Location = New System.Drawing.Point(6, 197)
        Me.LabelWmaProducer.Name = "LabelWmaProducer"
        Me.LabelWmaProducer.Size = New System.Drawing.Size(121, 15)
        Me.LabelWmaProducer.TabIndex = 168
        Me.LabelWmaProducer.Text = "Producer"
        Me.LabelWmaProducer.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelWmaEncodingSettings
        '
        Me.LabelWmaEncodingSettings.BackColor = System.Drawing.Color.Transparent
        Me.LabelWmaEncodingSettings.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWmaEncodingSettings.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWmaEncodingSettings.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWmaEncodingSettings.Location = New System.Drawing.Point(6, 147)
        Me.LabelWmaEncodingSettings.Name = "LabelWmaEncodingSettings"
        Me.LabelWmaEncodingSettings.Size = New System.Drawing.Size(121, 15)
        Me.LabelWmaEncodingSettings.TabIndex = 166
        Me.LabelWmaEncodingSettings.Text = "Encoding Settings"
        Me.LabelWmaEncodingSettings.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBoxWmaProvider
        '
        Me.TextBoxWmaProvider.BackColor = System.Drawing.Color.White
        Me.TextBoxWmaProvider.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWmaProvider.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWmaProvider.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWmaProvider.Location = New System.Drawing.Point(131, 243)
        Me.TextBoxWmaProvider.MaxLength = 0
        Me.TextBoxWmaProvider.Name = "TextBoxWmaProvider"
        Me.TextBoxWmaProvider.ReadOnly = True
        Me.TextBoxWmaProvider.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxWmaProvider.TabIndex = 165
        '
        'TextBoxWmaLyrics
        '
        Me.TextBoxWmaLyrics.BackColor = System.Drawing.Color.White
        Me.TextBoxWmaLyrics.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWmaLyrics.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWmaLyrics.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWmaLyrics.Location = New System.Drawing.Point(131, 418)
        Me.TextBoxWmaLyrics.MaxLength = 0
        Me.TextBoxWmaLyrics.Multiline = True
        Me.TextBoxWmaLyrics.Name = "TextBoxWmaLyrics"
        Me.TextBoxWmaLyrics.ReadOnly = True
        Me.TextBoxWmaLyrics.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxWmaLyrics.Size = New System.Drawing.Size(325, 44)
        Me.TextBoxWmaLyrics.TabIndex = 163
        '
        'TextBoxWmaIsrc
        '
        Me.TextBoxWmaIsrc.BackColor = System.Drawing.Color.White
        Me.TextBoxWmaIsrc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWmaIsrc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWmaIsrc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWmaIsrc.Location = New System.Drawing.Point(131, 393)
        Me.TextBoxWmaIsrc.MaxLength = 0
        Me.TextBoxWmaIsrc.Name = "TextBoxWmaIsrc"
        Me.TextBoxWmaIsrc.ReadOnly = True
        Me.TextBoxWmaIsrc.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxWmaIsrc.TabIndex = 161
        '
        'LabelWmaProvider
        '
        Me.LabelWmaProvider.BackColor = System.Drawing.Color.Transparent
        Me.LabelWmaProvider.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWmaProvider.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWmaProvider.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWmaProvider.Location = New System.Drawing.Point(6, 247)
        Me.LabelWmaProvider.Name = "LabelWmaProvider"
        Me.LabelWmaProvider.Size = New System.Drawing.Size(121, 15)
        Me.LabelWmaProvider.TabIndex = 164
        Me.LabelWmaProvider.Text = "Provider"
        Me.LabelWmaProvider.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelWmaLyrics
        '
        Me.LabelWmaLyrics.BackColor = System.Drawing.Color.Transparent
        Me.LabelWmaLyrics.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWmaLyrics.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWmaLyrics.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWmaLyrics.Location = New System.Drawing.Point(6, 422)
        Me.LabelWmaLyrics.Name = "LabelWmaLyrics"
        Me.LabelWmaLyrics.Size = New System.Drawing.Size(121, 15)
        Me.LabelWmaLyrics.TabIndex = 162
        Me.LabelWmaLyrics.Text = "Lyrics"
        Me.LabelWmaLyrics.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelWmaIsrc
        '
        Me.LabelWmaIsrc.BackColor = System.Drawing.Color.Transparent
        Me.LabelWmaIsrc.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWmaIsrc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWmaIsrc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWmaIsrc.Location = New System.Drawing.Point(6, 397)
        Me.LabelWmaIsrc.Name = "LabelWmaIsrc"
        Me.LabelWmaIsrc.Size = New System.Drawing.Size(121, 15)
        Me.LabelWmaIsrc.TabIndex = 160
        Me.LabelWmaIsrc.Text = "ISRC Code"
        Me.LabelWmaIsrc.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBoxWmaCopyright
        '
        Me.TextBoxWmaCopyright.BackColor = System.Drawing.Color.White
        Me.TextBoxWmaCopyright.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWmaCopyright.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWmaCopyright.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWmaCopyright.Location = New System.Drawing.Point(131, 268)
        Me.TextBoxWmaCopyright.MaxLength = 0
        Me.TextBoxWmaCopyright.Name = "TextBoxWmaCopyright"
        Me.TextBoxWmaCopyright.ReadOnly = True
        Me.TextBoxWmaCopyright.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxWmaCopyright.TabIndex = 157
        '
        'TextBoxWmaComments
        '
        Me.TextBoxWmaComments.BackColor = System.Drawing.Color.White
        Me.TextBoxWmaComments.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWmaComments.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWmaComments.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWmaComments.Location = New System.Drawing.Point(131, 464)
        Me.TextBoxWmaComments.MaxLength = 0
        Me.TextBoxWmaComments.Multiline = True
        Me.TextBoxWmaComments.Name = "TextBoxWmaComments"
        Me.TextBoxWmaComments.ReadOnly = True
        Me.TextBoxWmaComments.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxWmaComments.Size = New System.Drawing.Size(325, 44)
        Me.TextBoxWmaComments.TabIndex = 155
        '
        'LabelWmaCopyright
        '
        Me.LabelWmaCopyright.BackColor = System.Drawing.Color.Transparent
        Me.LabelWmaCopyright.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWmaCopyright.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWmaCopyright.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWmaCopyright.Location = New System.Drawing.Point(6, 272)
        Me.LabelWmaCopyright.Name = "LabelWmaCopyright"
        Me.LabelWmaCopyright.Size = New System.Drawing.Size(121, 15)
        Me.LabelWmaCopyright.TabIndex = 156
        Me.LabelWmaCopyright.Text = "Copyright"
        Me.LabelWmaCopyright.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelWmaComment
        '
        Me.LabelWmaComment.BackColor = System.Drawing.Color.Transparent
        Me.LabelWmaComment.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWmaComment.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWmaComment.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWmaComment.Location = New System.Drawing.Point(6, 468)
        Me.LabelWmaComment.Name = "LabelWmaComment"
        Me.LabelWmaComment.Size = New System.Drawing.Size(121, 15)
        Me.LabelWmaComment.TabIndex = 154
        Me.LabelWmaComment.Text = "Comments"
        Me.LabelWmaComment.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBoxWmaGenre
        '
        Me.TextBoxWmaGenre.BackColor = System.Drawing.Color.White
        Me.TextBoxWmaGenre.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWmaGenre.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWmaGenre.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWmaGenre.Location = New System.Drawing.Point(131, 93)
        Me.TextBoxWmaGenre.MaxLength = 0
        Me.TextBoxWmaGenre.Name = "TextBoxWmaGenre"
        Me.TextBoxWmaGenre.ReadOnly = True
        Me.TextBoxWmaGenre.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxWmaGenre.TabIndex = 153
        '
        'TextBoxWmaTrack
        '
        Me.TextBoxWmaTrack.BackColor = System.Drawing.Color.White
        Me.TextBoxWmaTrack.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWmaTrack.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWmaTrack.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWmaTrack.Location = New System.Drawing.Point(131, 368)
        Me.TextBoxWmaTrack.MaxLength = 0
        Me.TextBoxWmaTrack.Name = "TextBoxWmaTrack"
        Me.TextBoxWmaTrack.ReadOnly = True
        Me.TextBoxWmaTrack.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxWmaTrack.TabIndex = 152
        '
        'LabelWmaTrack
        '
        Me.LabelWmaTrack.AutoSize = True
        Me.LabelWmaTrack.BackColor = System.Drawing.Color.Transparent
        Me.LabelWmaTrack.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWmaTrack.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWmaTrack.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWmaTrack.Location = New System.Drawing.Point(79, 372)
        Me.LabelWmaTrack.Name = "LabelWmaTrack"
        Me.LabelWmaTrack.Size = New System.Drawing.Size(46, 15)
        Me.LabelWmaTrack.TabIndex = 151
        Me.LabelWmaTrack.Text = "Track #"
        Me.LabelWmaTrack.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBoxWmaYear
        '
        Me.TextBoxWmaYear.BackColor = System.Drawing.Color.White
        Me.TextBoxWmaYear.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWmaYear.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWmaYear.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWmaYear.Location = New System.Drawing.Point(131, 318)
        Me.TextBoxWmaYear.MaxLength = 0
        Me.TextBoxWmaYear.Name = "TextBoxWmaYear"
        Me.TextBoxWmaYear.ReadOnly = True
        Me.TextBoxWmaYear.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxWmaYear.TabIndex = 149
        '
        'TextBoxWmaAuthorUrl
        '
        Me.TextBoxWmaAuthorUrl.BackColor = System.Drawing.Color.White
        Me.TextBoxWmaAuthorUrl.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWmaAuthorUrl.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWmaAuthorUrl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWmaAuthorUrl.Location = New System.Drawing.Point(131, 343)
        Me.TextBoxWmaAuthorUrl.MaxLength = 0
        Me.TextBoxWmaAuthorUrl.Name = "TextBoxWmaAuthorUrl"
        Me.TextBoxWmaAuthorUrl.ReadOnly = True
        Me.TextBoxWmaAuthorUrl.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxWmaAuthorUrl.TabIndex = 147
        '
        'TextBoxWmaArtist
        '
        Me.TextBoxWmaArtist.BackColor = System.Drawing.Color.White
        Me.TextBoxWmaArtist.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWmaArtist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWmaArtist.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWmaArtist.Location = New System.Drawing.Point(131, 43)
        Me.TextBoxWmaArtist.MaxLength = 0
        Me.TextBoxWmaArtist.Name = "TextBoxWmaArtist"
        Me.TextBoxWmaArtist.ReadOnly = True
        Me.TextBoxWmaArtist.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxWmaArtist.TabIndex = 145
        '
        'TextBoxWmaTitle
        '
        Me.TextBoxWmaTitle.BackColor = System.Drawing.Color.White
        Me.TextBoxWmaTitle.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWmaTitle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWmaTitle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWmaTitle.Location = New System.Drawing.Point(131, 18)
        Me.TextBoxWmaTitle.MaxLength = 0
        Me.TextBoxWmaTitle.Name = "TextBoxWmaTitle"
        Me.TextBoxWmaTitle.ReadOnly = True
        Me.TextBoxWmaTitle.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxWmaTitle.TabIndex = 143
        '
        'LabelWmaGenre
        '
        Me.LabelWmaGenre.BackColor = System.Drawing.Color.Transparent
        Me.LabelWmaGenre.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWmaGenre.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWmaGenre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWmaGenre.Location = New System.Drawing.Point(6, 97)
        Me.LabelWmaGenre.Name = "LabelWmaGenre"
        Me.LabelWmaGenre.Size = New System.Drawing.Size(121, 15)
        Me.LabelWmaGenre.TabIndex = 150
        Me.LabelWmaGenre.Text = "Genre"
        Me.LabelWmaGenre.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelWmaYear
        '
        Me.LabelWmaYear.BackColor = System.Drawing.Color.Transparent
        Me.LabelWmaYear.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWmaYear.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWmaYear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWmaYear.Location = New System.Drawing.Point(6, 322)
        Me.LabelWmaYear.Name = "LabelWmaYear"
        Me.LabelWmaYear.Size = New System.Drawing.Size(121, 15)
        Me.LabelWmaYear.TabIndex = 148
        Me.LabelWmaYear.Text = "Year"
        Me.LabelWmaYear.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelWmaAuthorUrl
        '
        Me.LabelWmaAuthorUrl.BackColor = System.Drawing.Color.Transparent
        Me.LabelWmaAuthorUrl.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWmaAuthorUrl.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWmaAuthorUrl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWmaAuthorUrl.Location = New System.Drawing.Point(6, 347)
        Me.LabelWmaAuthorUrl.Name = "LabelWmaAuthorUrl"
        Me.LabelWmaAuthorUrl.Size = New System.Drawing.Size(121, 15)
        Me.LabelWmaAuthorUrl.TabIndex = 146
        Me.LabelWmaAuthorUrl.Text = "Author URL"
        Me.LabelWmaAuthorUrl.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelWmaArtist
        '
        Me.LabelWmaArtist.BackColor = System.Drawing.Color.Transparent
        Me.LabelWmaArtist.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWmaArtist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWmaArtist.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWmaArtist.Location = New System.Drawing.Point(6, 47)
        Me.LabelWmaArtist.Name = "LabelWmaArtist"
        Me.LabelWmaArtist.Size = New System.Drawing.Size(121, 15)
        Me.LabelWmaArtist.TabIndex = 144
        Me.LabelWmaArtist.Text = "Artist"
        Me.LabelWmaArtist.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelWmaTitle
        '
        Me.LabelWmaTitle.BackColor = System.Drawing.Color.Transparent
        Me.LabelWmaTitle.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWmaTitle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWmaTitle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWmaTitle.Location = New System.Drawing.Point(6, 22)
        Me.LabelWmaTitle.Name = "LabelWmaTitle"
        Me.LabelWmaTitle.Size = New System.Drawing.Size(121, 15)
        Me.LabelWmaTitle.TabIndex = 142
        Me.LabelWmaTitle.Text = "Title"
        Me.LabelWmaTitle.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.LabelNoteFieldNames.TabIndex = 7
        Me.LabelNoteFieldNames.Text = "Radio Industry Fields Are Not Standardized."
        Me.LabelNoteFieldNames.Visible = False
        '
        'WmaInfoDialog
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
        Me.Controls.Add(Me.TabControlWmaMetadata)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "WmaInfoDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Windows Media File Information"
        Me.TabControlWmaMetadata.ResumeLayout(False)
        Me.TabPageWma.ResumeLayout(False)
        Me.TabPageWma.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents TabControlWmaMetadata As System.Windows.Forms.TabControl
    Friend WithEvents TabPageWma As System.Windows.Forms.TabPage
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents LabelFileName As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFieldNames As System.Windows.Forms.ComboBox
    Friend WithEvents LabelFieldNames As System.Windows.Forms.Label
    Private WithEvents TextBoxWmaToolName As System.Windows.Forms.TextBox
    Private WithEvents LabelWmaToolName As System.Windows.Forms.Label
    Private WithEvents TextBoxWmaEncodedBy As System.Windows.Forms.TextBox
    Private WithEvents TextBoxWmaProducer As System.Windows.Forms.TextBox
    Private WithEvents TextBoxWmaEncodingSettings As System.Windows.Forms.TextBox
    Private WithEvents LabelWmaEncodedBy As System.Windows.Forms.Label
    Private WithEvents LabelWmaProducer As System.Windows.Forms.Label
    Private WithEvents LabelWmaEncodingSettings As System.Windows.Forms.Label
    Private WithEvents TextBoxWmaProvider As System.Windows.Forms.TextBox
    Private WithEvents TextBoxWmaLyrics As System.Windows.Forms.TextBox
    Private WithEvents TextBoxWmaIsrc As System.Windows.Forms.TextBox
    Private WithEvents LabelWmaProvider As System.Windows.Forms.Label
    Private WithEvents LabelWmaLyrics As System.Windows.Forms.Label
    Private WithEvents LabelWmaIsrc As System.Windows.Forms.Label
    Private WithEvents TextBoxWmaCopyright As System.Windows.Forms.TextBox
    Private WithEvents TextBoxWmaComments As System.Windows.Forms.TextBox
    Private WithEvents LabelWmaCopyright As System.Windows.Forms.Label
    Private WithEvents LabelWmaComment As System.Windows.Forms.Label
    Private WithEvents TextBoxWmaGenre As System.Windows.Forms.TextBox
    Private WithEvents TextBoxWmaTrack As System.Windows.Forms.TextBox
    Private WithEvents LabelWmaTrack As System.Windows.Forms.Label
    Private WithEvents TextBoxWmaYear As System.Windows.Forms.TextBox
    Private WithEvents TextBoxWmaAuthorUrl As System.Windows.Forms.TextBox
    Private WithEvents TextBoxWmaArtist As System.Windows.Forms.TextBox
    Private WithEvents TextBoxWmaTitle As System.Windows.Forms.TextBox
    Private WithEvents LabelWmaGenre As System.Windows.Forms.Label
    Private WithEvents LabelWmaYear As System.Windows.Forms.Label
    Private WithEvents LabelWmaAuthorUrl As System.Windows.Forms.Label
    Private WithEvents LabelWmaArtist As System.Windows.Forms.Label
    Private WithEvents LabelWmaTitle As System.Windows.Forms.Label
    Private WithEvents TextBoxWmaAlbum As System.Windows.Forms.TextBox
    Private WithEvents LabelWmaAlbum As System.Windows.Forms.Label
    Private WithEvents TextBoxWmaAlbumArtist As System.Windows.Forms.TextBox
    Private WithEvents LabelWmaAlbumArtist As System.Windows.Forms.Label
    Private WithEvents TextBoxWmaEncodingTime As System.Windows.Forms.TextBox
    Private WithEvents LabelWmaEncodingTime As System.Windows.Forms.Label
    Friend WithEvents LabelNoteFieldNames As System.Windows.Forms.Label
End Class
