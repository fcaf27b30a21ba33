''' <summary>
''' Gestore della barra strumenti della form.
''' </summary>
Public Class NTSBarManager
    Inherits DevExpress.XtraBars.BarManager
End Class
