<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each dialog as the analyzer window uses it: shown modally, filled in, closed by a button, then read.
''' </summary>
Public Class DialogTests

    ''' <summary>
    ''' Shows dlg, runs fill once it is up, then clicks button; a dialog that stays open is closed with Abort.
    ''' </summary>
    Private Shared Function ShowAndClick(ByVal dlg As Form, ByVal fill As Action, ByVal button As Button) As DialogResult
        ' ShowDialog blocks until the dialog closes, so filling and clicking have to run from the
        ' dialog's own Shown event, after its controls are live.
        AddHandler dlg.Shown, Sub()
                                  fill()
                                  button.PerformClick()
                                  ' Setting DialogResult on a modal form closes it, so a button
                                  ' that leaves the result at None still ends ShowDialog with
                                  ' Abort instead of hanging the test run.
                                  If dlg.DialogResult = DialogResult.None Then dlg.DialogResult = DialogResult.Abort
                              End Sub
        ' ShowDialog hides the form rather than disposing it, so callers can still read the
        ' controls; the Using block in each test disposes it.
        Return dlg.ShowDialog()
    End Function

    ''' <summary>
    ''' Clicking OK must close with OK and must not clear or reset any field filled in before the
    ''' click.
    ''' </summary>
    <Fact>
    Public Sub AfdGopExportOkKeepsTypedValues()
        Using dlg As New dlgAFDGOPexport
            Dim result = ShowAndClick(dlg, Sub()
                                               dlg.tb_start.Text = "10"
                                               dlg.tb_end.Text = "500"
                                               dlg.tb_pid.Text = "481"
                                               dlg.cb_preamble.Checked = True
                                           End Sub, dlg.OK_Button)
            Assert.Equal(DialogResult.OK, result)
            ' Array equality compares element by element in order, so a swapped start and end
            ' value also fails.
            Assert.Equal({"10", "500", "481"}, {dlg.tb_start.Text, dlg.tb_end.Text, dlg.tb_pid.Text})
            Assert.True(dlg.cb_preamble.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub HeaderExportOkKeepsTypedValues()
        Using dlg As New dlgHeaderExport
            Dim result = ShowAndClick(dlg, Sub()
                                               dlg.tb_start.Text = "2"
                                               dlg.tb_end.Text = "90"
                                               dlg.cb_pid.Checked = True
                                               dlg.tb_pid.Text = "256"
                                               dlg.cb_description.Checked = True
                                           End Sub, dlg.OK_Button)
            Assert.Equal(DialogResult.OK, result)
            Assert.Equal({"2", "90", "256"}, {dlg.tb_start.Text, dlg.tb_end.Text, dlg.tb_pid.Text})
            ' And evaluates both sides, so this fails if either checkbox lost its state.
            Assert.True(dlg.cb_pid.Checked And dlg.cb_description.Checked)
        End Using
    End Sub

    ''' <summary>
    ''' Runs without showing the dialog, so the enabling has to come from setting Checked itself and
    ''' not from any shown-time code.
    ''' </summary>
    <Fact>
    Public Sub HeaderExportCheckBoxesEnableTheirBoxes()
        Using dlg As New dlgHeaderExport
            dlg.cb_pid.Checked = True
            Assert.True(dlg.tb_pid.Enabled)
            ' Checking cb_pid must not enable the payload box; each checkbox drives only its own
            ' text box.
            Assert.False(dlg.tb_payload.Enabled)
            dlg.cb_payload.Checked = True
            Assert.True(dlg.tb_payload.Enabled)
            ' Unchecking one box disables only its partner and leaves the other enabled.
            dlg.cb_pid.Checked = False
            Assert.False(dlg.tb_pid.Enabled)
            Assert.True(dlg.tb_payload.Enabled)
            dlg.cb_payload.Checked = False
            Assert.False(dlg.tb_payload.Enabled)
        End Using
    End Sub

    ''' <summary>
    ''' This dialog's confirm and cancel buttons are Button1 and Button2, not OK_Button.
    ''' </summary>
    <Fact>
    Public Sub TdtCheckOkKeepsTypedValues()
        Using dlg As New dlgTDTcheck
            Dim result = ShowAndClick(dlg, Sub()
                                               dlg.tb_start.Text = "5"
                                               dlg.tb_end.Text = "7"
                                               dlg.tb_pid.Text = "18"
                                               dlg.cb_tot.Checked = False
                                           End Sub, dlg.Button1)
            Assert.Equal(DialogResult.OK, result)
            Assert.Equal({"5", "7", "18"}, {dlg.tb_start.Text, dlg.tb_end.Text, dlg.tb_pid.Text})
            ' The fill never touches cb_tdt, so it must already be checked when the dialog comes
            ' up.
            Assert.True(dlg.cb_tdt.Checked)
            Assert.False(dlg.cb_tot.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub TdtCheckCancelButtonCancels()
        Using dlg As New dlgTDTcheck
            ' The empty fill leaves every field at its default; only Button2 decides the result.
            Assert.Equal(DialogResult.Cancel, ShowAndClick(dlg, Sub()
                                                                End Sub, dlg.Button2))
        End Using
    End Sub

    <Fact>
    Public Sub TablesExportOkKeepsTypedValues()
        Using dlg As New dlgTablesExport
            Dim result = ShowAndClick(dlg, Sub()
                                               dlg.tb_start.Text = "3"
                                               dlg.tb_end.Text = "40"
                                               ' A comma-separated PID list must be kept as typed,
                                               ' since only the raw text is checked.
                                               dlg.tb_pid.Text = "0,17,18"
                                               dlg.cb_preamble.Checked = True
                                           End Sub, dlg.OK_Button)
            Assert.Equal(DialogResult.OK, result)
            Assert.Equal({"3", "40", "0,17,18"}, {dlg.tb_start.Text, dlg.tb_end.Text, dlg.tb_pid.Text})
            Assert.True(dlg.cb_preamble.Checked)
        End Using
    End Sub

End Class
