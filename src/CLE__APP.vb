''' <summary>
''' Contesto dell'applicazione: ditta predefinita, cartelle, log degli errori, variabili globali,
''' testi e messaggi. I messaggi sono Overridable, così un test può rispondere alle domande.
''' </summary>
Public Class CLE__APP

#Region "Variabili"
    Public Ditta As String = ""
    Public ServerDir As String = ""
    Public NetDir As String = ""
    Public ChildImageDir As String = ""
    Public InfoError As String = ""
    Public ErrorLogFile As String = ""
    Public oGvar As New CLE__GVAR
#End Region

#Region "Testi e messaggi"
    ''' <summary>
    ''' Non c'è una tabella di traduzioni: restituisce il testo senza i segni |.
    ''' </summary>
    Public Overridable Function Tr(ByVal frm As Object, ByVal lId As Long, ByVal strTesto As String) As String
        Return strTesto.Replace("|", "")
    End Function

    Public Overridable Sub MsgBoxErr(ByVal strTesto As String)
        MessageBox.Show(strTesto, "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    Public Overridable Function MsgBoxInfoYesNo_DefYes(ByVal strTesto As String) As DialogResult
        Return MessageBox.Show(strTesto, "Informazione", MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
    End Function

    Public Overridable Function MsgBoxInfoYesNo_DefNo(ByVal strTesto As String) As DialogResult
        Return MessageBox.Show(strTesto, "Informazione", MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)
    End Function
#End Region

End Class
