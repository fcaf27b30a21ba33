''' <summary>
''' Connessione al database PostgreSQL, dalla stringa delle impostazioni.
''' </summary>
Public Class CLE__COMM
    Public strConnessione As String

    Public Sub New(ByVal strConn As String)
        strConnessione = strConn
    End Sub

    Public Overridable Function ApriConnessione() As NpgsqlConnection
        Dim conn As New NpgsqlConnection(strConnessione)
        conn.Open()
        Return conn
    End Function
End Class
