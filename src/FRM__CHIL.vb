''' <summary>
''' Base di tutte le form figlie del programma: contesto (applicazione, menu, ditta), tool tip,
''' validazione dell'ultimo controllo, eventi delle entity, regole GCTL dei controlli e guida (F1).
''' </summary>
Public Class FRM__CHIL
    Inherits System.Windows.Forms.Form

#Region "Variabili"
    Public oApp As CLE__APP
    Public oMenu As CLE__MENU
    Public DittaCorrente As String = ""
    Public GctlTipoDoc As String = ""
    Public bRemoting As Boolean = False
    Public strRemoteServer As String = ""
    Public strRemotePort As String = ""
    Public SOLNONEXScript As Object = Nothing
    Public frmPopup As New DevExpress.Utils.ToolTipController
    Public frmAuto As New DevExpress.Utils.ToolTipController
    Public dttSmartArt As New DevExpress.Utils.ToolTipController
#End Region

#Region "Inizializzazione controlli"
    ''' <summary>
    ''' Apre (bEnd False) e chiude (bEnd True) l'impostazione dei controlli della form; alla chiusura
    ''' assegna al controller dei tool tip i Tooltip delle etichette.
    ''' </summary>
    Public Overridable Sub InitControlsBeginEndInit(ByVal frm As Form, ByVal bEnd As Boolean)
        If Not bEnd Then
            frm.SuspendLayout()
            Return
        End If
        For Each ctrl As Control In CLN__STD.NTSTuttiControlli(frm)
            If TypeOf ctrl Is NTSLabel AndAlso CType(ctrl, NTSLabel).Tooltip <> "" Then
                dttSmartArt.SetToolTip(ctrl, CType(ctrl, NTSLabel).Tooltip)
            End If
        Next
        frm.ResumeLayout()
    End Sub

    ''' <summary>
    ''' Valida il controllo attivo e chiude la modifica in corso, così il dataset contiene quanto
    ''' è a video.
    ''' </summary>
    Public Overridable Sub ValidaLastControl()
        ' Lasciare il controllo attivo lo valida (ContainerControl.Validate manca sotto Mono).
        Dim ctrlAttivo As Control = Me.ActiveControl
        If ctrlAttivo IsNot Nothing AndAlso Me.SelectNextControl(ctrlAttivo, True, True, True, True) Then Me.ActiveControl = ctrlAttivo
        For Each ctrl As Control In CLN__STD.NTSTuttiControlli(Me)
            For Each b As Binding In ctrl.DataBindings
                b.BindingManagerBase.EndCurrentEdit()
            Next
        Next
    End Sub

    Public Overridable Sub GestisciEventiEntity(ByVal sender As Object, ByVal e As IO.ErrorEventArgs)
        CLN__STD.GestError(e.GetException, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
    End Sub
#End Region

#Region "Guida"
    ' Il carattere per cui sono disegnate le form (AutoScaleDimensions 6×13), preso da ogni controllo.
    ' Uno solo per tutte le form: sotto Mono un carattere rilasciato dal finalizzatore mentre si disegna
    ' del testo rovina la memoria di libgdiplus.
    Private Shared ReadOnly fntForm As New Font("Tahoma", 8.25!)

    Public Sub New()
        KeyPreview = True
        Font = fntForm
    End Sub

    Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
        If e.KeyData = Keys.F1 Then
            MostraGuida()
            e.Handled = True
        End If
        MyBase.OnKeyDown(e)
    End Sub

    ''' <summary>
    ''' Mostra la guida della form, dal file Help\nome form.txt della cartella di rete.
    ''' </summary>
    Public Overridable Sub MostraGuida()
        Try
            Dim strFile As String = IO.Path.Combine(oApp.NetDir, "Help", Me.Name & ".txt")
            Dim frmGuida As New Form With {.Name = "FRM__GUIDA", .Text = Me.Text & " - Guida", .Size = New Size(520, 420)}
            frmGuida.Controls.Add(New TextBox With {.Multiline = True, .ReadOnly = True, .Dock = DockStyle.Fill,
                                                    .ScrollBars = ScrollBars.Vertical, .Text = IO.File.ReadAllText(strFile)})
            frmGuida.Show(Me)
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
#End Region

#Region "Regole GCTL"
    ''' <summary>
    ''' Regole dei controlli salvate per il nome della form, GctlTipoDoc e controllo.
    ''' </summary>
    Protected Overridable Function GctlLeggiRegole() As DataTable
        Dim dt As New DataTable
        Using da As New NpgsqlDataAdapter("SELECT * FROM gctl WHERE gc_form = @form AND gc_tipodoc = @tipodoc", oMenu.oCleComm.strConnessione)
            da.SelectCommand.Parameters.AddWithValue("form", Me.Name)
            da.SelectCommand.Parameters.AddWithValue("tipodoc", GctlTipoDoc)
            da.Fill(dt)
        End Using
        Return dt
    End Function

    Public Overridable Sub GctlSetRoules()
        For Each dr As DataRow In GctlLeggiRegole().Rows
            For Each ctrl As Control In Me.Controls.Find(dr!gc_controllo.ToString, True)
                If dr!gc_visibile.ToString = "N" Then ctrl.Visible = False
                If dr!gc_abilitato.ToString = "N" Then ctrl.Enabled = False
            Next
        Next
    End Sub

    ''' <summary>
    ''' Scrive i valori predefiniti delle regole nel record corrente attraverso i controlli
    ''' collegati; con bSoloSeVuoto solo nei campi vuoti.
    ''' </summary>
    Public Overridable Sub GctlApplicaDefaultValue(ByVal bSoloSeVuoto As Boolean)
        For Each dr As DataRow In GctlLeggiRegole().Rows
            If IsDBNull(dr!gc_default) Then Continue For
            For Each ctrl As Control In Me.Controls.Find(dr!gc_controllo.ToString, True)
                For Each b As Binding In ctrl.DataBindings
                    Dim drDati As DataRow = CType(b.BindingManagerBase.Current, DataRowView).Row
                    If bSoloSeVuoto AndAlso Not GctlVuoto(drDati(b.BindingMemberInfo.BindingField)) Then Continue For
                    drDati(b.BindingMemberInfo.BindingField) = dr!gc_default
                Next
            Next
        Next
    End Sub

    ''' <summary>
    ''' Con il record modificato rifiuta, con un messaggio, un campo obbligatorio vuoto.
    ''' </summary>
    Public Overridable Function GctlControllaOutNotEqual() As Boolean
        For Each dr As DataRow In GctlLeggiRegole().Rows
            If dr!gc_obbligatorio.ToString <> "S" Then Continue For
            For Each ctrl As Control In Me.Controls.Find(dr!gc_controllo.ToString, True)
                For Each b As Binding In ctrl.DataBindings
                    Dim drDati As DataRow = CType(b.BindingManagerBase.Current, DataRowView).Row
                    If drDati.RowState = DataRowState.Unchanged Then Continue For
                    If GctlVuoto(drDati(b.BindingMemberInfo.BindingField)) Then
                        Dim oCtrl As Object = ctrl
                        oApp.MsgBoxErr(oApp.Tr(Me, 0, "Il campo '|" & oCtrl.NTSDescrizione & "|' è obbligatorio"))
                        Return False
                    End If
                Next
            Next
        Next
        Return True
    End Function

    Private Shared Function GctlVuoto(ByVal oValore As Object) As Boolean
        Return IsDBNull(oValore) OrElse oValore.ToString.Trim = "" OrElse (IsNumeric(oValore) AndAlso Val(oValore.ToString) = 0)
    End Function
#End Region

End Class
