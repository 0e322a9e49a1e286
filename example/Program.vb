''' <summary>
''' Does the analyzer window's part: opens the dialog named by the first argument
''' (afd, header, tdt or tables) and prints what it collected, one name=value a line.
''' </summary>
Module Program

    Sub Main(ByVal args As String())
        Select Case args(0)
            Case "afd" : Report(New dlgAFDGOPexport, "tb_start", "tb_end", "tb_pid", "cb_preamble")
            Case "header" : Report(New dlgHeaderExport, "tb_start", "tb_end", "cb_pid", "tb_pid", "cb_payload", "tb_payload", "cb_description", "cb_preamble")
            Case "tdt" : Report(New dlgTDTcheck, "tb_start", "tb_end", "tb_pid", "cb_tdt", "cb_tot", "cb_preamble")
            Case "tables" : Report(New dlgTablesExport, "tb_start", "tb_end", "tb_pid", "cb_preamble")
        End Select
    End Sub

    Private Sub Report(ByVal dlg As Form, ByVal ParamArray names As String())
        Console.WriteLine("result=" & dlg.ShowDialog().ToString())
        For Each name As String In names
            Dim field As Control = dlg.Controls.Find(name, True)(0)
            Console.WriteLine(name & "=" & If(TypeOf field Is CheckBox, CType(field, CheckBox).Checked.ToString(), field.Text))
        Next
    End Sub

End Module
