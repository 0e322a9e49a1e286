''' <summary>
''' Controls come from the designer part; PID and payload boxes start disabled.
''' </summary>
Friend Class dlgHeaderExport

#Region "subs"

    ''' <summary>
    ''' Initializes a new <c>dlgHeaderExport</c>.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' Each filter box is enabled while its check box is ticked.
    ''' </summary>
    Private Sub cb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_pid.CheckedChanged, cb_payload.CheckedChanged
        tb_pid.Enabled = cb_pid.Checked
        tb_payload.Enabled = cb_payload.Checked
    End Sub

#End Region

End Class
