Partial Class FRM__INSG
    Inherits SytaVan.FRM__CHIL

    Public WithEvents ckTb_modsup_7 As SytaVan.NTSCheckBox
    Public WithEvents ckTb_modsup_6 As SytaVan.NTSCheckBox
    Public WithEvents ckTb_modsup_5 As SytaVan.NTSCheckBox
    Public WithEvents ckTb_modsup_4 As SytaVan.NTSCheckBox
    Public WithEvents ckTb_modsup_3 As SytaVan.NTSCheckBox
    Public WithEvents ckTb_modsup_2 As SytaVan.NTSCheckBox
    Public WithEvents ckTb_modsup_1 As SytaVan.NTSCheckBox
    Public WithEvents pnPag5 As SytaVan.NTSPanel
    Public WithEvents pnPag5Right As SytaVan.NTSPanel
    Public WithEvents ckTb_modsupext_30 As SytaVan.NTSCheckBox
    Public WithEvents ckTb_modsupext_29 As SytaVan.NTSCheckBox
    Public WithEvents ckTb_modsupext_28 As SytaVan.NTSCheckBox
    Public WithEvents ckTb_modsupext_27 As SytaVan.NTSCheckBox
    Public WithEvents ckTb_modsupext_26 As SytaVan.NTSCheckBox
    Public WithEvents ckTb_modsupext_25 As SytaVan.NTSCheckBox
    Public WithEvents ckTb_modsupext_24 As SytaVan.NTSCheckBox
    Public WithEvents ckTb_modsupext_23 As SytaVan.NTSCheckBox
    Public WithEvents ckTb_modsupext_22 As SytaVan.NTSCheckBox
    Public WithEvents ckTb_modsupext_21 As SytaVan.NTSCheckBox
    Public WithEvents pnPag5Center As SytaVan.NTSPanel
    Public WithEvents ckTb_modsupext_20 As SytaVan.NTSCheckBox
    Public WithEvents ckTb_modsupext_19 As SytaVan.NTSCheckBox
    Public WithEvents ckTb_modsupext_18 As SytaVan.NTSCheckBox
    Public WithEvents ckTb_modsupext_17 As SytaVan.NTSCheckBox
    Public WithEvents ckTb_modsupext_16 As SytaVan.NTSCheckBox
    Public WithEvents ckTb_modsupext_15 As SytaVan.NTSCheckBox
    Public WithEvents ckTb_modsupext_14 As SytaVan.NTSCheckBox
    Public WithEvents ckTb_modsupext_13 As SytaVan.NTSCheckBox
    Public WithEvents ckTb_modsupext_12 As SytaVan.NTSCheckBox
    Public WithEvents ckTb_modsupext_11 As SytaVan.NTSCheckBox
    Public WithEvents pnPag5Left As SytaVan.NTSPanel
    Public WithEvents ckTb_modsupext_10 As SytaVan.NTSCheckBox
    Public WithEvents ckTb_modsupext_9 As SytaVan.NTSCheckBox
    Public WithEvents ckTb_modsupext_8 As SytaVan.NTSCheckBox
    Public WithEvents ckTb_modsupext_7 As SytaVan.NTSCheckBox
    Public WithEvents ckTb_modsupext_6 As SytaVan.NTSCheckBox
    Public WithEvents ckTb_modsupext_5 As SytaVan.NTSCheckBox
End Class
