''' <summary>
''' Menu del programma: applicazione, connessione, moduli della ditta e impostazioni.
''' </summary>
Public Class CLE__MENU

#Region "Variabili"
    Public App As CLE__APP
    Public oCleComm As CLE__COMM
#End Region

    Public Sub New(ByVal oApp As CLE__APP, ByVal oComm As CLE__COMM)
        App = oApp
        oCleComm = oComm
    End Sub

    ''' <summary>
    ''' Le entity girano in questo processo: non c'è un server remoto.
    ''' </summary>
    Public Overridable Function Remoting(ByVal strDll As String, ByRef strServer As String, ByRef strPort As String) As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Maschera dei moduli estesi della ditta dal suo record TABINSG: il bit k è acceso quando il
    ''' k-esimo di tb_mod3_1…15, tb_mod4_1…15 vale "S" (il bit 17 è tb_mod4_3, International).
    ''' </summary>
    Public Overridable Function ModuliExtDittaDitt(ByVal strDitta As String) As Integer
        Dim nModuli As Integer = 0
        Dim dt As New DataTable
        Using da As New NpgsqlDataAdapter("SELECT * FROM tabinsg WHERE codditt = @codditt", oCleComm.strConnessione)
            da.SelectCommand.Parameters.AddWithValue("codditt", strDitta)
            da.Fill(dt)
        End Using
        If dt.Rows.Count = 0 Then Return 0
        For k As Integer = 0 To 29
            If dt.Rows(0)("tb_mod" & (3 + k \ 15).ToString & "_" & (k Mod 15 + 1).ToString).ToString = "S" Then nModuli = nModuli Or (1 << k)
        Next
        Return nModuli
    End Function

#Region "Impostazioni"
    Public Overridable Sub SaveSettingBus(ByVal strSezione As String, ByVal strSub1 As String, ByVal strSub2 As String, ByVal strChiave As String, ByVal strValore As String,
                                          ByVal strDescrizione As String, ByVal strOpz1 As String, ByVal strOpz2 As String, ByVal strOpz3 As String)
        Using conn As NpgsqlConnection = oCleComm.ApriConnessione(),
              cmd As New NpgsqlCommand("INSERT INTO settingbus (sb_sezione, sb_sub1, sb_sub2, sb_chiave, sb_valore) VALUES (@sezione, @sub1, @sub2, @chiave, @valore) " &
                                       "ON CONFLICT (sb_sezione, sb_sub1, sb_sub2, sb_chiave) DO UPDATE SET sb_valore = EXCLUDED.sb_valore", conn)
            cmd.Parameters.AddWithValue("sezione", strSezione)
            cmd.Parameters.AddWithValue("sub1", strSub1)
            cmd.Parameters.AddWithValue("sub2", strSub2)
            cmd.Parameters.AddWithValue("chiave", strChiave)
            cmd.Parameters.AddWithValue("valore", strValore)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Overridable Function GetSettingBus(ByVal strSezione As String, ByVal strSub1 As String, ByVal strSub2 As String, ByVal strChiave As String, ByVal strDefault As String) As String
        Using conn As NpgsqlConnection = oCleComm.ApriConnessione(),
              cmd As New NpgsqlCommand("SELECT sb_valore FROM settingbus WHERE sb_sezione = @sezione AND sb_sub1 = @sub1 AND sb_sub2 = @sub2 AND sb_chiave = @chiave", conn)
            cmd.Parameters.AddWithValue("sezione", strSezione)
            cmd.Parameters.AddWithValue("sub1", strSub1)
            cmd.Parameters.AddWithValue("sub2", strSub2)
            cmd.Parameters.AddWithValue("chiave", strChiave)
            Dim oValore As Object = cmd.ExecuteScalar()
            If oValore Is Nothing OrElse IsDBNull(oValore) Then Return strDefault
            Return oValore.ToString
        End Using
    End Function

    ''' <summary>
    ''' Legge in App.oGvar le opzioni sconti scritte da SaveSettingBus ("OPZIONI", chiave = nome
    ''' della variabile senza "str"); un'impostazione assente lascia il valore predefinito.
    ''' </summary>
    Public Overridable Sub CaricaGvar()
        For Each campo As Reflection.FieldInfo In GetType(CLE__GVAR).GetFields()
            campo.SetValue(App.oGvar, GetSettingBus("OPZIONI", ".", ".", campo.Name.Substring(3), campo.GetValue(App.oGvar).ToString))
        Next
    End Sub
#End Region

End Class
