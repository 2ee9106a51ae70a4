' The About box: the logo, the program's name and version, and a button to close it.
Public Class frmSplash
    Inherits System.Windows.Forms.Form

    Friend WithEvents picLogo As New PictureBox
    Friend WithEvents lblTitle As New Label
    Friend WithEvents btnOK As New Button

    Public Sub New()
        Me.Text = "About " & My.Application.Info.Title
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterParent
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ClientSize = New Size(360, 240)
        ' Zoom scales the logo to fit the 336 by 120 box without changing its aspect ratio, and
        ' the box spans the 360-pixel client width less a 12-pixel margin on each side.
        picLogo.Image = My.Resources.CalEEModLogoBIG_transparent_resized
        picLogo.SizeMode = PictureBoxSizeMode.Zoom
        picLogo.SetBounds(12, 12, 336, 120)
        lblTitle.Text = My.Application.Info.Title & vbCrLf & "Version " & My.Application.Info.Version.ToString
        lblTitle.TextAlign = ContentAlignment.MiddleCenter
        lblTitle.SetBounds(12, 140, 336, 50)
        btnOK.Text = "OK"
        ' Because DialogResult is set, pressing the button closes a form shown with ShowDialog and
        ' returns OK; AcceptButton makes the Enter key do the same.
        btnOK.DialogResult = DialogResult.OK
        ' The x position of 142 centres the 75-pixel button: (360 - 75) / 2 = 142.5, rounded down.
        btnOK.SetBounds(142, 200, 75, 27)
        Me.AcceptButton = btnOK
        Me.Controls.AddRange(New Control() {picLogo, lblTitle, btnOK})
    End Sub
End Class
