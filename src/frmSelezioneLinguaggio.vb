''' <summary>
''' The language dialog: it offers the languages the program has resources for and, on OK, leaves
''' the choice in cult.
''' </summary>
Public Class frmSelezioneLinguaggio
    Inherits Form

    ''' <summary>
    ''' Holds the language code, such as "en" or "it". The constructor sets it, and only the OK
    ''' click changes it, so Cancel leaves the caller's value as it was.
    ''' </summary>
    Public cult As String

    Friend cmbLingua As New ComboBox
    Friend WithEvents btnOK As New Button
    Friend btnAnnulla As New Button
    ''' <summary>
    ''' Listed in the same order as the combo's items, so an item's index is also the index of its
    ''' code.
    ''' </summary>
    Private ReadOnly codici As String() = {"en", "it"}

    Public Sub New(ByVal cult As String)
        Me.cult = cult
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False
        MinimizeBox = False
        ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterScreen
        BackColor = Color.LightSkyBlue
        ClientSize = New Size(260, 100)
        Text = "Language / Lingua"
        cmbLingua.DropDownStyle = ComboBoxStyle.DropDownList
        cmbLingua.Items.AddRange(New Object() {"English", "Italiano"})
        ' For a code not in codici, such as "fr", IndexOf gives -1 and Math.Max makes it 0, so
        ' English is preselected.
        cmbLingua.SelectedIndex = Math.Max(0, Array.IndexOf(codici, cult))
        cmbLingua.SetBounds(12, 15, 236, 24)
        btnOK.Text = "OK"
        btnOK.SetBounds(72, 58, 85, 30)
        btnAnnulla.Text = "Cancel"
        btnAnnulla.DialogResult = DialogResult.Cancel
        btnAnnulla.SetBounds(163, 58, 85, 30)
        Controls.AddRange(New Control() {cmbLingua, btnOK, btnAnnulla})
        AcceptButton = btnOK
        CancelButton = btnAnnulla
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        ' Setting DialogResult here closes the dialog, because btnOK has no DialogResult of its
        ' own.
        cult = codici(cmbLingua.SelectedIndex)
        DialogResult = DialogResult.OK
    End Sub

End Class
