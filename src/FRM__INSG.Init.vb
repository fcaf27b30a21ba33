' Prepares the form for use: Init records the menu, its application object and the call
' parameters, picks the company code, builds the controls, then creates and initializes the entity
' the form works through. The entity is built from the BN__INSG/BE__INSG pair and cast to
' CLE__INSG. It is wired to GestisciEventiEntity through its RemoteEvent, then initialized with
' the remoting settings the menu reports. The remaining declarations are the form's event-bound
' controls.
Imports System.Reflection.FieldInfo
Imports System.Runtime.Remoting
Imports System.Runtime.Remoting.Channels
Imports SytaVan.CLN__STD
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository

Partial Public Class FRM__INSG
    Inherits FRM__CHIL

    ''' <summary>
    ''' Init must run before the form is used, since oApp, DittaCorrente and oCleInsg are only set
    ''' here.
    ''' </summary>
    Public Function Init(ByRef Menu As CLE__MENU, ByRef Param As CLE__CLDP, Optional ByVal Ditta As String = "", Optional ByRef SharedControls As CLE__EVNT = Nothing) As Boolean
        Dim strError As String
        Dim oEnti As Object

        Me.oMenu = Menu

        Me.oApp = oMenu.App

        Me.oCallParams = Param

        ' An empty Ditta falls back to the application's company, so a call with only Menu and
        ' Param works on oApp.Ditta.
        If Ditta <> "" Then
            Me.DittaCorrente = Ditta
        Else
            Me.DittaCorrente = Me.oApp.Ditta
        End If

        Me.GctlTipoDoc = ""

        'Inizializzo il form
        InitializeComponent()
        ' Taking the size right after InitializeComponent keeps the form from shrinking below its
        ' designed layout.
        Me.MinimumSize = Me.Size

        'Costruisco l'entity necessaria
        strError = ""
        oEnti = Nothing
        ' On failure strError holds the reason, which is shown between pipe characters so empty or
        ' padded text stays visible.
        If Not SOLNONEXIstanziaDll(oApp.ServerDir, oApp.NetDir, "BN__INSG", "BE__INSG", oEnti, strError, False, "", "") Then
            Me.oApp.MsgBoxErr(Me.oApp.Tr(Me, 128300150998106752, "ERRORE in fase di creazione Entity:" & ControlChars.CrLf & "|" & strError & "|"))
            Init = False
            Exit Function
        End If

        ' The cast throws if the created object is not a CLE__INSG.
        Me.oCleInsg = CType(oEnti, CLE__INSG)

        'Se è previsto il known, verifico se devo fare la Get o una New
        Me.bRemoting = Menu.Remoting("BN__INSG", strRemoteServer, strRemotePort)

        'Aggancio gli eventi dell'entity (SOLO il remote event)...
        AddHandler oCleInsg.RemoteEvent, AddressOf GestisciEventiEntity

        'Inizializzo l'entity; passargli dei parametri (oltre a DittaCorrente) può
        'avere senso per inizializzare dei Memvar, altrimenti passerò solo DittaCorrente
        'Importante: passo le connessioni dello USER.
        If Not oCleInsg.Init(oApp, SOLNONEXScript, Me.oMenu.oCleComm, "", Me.bRemoting, Me.strRemoteServer, Me.strRemotePort) Then
            ' By this point the handler is attached and oCleInsg is set, yet the caller gets only
            ' False, with no message shown here.
            Return False
        End If
        Return True
    End Function


    ''' <summary>
    ''' Declared WithEvents so event handlers with Handles clauses can bind to these controls.
    ''' </summary>
    Public WithEvents cbSc6 As SytaVan.NTSComboBox

    Public WithEvents cbSc5 As SytaVan.NTSComboBox

    Public WithEvents cbSc4 As SytaVan.NTSComboBox

    Public WithEvents cbSc3 As SytaVan.NTSComboBox

    Public WithEvents cbSc2 As SytaVan.NTSComboBox

    Public WithEvents cbSc1 As SytaVan.NTSComboBox

    Public WithEvents ckSc6 As SytaVan.NTSCheckBox

    Public WithEvents ckSc5 As SytaVan.NTSCheckBox

    Public WithEvents ckSc4 As SytaVan.NTSCheckBox

    Public WithEvents ckSc3 As SytaVan.NTSCheckBox

    Public WithEvents ckSc2 As SytaVan.NTSCheckBox

    Public WithEvents ckSc1 As SytaVan.NTSCheckBox

    Public WithEvents lbPrior As SytaVan.NTSLabel

    Public WithEvents cbScPrior As SytaVan.NTSComboBox

    Public WithEvents ckSconti As SytaVan.NTSCheckBox

    Public WithEvents ckSconClCliDaList As SytaVan.NTSCheckBox
    Public WithEvents ckSconSpecNoCum As SytaVan.NTSCheckBox

    Public WithEvents lbSc1 As SytaVan.NTSLabel

    Public WithEvents lbSc6 As SytaVan.NTSLabel

    Public WithEvents lbSc5 As SytaVan.NTSLabel

    Public WithEvents lbSc4 As SytaVan.NTSLabel

    Public WithEvents lbSc3 As SytaVan.NTSLabel

    Public WithEvents lbSc2 As SytaVan.NTSLabel

    Public WithEvents ckSconGenex As SytaVan.NTSCheckBox

    Public WithEvents SolnonexLabel1 As SytaVan.NTSLabel

    Public WithEvents edTb_maxlencodart As SytaVan.NTSTextBoxNum

    Public WithEvents lbTb_maxlencodart As SytaVan.NTSLabel

    Public WithEvents tlbEsci As SytaVan.NTSBarButtonItem

End Class
