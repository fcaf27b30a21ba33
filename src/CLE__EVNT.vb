''' <summary>
''' Controlli condivisi tra form (Init).
''' </summary>
Public Class CLE__EVNT
End Class
