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

#End Region

End Class
