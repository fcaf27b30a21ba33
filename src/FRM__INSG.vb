' Declares part of a form class that inherits FRM__CHIL and exposes a public DataSet, two public
' object fields and one designer label.
Imports System.Data.SqlClient
Imports System.Windows.Forms

Partial Public Class FRM__INSG
    Inherits SytaVan.FRM__CHIL

#Region " Richieste di interfaccia GSBL "

    Public dsInsg As DataSet
    Public oCleInsg As CLE__INSG
    Public oCallParams As CLE__CLDP

#End Region

#Region " Windows Form Designer generated code "

    'Richiesto da Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods in this class attach to the label's events through Handles clauses.
    ''' </summary>
    Friend WithEvents NtsLabel1 As SytaVan.NTSLabel

#End Region

End Class
