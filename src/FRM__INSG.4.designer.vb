Partial Class FRM__INSG
  Inherits FRM__CHIL

  Public WithEvents ckTb_modsupext_4 As NTSCheckBox
  Public WithEvents ckTb_modsupext_3 As NTSCheckBox
  Public WithEvents ckTb_modsupext_2 As NTSCheckBox
  Public WithEvents ckTb_modsupext_1 As NTSCheckBox
  Public WithEvents pnPag6 As NTSPanel
  Public WithEvents pnPag6Right As NTSPanel
  Public WithEvents ckTb_modptn_30 As NTSCheckBox
  Public WithEvents ckTb_modptn_29 As NTSCheckBox
  Public WithEvents ckTb_modptn_28 As NTSCheckBox
  Public WithEvents ckTb_modptn_27 As NTSCheckBox
  Public WithEvents ckTb_modptn_26 As NTSCheckBox
  Public WithEvents ckTb_modptn_25 As NTSCheckBox
  Public WithEvents ckTb_modptn_24 As NTSCheckBox
  Public WithEvents ckTb_modptn_23 As NTSCheckBox
  Public WithEvents ckTb_modptn_22 As NTSCheckBox
  Public WithEvents ckTb_modptn_21 As NTSCheckBox
  Public WithEvents pnPag6Center As NTSPanel
  Public WithEvents ckTb_modptn_20 As NTSCheckBox
  Public WithEvents ckTb_modptn_19 As NTSCheckBox
  Public WithEvents ckTb_modptn_18 As NTSCheckBox
  Public WithEvents ckTb_modptn_17 As NTSCheckBox
  Public WithEvents ckTb_modptn_16 As NTSCheckBox
  Public WithEvents ckTb_modptn_15 As NTSCheckBox
  Public WithEvents ckTb_modptn_14 As NTSCheckBox
  Public WithEvents ckTb_modptn_13 As NTSCheckBox
  Public WithEvents ckTb_modptn_12 As NTSCheckBox
  Public WithEvents ckTb_modptn_11 As NTSCheckBox
  Public WithEvents pnPag6Left As NTSPanel
  Public WithEvents ckTb_modptn_10 As NTSCheckBox
  Public WithEvents ckTb_modptn_9 As NTSCheckBox
  Public WithEvents ckTb_modptn_8 As NTSCheckBox
  Public WithEvents ckTb_modptn_7 As NTSCheckBox
  Public WithEvents ckTb_modptn_6 As NTSCheckBox
  Public WithEvents ckTb_modptn_5 As NTSCheckBox
  Public WithEvents ckTb_modptn_4 As NTSCheckBox
  Public WithEvents ckTb_modptn_3 As NTSCheckBox
  Public WithEvents ckTb_modptn_2 As NTSCheckBox
End Class
