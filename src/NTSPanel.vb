''' <summary>
''' Pannello della form: con NTSActiveTrasparency lo sfondo è trasparente.
''' </summary>
Public Class NTSPanel
    Inherits DevExpress.XtraEditors.PanelControl

    Public Property NTSActiveTrasparency As Boolean
        Get
            Return BackColor = Color.Transparent
        End Get
        Set(ByVal value As Boolean)
            If value Then BackColor = Color.Transparent
        End Set
    End Property
End Class
