Imports System.Data.SqlClient
Imports SytaVan.CLN__STD
Imports SytaVan.CLS__CNST
Imports SytaVan.CLS_SOSTITUZIONE_VARIABILI

Partial Public Class FRM__INSG
    Inherits FRM__CHIL

    Public WithEvents pnPag7 As SytaVan.NTSPanel
    Public WithEvents pnPag7Right As SytaVan.NTSPanel
    Public WithEvents pnPag7Center As SytaVan.NTSPanel
    Public WithEvents pnPag7Left As SytaVan.NTSPanel
    Public WithEvents lbTb_seriemaxlen As SytaVan.NTSLabel
    Public WithEvents NtsTabPage8 As SytaVan.NTSTabPage
    Public WithEvents pnPag8 As SytaVan.NTSPanel

End Class
