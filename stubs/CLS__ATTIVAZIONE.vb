''' <summary>
''' Stand-in for the activation (licence) service, which can't be had here. It grants no module,
''' ever: every module position is answered "N" (not purchased).
''' </summary>
Public Class CLS__ATTIVAZIONE
    Public Shared Function ModuliAcquistati(ByVal strDitta As String, ByVal nModuli As Integer) As String
        Return New String("N"c, nModuli)
    End Function
End Class
