''' <summary>
''' Combo legata a un campo del database attraverso il suo SelectedValue.
''' </summary>
Public Class NTSComboBox
    Inherits DevExpress.XtraEditors.ComboBoxEdit

    Public Property NTSDbField As String = ""
    ''' <summary>Descrizione del campo per messaggi e regole.</summary>
    Public Property NTSDescrizione As String = ""

    Public Overridable Sub SOLNONEXSetParam(ByVal strDescrizione As String)
        NTSDescrizione = strDescrizione
    End Sub
End Class
