''' <summary>
''' Casella di spunta legata a un campo del database: il campo vale NTSCheckValue quando la casella
''' è spuntata e NTSUnCheckValue quando non lo è.
''' </summary>
Public Class NTSCheckBox
    Inherits DevExpress.XtraEditors.CheckEdit

#Region "Proprietà"
    Public Property NTSCheckValue As String = "S"
    Public Property NTSUnCheckValue As String = "N"
    Public ReadOnly Property NTSText As New NTSCampoDb
    ''' <summary>Descrizione del campo per messaggi e regole (non è la didascalia).</summary>
    Public Property NTSDescrizione As String = ""
#End Region

    Public Class NTSCampoDb
        Public Property NTSdbField As String = ""
    End Class

    Public Overridable Sub SOLNONEXSetParam(ByVal oMenu As CLE__MENU, ByVal strDescrizione As String, ByVal strCheckValue As String, ByVal strUnCheckValue As String)
        NTSDescrizione = strDescrizione
        NTSCheckValue = strCheckValue
        NTSUnCheckValue = strUnCheckValue
    End Sub

    ''' <summary>
    ''' Scrive il nuovo valore nel record prima che i gestori di CheckedChanged della form lo leggano.
    ''' </summary>
    Protected Overrides Sub OnCheckedChanged(ByVal e As EventArgs)
        For Each b As Binding In DataBindings
            b.WriteValue()
        Next
        MyBase.OnCheckedChanged(e)
    End Sub
End Class
