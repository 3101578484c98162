''' <summary>
''' The wizard's message box. Mode 1 shows the text with OK; mode 2 asks, with OK and Cancel. It
''' sits over the wizard whose location and size it is given.
''' </summary>
Public Class frmVisualizzaMessaggio
    Inherits Form

    Friend lblMessaggio As New Label
    Friend btnOK As New Button
    Friend btnAnnulla As New Button

    Public Sub New(ByVal mode As Integer, ByVal text As String, ByVal location As Point, ByVal size As Size)
        FormBorderStyle = FormBorderStyle.FixedDialog
        ControlBox = False
        ShowInTaskbar = False
        StartPosition = FormStartPosition.Manual
        BackColor = Color.LightSkyBlue
        ClientSize = New Size(Math.Min(420, size.Width), 170)
        Me.Location = New Point(location.X + (size.Width - Width) \ 2, location.Y + (size.Height - Height) \ 2)
        Me.Text = "EasyZ8TC"
        lblMessaggio.SetBounds(12, 12, ClientSize.Width - 24, 90)
        lblMessaggio.Text = text
        btnOK.Text = "OK"
        btnOK.DialogResult = DialogResult.OK
        btnOK.SetBounds(ClientSize.Width - 192, 110, 85, 30)
        btnAnnulla.Text = "Cancel"
        btnAnnulla.DialogResult = DialogResult.Cancel
        btnAnnulla.SetBounds(ClientSize.Width - 97, 110, 85, 30)
        btnAnnulla.Visible = (mode = 2)
        If mode <> 2 Then btnOK.Left = btnAnnulla.Left
        Controls.AddRange(New Control() {lblMessaggio, btnOK, btnAnnulla})
        AcceptButton = btnOK
        CancelButton = If(mode = 2, btnAnnulla, btnOK)
    End Sub

End Class
