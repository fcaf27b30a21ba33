''' <summary>
''' Pagina della form: Enable la abilita, Tooltip è il testo mostrato sulla sua linguetta.
''' </summary>
Public Class NTSTabPage
    Inherits DevExpress.XtraTab.XtraTabPage

    Public Property Enable As Boolean
        Get
            Return Enabled
        End Get
        Set(ByVal value As Boolean)
            Enabled = value
        End Set
    End Property

    Public Property Tooltip As String
        Get
            Return ToolTipText
        End Get
        Set(ByVal value As String)
            ToolTipText = value
        End Set
    End Property
End Class
