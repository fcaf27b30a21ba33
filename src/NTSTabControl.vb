''' <summary>
''' Contenitore delle pagine della form; mostra i Tooltip delle pagine.
''' </summary>
Public Class NTSTabControl
    Inherits DevExpress.XtraTab.XtraTabControl

    Public Sub New()
        ShowToolTips = True
    End Sub
End Class
