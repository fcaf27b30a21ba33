<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Applicazione dei test: registra i messaggi e risponde alle domande con le risposte in coda.
''' </summary>
Public Class AppTest
    Inherits CLE__APP

    Public Messaggi As New List(Of String)
    Public Risposte As New Queue(Of DialogResult)

    Public Overrides Sub MsgBoxErr(ByVal strTesto As String)
        Messaggi.Add(strTesto)
    End Sub

    Public Overrides Function MsgBoxInfoYesNo_DefYes(ByVal strTesto As String) As DialogResult
        Messaggi.Add(strTesto)
        Return Risposte.Dequeue()
    End Function

    Public Overrides Function MsgBoxInfoYesNo_DefNo(ByVal strTesto As String) As DialogResult
        Messaggi.Add(strTesto)
        Return Risposte.Dequeue()
    End Function
End Class

Public Module Aiuto
    ''' <summary>Apre la form per la ditta come la apre Sub Main; Prima agisce tra Init e apertura.</summary>
    Public Function ApriForm(ByVal strDitta As String, Optional ByVal oApp As AppTest = Nothing, Optional ByVal Prima As Action(Of FRM__INSG) = Nothing) As FRM__INSG
        If oApp Is Nothing Then oApp = New AppTest
        ' Sotto Mono i finalizzatori delle form già chiuse girano qui, non mentre la nuova form disegna.
        GC.Collect()
        GC.WaitForPendingFinalizers()
        Dim frm As New FRM__INSG
        Assert.True(frm.Init(CLS__MAIN.CreaMenu(oApp), New CLE__CLDP, strDitta))
        If Prima IsNot Nothing Then Prima(frm)
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

    Public Function Esegui(ByVal strSql As String, ParamArray oParam() As Object) As Object
        Using conn As New NpgsqlConnection(Configuration.ConfigurationManager.AppSettings("Connessione")), cmd As New NpgsqlCommand(strSql, conn)
            conn.Open()
            For i As Integer = 0 To oParam.Length - 1
                cmd.Parameters.AddWithValue("p" & i.ToString, oParam(i))
            Next
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>Toglie dal database i dati della ditta.</summary>
    Public Sub PulisciDitta(ByVal strDitta As String)
        Esegui("DELETE FROM settingbus")
        For Each strTabella As String In {"tabinsg", "artico", "artalt", "testmag", "testord", "scaden"}
            Esegui("DELETE FROM " & strTabella & " WHERE codditt = @p0", strDitta)
        Next
    End Sub

    ''' <summary>Spunta o toglie una casella come l'utente, sulla sua pagina.</summary>
    Public Sub Spunta(ByVal frm As FRM__INSG, ByVal ck As NTSCheckBox, ByVal bValore As Boolean)
        Dim ctrl As Control = ck
        Do Until TypeOf ctrl Is TabPage
            ctrl = ctrl.Parent
        Loop
        frm.tsInsg.SelectedTab = CType(ctrl, TabPage)
        Application.DoEvents()
        ck.Checked = bValore
    End Sub

    ''' <summary>Scrive un valore in un campo come lo scrive l'utente, e passa al campo successivo (o vi resta).</summary>
    Public Sub Scrivi(ByVal frm As FRM__INSG, ByVal ed As NTSTextBoxNum, ByVal strValore As String, Optional ByVal bPassaOltre As Boolean = True)
        frm.tsInsg.SelectedTabPage = frm.NtsTabPage3
        Application.DoEvents()
        frm.ActiveControl = ed
        ed.Text = strValore
        If bPassaOltre Then frm.ActiveControl = frm.cbTb_opz_1
    End Sub
End Module
