' Maps the controls of the FRM__INSG form onto columns of the tabinsg table and fills the
' cbTb_opz_1 combo box with a fixed list of choices. Bindcontrols first calls
' NTSFormClearDataBinding on the form. It then writes a "tabinsg.column" name into each control's
' NTSdbField, and only after every name is set hands dcInsg and the form to NTSFormAddDataBinding.
' CaricaCombo builds an in-memory code/description table for cbTb_opz_1, whose selected code is
' the value Bindcontrols ties to the tb_opz_1 column. Both methods catch any exception and pass it
' to GestError instead of letting it reach the caller.
Imports SytaVan.CLN__STD

Partial Public Class FRM__INSG
    Inherits FRM__CHIL

    ''' <summary>
    ''' Because it is Overridable, a derived form can replace this mapping; an override that still
    ''' needs these fields bound has to call MyBase.Bindcontrols.
    ''' </summary>
    Public Overridable Sub Bindcontrols()

        ' If any step throws, every later assignment and the final NTSFormAddDataBinding call are
        ' skipped, so no new binding is added in that pass.
        Try

            ' Runs before any field name is assigned, so each call starts by passing the whole
            ' form to the clearing routine.
            NTSFormClearDataBinding(Me)

            ' Check boxes (ck prefix) carry their field name on the nested NTSText object, while
            ' the ed and cb controls further down set NTSdbField on the control itself. Each
            ' string is "tabinsg." plus the control name without its two-letter prefix,
            ' lowercased, e.g. ckTb_mod2_15 becomes tabinsg.tb_mod2_15, so renaming a column means
            ' changing the string here as well.
            ckTb_mod2_15.NTSText.NTSdbField = "tabinsg.tb_mod2_15"
            ckTb_mod2_14.NTSText.NTSdbField = "tabinsg.tb_mod2_14"
            ckTb_mod2_13.NTSText.NTSdbField = "tabinsg.tb_mod2_13"
            ckTb_mod2_12.NTSText.NTSdbField = "tabinsg.tb_mod2_12"
            ckTb_mod2_11.NTSText.NTSdbField = "tabinsg.tb_mod2_11"
            ckTb_mod2_10.NTSText.NTSdbField = "tabinsg.tb_mod2_10"
            ckTb_mod2_9.NTSText.NTSdbField = "tabinsg.tb_mod2_9"
            ckTb_mod2_8.NTSText.NTSdbField = "tabinsg.tb_mod2_8"
            ckTb_mod2_7.NTSText.NTSdbField = "tabinsg.tb_mod2_7"
            ckTb_mod2_6.NTSText.NTSdbField = "tabinsg.tb_mod2_6"
            ckTb_mod2_5.NTSText.NTSdbField = "tabinsg.tb_mod2_5"
            ckTb_mod2_4.NTSText.NTSdbField = "tabinsg.tb_mod2_4"
            ckTb_mod2_3.NTSText.NTSdbField = "tabinsg.tb_mod2_3"
            ckTb_mod2_2.NTSText.NTSdbField = "tabinsg.tb_mod2_2"
            ckTb_mod2_1.NTSText.NTSdbField = "tabinsg.tb_mod2_1"
            ' The four 15-slot groups are listed as mod2, mod, mod4, mod3, not in numeric order,
            ' so find a slot by name when editing.
            ckTb_mod_15.NTSText.NTSdbField = "tabinsg.tb_mod_15"
            ckTb_mod_14.NTSText.NTSdbField = "tabinsg.tb_mod_14"
            ckTb_mod_13.NTSText.NTSdbField = "tabinsg.tb_mod_13"
            ckTb_mod_12.NTSText.NTSdbField = "tabinsg.tb_mod_12"
            ckTb_mod_11.NTSText.NTSdbField = "tabinsg.tb_mod_11"
            ckTb_mod_10.NTSText.NTSdbField = "tabinsg.tb_mod_10"
            ckTb_mod_9.NTSText.NTSdbField = "tabinsg.tb_mod_9"
            ckTb_mod_8.NTSText.NTSdbField = "tabinsg.tb_mod_8"
            ckTb_mod_7.NTSText.NTSdbField = "tabinsg.tb_mod_7"
            ckTb_mod_6.NTSText.NTSdbField = "tabinsg.tb_mod_6"
            ckTb_mod_5.NTSText.NTSdbField = "tabinsg.tb_mod_5"
            ckTb_mod_4.NTSText.NTSdbField = "tabinsg.tb_mod_4"
            ckTb_mod_3.NTSText.NTSdbField = "tabinsg.tb_mod_3"
            ckTb_mod_2.NTSText.NTSdbField = "tabinsg.tb_mod_2"
            ckTb_mod_1.NTSText.NTSdbField = "tabinsg.tb_mod_1"
            ' Same pattern for tb_mod4, slots 15 down to 1.
            ckTb_mod4_15.NTSText.NTSdbField = "tabinsg.tb_mod4_15"
            ckTb_mod4_14.NTSText.NTSdbField = "tabinsg.tb_mod4_14"
            ckTb_mod4_13.NTSText.NTSdbField = "tabinsg.tb_mod4_13"
            ckTb_mod4_12.NTSText.NTSdbField = "tabinsg.tb_mod4_12"
            ckTb_mod4_11.NTSText.NTSdbField = "tabinsg.tb_mod4_11"
            ckTb_mod4_10.NTSText.NTSdbField = "tabinsg.tb_mod4_10"
            ckTb_mod4_9.NTSText.NTSdbField = "tabinsg.tb_mod4_9"
            ckTb_mod4_8.NTSText.NTSdbField = "tabinsg.tb_mod4_8"
            ckTb_mod4_7.NTSText.NTSdbField = "tabinsg.tb_mod4_7"
            ckTb_mod4_6.NTSText.NTSdbField = "tabinsg.tb_mod4_6"
            ckTb_mod4_5.NTSText.NTSdbField = "tabinsg.tb_mod4_5"
            ckTb_mod4_4.NTSText.NTSdbField = "tabinsg.tb_mod4_4"
            ckTb_mod4_3.NTSText.NTSdbField = "tabinsg.tb_mod4_3"
            ckTb_mod4_2.NTSText.NTSdbField = "tabinsg.tb_mod4_2"
            ckTb_mod4_1.NTSText.NTSdbField = "tabinsg.tb_mod4_1"
            ' Same pattern for tb_mod3, slots 15 down to 1, the last of the 15-slot groups.
            ckTb_mod3_15.NTSText.NTSdbField = "tabinsg.tb_mod3_15"
            ckTb_mod3_14.NTSText.NTSdbField = "tabinsg.tb_mod3_14"
            ckTb_mod3_13.NTSText.NTSdbField = "tabinsg.tb_mod3_13"
            ckTb_mod3_12.NTSText.NTSdbField = "tabinsg.tb_mod3_12"
            ckTb_mod3_11.NTSText.NTSdbField = "tabinsg.tb_mod3_11"
            ckTb_mod3_10.NTSText.NTSdbField = "tabinsg.tb_mod3_10"
            ckTb_mod3_9.NTSText.NTSdbField = "tabinsg.tb_mod3_9"
            ckTb_mod3_8.NTSText.NTSdbField = "tabinsg.tb_mod3_8"
            ckTb_mod3_7.NTSText.NTSdbField = "tabinsg.tb_mod3_7"
            ckTb_mod3_6.NTSText.NTSdbField = "tabinsg.tb_mod3_6"
            ckTb_mod3_5.NTSText.NTSdbField = "tabinsg.tb_mod3_5"
            ckTb_mod3_4.NTSText.NTSdbField = "tabinsg.tb_mod3_4"
            ckTb_mod3_3.NTSText.NTSdbField = "tabinsg.tb_mod3_3"
            ckTb_mod3_2.NTSText.NTSdbField = "tabinsg.tb_mod3_2"
            ckTb_mod3_1.NTSText.NTSdbField = "tabinsg.tb_mod3_1"
            ' From here the edit controls and the combo set NTSdbField directly, without the
            ' NTSText step the check boxes use.
            edTb_annopaghe.NTSdbField = "tabinsg.tb_annopaghe"
            edTb_anno770.NTSdbField = "tabinsg.tb_anno770"
            edTb_annodich.NTSdbField = "tabinsg.tb_annodich"
            ' The value bound to tb_opz_1 is the one-character "cod" value from the list
            ' CaricaCombo builds, e.g. "E", not the text "EUR Euro".
            cbTb_opz_1.NTSdbField = "tabinsg.tb_opz_1"
            edTb_destcorr.NTSdbField = "tabinsg.tb_destcorr"
            edTb_destresan.NTSdbField = "tabinsg.tb_destresan"
            edTb_destsedel.NTSdbField = "tabinsg.tb_destsedel"
            edTb_destdomf.NTSdbField = "tabinsg.tb_destdomf"
            ' This check box uses the xx_ prefix instead of tb_, and the string keeps it, giving
            ' tabinsg.xx_codditcsc.
            ckXx_codditcsc.NTSText.NTSdbField = "tabinsg.xx_codditcsc"

            ' The tb_modsup group has 30 slots, twice the 15 of the groups above, listed from 30
            ' down to 1. The tb_modsupext, tb_modptn and tb_modptnext groups below share that
            ' 30-slot shape, so a new slot needs both a control and a line in the matching group.
            ckTb_modsup_30.NTSText.NTSdbField = "tabinsg.tb_modsup_30"
            ckTb_modsup_29.NTSText.NTSdbField = "tabinsg.tb_modsup_29"
            ckTb_modsup_28.NTSText.NTSdbField = "tabinsg.tb_modsup_28"
            ckTb_modsup_27.NTSText.NTSdbField = "tabinsg.tb_modsup_27"
            ckTb_modsup_26.NTSText.NTSdbField = "tabinsg.tb_modsup_26"
            ckTb_modsup_25.NTSText.NTSdbField = "tabinsg.tb_modsup_25"
            ckTb_modsup_24.NTSText.NTSdbField = "tabinsg.tb_modsup_24"
            ckTb_modsup_23.NTSText.NTSdbField = "tabinsg.tb_modsup_23"
            ckTb_modsup_22.NTSText.NTSdbField = "tabinsg.tb_modsup_22"
            ckTb_modsup_21.NTSText.NTSdbField = "tabinsg.tb_modsup_21"
            ckTb_modsup_20.NTSText.NTSdbField = "tabinsg.tb_modsup_20"
            ckTb_modsup_19.NTSText.NTSdbField = "tabinsg.tb_modsup_19"
            ckTb_modsup_18.NTSText.NTSdbField = "tabinsg.tb_modsup_18"
            ckTb_modsup_17.NTSText.NTSdbField = "tabinsg.tb_modsup_17"
            ckTb_modsup_16.NTSText.NTSdbField = "tabinsg.tb_modsup_16"
            ckTb_modsup_15.NTSText.NTSdbField = "tabinsg.tb_modsup_15"
            ckTb_modsup_14.NTSText.NTSdbField = "tabinsg.tb_modsup_14"
            ckTb_modsup_13.NTSText.NTSdbField = "tabinsg.tb_modsup_13"
            ckTb_modsup_12.NTSText.NTSdbField = "tabinsg.tb_modsup_12"
            ckTb_modsup_11.NTSText.NTSdbField = "tabinsg.tb_modsup_11"
            ckTb_modsup_10.NTSText.NTSdbField = "tabinsg.tb_modsup_10"
            ckTb_modsup_9.NTSText.NTSdbField = "tabinsg.tb_modsup_9"
            ckTb_modsup_8.NTSText.NTSdbField = "tabinsg.tb_modsup_8"
            ckTb_modsup_7.NTSText.NTSdbField = "tabinsg.tb_modsup_7"
            ckTb_modsup_6.NTSText.NTSdbField = "tabinsg.tb_modsup_6"
            ckTb_modsup_5.NTSText.NTSdbField = "tabinsg.tb_modsup_5"
            ckTb_modsup_4.NTSText.NTSdbField = "tabinsg.tb_modsup_4"
            ckTb_modsup_3.NTSText.NTSdbField = "tabinsg.tb_modsup_3"
            ckTb_modsup_2.NTSText.NTSdbField = "tabinsg.tb_modsup_2"
            ckTb_modsup_1.NTSText.NTSdbField = "tabinsg.tb_modsup_1"

            ' Same 30-slot pattern for tb_modsupext, slots 30 down to 1.
            ckTb_modsupext_30.NTSText.NTSdbField = "tabinsg.tb_modsupext_30"
            ckTb_modsupext_29.NTSText.NTSdbField = "tabinsg.tb_modsupext_29"
            ckTb_modsupext_28.NTSText.NTSdbField = "tabinsg.tb_modsupext_28"
            ckTb_modsupext_27.NTSText.NTSdbField = "tabinsg.tb_modsupext_27"
            ckTb_modsupext_26.NTSText.NTSdbField = "tabinsg.tb_modsupext_26"
            ckTb_modsupext_25.NTSText.NTSdbField = "tabinsg.tb_modsupext_25"
            ckTb_modsupext_24.NTSText.NTSdbField = "tabinsg.tb_modsupext_24"
            ckTb_modsupext_23.NTSText.NTSdbField = "tabinsg.tb_modsupext_23"
            ckTb_modsupext_22.NTSText.NTSdbField = "tabinsg.tb_modsupext_22"
            ckTb_modsupext_21.NTSText.NTSdbField = "tabinsg.tb_modsupext_21"
            ckTb_modsupext_20.NTSText.NTSdbField = "tabinsg.tb_modsupext_20"
            ckTb_modsupext_19.NTSText.NTSdbField = "tabinsg.tb_modsupext_19"
            ckTb_modsupext_18.NTSText.NTSdbField = "tabinsg.tb_modsupext_18"
            ckTb_modsupext_17.NTSText.NTSdbField = "tabinsg.tb_modsupext_17"
            ckTb_modsupext_16.NTSText.NTSdbField = "tabinsg.tb_modsupext_16"
            ckTb_modsupext_15.NTSText.NTSdbField = "tabinsg.tb_modsupext_15"
            ckTb_modsupext_14.NTSText.NTSdbField = "tabinsg.tb_modsupext_14"
            ckTb_modsupext_13.NTSText.NTSdbField = "tabinsg.tb_modsupext_13"
            ckTb_modsupext_12.NTSText.NTSdbField = "tabinsg.tb_modsupext_12"
            ckTb_modsupext_11.NTSText.NTSdbField = "tabinsg.tb_modsupext_11"
            ckTb_modsupext_10.NTSText.NTSdbField = "tabinsg.tb_modsupext_10"
            ckTb_modsupext_9.NTSText.NTSdbField = "tabinsg.tb_modsupext_9"
            ckTb_modsupext_8.NTSText.NTSdbField = "tabinsg.tb_modsupext_8"
            ckTb_modsupext_7.NTSText.NTSdbField = "tabinsg.tb_modsupext_7"
            ckTb_modsupext_6.NTSText.NTSdbField = "tabinsg.tb_modsupext_6"
            ckTb_modsupext_5.NTSText.NTSdbField = "tabinsg.tb_modsupext_5"
            ckTb_modsupext_4.NTSText.NTSdbField = "tabinsg.tb_modsupext_4"
            ckTb_modsupext_3.NTSText.NTSdbField = "tabinsg.tb_modsupext_3"
            ckTb_modsupext_2.NTSText.NTSdbField = "tabinsg.tb_modsupext_2"
            ckTb_modsupext_1.NTSText.NTSdbField = "tabinsg.tb_modsupext_1"

            ' Same 30-slot pattern for tb_modptn, slots 30 down to 1.
            ckTb_modptn_30.NTSText.NTSdbField = "tabinsg.tb_modptn_30"
            ckTb_modptn_29.NTSText.NTSdbField = "tabinsg.tb_modptn_29"
            ckTb_modptn_28.NTSText.NTSdbField = "tabinsg.tb_modptn_28"
            ckTb_modptn_27.NTSText.NTSdbField = "tabinsg.tb_modptn_27"
            ckTb_modptn_26.NTSText.NTSdbField = "tabinsg.tb_modptn_26"
            ckTb_modptn_25.NTSText.NTSdbField = "tabinsg.tb_modptn_25"
            ckTb_modptn_24.NTSText.NTSdbField = "tabinsg.tb_modptn_24"
            ckTb_modptn_23.NTSText.NTSdbField = "tabinsg.tb_modptn_23"
            ckTb_modptn_22.NTSText.NTSdbField = "tabinsg.tb_modptn_22"
            ckTb_modptn_21.NTSText.NTSdbField = "tabinsg.tb_modptn_21"
            ckTb_modptn_20.NTSText.NTSdbField = "tabinsg.tb_modptn_20"
            ckTb_modptn_19.NTSText.NTSdbField = "tabinsg.tb_modptn_19"
            ckTb_modptn_18.NTSText.NTSdbField = "tabinsg.tb_modptn_18"
            ckTb_modptn_17.NTSText.NTSdbField = "tabinsg.tb_modptn_17"
            ckTb_modptn_16.NTSText.NTSdbField = "tabinsg.tb_modptn_16"
            ckTb_modptn_15.NTSText.NTSdbField = "tabinsg.tb_modptn_15"
            ckTb_modptn_14.NTSText.NTSdbField = "tabinsg.tb_modptn_14"
            ckTb_modptn_13.NTSText.NTSdbField = "tabinsg.tb_modptn_13"
            ckTb_modptn_12.NTSText.NTSdbField = "tabinsg.tb_modptn_12"
            ckTb_modptn_11.NTSText.NTSdbField = "tabinsg.tb_modptn_11"
            ckTb_modptn_10.NTSText.NTSdbField = "tabinsg.tb_modptn_10"
            ckTb_modptn_9.NTSText.NTSdbField = "tabinsg.tb_modptn_9"
            ckTb_modptn_8.NTSText.NTSdbField = "tabinsg.tb_modptn_8"
            ckTb_modptn_7.NTSText.NTSdbField = "tabinsg.tb_modptn_7"
            ckTb_modptn_6.NTSText.NTSdbField = "tabinsg.tb_modptn_6"
            ckTb_modptn_5.NTSText.NTSdbField = "tabinsg.tb_modptn_5"
            ckTb_modptn_4.NTSText.NTSdbField = "tabinsg.tb_modptn_4"
            ckTb_modptn_3.NTSText.NTSdbField = "tabinsg.tb_modptn_3"
            ckTb_modptn_2.NTSText.NTSdbField = "tabinsg.tb_modptn_2"
            ckTb_modptn_1.NTSText.NTSdbField = "tabinsg.tb_modptn_1"

            ' Same 30-slot pattern for tb_modptnext, the last check-box group before the two
            ' length fields.
            ckTb_modptnext_30.NTSText.NTSdbField = "tabinsg.tb_modptnext_30"
            ckTb_modptnext_29.NTSText.NTSdbField = "tabinsg.tb_modptnext_29"
            ckTb_modptnext_28.NTSText.NTSdbField = "tabinsg.tb_modptnext_28"
            ckTb_modptnext_27.NTSText.NTSdbField = "tabinsg.tb_modptnext_27"
            ckTb_modptnext_26.NTSText.NTSdbField = "tabinsg.tb_modptnext_26"
            ckTb_modptnext_25.NTSText.NTSdbField = "tabinsg.tb_modptnext_25"
            ckTb_modptnext_24.NTSText.NTSdbField = "tabinsg.tb_modptnext_24"
            ckTb_modptnext_23.NTSText.NTSdbField = "tabinsg.tb_modptnext_23"
            ckTb_modptnext_22.NTSText.NTSdbField = "tabinsg.tb_modptnext_22"
            ckTb_modptnext_21.NTSText.NTSdbField = "tabinsg.tb_modptnext_21"
            ckTb_modptnext_20.NTSText.NTSdbField = "tabinsg.tb_modptnext_20"
            ckTb_modptnext_19.NTSText.NTSdbField = "tabinsg.tb_modptnext_19"
            ckTb_modptnext_18.NTSText.NTSdbField = "tabinsg.tb_modptnext_18"
            ckTb_modptnext_17.NTSText.NTSdbField = "tabinsg.tb_modptnext_17"
            ckTb_modptnext_16.NTSText.NTSdbField = "tabinsg.tb_modptnext_16"
            ckTb_modptnext_15.NTSText.NTSdbField = "tabinsg.tb_modptnext_15"
            ckTb_modptnext_14.NTSText.NTSdbField = "tabinsg.tb_modptnext_14"
            ckTb_modptnext_13.NTSText.NTSdbField = "tabinsg.tb_modptnext_13"
            ckTb_modptnext_12.NTSText.NTSdbField = "tabinsg.tb_modptnext_12"
            ckTb_modptnext_11.NTSText.NTSdbField = "tabinsg.tb_modptnext_11"
            ckTb_modptnext_10.NTSText.NTSdbField = "tabinsg.tb_modptnext_10"
            ckTb_modptnext_9.NTSText.NTSdbField = "tabinsg.tb_modptnext_9"
            ckTb_modptnext_8.NTSText.NTSdbField = "tabinsg.tb_modptnext_8"
            ckTb_modptnext_7.NTSText.NTSdbField = "tabinsg.tb_modptnext_7"
            ckTb_modptnext_6.NTSText.NTSdbField = "tabinsg.tb_modptnext_6"
            ckTb_modptnext_5.NTSText.NTSdbField = "tabinsg.tb_modptnext_5"
            ckTb_modptnext_4.NTSText.NTSdbField = "tabinsg.tb_modptnext_4"
            ckTb_modptnext_3.NTSText.NTSdbField = "tabinsg.tb_modptnext_3"
            ckTb_modptnext_2.NTSText.NTSdbField = "tabinsg.tb_modptnext_2"
            ckTb_modptnext_1.NTSText.NTSdbField = "tabinsg.tb_modptnext_1"
            ' The two length fields are edit controls bound directly. They are the last
            ' assignments before NTSFormAddDataBinding(dcInsg, Me), so a control added to the form
            ' needs its NTSdbField set above that call to be part of this binding pass.
            edTb_seriemaxlen.NTSdbField = "tabinsg.tb_seriemaxlen"
            edTb_maxlencodart.NTSdbField = "tabinsg.tb_maxlencodart"
            'TUTTI



            NTSFormAddDataBinding(dcInsg, Me)

        Catch ex As Exception
            ' The exception is handed to GestError with the form and the error info and log file
            ' path held by oApp, and is not rethrown, so the caller of Bindcontrols carries on
            ' normally.
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

    ''' <summary>
    ''' Builds the choices for cbTb_opz_1 locally rather than reading them from a table, so the
    ''' codes here must match the values stored in tabinsg.tb_opz_1.
    ''' </summary>
    Public Overridable Sub CaricaCombo()

        ' Any failure while building or assigning the table goes to the same GestError handling
        ' used in Bindcontrols.
        Try

            ' The table has no primary key; rows are added in display order, so the combo lists
            ' them in this order with "(indefinita)" first.
            Dim tb As New DataTable

            ' "cod" holds the stored value and "val" the text shown. Both are String columns, so
            ' the bound field receives and supplies strings.
            tb.Columns.Add("cod", GetType(String))
            tb.Columns.Add("val", GetType(String))

            ' The code for the undefined entry is a single space, not an empty string, so a record
            ' whose tb_opz_1 holds a space shows "(indefinita)".
            tb.Rows.Add(New Object() {" ", "(indefinita)"})
            'EUR 978 2002 (EEZ)
            tb.Rows.Add(New Object() {"E", "EUR Euro"})
            'ITL 380 1936 (EEZ)
            tb.Rows.Add(New Object() {"L", "LIT Lire italiane"})
            'CHF 756 1936
            tb.Rows.Add(New Object() {"C", "CHF Franco svizzero"})
            ' The single letters here ("S", "Y") are the codes written to the field; the
            ' three-letter codes in the descriptions are display text only.
            tb.Rows.Add(New Object() {"S", "GBP Lira sterlina"})
            tb.Rows.Add(New Object() {"Y", "JPY Yen giapponese"})
            'USD 842 1938
            tb.Rows.Add(New Object() {"U", "USD Dollaro U.S.A."})
            ' "A" covers any currency not named above. With the undefined row, the list holds
            ' eight choices: space, E, L, C, S, Y, U and A.
            tb.Rows.Add(New Object() {"A", "Altra valuta"})

            ' AcceptChanges marks every added row as Unchanged, so the table reports no pending
            ' changes to code that checks RowState or GetChanges.
            tb.AcceptChanges()

            ' Once DataSource, ValueMember and DisplayMember are set, choosing "USD Dollaro
            ' U.S.A." gives SelectedValue "U", while the text shown stays the "val" string.
            cbTb_opz_1.DataSource = tb
            cbTb_opz_1.ValueMember = "cod"
            cbTb_opz_1.DisplayMember = "val"

        Catch ex As Exception
            ' If building the table fails before this assignment, the combo keeps whatever
            ' DataSource it had before the call.
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

End Class
