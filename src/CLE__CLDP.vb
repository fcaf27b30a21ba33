''' <summary>
''' Parametri di chiamata di una form (Init).
''' </summary>
Public Class CLE__CLDP
End Class
