''' <summary>
''' Funzioni comuni a tutte le form: conversioni, gestione errori, creazione delle entity,
''' collegamento dei controlli ai dati, script di personalizzazione.
''' </summary>
Public Class CLN__STD

#Region "Conversioni"
    Public Shared Function NTSCInt(ByVal oValore As Object) As Integer
        If oValore Is Nothing OrElse IsDBNull(oValore) Then Return 0
        Return CInt(Val(oValore.ToString))
    End Function
#End Region

#Region "Errori"
    ''' <summary>
    ''' Accoda l'errore al file di log, lo mostra se richiesto e ne restituisce il testo.
    ''' </summary>
    Public Shared Function GestError(ByVal ex As Exception, ByVal frm As Object, ByVal strNota As String, ByVal strInfoError As String, ByVal strLogFile As String, ByVal bMostra As Boolean) As String
        Dim strNomeForm As String = ""
        If TypeOf frm Is Control Then strNomeForm = CType(frm, Control).Name
        Dim strErr As String = "Errore in " & strNomeForm & ": " & ex.Message & IIf(strNota <> "", " (" & strNota & ")", "").ToString
        Try
            If strLogFile <> "" Then
                IO.File.AppendAllText(strLogFile, Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & strInfoError & " " & strErr & vbCrLf & ex.ToString & vbCrLf)
            End If
        Catch exLog As Exception
            strErr &= vbCrLf & "(log non scritto: " & exLog.Message & ")"
        End Try
        If bMostra Then
            If TypeOf frm Is FRM__CHIL AndAlso CType(frm, FRM__CHIL).oApp IsNot Nothing Then
                CType(frm, FRM__CHIL).oApp.MsgBoxErr(strErr)
            Else
                MessageBox.Show(strErr, "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If
        Return strErr
    End Function
#End Region

#Region "Entity e script"
    ''' <summary>
    ''' Crea la classe del programma di nome strClasse. Restituisce False, con il motivo in strErr,
    ''' quando non è possibile.
    ''' </summary>
    Public Shared Function SOLNONEXIstanziaDll(ByVal strServerDir As String, ByVal strNetDir As String, ByVal strDll As String, ByVal strClasse As String,
                                               ByRef oOggetto As Object, ByRef strErr As String, ByVal bRemoting As Boolean, ByVal strRemoteServer As String, ByVal strRemotePort As String) As Boolean
        Try
            Dim tipo As Type = GetType(CLN__STD).Assembly.GetType("SytaVan." & strClasse)
            If tipo Is Nothing Then
                strErr = "Classe " & strClasse & " (" & strDll & ") non trovata"
                Return False
            End If
            oOggetto = Activator.CreateInstance(tipo)
            Return True
        Catch ex As Exception
            strErr = ex.Message
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Chiama il metodo strMetodo dello script di personalizzazione della form, se ne ha uno che
    ''' lo contiene.
    ''' </summary>
    Public Shared Function SOLNONEXScriptExec(ByVal strMetodo As String, ByVal frm As FRM__CHIL, ByVal oParam() As Object) As Object
        If frm.SOLNONEXScript Is Nothing Then Return Nothing
        Dim mi As Reflection.MethodInfo = frm.SOLNONEXScript.GetType.GetMethod(strMetodo)
        If mi Is Nothing Then Return Nothing
        Return mi.Invoke(frm.SOLNONEXScript, oParam)
    End Function
#End Region

#Region "Collegamento ai dati"
    Public Shared Function NTSTuttiControlli(ByVal ctrlPadre As Control) As List(Of Control)
        Dim lista As New List(Of Control)
        For Each ctrl As Control In ctrlPadre.Controls
            lista.Add(ctrl)
            lista.AddRange(NTSTuttiControlli(ctrl))
        Next
        Return lista
    End Function

    Public Shared Sub NTSFormClearDataBinding(ByVal frm As Form)
        For Each ctrl As Control In NTSTuttiControlli(frm)
            ctrl.DataBindings.Clear()
        Next
    End Sub

    ''' <summary>
    ''' Collega a bs ogni controllo che ha un campo "tabella.colonna": le caselle di spunta con i
    ''' loro valori spuntato/non spuntato, i campi numerici con il loro valore, le combo con il
    ''' valore selezionato.
    ''' </summary>
    Public Shared Sub NTSFormAddDataBinding(ByVal bs As BindingSource, ByVal frm As Form)
        For Each ctrl As Control In NTSTuttiControlli(frm)
            If TypeOf ctrl Is NTSCheckBox Then
                Dim ck As NTSCheckBox = CType(ctrl, NTSCheckBox)
                If ck.NTSText.NTSdbField = "" Then Continue For
                Dim b As New Binding("Checked", bs, NTSColonna(ck.NTSText.NTSdbField), False, DataSourceUpdateMode.OnPropertyChanged)
                AddHandler b.Format, Sub(s, e) e.Value = (e.Value.ToString = ck.NTSCheckValue)
                AddHandler b.Parse, Sub(s, e) e.Value = IIf(CBool(e.Value), ck.NTSCheckValue, ck.NTSUnCheckValue)
                ck.DataBindings.Add(b)
            ElseIf TypeOf ctrl Is NTSTextBoxNum Then
                Dim ed As NTSTextBoxNum = CType(ctrl, NTSTextBoxNum)
                If ed.NTSDbField = "" Then Continue For
                Dim b As New Binding("Text", bs, NTSColonna(ed.NTSDbField), False, DataSourceUpdateMode.OnValidation)
                AddHandler b.Format, Sub(s, e)
                                         e.Value = e.Value.ToString
                                         ed.NTSOldValue = e.Value.ToString
                                     End Sub
                AddHandler b.Parse, Sub(s, e) e.Value = Val(e.Value.ToString)
                ed.DataBindings.Add(b)
            ElseIf TypeOf ctrl Is NTSComboBox Then
                Dim cb As NTSComboBox = CType(ctrl, NTSComboBox)
                If cb.NTSDbField = "" Then Continue For
                cb.DataBindings.Add("SelectedValue", bs, NTSColonna(cb.NTSDbField), False, DataSourceUpdateMode.OnPropertyChanged)
            End If
        Next
    End Sub

    Private Shared Function NTSColonna(ByVal strDbField As String) As String
        Return strDbField.Substring(strDbField.IndexOf("."c) + 1)
    End Function
#End Region

End Class
