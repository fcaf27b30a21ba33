''' <summary>
''' Entity dell'inizializzazione database azienda: il record TABINSG della ditta, i controlli sulle
''' lunghezze di serie e codice articolo, i moduli supplementari e partner, i moduli acquistati.
''' </summary>
Public Class CLE__INSG

#Region "Variabili"
    Public Event RemoteEvent(ByVal sender As Object, ByVal e As IO.ErrorEventArgs)
    Public bInternazionale As Boolean = False

    Protected oApp As CLE__APP
    Protected oScript As Object
    Protected oCleComm As CLE__COMM
    Protected strDittaCorrente As String = ""
    Protected dsShared As DataSet
    Protected daInsg As NpgsqlDataAdapter
    Protected cbInsg As NpgsqlCommandBuilder
    ''' <summary>Catalogo dei moduli (posizione, descrizione), letto una volta.</summary>
    Protected dtModuli As DataTable
#End Region

    Public Overridable Function Init(ByRef App As CLE__APP, ByRef Script As Object, ByRef CleComm As CLE__COMM, ByVal strParam As String,
                                     ByVal bRemoting As Boolean, ByVal strRemoteServer As String, ByVal strRemotePort As String) As Boolean
        oApp = App
        oScript = Script
        oCleComm = CleComm
        Return True
    End Function

#Region "Record TABINSG"
    ''' <summary>
    ''' Legge in ds la tabella TABINSG con il record della ditta.
    ''' </summary>
    Public Overridable Function Apri(ByVal strDitta As String, ByRef ds As DataSet) As Boolean
        Try
            strDittaCorrente = strDitta
            daInsg = New NpgsqlDataAdapter("SELECT * FROM tabinsg WHERE codditt = @codditt", oCleComm.strConnessione)
            daInsg.SelectCommand.Parameters.AddWithValue("codditt", strDitta)
            cbInsg = New NpgsqlCommandBuilder(daInsg)
            ds = New DataSet
            daInsg.Fill(ds, "TABINSG")
            dsShared = ds
            Return True
        Catch ex As Exception
            RaiseEvent RemoteEvent(Me, New IO.ErrorEventArgs(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Aggiunge il record della ditta con i valori predefiniti delle colonne.
    ''' </summary>
    Public Overridable Function Nuovo() As Boolean
        Try
            Using conn As NpgsqlConnection = oCleComm.ApriConnessione(),
                  cmd As New NpgsqlCommand("INSERT INTO tabinsg (codditt) VALUES (@codditt)", conn)
                cmd.Parameters.AddWithValue("codditt", strDittaCorrente)
                cmd.ExecuteNonQuery()
            End Using
            daInsg.Fill(dsShared, "TABINSG")
            Return True
        Catch ex As Exception
            RaiseEvent RemoteEvent(Me, New IO.ErrorEventArgs(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Scrive nel database le modifiche del record (con bDelete lo cancella).
    ''' </summary>
    Public Overridable Function Salva(ByVal bDelete As Boolean) As Boolean
        Try
            If bDelete Then
                For Each dr As DataRow In dsShared.Tables("TABINSG").Rows
                    dr.Delete()
                Next
            End If
            daInsg.Update(dsShared.Tables("TABINSG"))
            Return True
        Catch ex As Exception
            RaiseEvent RemoteEvent(Me, New IO.ErrorEventArgs(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Annulla le modifiche non salvate rileggendo il record, così i controlli collegati mostrano
    ''' di nuovo i valori salvati.
    ''' </summary>
    Public Overridable Function Ripristina(ByVal nPosizione As Integer, ByVal strFiltro As String) As Boolean
        Try
            dsShared.Tables("TABINSG").Clear()
            daInsg.Fill(dsShared, "TABINSG")
            Return True
        Catch ex As Exception
            RaiseEvent RemoteEvent(Me, New IO.ErrorEventArgs(ex))
            Return False
        End Try
    End Function
#End Region

#Region "Lunghezze serie e codice articolo"
    Protected Overridable Function LeggiIntero(ByVal strSql As String) As Integer
        Using conn As NpgsqlConnection = oCleComm.ApriConnessione(), cmd As New NpgsqlCommand(strSql, conn)
            cmd.Parameters.AddWithValue("codditt", strDittaCorrente)
            Return CLN__STD.NTSCInt(cmd.ExecuteScalar())
        End Using
    End Function

    ''' <summary>
    ''' False quando in documenti, ordini o scadenze è usata una serie più lunga di nLen.
    ''' </summary>
    Public Overridable Function VerificaLenSerie(ByVal nLen As Integer) As Boolean
        Return LeggiIntero("SELECT MAX(LENGTH(serie)) FROM (SELECT tm_serie AS serie FROM testmag WHERE codditt = @codditt " &
                           "UNION ALL SELECT td_serie FROM testord WHERE codditt = @codditt " &
                           "UNION ALL SELECT sc_serie FROM scaden WHERE codditt = @codditt) s") <= nLen
    End Function

    Public Overridable Function VerificaLenCodart(ByVal nLen As Integer) As Boolean
        Return GetMaxCodartLen() <= nLen
    End Function

    ''' <summary>
    ''' Lunghezza del codice articolo o codice alternativo più lungo.
    ''' </summary>
    Public Overridable Function GetMaxCodartLen() As Integer
        Return LeggiIntero("SELECT MAX(LENGTH(cod)) FROM (SELECT ar_codart AS cod FROM artico WHERE codditt = @codditt " &
                           "UNION ALL SELECT aa_codalt FROM artalt WHERE codditt = @codditt) c")
    End Function
#End Region

#Region "Moduli"
    Protected Overridable Sub ImpostaModuli(ByVal strPrefissi() As String)
        Dim dr As DataRow = dsShared.Tables("TABINSG").Rows(0)
        dr.EndEdit()
        For Each strPrefisso As String In strPrefissi
            For i As Integer = 1 To 30
                dr(strPrefisso & i.ToString) = "N"
            Next
        Next
    End Sub

    Public Overridable Sub DisabilitaSupl()
        ImpostaModuli(New String() {"tb_modsup_", "tb_modsupext_"})
    End Sub

    Public Overridable Sub DisabilitaPartner()
        ImpostaModuli(New String() {"tb_modptn_", "tb_modptnext_"})
    End Sub

    ''' <summary>
    ''' Riempie dtPtn e dtPtnext (colonna cod) dalle due tabelle dei moduli partner, in ordine.
    ''' </summary>
    Public Overridable Sub AssegnaNomiPartner(ByRef dtPtn As DataTable, ByRef dtPtnext As DataTable)
        Using da As New NpgsqlDataAdapter("SELECT cod FROM tabmodptn ORDER BY cod", oCleComm.strConnessione)
            da.Fill(dtPtn)
        End Using
        Using da As New NpgsqlDataAdapter("SELECT cod FROM tabmodptnext ORDER BY cod", oCleComm.strConnessione)
            da.Fill(dtPtnext)
        End Using
    End Sub

    Protected Overridable Function CatalogoModuli() As DataTable
        If dtModuli Is Nothing Then
            dtModuli = New DataTable
            Using da As New NpgsqlDataAdapter("SELECT mo_posiz, mo_descr FROM tabmodu ORDER BY mo_posiz", oCleComm.strConnessione)
                da.Fill(dtModuli)
            End Using
            dtModuli.PrimaryKey = New DataColumn() {dtModuli.Columns("mo_posiz")}
        End If
        Return dtModuli
    End Function

    ''' <summary>
    ''' Un carattere per posizione del catalogo moduli: "S" acquistato, "N" no, dal servizio di
    ''' attivazione.
    ''' </summary>
    Public Overridable Function GetModuliAcq(ByRef strModuli As String) As Boolean
        strModuli = CLS__ATTIVAZIONE.ModuliAcquistati(strDittaCorrente, CatalogoModuli().Rows.Count)
        Return True
    End Function

    Public Overridable Function OttieniDesModuloAcq(ByVal nPosizione As Integer) As String
        Dim dr As DataRow = CatalogoModuli().Rows.Find(nPosizione)
        If dr Is Nothing Then Return ""
        Return dr!mo_descr.ToString
    End Function
#End Region

End Class
