Partial Friend Class dlgTablesExport
    ''' <summary>
    ''' Controls stay Nothing until InitializeComponent creates them, so it must run first.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
