' Clicking OK_Button sets DialogResult to OK, which closes the modal form and returns OK from
' ShowDialog.
Partial Friend Class dlgTablesExport
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
End Class
