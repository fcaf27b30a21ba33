''' <summary>
''' Entity dell'inizializzazione database azienda, creata per nome da FRM__INSG.Init.
''' </summary>
Public Class BE__INSG
    Inherits CLE__INSG
End Class
