Partial Friend Class dlgTDTcheck
    ''' <summary>
    ''' Defaults after this call: packets 1 to 1, PID text "20", TDT and TOT checked.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
