''' <summary>
''' The About box: the product title and version, and the vendor's contact details.
''' </summary>
Public Class AboutDialog
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelDetails As System.Windows.Forms.Label
    Friend WithEvents ButtonOK As System.Windows.Forms.Button

    Public Sub New()
        Me.LabelDetails = New System.Windows.Forms.Label
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.LabelDetails.Location = New System.Drawing.Point(12, 12)
        Me.LabelDetails.Size = New System.Drawing.Size(320, 130)
        Me.LabelDetails.Name = "LabelDetails"
        ' Setting DialogResult to OK makes a click close a dialog opened with ShowDialog and
        ' return OK, so no Click handler is needed.
        Me.ButtonOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonOK.Location = New System.Drawing.Point(257, 150)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Text = "OK"
        ' Enter presses ButtonOK, so Enter also closes the box with OK.
        Me.AcceptButton = Me.ButtonOK
        Me.ClientSize = New System.Drawing.Size(344, 185)
        Me.Controls.Add(Me.LabelDetails)
        Me.Controls.Add(Me.ButtonOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        ' CenterParent centres the box on its owner form when it is opened with ShowDialog.
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Name = "AboutDialog"
        Me.ResumeLayout(False)
    End Sub

    Private Sub AboutDialog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = "About " & _DisplayProductTitle
        LabelDetails.Text = _DisplayProductTitle & " Version " & My.Application.Info.Version.ToString & vbCrLf & vbCrLf & _
            _DisplayCompanyName & vbCrLf & _DisplayAddress & vbCrLf & _DisplayCity & vbCrLf & _
            _DisplayPhoneNumber & vbCrLf & _DisplayEmailAddress & vbCrLf & _DisplayWebAddress
    End Sub

End Class
