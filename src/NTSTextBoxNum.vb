''' <summary>
''' Campo numerico legato a un campo del database. Un valore che non è un numero o che è fuori dai
''' limiti dati da SOLNONEXSetParam è rifiutato con un messaggio e torna il valore precedente;
''' ValidatedAndChanged è sollevato quando un valore accettato è diverso dal precedente.
''' </summary>
Public Class NTSTextBoxNum
    Inherits DevExpress.XtraEditors.ButtonEdit

#Region "Proprietà"
    Public Property NTSDbField As String = ""
    Public Property NTSFormat As String = ""
    Public Property NTSOldValue As String = ""
    Public Property NTSForzaVisZoom As Boolean = False
    ''' <summary>Descrizione del campo per messaggi e regole.</summary>
    Public Property NTSDescrizione As String = ""

    Private oMenu As CLE__MENU
    Private bLimiti As Boolean = False
    Private dMin As Double
    Private dMax As Double

    ''' <summary>
    ''' Rimette un valore nel campo e nel record a cui è legato.
    ''' </summary>
    Public Property NTSTextDB As String
        Get
            Return Text
        End Get
        Set(ByVal value As String)
            Text = value
            NTSOldValue = value
            For Each b As Binding In DataBindings
                b.WriteValue()
            Next
        End Set
    End Property
#End Region

    Public Event ValidatedAndChanged(ByVal sender As Object, ByVal e As EventArgs)

    Public Overridable Sub SOLNONEXSetParam(ByVal Menu As CLE__MENU, ByVal strDescrizione As String, ByVal strFormato As String, ByVal nCifre As Integer, ByVal dMinimo As Double, ByVal dMassimo As Double)
        oMenu = Menu
        NTSDescrizione = strDescrizione
        NTSFormat = strFormato
        Properties.MaxLength = nCifre
        dMin = dMinimo
        dMax = dMassimo
        bLimiti = True
    End Sub

    Protected Overrides Sub OnValidating(ByVal e As System.ComponentModel.CancelEventArgs)
        Dim dValore As Double = 0
        If bLimiti Then
            If (Text.Trim <> "" AndAlso Not Double.TryParse(Text, dValore)) OrElse dValore < dMin OrElse dValore > dMax Then
                oMenu.App.MsgBoxErr(oMenu.App.Tr(Me, 0, "Valore non valido per '|" & NTSDescrizione & "|': indicare un numero da |" &
                                                 dMin.ToString & "| a |" & dMax.ToString & "|"))
                Text = NTSOldValue
            ElseIf NTSFormat <> "" Then
                Text = dValore.ToString(NTSFormat)
            End If
        End If
        MyBase.OnValidating(e)
    End Sub

    Protected Overrides Sub OnValidated(ByVal e As EventArgs)
        MyBase.OnValidated(e)
        If Text <> NTSOldValue Then
            NTSOldValue = Text
            RaiseEvent ValidatedAndChanged(Me, EventArgs.Empty)
        End If
    End Sub
End Class
