Imports System.ComponentModel
Imports Microsoft.VisualBasic
Imports System.Data.OleDb
Imports System.Data.SqlTypes
Imports System.Management
Imports Microsoft.Win32.Registry
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing
Imports enumerati
Imports errori

Partial Class FRM__INSG
    Inherits FRM__CHIL

#Region " Windows Form Designer generated code "


    '**********************************************************************
    '* Istanza dei controlli all'interno della form
    '**********************************************************************
    Public WithEvents ckTb_mod3_3 As NTSCheckBox
    Public WithEvents ckTb_mod3_2 As NTSCheckBox
    Public WithEvents ckTb_mod3_1 As NTSCheckBox
    Public WithEvents pnPag3 As NTSPanel
    Public WithEvents edTb_annopaghe As NTSTextBoxNum
    Public WithEvents edTb_anno770 As NTSTextBoxNum
    Public WithEvents edTb_annodich As NTSTextBoxNum
    Public WithEvents cbTb_opz_1 As NTSComboBox

    Public WithEvents edTb_destcorr As NTSTextBoxNum
    Public WithEvents edTb_destresan As NTSTextBoxNum
    Public WithEvents edTb_destsedel As NTSTextBoxNum
    Public WithEvents edTb_destdomf As NTSTextBoxNum
    Public WithEvents ckXx_codditcsc As NTSCheckBox
    Public WithEvents lbTb_anno770 As NTSLabel
    Public WithEvents lbTb_annodich As NTSLabel
    Public WithEvents lbTb_opz_1 As NTSLabel
    Public WithEvents lbTb_destcorr As NTSLabel
    Public WithEvents lbTb_destresan As NTSLabel
    Public WithEvents lbTb_destsedel As NTSLabel
    Public WithEvents lbTb_destdomf As NTSLabel
    Public WithEvents pnPag4 As NTSPanel
    Public WithEvents pnPag4Right As NTSPanel
    Public WithEvents ckTb_modsup_30 As NTSCheckBox
    Public WithEvents ckTb_modsup_29 As NTSCheckBox
    Public WithEvents ckTb_modsup_28 As NTSCheckBox
    Public WithEvents ckTb_modsup_27 As NTSCheckBox
    Public WithEvents ckTb_modsup_26 As NTSCheckBox
    Public WithEvents ckTb_modsup_25 As NTSCheckBox
    Public WithEvents ckTb_modsup_24 As NTSCheckBox
    Public WithEvents ckTb_modsup_23 As NTSCheckBox
    Public WithEvents ckTb_modsup_22 As NTSCheckBox
    Public WithEvents ckTb_modsup_21 As NTSCheckBox
    Public WithEvents pnPag4Center As NTSPanel
    Public WithEvents ckTb_modsup_20 As NTSCheckBox
    Public WithEvents ckTb_modsup_19 As NTSCheckBox
    Public WithEvents ckTb_modsup_18 As NTSCheckBox
    Public WithEvents ckTb_modsup_17 As NTSCheckBox
    Public WithEvents ckTb_modsup_16 As NTSCheckBox
    Public WithEvents ckTb_modsup_15 As NTSCheckBox
    Public WithEvents ckTb_modsup_14 As NTSCheckBox
    Public WithEvents ckTb_modsup_13 As NTSCheckBox
    Public WithEvents ckTb_modsup_12 As NTSCheckBox
    Public WithEvents ckTb_modsup_11 As NTSCheckBox
    Public WithEvents pnPag4Left As NTSPanel
    Public WithEvents ckTb_modsup_10 As NTSCheckBox
    Public WithEvents ckTb_modsup_9 As NTSCheckBox
    Public WithEvents ckTb_modsup_8 As NTSCheckBox
#End Region


End Class
