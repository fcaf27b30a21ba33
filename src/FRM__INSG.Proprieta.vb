' Holds the state part of the FRM__INSG form, a child form derived from FRM__CHIL. It declares the
' form's controls: a toolbar with save, restore and help buttons, a seven-page tab control, panels
' and numbered check boxes. It also declares a BindingSource and six integer module values that
' callers can only read. The values are assigned only through their private backing fields, so
' outside code can read them but never change them through these properties. Dispose releases the
' components container before handing off to the base form.
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports System.ComponentModel

Imports SytaVan.CLN__STD
Imports SytaVan.CLE__CLDP

Partial Public Class FRM__INSG
    Inherits FRM__CHIL

    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
    End Sub

#Region " Codice generato da Progettazione Windows Form "

    ''' <summary>
    ''' Disposes components only when disposing is True and the container was created; the base call
    ''' runs in every case so FRM__CHIL still frees its own resources.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not (components Is Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Each of the six properties below returns its matching _P field unchanged and none has a
    ''' setter, so values can change only from inside this class.
    ''' </summary>
    Public ReadOnly Property Moduli() As Integer
        Get
            Return Moduli_P
        End Get
    End Property
    Public ReadOnly Property ModuliExt() As Integer
        Get
            Return ModuliExt_P
        End Get
    End Property
    Public ReadOnly Property ModuliSup() As Integer
        Get
            Return ModuliSup_P
        End Get
    End Property
    Public ReadOnly Property ModuliSupExt() As Integer
        Get
            Return ModuliSupExt_P
        End Get
    End Property
    Public ReadOnly Property ModuliPtn() As Integer
        Get
            Return ModuliPtn_P
        End Get
    End Property
    Public ReadOnly Property ModuliPtnExt() As Integer
        Get
            Return ModuliPtnExt_P
        End Get
    End Property

    ''' <summary>
    ''' Created at declaration, so it exists before any control is bound to it; WithEvents lets
    ''' handlers on this form receive its events.
    ''' </summary>
    Friend WithEvents dcInsg As New BindingSource()

    Public WithEvents NtsBarManager1 As NTSBarManager
    Public WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Public WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Public WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Public WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Public WithEvents tlbMain As NTSBar
    Public WithEvents tlbSalva As NTSBarButtonItem
    Public WithEvents tlbRipristina As NTSBarButtonItem
    Public WithEvents tlbGuida As NTSBarButtonItem
    Public WithEvents tsInsg As NTSTabControl
    Public WithEvents NtsTabPage1 As NTSTabPage
    Public WithEvents NtsTabPage2 As NTSTabPage
    Public WithEvents NtsTabPage3 As NTSTabPage
    Public WithEvents NtsTabPage4 As NTSTabPage
    Public WithEvents NtsTabPage5 As NTSTabPage
    Public WithEvents NtsTabPage6 As NTSTabPage
    Public WithEvents NtsTabPage7 As NTSTabPage
    Public WithEvents pnPag1 As NTSPanel
    Public WithEvents pnPag1Left As NTSPanel
    Public WithEvents pnPag1Right As NTSPanel
    ''' <summary>
    ''' Two numbered check box families follow, ckTb_mod2_ and ckTb_mod_, with one field for each
    ''' index.
    ''' </summary>
    Public WithEvents ckTb_mod2_15 As NTSCheckBox
    Public WithEvents ckTb_mod2_14 As NTSCheckBox
    Public WithEvents ckTb_mod2_13 As NTSCheckBox
    Public WithEvents ckTb_mod2_12 As NTSCheckBox
    Public WithEvents ckTb_mod2_11 As NTSCheckBox
    Public WithEvents ckTb_mod2_10 As NTSCheckBox
    Public WithEvents ckTb_mod2_9 As NTSCheckBox
    Public WithEvents ckTb_mod2_8 As NTSCheckBox
    Public WithEvents ckTb_mod2_7 As NTSCheckBox
    Public WithEvents ckTb_mod2_6 As NTSCheckBox
    Public WithEvents pnPag1Center As NTSPanel
    Public WithEvents ckTb_mod2_5 As NTSCheckBox
    Public WithEvents ckTb_mod2_4 As NTSCheckBox
    Public WithEvents ckTb_mod2_3 As NTSCheckBox
    Public WithEvents ckTb_mod2_2 As NTSCheckBox
    Public WithEvents ckTb_mod2_1 As NTSCheckBox
    Public WithEvents ckTb_mod_15 As NTSCheckBox
    Public WithEvents ckTb_mod_14 As NTSCheckBox
    Public WithEvents ckTb_mod_13 As NTSCheckBox
    Public WithEvents ckTb_mod_12 As NTSCheckBox
    Public WithEvents ckTb_mod_11 As NTSCheckBox
    Public WithEvents ckTb_mod_10 As NTSCheckBox
    Public WithEvents ckTb_mod_9 As NTSCheckBox
    Public WithEvents ckTb_mod_8 As NTSCheckBox

#End Region

#Region "Variabili collegate alle Tabelle del database"
    ''' <summary>
    ''' Starts True at construction, and the length and existence counters below all start at zero.
    ''' </summary>
    Private bInLoad As Boolean = True
    Dim nVecchiaLenSerie As Integer = 0
    Dim nVecchiaLenCodart As Integer = 0
    Dim nSerieEsistente As Integer = 0
    Dim nCodartEsistente As Integer = 0

    ''' <summary>
    ''' 2 ^ 30 yields a Double, so 2 ^ 30 - 1 = 1073741823.0 is converted to the Integer 1073741823,
    ''' which has the low 30 bits set and bit 30 and the sign bit clear.
    ''' </summary>
    Private Moduli_P As Integer = 2 ^ 30 - 1
    Private ModuliExt_P As Integer = 2 ^ 30 - 1
    ''' <summary>
    ''' The Sup and Ptn values start at zero, with no bits set, unlike the two values above.
    ''' </summary>
    Private ModuliSup_P As Integer = 0
    Private ModuliSupExt_P As Integer = 0
    Private ModuliPtn_P As Integer = 0
    Private ModuliPtnExt_P As Integer = 0

#End Region

End Class
