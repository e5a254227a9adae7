<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mp3InfoDialog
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
        Me.TabControlMp3Metadata = New System.Windows.Forms.TabControl()
        Me.TabPageMp3 = New System.Windows.Forms.TabPage()
        Me.TextBoxMp3Length = New System.Windows.Forms.TextBox()
        Me.LabelMp3Length = New System.Windows.Forms.Label()
        Me.TextBoxMp3AlbumArtist = New System.Windows.Forms.TextBox()
        Me.LabelMp3AlbumArtist = New System.Windows.Forms.Label()
        Me.TextBoxMp3Album = New System.Windows.Forms.TextBox()
        Me.LabelMp3Album = New System.Windows.Forms.Label()
        Me.TextBoxMp3Publisher = New System.Windows.Forms.TextBox()
        Me.LabelMp3Publisher = New System.Windows.Forms.Label()
        Me.TextBoxMp3Encoder = New System.Windows.Forms.TextBox()
        Me.TextBoxMp3Conductor = New System.Windows.Forms.TextBox()
        Me.TextBoxMp3EncodingSettings = New System.Windows.Forms.TextBox()
        Me.LabelMp3Encoder = New System.Windows.Forms.Label()
        Me.LabelMp3Conductor = New System.Windows.Forms.Label()
        Me.LabelMp3EncodingSettings = New System.Windows.Forms.Label()
        Me.TextBoxMp3Category = New System.Windows.Forms.TextBox()
        Me.TextBoxMp3Lyrics = New System.Windows.Forms.TextBox()
        Me.TextBoxMp3Isrc = New System.Windows.Forms.TextBox()
        Me.LabelMp3Category = New System.Windows.Forms.Label()
        Me.LabelMp3Lyrics = New System.Windows.Forms.Label()
        Me.LabelMp3ISRC = New System.Windows.Forms.Label()
        Me.TextBoxMp3Copyright = New System.Windows.Forms.TextBox()
        Me.TextBoxMp3Comment = New System.Windows.Forms.TextBox()
        Me.LabelMp3Copyright = New System.Windows.Forms.Label()
        Me.LabelMp3Comment = New System.Windows.Forms.Label()
        Me.TextBoxMp3Genre = New System.Windows.Forms.TextBox()
        Me.TextBoxMp3Track = New System.Windows.Forms.TextBox()
        Me.LabelMp3Track = New System.Windows.Forms.Label()
        Me.TextBoxMp3Year = New System.Windows.Forms.TextBox()
        Me.TextBoxMp3ArtistUrl = New System.Windows.Forms.TextBox()
        Me.TextBoxMp3Artist = New System.Windows.Forms.TextBox()
        Me.TextBoxMp3Title = New System.Windows.Forms.TextBox()
        Me.LabelMp3Genre = New System.Windows.Forms.Label()
        Me.LabelMp3Year = New System.Windows.Forms.Label()
        Me.LabelMp3ArtistUrl = New System.Windows.Forms.Label()
        Me.LabelMp3Artist = New System.Windows.Forms.Label()
        Me.LabelMp3Title = New System.Windows.Forms.Label()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.LabelFileName = New System.Windows.Forms.Label()
        Me.ComboBoxFieldNames = New System.Windows.Forms.ComboBox()
        Me.LabelFieldNames = New System.Windows.Forms.Label()
        Me.LabelNoteFieldNames = New System.Windows.Forms.Label()
        Me.TabControlMp3Metadata.SuspendLayout()
        Me.TabPageMp3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControlMp3Metadata
        '
        Me.TabControlMp3Metadata.Controls.Add(Me.TabPageMp3)
        Me.TabControlMp3Metadata.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControlMp3Metadata.ItemSize = New System.Drawing.Size(42, 18)
        Me.TabControlMp3Metadata.Location = New System.Drawing.Point(7, 43)
        Me.TabControlMp3Metadata.Name = "TabControlMp3Metadata"
        Me.TabControlMp3Metadata.SelectedIndex = 0
        Me.TabControlMp3Metadata.Size = New System.Drawing.Size(479, 550)
        Me.TabControlMp3Metadata.TabIndex = 1
        Me.TabControlMp3Metadata.Tag = "fmt "
        '
        'TabPageMp3
        '
        Me.TabPageMp3.Controls.Add(Me.TextBoxMp3Length)
        Me.TabPageMp3.Controls.Add(Me.LabelMp3Length)
        Me.TabPageMp3.Controls.Add(Me.TextBoxMp3AlbumArtist)
        Me.TabPageMp3.Controls.Add(Me.LabelMp3AlbumArtist)
        Me.TabPageMp3.Controls.Add(Me.TextBoxMp3Album)
        Me.TabPageMp3.Controls.Add(Me.LabelMp3Album)
        Me.TabPageMp3.Controls.Add(Me.TextBoxMp3Publisher)
        Me.TabPageMp3.Controls.Add(Me.LabelMp3Publisher)
        Me.TabPageMp3.Controls.Add(Me.TextBoxMp3Encoder)
        Me.TabPageMp3.Controls.Add(Me.TextBoxMp3Conductor)
        Me.TabPageMp3.Controls.Add(Me.TextBoxMp3EncodingSettings)
        Me.TabPageMp3.Controls.Add(Me.LabelMp3Encoder)
        Me.TabPageMp3.Controls.Add(Me.LabelMp3Conductor)
        Me.TabPageMp3.Controls.Add(Me.LabelMp3EncodingSettings)
        Me.TabPageMp3.Controls.Add(Me.TextBoxMp3Category)
        Me.TabPageMp3.Controls.Add(Me.TextBoxMp3Lyrics)
        Me.TabPageMp3.Controls.Add(Me.TextBoxMp3Isrc)
        Me.TabPageMp3.Controls.Add(Me.LabelMp3Category)
        Me.TabPageMp3.Controls.Add(Me.LabelMp3Lyrics)
        Me.TabPageMp3.Controls.Add(Me.LabelMp3ISRC)
        Me.TabPageMp3.Controls.Add(Me.TextBoxMp3Copyright)
        Me.TabPageMp3.Controls.Add(Me.TextBoxMp3Comment)
        Me.TabPageMp3.Controls.Add(Me.LabelMp3Copyright)
        Me.TabPageMp3.Controls.Add(Me.LabelMp3Comment)
        Me.TabPageMp3.Controls.Add(Me.TextBoxMp3Genre)
        Me.TabPageMp3.Controls.Add(Me.TextBoxMp3Track)
        Me.TabPageMp3.Controls.Add(Me.LabelMp3Track)
        Me.TabPageMp3.Controls.Add(Me.TextBoxMp3Year)
        Me.TabPageMp3.Controls.Add(Me.TextBoxMp3ArtistUrl)
        Me.TabPageMp3.Controls.Add(Me.TextBoxMp3Artist)
        Me.TabPageMp3.Controls.Add(Me.TextBoxMp3Title)
        Me.TabPageMp3.Controls.Add(Me.LabelMp3Genre)
        Me.TabPageMp3.Controls.Add(Me.LabelMp3Year)
        Me.TabPageMp3.Controls.Add(Me.LabelMp3ArtistUrl)
        Me.TabPageMp3.Controls.Add(Me.LabelMp3Artist)
        Me.TabPageMp3.Controls.Add(Me.LabelMp3Title)
        Me.TabPageMp3.Location = New System.Drawing.Point(4, 22)
        Me.TabPageMp3.Name = "TabPageMp3"
        Me.TabPageMp3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageMp3.Size = New System.Drawing.Size(471, 524)
        Me.TabPageMp3.TabIndex = 12
        Me.TabPageMp3.Text = "MP3 ID3v2 Metadata"
        Me.TabPageMp3.UseVisualStyleBackColor = True
        '
        'TextBoxMp3Length
        '
        Me.TextBoxMp3Length.BackColor = System.Drawing.Color.White
        Me.TextBoxMp3Length.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMp3Length.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMp3Length.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxMp3Length.Location = New System.Drawing.Point(131, 168)
        Me.TextBoxMp3Length.MaxLength = 0
        Me.TextBoxMp3Length.Name = "TextBoxMp3Length"
        Me.TextBoxMp3Length.ReadOnly = True
        Me.TextBoxMp3Length.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxMp3Length.TabIndex = 179
        '
        'LabelMp3Length
        '
        Me.LabelMp3Length.BackColor = System.Drawing.Color.Transparent
        Me.LabelMp3Length.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelMp3Length.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMp3Length.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelMp3Length.Location = New System.Drawing.Point(6, 172)
        Me.LabelMp3Length.Name = "LabelMp3Length"
        Me.LabelMp3Length.Size = New System.Drawing.Size(121, 15)
        Me.LabelMp3Length.TabIndex = 178
        Me.LabelMp3Length.Text = "Length"
        Me.LabelMp3Length.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBoxMp3AlbumArtist
        '
        Me.TextBoxMp3AlbumArtist.BackColor = System.Drawing.Color.White
        Me.TextBoxMp3AlbumArtist.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMp3AlbumArtist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMp3AlbumArtist.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxMp3AlbumArtist.Location = New System.Drawing.Point(131, 118)
        Me.TextBoxMp3AlbumArtist.MaxLength = 0
        Me.TextBoxMp3AlbumArtist.Name = "TextBoxMp3AlbumArtist"
        Me.TextBoxMp3AlbumArtist.ReadOnly = True
        Me.TextBoxMp3AlbumArtist.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxMp3AlbumArtist.TabIndex = 177
        '
        'LabelMp3AlbumArtist
        '
        Me.LabelMp3AlbumArtist.BackColor = System.Drawing.Color.Transparent
        Me.LabelMp3AlbumArtist.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelMp3AlbumArtist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMp3AlbumArtist.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelMp3AlbumArtist.Location = New System.Drawing.Point(6, 122)
        Me.LabelMp3AlbumArtist.Name = "LabelMp3AlbumArtist"
        Me.LabelMp3AlbumArtist.Size = New System.Drawing.Size(121, 15)
        Me.LabelMp3AlbumArtist.TabIndex = 176
        Me.LabelMp3AlbumArtist.Text = "Album Artist"
        Me.LabelMp3AlbumArtist.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBoxMp3Album
        '
        Me.TextBoxMp3Album.BackColor = System.Drawing.Color.White
        Me.TextBoxMp3Album.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMp3Album.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMp3Album.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxMp3Album.Location = New System.Drawing.Point(131, 68)
        Me.TextBoxMp3Album.MaxLength = 0
        Me.TextBoxMp3Album.Name = "TextBoxMp3Album"
        Me.TextBoxMp3Album.ReadOnly = True
        Me.TextBoxMp3Album.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxMp3Album.TabIndex = 175
        '
        'LabelMp3Album
        '
        Me.LabelMp3Album.BackColor = System.Drawing.Color.Transparent
        Me.LabelMp3Album.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelMp3Album.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMp3Album.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelMp3Album.Location = New System.Drawing.Point(6, 72)
        Me.LabelMp3Album.Name = "LabelMp3Album"
        Me.LabelMp3Album.Size = New System.Drawing.Size(121, 15)
        Me.LabelMp3Album.TabIndex = 174
        Me.LabelMp3Album.Text = "Album"
        Me.LabelMp3Album.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBoxMp3Publisher
        '
        Me.TextBoxMp3Publisher.BackColor = System.Drawing.Color.White
        Me.TextBoxMp3Publisher.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMp3Publisher.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMp3Publisher.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxMp3Publisher.Location = New System.Drawing.Point(131, 293)
        Me.TextBoxMp3Publisher.MaxLength = 0
        Me.TextBoxMp3Publisher.Name = "TextBoxMp3Publisher"
        Me.TextBoxMp3Publisher.ReadOnly = True
        Me.TextBoxMp3Publisher.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxMp3Publisher.TabIndex = 173
        '
        'LabelMp3Publisher
        '
        Me.LabelMp3Publisher.BackColor = System.Drawing.Color.Transparent
        Me.LabelMp3Publisher.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelMp3Publisher.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMp3Publisher.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelMp3Publisher.Location = New System.Drawing.Point(6, 297)
        Me.LabelMp3Publisher.Name = "LabelMp3Publisher"
        Me.LabelMp3Publisher.Size = New System.Drawing.Size(121, 15)
        Me.LabelMp3Publisher.TabIndex = 172
        Me.LabelMp3Publisher.Text = "Publisher"
        Me.LabelMp3Publisher.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBoxMp3Encoder
        '
        Me.TextBoxMp3Encoder.BackColor = System.Drawing.Color.White
        Me.TextBoxMp3Encoder.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMp3Encoder.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMp3Encoder.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxMp3Encoder.Location = New System.Drawing.Point(131, 218)
        Me.TextBoxMp3Encoder.MaxLength = 0
        Me.TextBoxMp3Encoder.Name = "TextBoxMp3Encoder"
        Me.TextBoxMp3Encoder.ReadOnly = True
        Me.TextBoxMp3Encoder.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxMp3Encoder.TabIndex = 171
        '
        'TextBoxMp3Conductor
        '
        Me.TextBoxMp3Conductor.BackColor = System.Drawing.Color.White
        Me.TextBoxMp3Conductor.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMp3Conductor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMp3Conductor.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxMp3Conductor.Location = New System.Drawing.Point(131, 193)
        Me.TextBoxMp3Conductor.MaxLength = 0
        Me.TextBoxMp3Conductor.Name = "TextBoxMp3Conductor"
        Me.TextBoxMp3Conductor.ReadOnly = True
        Me.TextBoxMp3Conductor.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxMp3Conductor.TabIndex = 169
        '
        'TextBoxMp3EncodingSettings
        '
        Me.TextBoxMp3EncodingSettings.BackColor = System.Drawing.Color.White
        Me.TextBoxMp3EncodingSettings.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMp3EncodingSettings.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMp3EncodingSettings.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxMp3EncodingSettings.Location = New System.Drawing.Point(131, 143)
        Me.TextBoxMp3EncodingSettings.MaxLength = 0
        Me.TextBoxMp3EncodingSettings.Name = "TextBoxMp3EncodingSettings"
        Me.TextBoxMp3EncodingSettings.ReadOnly = True
        Me.TextBoxMp3EncodingSettings.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxMp3EncodingSettings.TabIndex = 167
        '
        'LabelMp3Encoder
        '
        Me.LabelMp3Encoder.BackColor = System.Drawing.Color.Transparent
        Me.LabelMp3Encoder.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelMp3Encoder.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMp3Encoder.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelMp3Encoder.Location = New System.Drawing.Point(6, 222)
        Me.LabelMp3Encoder.Name = "LabelMp3Encoder"
        Me.LabelMp3Encoder.Size = New System.Drawing.Size(121, 15)
        Me.LabelMp3Encoder.TabIndex = 170
        Me.LabelMp3Encoder.Text = "Encoder"
        Me.LabelMp3Encoder.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelMp3Conductor
        '
        Me.LabelMp3Conductor.BackColor = System.Drawing.Color.Transparent
        Me.LabelMp3Conductor.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelMp3Conductor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMp3Conductor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelMp3Conductor.Location = New System.Drawing.Point(6, 197)
        Me.LabelMp3Conductor.Name = "LabelMp3Conductor"
        Me.LabelMp3Conductor.Size = New System.Drawing.Size(121, 15)
        Me.LabelMp3Conductor.TabIndex = 168
        Me.LabelMp3Conductor.Text = "Conductor"
        Me.LabelMp3Conductor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelMp3EncodingSettings
        '
        Me.LabelMp3EncodingSettings.BackColor = System.Drawing.Color.Transparent
        Me.LabelMp3EncodingSettings.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelMp3EncodingSettings.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMp3EncodingSettings.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelMp3EncodingSettings.Location = New System.Drawing.Point(6, 147)
        Me.LabelMp3EncodingSettings.Name = "LabelMp3EncodingSettings"
        Me.LabelMp3EncodingSettings.Size = New System.Drawing.Size(121, 15)
        Me.LabelMp3EncodingSettings.TabIndex = 166
        Me.LabelMp3EncodingSettings.Text = "Encoding Settings"
        Me.LabelMp3EncodingSettings.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBoxMp3Category
        '
        Me.TextBoxMp3Category.BackColor = System.Drawing.Color.White
        Me.TextBoxMp3Category.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMp3Category.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMp3Category.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxMp3Category.Location = New System.Drawing.Point(131, 243)
        Me.TextBoxMp3Category.MaxLength = 0
        Me.TextBoxMp3Category.Name = "TextBoxMp3Category"
        Me.TextBoxMp3Category.ReadOnly = True
        Me.TextBoxMp3Category.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxMp3Category.TabIndex = 165
        '
        'TextBoxMp3Lyrics
        '
        Me.TextBoxMp3Lyrics.BackColor = System.Drawing.Color.White
        Me.TextBoxMp3Lyrics.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMp3Lyrics.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMp3Lyrics.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxMp3Lyrics.Location = New System.Drawing.Point(131, 418)
        Me.TextBoxMp3Lyrics.MaxLength = 0
        Me.TextBoxMp3Lyrics.Multiline = True
        Me.TextBoxMp3Lyrics.Name = "TextBoxMp3Lyrics"
        Me.TextBoxMp3Lyrics.ReadOnly = True
        Me.TextBoxMp3Lyrics.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxMp3Lyrics.Size = New System.Drawing.Size(325, 44)
        Me.TextBoxMp3Lyrics.TabIndex = 163
        '
        'TextBoxMp3Isrc
        '
        Me.TextBoxMp3Isrc.BackColor = System.Drawing.Color.White
        Me.TextBoxMp3Isrc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMp3Isrc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMp3Isrc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxMp3Isrc.Location = New System.Drawing.Point(131, 393)
        Me.TextBoxMp3Isrc.MaxLength = 0
        Me.TextBoxMp3Isrc.Name = "TextBoxMp3Isrc"
        Me.TextBoxMp3Isrc.ReadOnly = True
        Me.TextBoxMp3Isrc.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxMp3Isrc.TabIndex = 161
        '
        'LabelMp3Category
        '
        Me.LabelMp3Category.BackColor = System.Drawing.Color.Transparent
        Me.LabelMp3Category.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelMp3Category.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMp3Category.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelMp3Category.Location = New System.Drawing.Point(6, 247)
        Me.LabelMp3Category.Name = "LabelMp3Category"
        Me.LabelMp3Category.Size = New System.Drawing.Size(121, 15)
        Me.LabelMp3Category.TabIndex = 164
        Me.LabelMp3Category.Text = "Category"
        Me.LabelMp3Category.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelMp3Lyrics
        '
        Me.LabelMp3Lyrics.BackColor = System.Drawing.Color.Transparent
        Me.LabelMp3Lyrics.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelMp3Lyrics.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMp3Lyrics.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelMp3Lyrics.Location = New System.Drawing.Point(6, 422)
        Me.LabelMp3Lyrics.Name = "LabelMp3Lyrics"
        Me.LabelMp3Lyrics.Size = New System.Drawing.Size(121, 15)
        Me.LabelMp3Lyrics.TabIndex = 162
        Me.LabelMp3Lyrics.Text = "Lyrics"
        Me.LabelMp3Lyrics.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelMp3ISRC
        '
        Me.LabelMp3ISRC.BackColor = System.Drawing.Color.Transparent
        Me.LabelMp3ISRC.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelMp3ISRC.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMp3ISRC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelMp3ISRC.Location = New System.Drawing.Point(6, 397)
        Me.LabelMp3ISRC.Name = "LabelMp3ISRC"
        Me.LabelMp3ISRC.Size = New System.Drawing.Size(121, 15)
        Me.LabelMp3ISRC.TabIndex = 160
        Me.LabelMp3ISRC.Text = "ISRC Code"
        Me.LabelMp3ISRC.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBoxMp3Copyright
        '
        Me.TextBoxMp3Copyright.BackColor = System.Drawing.Color.White
        Me.TextBoxMp3Copyright.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMp3Copyright.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMp3Copyright.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxMp3Copyright.Location = New System.Drawing.Point(131, 268)
        Me.TextBoxMp3Copyright.MaxLength = 0
        Me.TextBoxMp3Copyright.Name = "TextBoxMp3Copyright"
        Me.TextBoxMp3Copyright.ReadOnly = True
        Me.TextBoxMp3Copyright.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxMp3Copyright.TabIndex = 157
        '
        'TextBoxMp3Comment
        '
        Me.TextBoxMp3Comment.BackColor = System.Drawing.Color.White
        Me.TextBoxMp3Comment.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMp3Comment.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMp3Comment.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxMp3Comment.Location = New System.Drawing.Point(131, 464)
        Me.TextBoxMp3Comment.MaxLength = 0
        Me.TextBoxMp3Comment.Multiline = True
        Me.TextBoxMp3Comment.Name = "TextBoxMp3Comment"
        Me.TextBoxMp3Comment.ReadOnly = True
        Me.TextBoxMp3Comment.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxMp3Comment.Size = New System.Drawing.Size(325, 44)
        Me.TextBoxMp3Comment.TabIndex = 155
        '
        'LabelMp3Copyright
        '
        Me.LabelMp3Copyright.BackColor = System.Drawing.Color.Transparent
        Me.LabelMp3Copyright.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelMp3Copyright.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMp3Copyright.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelMp3Copyright.Location = New System.Drawing.Point(6, 272)
        Me.LabelMp3Copyright.Name = "LabelMp3Copyright"
        Me.LabelMp3Copyright.Size = New System.Drawing.Size(121, 15)
        Me.LabelMp3Copyright.TabIndex = 156
        Me.LabelMp3Copyright.Text = "Copyright"
        Me.LabelMp3Copyright.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelMp3Comment
        '
        Me.LabelMp3Comment.BackColor = System.Drawing.Color.Transparent
        Me.LabelMp3Comment.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelMp3Comment.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMp3Comment.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelMp3Comment.Location = New System.Drawing.Point(6, 468)
        Me.LabelMp3Comment.Name = "LabelMp3Comment"
        Me.LabelMp3Comment.Size = New System.Drawing.Size(121, 15)
        Me.LabelMp3Comment.TabIndex = 154
        Me.LabelMp3Comment.Text = "Comments"
        Me.LabelMp3Comment.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBoxMp3Genre
        '
        Me.TextBoxMp3Genre.BackColor = System.Drawing.Color.White
        Me.TextBoxMp3Genre.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMp3Genre.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMp3Genre.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxMp3Genre.Location = New System.Drawing.Point(131, 93)
        Me.TextBoxMp3Genre.MaxLength = 0
        Me.TextBoxMp3Genre.Name = "TextBoxMp3Genre"
        Me.TextBoxMp3Genre.ReadOnly = True
        Me.TextBoxMp3Genre.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxMp3Genre.TabIndex = 153
        '
        'TextBoxMp3Track
        '
        Me.TextBoxMp3Track.BackColor = System.Drawing.Color.White
        Me.TextBoxMp3Track.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMp3Track.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMp3Track.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxMp3Track.Location = New System.Drawing.Point(131, 368)
        Me.TextBoxMp3Track.MaxLength = 0
        Me.TextBoxMp3Track.Name = "TextBoxMp3Track"
        Me.TextBoxMp3Track.ReadOnly = True
        Me.TextBoxMp3Track.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxMp3Track.TabIndex = 152
        '
        'LabelMp3Track
        '
        Me.LabelMp3Track.AutoSize = True
        Me.LabelMp3Track.BackColor = System.Drawing.Color.Transparent
        Me.LabelMp3Track.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelMp3Track.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMp3Track.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelMp3Track.Location = New System.Drawing.Point(79, 372)
        Me.LabelMp3Track.Name = "LabelMp3Track"
        Me.LabelMp3Track.Size = New System.Drawing.Size(46, 15)
        Me.LabelMp3Track.TabIndex = 151
        Me.LabelMp3Track.Text = "Track #"
        Me.LabelMp3Track.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBoxMp3Year
        '
        Me.TextBoxMp3Year.BackColor = System.Drawing.Color.White
        Me.TextBoxMp3Year.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMp3Year.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMp3Year.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxMp3Year.Location = New System.Drawing.Point(131, 318)
        Me.TextBoxMp3Year.MaxLength = 0
        Me.TextBoxMp3Year.Name = "TextBoxMp3Year"
        Me.TextBoxMp3Year.ReadOnly = True
        Me.TextBoxMp3Year.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxMp3Year.TabIndex = 149
        '
        'TextBoxMp3ArtistUrl
        '
        Me.TextBoxMp3ArtistUrl.BackColor = System.Drawing.Color.White
        Me.TextBoxMp3ArtistUrl.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMp3ArtistUrl.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMp3ArtistUrl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxMp3ArtistUrl.Location = New System.Drawing.Point(131, 343)
        Me.TextBoxMp3ArtistUrl.MaxLength = 0
        Me.TextBoxMp3ArtistUrl.Name = "TextBoxMp3ArtistUrl"
        Me.TextBoxMp3ArtistUrl.ReadOnly = True
        Me.TextBoxMp3ArtistUrl.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxMp3ArtistUrl.TabIndex = 147
        '
        'TextBoxMp3Artist
        '
        Me.TextBoxMp3Artist.BackColor = System.Drawing.Color.White
        Me.TextBoxMp3Artist.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMp3Artist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMp3Artist.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxMp3Artist.Location = New System.Drawing.Point(131, 43)
        Me.TextBoxMp3Artist.MaxLength = 0
        Me.TextBoxMp3Artist.Name = "TextBoxMp3Artist"
        Me.TextBoxMp3Artist.ReadOnly = True
        Me.TextBoxMp3Artist.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxMp3Artist.TabIndex = 145
        '
        'TextBoxMp3Title
        '
        Me.TextBoxMp3Title.BackColor = System.Drawing.Color.White
        Me.TextBoxMp3Title.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMp3Title.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMp3Title.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxMp3Title.Location = New System.Drawing.Point(131, 18)
        Me.TextBoxMp3Title.MaxLength = 0
        Me.TextBoxMp3Title.Name = "TextBoxMp3Title"
        Me.TextBoxMp3Title.ReadOnly = True
        Me.TextBoxMp3Title.Size = New System.Drawing.Size(325, 23)
        Me.TextBoxMp3Title.TabIndex = 143
        '
        'LabelMp3Genre
        '
        Me.LabelMp3Genre.BackColor = System.Drawing.Color.Transparent
        Me.LabelMp3Genre.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelMp3Genre.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMp3Genre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelMp3Genre.Location = New System.Drawing.Point(6, 97)
        Me.LabelMp3Genre.Name = "LabelMp3Genre"
        Me.LabelMp3Genre.Size = New System.Drawing.Size(121, 15)
        Me.LabelMp3Genre.TabIndex = 150
        Me.LabelMp3Genre.Text = "Genre"
        Me.LabelMp3Genre.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelMp3Year
        '
        Me.LabelMp3Year.BackColor = System.Drawing.Color.Transparent
        Me.LabelMp3Year.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelMp3Year.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMp3Year.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelMp3Year.Location = New System.Drawing.Point(6, 322)
        Me.LabelMp3Year.Name = "LabelMp3Year"
        Me.LabelMp3Year.Size = New System.Drawing.Size(121, 15)
        Me.LabelMp3Year.TabIndex = 148
        Me.LabelMp3Year.Text = "Year"
        Me.LabelMp3Year.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelMp3ArtistUrl
        '
        Me.LabelMp3ArtistUrl.BackColor = System.Drawing.Color.Transparent
        Me.LabelMp3ArtistUrl.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelMp3ArtistUrl.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMp3ArtistUrl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelMp3ArtistUrl.Location = New System.Drawing.Point(6, 347)
        Me.LabelMp3ArtistUrl.Name = "LabelMp3ArtistUrl"
        Me.LabelMp3ArtistUrl.Size = New System.Drawing.Size(121, 15)
        Me.LabelMp3ArtistUrl.TabIndex = 146
        Me.LabelMp3ArtistUrl.Text = "Artist URL"
        Me.LabelMp3ArtistUrl.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelMp3Artist
        '
        Me.LabelMp3Artist.BackColor = System.Drawing.Color.Transparent
        Me.LabelMp3Artist.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelMp3Artist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMp3Artist.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelMp3Artist.Location = New System.Drawing.Point(6, 47)
        Me.LabelMp3Artist.Name = "LabelMp3Artist"
        Me.LabelMp3Artist.Size = New System.Drawing.Size(121, 15)
        Me.LabelMp3Artist.TabIndex = 144
        Me.LabelMp3Artist.Text = "Artist"
        Me.LabelMp3Artist.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelMp3Title
        '
        Me.LabelMp3Title.BackColor = System.Drawing.Color.Transparent
        Me.LabelMp3Title.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelMp3Title.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMp3Title.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelMp3Title.Location = New System.Drawing.Point(6, 22)
        Me.LabelMp3Title.Name = "LabelMp3Title"
        Me.LabelMp3Title.Size = New System.Drawing.Size(121, 15)
        Me.LabelMp3Title.TabIndex = 142
        Me.LabelMp3Title.Text = "Title"
        Me.LabelMp3Title.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.LabelNoteFieldNames.TabIndex = 6
        Me.LabelNoteFieldNames.Text = "Radio Industry Fields Are Not Standardized."
        Me.LabelNoteFieldNames.Visible = False
        '
        'Mp3InfoDialog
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
        Me.Controls.Add(Me.TabControlMp3Metadata)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Mp3InfoDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Mp3 File Information"
        Me.TabControlMp3Metadata.ResumeLayout(False)
        Me.TabPageMp3.ResumeLayout(False)
        Me.TabPageMp3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents TabControlMp3Metadata As System.Windows.Forms.TabControl
    Friend WithEvents TabPageMp3 As System.Windows.Forms.TabPage
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents LabelFileName As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFieldNames As System.Windows.Forms.ComboBox
    Friend WithEvents LabelFieldNames As System.Windows.Forms.Label
    Private WithEvents TextBoxMp3Publisher As System.Windows.Forms.TextBox
    Private WithEvents LabelMp3Publisher As System.Windows.Forms.Label
    Private WithEvents TextBoxMp3Encoder As System.Windows.Forms.TextBox
    Private WithEvents TextBoxMp3Conductor As System.Windows.Forms.TextBox
    Private WithEvents TextBoxMp3EncodingSettings As System.Windows.Forms.TextBox
    Private WithEvents LabelMp3Encoder As System.Windows.Forms.Label
    Private WithEvents LabelMp3Conductor As System.Windows.Forms.Label
    Private WithEvents LabelMp3EncodingSettings As System.Windows.Forms.Label
    Private WithEvents TextBoxMp3Category As System.Windows.Forms.TextBox
    Private WithEvents TextBoxMp3Lyrics As System.Windows.Forms.TextBox
    Private WithEvents TextBoxMp3Isrc As System.Windows.Forms.TextBox
    Private WithEvents LabelMp3Category As System.Windows.Forms.Label
    Private WithEvents LabelMp3Lyrics As System.Windows.Forms.Label
    Private WithEvents LabelMp3ISRC As System.Windows.Forms.Label
    Private WithEvents TextBoxMp3Copyright As System.Windows.Forms.TextBox
    Private WithEvents TextBoxMp3Comment As System.Windows.Forms.TextBox
    Private WithEvents LabelMp3Copyright As System.Windows.Forms.Label
    Private WithEvents LabelMp3Comment As System.Windows.Forms.Label
    Private WithEvents TextBoxMp3Genre As System.Windows.Forms.TextBox
    Private WithEvents TextBoxMp3Track As System.Windows.Forms.TextBox
    Private WithEvents LabelMp3Track As System.Windows.Forms.Label
    Private WithEvents TextBoxMp3Year As System.Windows.Forms.TextBox
    Private WithEvents TextBoxMp3ArtistUrl As System.Windows.Forms.TextBox
    Private WithEvents TextBoxMp3Artist As System.Windows.Forms.TextBox
    Private WithEvents TextBoxMp3Title As System.Windows.Forms.TextBox
    Private WithEvents LabelMp3Genre As System.Windows.Forms.Label
    Private WithEvents LabelMp3Year As System.Windows.Forms.Label
    Private WithEvents LabelMp3ArtistUrl As System.Windows.Forms.Label
    Private WithEvents LabelMp3Artist As System.Windows.Forms.Label
    Private WithEvents LabelMp3Title As System.Windows.Forms.Label
    Private WithEvents TextBoxMp3Album As System.Windows.Forms.TextBox
    Private WithEvents LabelMp3Album As System.Windows.Forms.Label
    Private WithEvents TextBoxMp3AlbumArtist As System.Windows.Forms.TextBox
    Private WithEvents LabelMp3AlbumArtist As System.Windows.Forms.Label
    Private WithEvents TextBoxMp3Length As System.Windows.Forms.TextBox
    Private WithEvents LabelMp3Length As System.Windows.Forms.Label
    Friend WithEvents LabelNoteFieldNames As Label
End Class
