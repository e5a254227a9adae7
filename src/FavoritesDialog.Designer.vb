<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FavoritesDialog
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FavoritesDialog))
        Me.SplitContainerHorizontal = New System.Windows.Forms.SplitContainer()
        Me.SplitContainerVertical = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanelFavorites = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelFavoriteFolders = New System.Windows.Forms.Label()
        Me.LinkLabelBrowse01 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelFavorite01 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelBrowse02 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelFavorite02 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelBrowse03 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelFavorite03 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelBrowse04 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelFavorite04 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelBrowse05 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelFavorite05 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelBrowse06 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelFavorite06 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelBrowse07 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelFavorite07 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelBrowse08 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelFavorite08 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelBrowse09 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelFavorite09 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelBrowse10 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelFavorite10 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelTimeCheck = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelTemperatureCheck = New System.Windows.Forms.LinkLabel()
        Me.ListViewFolder = New System.Windows.Forms.ListView()
        Me.ColumnHeaderFile = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeaderPath = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ImageListIcons = New System.Windows.Forms.ImageList(Me.components)
        Me.PanelNavigation = New System.Windows.Forms.Panel()
        Me.ComboBoxFavorites = New System.Windows.Forms.ComboBox()
        Me.LabelTemperatureStatus = New System.Windows.Forms.Label()
        Me.TableLayoutPanelBottom = New System.Windows.Forms.TableLayoutPanel()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.FolderBrowserDialogFavorites = New System.Windows.Forms.FolderBrowserDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SplitContainerHorizontal.Panel1.SuspendLayout()
        Me.SplitContainerHorizontal.Panel2.SuspendLayout()
        Me.SplitContainerHorizontal.SuspendLayout()
        Me.SplitContainerVertical.Panel1.SuspendLayout()
        Me.SplitContainerVertical.Panel2.SuspendLayout()
        Me.SplitContainerVertical.SuspendLayout()
        Me.TableLayoutPanelFavorites.SuspendLayout()
        Me.PanelNavigation.SuspendLayout()
        Me.TableLayoutPanelBottom.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainerHorizontal
        '
        Me.SplitContainerHorizontal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerHorizontal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SplitContainerHorizontal.IsSplitterFixed = True
        Me.SplitContainerHorizontal.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerHorizontal.Name = "SplitContainerHorizontal"
        Me.SplitContainerHorizontal.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainerHorizontal.Panel1
        '
        Me.SplitContainerHorizontal.Panel1.Controls.Add(Me.SplitContainerVertical)
        '
        'SplitContainerHorizontal.Panel2
        '
        Me.SplitContainerHorizontal.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SplitContainerHorizontal.Panel2.Controls.Add(Me.LabelTemperatureStatus)
        Me.SplitContainerHorizontal.Panel2.Controls.Add(Me.TableLayoutPanelBottom)
        Me.SplitContainerHorizontal.Size = New System.Drawing.Size(665, 372)
        Me.SplitContainerHorizontal.SplitterDistance = 305
        Me.SplitContainerHorizontal.SplitterWidth = 1
        Me.SplitContainerHorizontal.TabIndex = 0
        '
        'SplitContainerVertical
        '
        Me.SplitContainerVertical.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerVertical.IsSplitterFixed = True
        Me.SplitContainerVertical.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerVertical.Name = "SplitContainerVertical"
        '
        'SplitContainerVertical.Panel1
        '
        Me.SplitContainerVertical.Panel1.BackColor = System.Drawing.Color.White
        Me.SplitContainerVertical.Panel1.Controls.Add(Me.TableLayoutPanelFavorites)
        '
        'SplitContainerVertical.Panel2
        '
        Me.SplitContainerVertical.Panel2.Controls.Add(Me.ListViewFolder)
        Me.SplitContainerVertical.Panel2.Controls.Add(Me.PanelNavigation)
        Me.SplitContainerVertical.Size = New System.Drawing.Size(665, 305)
        Me.SplitContainerVertical.SplitterDistance = 243
        Me.SplitContainerVertical.SplitterWidth = 1
        Me.SplitContainerVertical.TabIndex = 0
        '
        'TableLayoutPanelFavorites
        '
        Me.TableLayoutPanelFavorites.ColumnCount = 2
        Me.TableLayoutPanelFavorites.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanelFavorites.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 75.0!))
        Me.TableLayoutPanelFavorites.Controls.Add(Me.LabelFavoriteFolders, 1, 0)
        Me.TableLayoutPanelFavorites.Controls.Add(Me.LinkLabelBrowse01, 0, 1)
        Me.TableLayoutPanelFavorites.Controls.Add(Me.LinkLabelFavorite01, 1, 1)
        Me.TableLayoutPanelFavorites.Controls.Add(Me.LinkLabelBrowse02, 0, 2)
        Me.TableLayoutPanelFavorites.Controls.Add(Me.LinkLabelFavorite02, 1, 2)
        Me.TableLayoutPanelFavorites.Controls.Add(Me.LinkLabelBrowse03, 0, 3)
        Me.TableLayoutPanelFavorites.Controls.Add(Me.LinkLabelFavorite03, 1, 3)
        Me.TableLayoutPanelFavorites.Controls.Add(Me.LinkLabelBrowse04, 0, 4)
        Me.TableLayoutPanelFavorites.Controls.Add(Me.LinkLabelFavorite04, 1, 4)
        Me.TableLayoutPanelFavorites.Controls.Add(Me.LinkLabelBrowse05, 0, 5)
        Me.TableLayoutPanelFavorites.Controls.Add(Me.LinkLabelFavorite05, 1, 5)
        Me.TableLayoutPanelFavorites.Controls.Add(Me.LinkLabelBrowse06, 0, 6)
        Me.TableLayoutPanelFavorites.Controls.Add(Me.LinkLabelFavorite06, 1, 6)
        Me.TableLayoutPanelFavorites.Controls.Add(Me.LinkLabelBrowse07, 0, 7)
        Me.TableLayoutPanelFavorites.Controls.Add(Me.LinkLabelFavorite07, 1, 7)
        Me.TableLayoutPanelFavorites.Controls.Add(Me.LinkLabelBrowse08, 0, 8)
        Me.TableLayoutPanelFavorites.Controls.Add(Me.LinkLabelFavorite08, 1, 8)
        Me.TableLayoutPanelFavorites.Controls.Add(Me.LinkLabelBrowse09, 0, 9)
        Me.TableLayoutPanelFavorites.Controls.Add(Me.LinkLabelFavorite09, 1, 9)
        Me.TableLayoutPanelFavorites.Controls.Add(Me.LinkLabelBrowse10, 0, 10)
        Me.TableLayoutPanelFavorites.Controls.Add(Me.LinkLabelFavorite10, 1, 10)
        Me.TableLayoutPanelFavorites.Controls.Add(Me.LinkLabelTimeCheck, 1, 11)
        Me.TableLayoutPanelFavorites.Controls.Add(Me.LinkLabelTemperatureCheck, 1, 12)
        Me.TableLayoutPanelFavorites.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanelFavorites.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanelFavorites.Name = "TableLayoutPanelFavorites"
        Me.TableLayoutPanelFavorites.RowCount = 14
        Me.TableLayoutPanelFavorites.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanelFavorites.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanelFavorites.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanelFavorites.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanelFavorites.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanelFavorites.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanelFavorites.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanelFavorites.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanelFavorites.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanelFavorites.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanelFavorites.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanelFavorites.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanelFavorites.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanelFavorites.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanelFavorites.Size = New System.Drawing.Size(243, 305)
        Me.TableLayoutPanelFavorites.TabIndex = 0
        '
        'LabelFavoriteFolders
        '
        Me.LabelFavoriteFolders.AutoSize = True
        Me.LabelFavoriteFolders.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelFavoriteFolders.Location = New System.Drawing.Point(63, 0)
        Me.LabelFavoriteFolders.Name = "LabelFavoriteFolders"
        Me.LabelFavoriteFolders.Size = New System.Drawing.Size(177, 22)
        Me.LabelFavoriteFolders.TabIndex = 23
        Me.LabelFavoriteFolders.Text = "Favorite Folders"
        Me.LabelFavoriteFolders.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinkLabelBrowse01
        '
        Me.LinkLabelBrowse01.ActiveLinkColor = System.Drawing.Color.DimGray
        Me.LinkLabelBrowse01.AutoSize = True
        Me.LinkLabelBrowse01.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabelBrowse01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LinkLabelBrowse01.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelBrowse01.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabelBrowse01.LinkColor = System.Drawing.SystemColors.ControlText
        Me.LinkLabelBrowse01.Location = New System.Drawing.Point(3, 22)
        Me.LinkLabelBrowse01.Name = "LinkLabelBrowse01"
        Me.LinkLabelBrowse01.Size = New System.Drawing.Size(54, 22)
        Me.LinkLabelBrowse01.TabIndex = 1
        Me.LinkLabelBrowse01.TabStop = True
        Me.LinkLabelBrowse01.Text = "Browse"
        Me.LinkLabelBrowse01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LinkLabelBrowse01.VisitedLinkColor = System.Drawing.SystemColors.ControlText
        '
        'LinkLabelFavorite01
        '
        Me.LinkLabelFavorite01.ActiveLinkColor = System.Drawing.Color.DimGray
        Me.LinkLabelFavorite01.AutoEllipsis = True
        Me.LinkLabelFavorite01.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabelFavorite01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LinkLabelFavorite01.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelFavorite01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LinkLabelFavorite01.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabelFavorite01.LinkColor = System.Drawing.SystemColors.ControlText
        Me.LinkLabelFavorite01.Location = New System.Drawing.Point(63, 22)
        Me.LinkLabelFavorite01.Name = "LinkLabelFavorite01"
        Me.LinkLabelFavorite01.Size = New System.Drawing.Size(177, 22)
        Me.LinkLabelFavorite01.TabIndex = 2
        Me.LinkLabelFavorite01.TabStop = True
        Me.LinkLabelFavorite01.Text = "Favorite Folder 1"
        Me.LinkLabelFavorite01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabelFavorite01.UseMnemonic = False
        Me.LinkLabelFavorite01.VisitedLinkColor = System.Drawing.SystemColors.ControlText
        '
        'LinkLabelBrowse02
        '
        Me.LinkLabelBrowse02.ActiveLinkColor = System.Drawing.Color.DimGray
        Me.LinkLabelBrowse02.AutoSize = True
        Me.LinkLabelBrowse02.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabelBrowse02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LinkLabelBrowse02.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelBrowse02.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabelBrowse02.LinkColor = System.Drawing.SystemColors.ControlText
        Me.LinkLabelBrowse02.Location = New System.Drawing.Point(3, 44)
        Me.LinkLabelBrowse02.Name = "LinkLabelBrowse02"
        Me.LinkLabelBrowse02.Size = New System.Drawing.Size(54, 22)
        Me.LinkLabelBrowse02.TabIndex = 13
        Me.LinkLabelBrowse02.TabStop = True
        Me.LinkLabelBrowse02.Text = "Browse"
        Me.LinkLabelBrowse02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LinkLabelBrowse02.VisitedLinkColor = System.Drawing.SystemColors.ControlText
        '
        'LinkLabelFavorite02
        '
        Me.LinkLabelFavorite02.ActiveLinkColor = System.Drawing.Color.DimGray
        Me.LinkLabelFavorite02.AutoEllipsis = True
        Me.LinkLabelFavorite02.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabelFavorite02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LinkLabelFavorite02.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelFavorite02.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabelFavorite02.LinkColor = System.Drawing.SystemColors.ControlText
        Me.LinkLabelFavorite02.Location = New System.Drawing.Point(63, 44)
        Me.LinkLabelFavorite02.Name = "LinkLabelFavorite02"
        Me.LinkLabelFavorite02.Size = New System.Drawing.Size(177, 22)
        Me.LinkLabelFavorite02.TabIndex = 1
        Me.LinkLabelFavorite02.TabStop = True
        Me.LinkLabelFavorite02.Text = "Favorite Folder 2"
        Me.LinkLabelFavorite02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabelFavorite02.UseMnemonic = False
        Me.LinkLabelFavorite02.VisitedLinkColor = System.Drawing.SystemColors.ControlText
        '
        'LinkLabelBrowse03
        '
        Me.LinkLabelBrowse03.ActiveLinkColor = System.Drawing.Color.DimGray
        Me.LinkLabelBrowse03.AutoSize = True
        Me.LinkLabelBrowse03.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabelBrowse03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LinkLabelBrowse03.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelBrowse03.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabelBrowse03.LinkColor = System.Drawing.SystemColors.ControlText
        Me.LinkLabelBrowse03.Location = New System.Drawing.Point(3, 66)
        Me.LinkLabelBrowse03.Name = "LinkLabelBrowse03"
        Me.LinkLabelBrowse03.Size = New System.Drawing.Size(54, 22)
        Me.LinkLabelBrowse03.TabIndex = 14
        Me.LinkLabelBrowse03.TabStop = True
        Me.LinkLabelBrowse03.Text = "Browse"
        Me.LinkLabelBrowse03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LinkLabelBrowse03.VisitedLinkColor = System.Drawing.SystemColors.ControlText
        '
        'LinkLabelFavorite03
        '
        Me.LinkLabelFavorite03.ActiveLinkColor = System.Drawing.Color.DimGray
        Me.LinkLabelFavorite03.AutoEllipsis = True
        Me.LinkLabelFavorite03.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabelFavorite03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LinkLabelFavorite03.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelFavorite03.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabelFavorite03.LinkColor = System.Drawing.SystemColors.ControlText
        Me.LinkLabelFavorite03.Location = New System.Drawing.Point(63, 66)
        Me.LinkLabelFavorite03.Name = "LinkLabelFavorite03"
        Me.LinkLabelFavorite03.Size = New System.Drawing.Size(177, 22)
        Me.LinkLabelFavorite03.TabIndex = 2
        Me.LinkLabelFavorite03.TabStop = True
        Me.LinkLabelFavorite03.Text = "Favorite Folder 3"
        Me.LinkLabelFavorite03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabelFavorite03.UseMnemonic = False
        Me.LinkLabelFavorite03.VisitedLinkColor = System.Drawing.SystemColors.ControlText
        '
        'LinkLabelBrowse04
        '
        Me.LinkLabelBrowse04.ActiveLinkColor = System.Drawing.Color.DimGray
        Me.LinkLabelBrowse04.AutoSize = True
        Me.LinkLabelBrowse04.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabelBrowse04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LinkLabelBrowse04.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelBrowse04.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabelBrowse04.LinkColor = System.Drawing.SystemColors.ControlText
        Me.LinkLabelBrowse04.Location = New System.Drawing.Point(3, 88)
        Me.LinkLabelBrowse04.Name = "LinkLabelBrowse04"
        Me.LinkLabelBrowse04.Size = New System.Drawing.Size(54, 22)
        Me.LinkLabelBrowse04.TabIndex = 15
        Me.LinkLabelBrowse04.TabStop = True
        Me.LinkLabelBrowse04.Text = "Browse"
        Me.LinkLabelBrowse04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LinkLabelBrowse04.VisitedLinkColor = System.Drawing.SystemColors.ControlText
        '
        'LinkLabelFavorite04
        '
        Me.LinkLabelFavorite04.ActiveLinkColor = System.Drawing.Color.DimGray
        Me.LinkLabelFavorite04.AutoEllipsis = True
        Me.LinkLabelFavorite04.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabelFavorite04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LinkLabelFavorite04.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelFavorite04.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabelFavorite04.LinkColor = System.Drawing.SystemColors.ControlText
        Me.LinkLabelFavorite04.Location = New System.Drawing.Point(63, 88)
        Me.LinkLabelFavorite04.Name = "LinkLabelFavorite04"
        Me.LinkLabelFavorite04.Size = New System.Drawing.Size(177, 22)
        Me.LinkLabelFavorite04.TabIndex = 3
        Me.LinkLabelFavorite04.TabStop = True
        Me.LinkLabelFavorite04.Text = "Favorite Folder 4"
        Me.LinkLabelFavorite04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabelFavorite04.UseMnemonic = False
        Me.LinkLabelFavorite04.VisitedLinkColor = System.Drawing.SystemColors.ControlText
        '
        'LinkLabelBrowse05
        '
        Me.LinkLabelBrowse05.ActiveLinkColor = System.Drawing.Color.DimGray
        Me.LinkLabelBrowse05.AutoSize = True
        Me.LinkLabelBrowse05.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabelBrowse05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LinkLabelBrowse05.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelBrowse05.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabelBrowse05.LinkColor = System.Drawing.SystemColors.ControlText
        Me.LinkLabelBrowse05.Location = New System.Drawing.Point(3, 110)
        Me.LinkLabelBrowse05.Name = "LinkLabelBrowse05"
        Me.LinkLabelBrowse05.Size = New System.Drawing.Size(54, 22)
        Me.LinkLabelBrowse05.TabIndex = 16
        Me.LinkLabelBrowse05.TabStop = True
        Me.LinkLabelBrowse05.Text = "Browse"
        Me.LinkLabelBrowse05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LinkLabelBrowse05.VisitedLinkColor = System.Drawing.SystemColors.ControlText
        '
        'LinkLabelFavorite05
        '
        Me.LinkLabelFavorite05.ActiveLinkColor = System.Drawing.Color.DimGray
        Me.LinkLabelFavorite05.AutoEllipsis = True
        Me.LinkLabelFavorite05.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabelFavorite05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LinkLabelFavorite05.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelFavorite05.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabelFavorite05.LinkColor = System.Drawing.SystemColors.ControlText
        Me.LinkLabelFavorite05.Location = New System.Drawing.Point(63, 110)
        Me.LinkLabelFavorite05.Name = "LinkLabelFavorite05"
        Me.LinkLabelFavorite05.Size = New System.Drawing.Size(177, 22)
        Me.LinkLabelFavorite05.TabIndex = 4
        Me.LinkLabelFavorite05.TabStop = True
        Me.LinkLabelFavorite05.Text = "Favorite Folder 5"
        Me.LinkLabelFavorite05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabelFavorite05.UseMnemonic = False
        Me.LinkLabelFavorite05.VisitedLinkColor = System.Drawing.SystemColors.ControlText
        '
        'LinkLabelBrowse06
        '
        Me.LinkLabelBrowse06.ActiveLinkColor = System.Drawing.Color.DimGray
        Me.LinkLabelBrowse06.AutoSize = True
        Me.LinkLabelBrowse06.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabelBrowse06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LinkLabelBrowse06.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelBrowse06.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabelBrowse06.LinkColor = System.Drawing.SystemColors.ControlText
        Me.LinkLabelBrowse06.Location = New System.Drawing.Point(3, 132)
        Me.LinkLabelBrowse06.Name = "LinkLabelBrowse06"
        Me.LinkLabelBrowse06.Size = New System.Drawing.Size(54, 22)
        Me.LinkLabelBrowse06.TabIndex = 17
        Me.LinkLabelBrowse06.TabStop = True
        Me.LinkLabelBrowse06.Text = "Browse"
        Me.LinkLabelBrowse06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LinkLabelBrowse06.VisitedLinkColor = System.Drawing.SystemColors.ControlText
        '
        'LinkLabelFavorite06
        '
        Me.LinkLabelFavorite06.ActiveLinkColor = System.Drawing.Color.DimGray
        Me.LinkLabelFavorite06.AutoEllipsis = True
        Me.LinkLabelFavorite06.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabelFavorite06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LinkLabelFavorite06.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelFavorite06.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabelFavorite06.LinkColor = System.Drawing.SystemColors.ControlText
        Me.LinkLabelFavorite06.Location = New System.Drawing.Point(63, 132)
        Me.LinkLabelFavorite06.Name = "LinkLabelFavorite06"
        Me.LinkLabelFavorite06.Size = New System.Drawing.Size(177, 22)
        Me.LinkLabelFavorite06.TabIndex = 5
        Me.LinkLabelFavorite06.TabStop = True
        Me.LinkLabelFavorite06.Text = "Favorite Folder 6"
        Me.LinkLabelFavorite06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabelFavorite06.UseMnemonic = False
        Me.LinkLabelFavorite06.VisitedLinkColor = System.Drawing.SystemColors.ControlText
        '
        'LinkLabelBrowse07
        '
        Me.LinkLabelBrowse07.ActiveLinkColor = System.Drawing.Color.DimGray
        Me.LinkLabelBrowse07.AutoSize = True
        Me.LinkLabelBrowse07.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabelBrowse07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LinkLabelBrowse07.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelBrowse07.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabelBrowse07.LinkColor = System.Drawing.SystemColors.ControlText
        Me.LinkLabelBrowse07.Location = New System.Drawing.Point(3, 154)
        Me.LinkLabelBrowse07.Name = "LinkLabelBrowse07"
        Me.LinkLabelBrowse07.Size = New System.Drawing.Size(54, 22)
        Me.LinkLabelBrowse07.TabIndex = 18
        Me.LinkLabelBrowse07.TabStop = True
        Me.LinkLabelBrowse07.Text = "Browse"
        Me.LinkLabelBrowse07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LinkLabelBrowse07.VisitedLinkColor = System.Drawing.SystemColors.ControlText
        '
        'LinkLabelFavorite07
        '
        Me.LinkLabelFavorite07.ActiveLinkColor = System.Drawing.Color.DimGray
        Me.LinkLabelFavorite07.AutoEllipsis = True
        Me.LinkLabelFavorite07.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabelFavorite07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LinkLabelFavorite07.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelFavorite07.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabelFavorite07.LinkColor = System.Drawing.SystemColors.ControlText
        Me.LinkLabelFavorite07.Location = New System.Drawing.Point(63, 154)
        Me.LinkLabelFavorite07.Name = "LinkLabelFavorite07"
        Me.LinkLabelFavorite07.Size = New System.Drawing.Size(177, 22)
        Me.LinkLabelFavorite07.TabIndex = 6
        Me.LinkLabelFavorite07.TabStop = True
        Me.LinkLabelFavorite07.Text = "Favorite Folder 7"
        Me.LinkLabelFavorite07.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabelFavorite07.UseMnemonic = False
        Me.LinkLabelFavorite07.VisitedLinkColor = System.Drawing.SystemColors.ControlText
        '
        'LinkLabelBrowse08
        '
        Me.LinkLabelBrowse08.ActiveLinkColor = System.Drawing.Color.DimGray
        Me.LinkLabelBrowse08.AutoSize = True
        Me.LinkLabelBrowse08.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabelBrowse08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LinkLabelBrowse08.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelBrowse08.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabelBrowse08.LinkColor = System.Drawing.SystemColors.ControlText
        Me.LinkLabelBrowse08.Location = New System.Drawing.Point(3, 176)
        Me.LinkLabelBrowse08.Name = "LinkLabelBrowse08"
        Me.LinkLabelBrowse08.Size = New System.Drawing.Size(54, 22)
        Me.LinkLabelBrowse08.TabIndex = 19
        Me.LinkLabelBrowse08.TabStop = True
        Me.LinkLabelBrowse08.Text = "Browse"
        Me.LinkLabelBrowse08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LinkLabelBrowse08.VisitedLinkColor = System.Drawing.SystemColors.ControlText
        '
        'LinkLabelFavorite08
        '
        Me.LinkLabelFavorite08.ActiveLinkColor = System.Drawing.Color.DimGray
        Me.LinkLabelFavorite08.AutoEllipsis = True
        Me.LinkLabelFavorite08.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabelFavorite08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LinkLabelFavorite08.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelFavorite08.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabelFavorite08.LinkColor = System.Drawing.SystemColors.ControlText
        Me.LinkLabelFavorite08.Location = New System.Drawing.Point(63, 176)
        Me.LinkLabelFavorite08.Name = "LinkLabelFavorite08"
        Me.LinkLabelFavorite08.Size = New System.Drawing.Size(177, 22)
        Me.LinkLabelFavorite08.TabIndex = 7
        Me.LinkLabelFavorite08.TabStop = True
        Me.LinkLabelFavorite08.Text = "Favorite Folder 8"
        Me.LinkLabelFavorite08.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabelFavorite08.UseMnemonic = False
        Me.LinkLabelFavorite08.VisitedLinkColor = System.Drawing.SystemColors.ControlText
        '
        'LinkLabelBrowse09
        '
        Me.LinkLabelBrowse09.ActiveLinkColor = System.Drawing.Color.DimGray
        Me.LinkLabelBrowse09.AutoSize = True
        Me.LinkLabelBrowse09.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabelBrowse09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LinkLabelBrowse09.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelBrowse09.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabelBrowse09.LinkColor = System.Drawing.SystemColors.ControlText
        Me.LinkLabelBrowse09.Location = New System.Drawing.Point(3, 198)
        Me.LinkLabelBrowse09.Name = "LinkLabelBrowse09"
        Me.LinkLabelBrowse09.Size = New System.Drawing.Size(54, 22)
        Me.LinkLabelBrowse09.TabIndex = 20
        Me.LinkLabelBrowse09.TabStop = True
        Me.LinkLabelBrowse09.Text = "Browse"
        Me.LinkLabelBrowse09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LinkLabelBrowse09.VisitedLinkColor = System.Drawing.SystemColors.ControlText
        '
        'LinkLabelFavorite09
        '
        Me.LinkLabelFavorite09.ActiveLinkColor = System.Drawing.Color.DimGray
        Me.LinkLabelFavorite09.AutoEllipsis = True
        Me.LinkLabelFavorite09.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabelFavorite09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LinkLabelFavorite09.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelFavorite09.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabelFavorite09.LinkColor = System.Drawing.SystemColors.ControlText
        Me.LinkLabelFavorite09.Location = New System.Drawing.Point(63, 198)
        Me.LinkLabelFavorite09.Name = "LinkLabelFavorite09"
        Me.LinkLabelFavorite09.Size = New System.Drawing.Size(177, 22)
        Me.LinkLabelFavorite09.TabIndex = 8
        Me.LinkLabelFavorite09.TabStop = True
        Me.LinkLabelFavorite09.Text = "Favorite Folder 9"
        Me.LinkLabelFavorite09.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabelFavorite09.UseMnemonic = False
        Me.LinkLabelFavorite09.VisitedLinkColor = System.Drawing.SystemColors.ControlText
        '
        'LinkLabelBrowse10
        '
        Me.LinkLabelBrowse10.ActiveLinkColor = System.Drawing.Color.DimGray
        Me.LinkLabelBrowse10.AutoSize = True
        Me.LinkLabelBrowse10.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabelBrowse10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LinkLabelBrowse10.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelBrowse10.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabelBrowse10.LinkColor = System.Drawing.SystemColors.ControlText
        Me.LinkLabelBrowse10.Location = New System.Drawing.Point(3, 220)
        Me.LinkLabelBrowse10.Name = "LinkLabelBrowse10"
        Me.LinkLabelBrowse10.Size = New System.Drawing.Size(54, 22)
        Me.LinkLabelBrowse10.TabIndex = 21
        Me.LinkLabelBrowse10.TabStop = True
        Me.LinkLabelBrowse10.Text = "Browse"
        Me.LinkLabelBrowse10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LinkLabelBrowse10.VisitedLinkColor = System.Drawing.SystemColors.ControlText
        '
        'LinkLabelFavorite10
        '
        Me.LinkLabelFavorite10.ActiveLinkColor = System.Drawing.Color.DimGray
        Me.LinkLabelFavorite10.AutoEllipsis = True
        Me.LinkLabelFavorite10.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabelFavorite10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LinkLabelFavorite10.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelFavorite10.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabelFavorite10.LinkColor = System.Drawing.SystemColors.ControlText
        Me.LinkLabelFavorite10.Location = New System.Drawing.Point(63, 220)
        Me.LinkLabelFavorite10.Name = "LinkLabelFavorite10"
        Me.LinkLabelFavorite10.Size = New System.Drawing.Size(177, 22)
        Me.LinkLabelFavorite10.TabIndex = 9
        Me.LinkLabelFavorite10.TabStop = True
        Me.LinkLabelFavorite10.Text = "Favorite Folder 10"
        Me.LinkLabelFavorite10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabelFavorite10.UseMnemonic = False
        Me.LinkLabelFavorite10.VisitedLinkColor = System.Drawing.SystemColors.ControlText
        '
        'LinkLabelTimeCheck
        '
        Me.LinkLabelTimeCheck.ActiveLinkColor = System.Drawing.Color.DimGray
        Me.LinkLabelTimeCheck.AutoSize = True
        Me.LinkLabelTimeCheck.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabelTimeCheck.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LinkLabelTimeCheck.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelTimeCheck.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabelTimeCheck.LinkColor = System.Drawing.SystemColors.ControlText
        Me.LinkLabelTimeCheck.Location = New System.Drawing.Point(63, 242)
        Me.LinkLabelTimeCheck.Name = "LinkLabelTimeCheck"
        Me.LinkLabelTimeCheck.Size = New System.Drawing.Size(177, 22)
        Me.LinkLabelTimeCheck.TabIndex = 10
        Me.LinkLabelTimeCheck.TabStop = True
        Me.LinkLabelTimeCheck.Text = "Insert Time Check"
        Me.LinkLabelTimeCheck.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LinkLabelTimeCheck, "Announce time current at first play only")
        Me.LinkLabelTimeCheck.Visible = False
        Me.LinkLabelTimeCheck.VisitedLinkColor = System.Drawing.SystemColors.ControlText
        '
        'LinkLabelTemperatureCheck
        '
        Me.LinkLabelTemperatureCheck.ActiveLinkColor = System.Drawing.Color.DimGray
        Me.LinkLabelTemperatureCheck.AutoSize = True
        Me.LinkLabelTemperatureCheck.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabelTemperatureCheck.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LinkLabelTemperatureCheck.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelTemperatureCheck.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabelTemperatureCheck.LinkColor = System.Drawing.SystemColors.ControlText
        Me.LinkLabelTemperatureCheck.Location = New System.Drawing.Point(63, 264)
        Me.LinkLabelTemperatureCheck.Name = "LinkLabelTemperatureCheck"
        Me.LinkLabelTemperatureCheck.Size = New System.Drawing.Size(177, 22)
        Me.LinkLabelTemperatureCheck.TabIndex = 11
        Me.LinkLabelTemperatureCheck.TabStop = True
        Me.LinkLabelTemperatureCheck.Text = "Insert Temperature Check"
        Me.LinkLabelTemperatureCheck.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LinkLabelTemperatureCheck, "Announce temperature current at first play only")
        Me.LinkLabelTemperatureCheck.Visible = False
        Me.LinkLabelTemperatureCheck.VisitedLinkColor = System.Drawing.SystemColors.ControlText
        '
        'ListViewFolder
        '
        Me.ListViewFolder.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeaderFile, Me.ColumnHeaderPath})
        Me.ListViewFolder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListViewFolder.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListViewFolder.FullRowSelect = True
        Me.ListViewFolder.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ListViewFolder.Location = New System.Drawing.Point(0, 38)
        Me.ListViewFolder.Name = "ListViewFolder"
        Me.ListViewFolder.Size = New System.Drawing.Size(421, 267)
        Me.ListViewFolder.SmallImageList = Me.ImageListIcons
        Me.ListViewFolder.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ListViewFolder.TabIndex = 2
        Me.ListViewFolder.UseCompatibleStateImageBehavior = False
        Me.ListViewFolder.View = System.Windows.Forms.View.Details
        '
        'ColumnHeaderFile
        '
        Me.ColumnHeaderFile.Text = "File"
        Me.ColumnHeaderFile.Width = 360
        '
        'ColumnHeaderPath
        '
        Me.ColumnHeaderPath.Text = "Path"
        Me.ColumnHeaderPath.Width = 0
        '
        'ImageListIcons
        '
        Me.ImageListIcons.ImageStream = CType(resources.GetObject("ImageListIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListIcons.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListIcons.Images.SetKeyName(0, "WAV_24x24.png")
        Me.ImageListIcons.Images.SetKeyName(1, "WMA_24x24.png")
        Me.ImageListIcons.Images.SetKeyName(2, "MP3_24x24.png")
        '
        'PanelNavigation
        '
        Me.PanelNavigation.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PanelNavigation.Controls.Add(Me.ComboBoxFavorites)
        Me.PanelNavigation.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelNavigation.Location = New System.Drawing.Point(0, 0)
        Me.PanelNavigation.Name = "PanelNavigation"
        Me.PanelNavigation.Size = New System.Drawing.Size(421, 38)
        Me.PanelNavigation.TabIndex = 0
        '
        'ComboBoxFavorites
        '
        Me.ComboBoxFavorites.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ComboBoxFavorites.FormattingEnabled = True
        Me.ComboBoxFavorites.Location = New System.Drawing.Point(23, 8)
        Me.ComboBoxFavorites.Name = "ComboBoxFavorites"
        Me.ComboBoxFavorites.Size = New System.Drawing.Size(376, 23)
        Me.ComboBoxFavorites.TabIndex = 0
        '
        'LabelTemperatureStatus
        '
        Me.LabelTemperatureStatus.AutoSize = True
        Me.LabelTemperatureStatus.BackColor = System.Drawing.Color.Transparent
        Me.LabelTemperatureStatus.ForeColor = System.Drawing.Color.OrangeRed
        Me.LabelTemperatureStatus.Location = New System.Drawing.Point(63, 24)
        Me.LabelTemperatureStatus.Name = "LabelTemperatureStatus"
        Me.LabelTemperatureStatus.Size = New System.Drawing.Size(332, 15)
        Me.LabelTemperatureStatus.TabIndex = 1
        Me.LabelTemperatureStatus.Text = "Temperature Check not available until Weather has initialized."
        Me.LabelTemperatureStatus.Visible = False
        '
        'TableLayoutPanelBottom
        '
        Me.TableLayoutPanelBottom.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanelBottom.ColumnCount = 2
        Me.TableLayoutPanelBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelBottom.Controls.Add(Me.ButtonCancel, 0, 0)
        Me.TableLayoutPanelBottom.Controls.Add(Me.ButtonOK, 1, 0)
        Me.TableLayoutPanelBottom.Location = New System.Drawing.Point(412, 16)
        Me.TableLayoutPanelBottom.Name = "TableLayoutPanelBottom"
        Me.TableLayoutPanelBottom.RowCount = 1
        Me.TableLayoutPanelBottom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelBottom.Size = New System.Drawing.Size(168, 30)
        Me.TableLayoutPanelBottom.TabIndex = 0
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Location = New System.Drawing.Point(6, 3)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(75, 24)
        Me.ButtonCancel.TabIndex = 0
        Me.ButtonCancel.Text = "Cancel"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'ButtonOK
        '
        Me.ButtonOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonOK.Location = New System.Drawing.Point(90, 3)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(75, 24)
        Me.ButtonOK.TabIndex = 1
        Me.ButtonOK.Text = "OK"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'FolderBrowserDialogFavorites
        '
        Me.FolderBrowserDialogFavorites.Description = "Browse For New Favorites Folder"
        Me.FolderBrowserDialogFavorites.ShowNewFolderButton = False
        '
        'FavoritesDialog
        '
        Me.AcceptButton = Me.ButtonOK
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(665, 372)
        Me.Controls.Add(Me.SplitContainerHorizontal)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(600, 400)
        Me.Name = "FavoritesDialog"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Favorite Folders Dialog"
        Me.SplitContainerHorizontal.Panel1.ResumeLayout(False)
        Me.SplitContainerHorizontal.Panel2.ResumeLayout(False)
        Me.SplitContainerHorizontal.Panel2.PerformLayout()
        Me.SplitContainerHorizontal.ResumeLayout(False)
        Me.SplitContainerVertical.Panel1.ResumeLayout(False)
        Me.SplitContainerVertical.Panel2.ResumeLayout(False)
        Me.SplitContainerVertical.ResumeLayout(False)
        Me.TableLayoutPanelFavorites.ResumeLayout(False)
        Me.TableLayoutPanelFavorites.PerformLayout()
        Me.PanelNavigation.ResumeLayout(False)
        Me.TableLayoutPanelBottom.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainerHorizontal As System.Windows.Forms.SplitContainer
    Friend WithEvents TableLayoutPanelBottom As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents SplitContainerVertical As System.Windows.Forms.SplitContainer
    Friend WithEvents PanelNavigation As System.Windows.Forms.Panel
    Friend WithEvents ListViewFolder As System.Windows.Forms.ListView
    Friend WithEvents ComboBoxFavorites As System.Windows.Forms.ComboBox
    Friend WithEvents ImageListIcons As System.Windows.Forms.ImageList
    Friend WithEvents TableLayoutPanelFavorites As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LinkLabelFavorite01 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelFavorite03 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelFavorite04 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelFavorite05 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelFavorite06 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelFavorite07 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelFavorite08 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelFavorite09 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelFavorite10 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelTimeCheck As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelTemperatureCheck As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelFavorite02 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelBrowse01 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelBrowse10 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelBrowse09 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelBrowse08 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelBrowse07 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelBrowse06 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelBrowse05 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelBrowse04 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelBrowse03 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelBrowse02 As System.Windows.Forms.LinkLabel
    Friend WithEvents LabelFavoriteFolders As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialogFavorites As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ColumnHeaderFile As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeaderPath As System.Windows.Forms.ColumnHeader
    Friend WithEvents LabelTemperatureStatus As System.Windows.Forms.Label
End Class
