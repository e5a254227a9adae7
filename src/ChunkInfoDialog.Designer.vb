<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChunkInfoDialog
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents TabPageList As System.Windows.Forms.TabPage
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents LabelFileName As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFieldNames As System.Windows.Forms.ComboBox
    Friend WithEvents LabelFieldNames As System.Windows.Forms.Label
    Friend WithEvents LabelUmid As System.Windows.Forms.Label
    Friend WithEvents LabelNoteFieldNames As System.Windows.Forms.Label
End Class
