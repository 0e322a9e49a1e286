''' <summary>
''' Dialog whose OK button returns an OK result to its caller.
''' </summary>
Friend Class dlgAFDGOPexport

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' When the form is shown modally, assigning DialogResult closes it and ShowDialog returns
        ' this value.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

End Class
