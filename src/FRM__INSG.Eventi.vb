' Event handlers for a settings form. On load it fills the combos, initialises the controls and
' calls Apri, then records the starting series and item-code lengths and sets the discount check
' boxes and combos from oApp.oGvar. The toolbar buttons save, restore, show help and close.
' Restore uses the same oGvar mapping as load to rewrite the discount controls. The two length
' fields share the nVecchiaLen* baselines: a smaller value is accepted only if oCleInsg approves
' it, otherwise the old value comes back. Every ckTb_mod* check box sends its change to
' ColoraCheckBox.
Imports DevExpress.XtraEditors
Imports SytaVan.CLN__STD
Imports System.Windows.Forms
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository
Imports SytaVan.CLE__INSG
Imports SytaVan.CLE__MENU
Imports DevExpress.XtraEditors.Controls

Partial Public Class FRM__INSG
    Inherits FRM__CHIL

#Region "Controls Declaration"
    ''' <summary>
    ''' Declared WithEvents so the Handles clause of edTb_seriemaxlen_ValidatedAndChanged can attach
    ''' to it. Its Text is read as an integer through NTSCInt both at load and on each validated
    ''' change.
    ''' </summary>
    Public WithEvents edTb_seriemaxlen As NTSTextBoxNum
#End Region
#Region "Events Handlers"
    ''' <summary>
    ''' This loads the settings into the form, records the starting lengths for series and item
    ''' codes, and shows the discount options from oApp.oGvar. When Apri fails, loading stops there.
    ''' Any exception is passed to GestError, and the form stays open with whatever had been set
    ''' before the failure.
    ''' </summary>
    Public Overridable Sub FRM__INSG_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            'inizializzo controlli da c/bindingsource
            Call CaricaCombo()
            ' The combo lists are filled first, so the cbSc* SelectedValue assignments further
            ' down have a list to pick their value from.
            Call InitControls()

            ' Loading always starts on the first tab, whichever tab was active before.
            tsInsg.SelectedTabPageIndex = 0
            Dim canContinue As Boolean = Me.Apri
            If Not canContinue Then Exit Sub
            ' The baselines are read only after Apri succeeded, so they hold the lengths just
            ' loaded. The two ValidatedAndChanged handlers compare each new value against these to
            ' tell whether the length is shrinking.
            nVecchiaLenSerie = NTSCInt(edTb_seriemaxlen.Text)
            nVecchiaLenCodart = NTSCInt(edTb_maxlencodart.Text)
            ' The nSerieEsistente and nCodartEsistente copies keep the loaded lengths. The
            ' handlers in this file read and rewrite only the nVecchiaLen* pair.
            nSerieEsistente = nVecchiaLenSerie
            nCodartEsistente = nVecchiaLenCodart


            ' A check box is ticked only when its flag is "S" or "s", because of ToUpper. Any
            ' other value, empty included, leaves it cleared. A flag that is Nothing makes ToUpper
            ' throw, so the Catch is reached and the remaining controls keep their previous state.
            ckSconti.Checked = (oApp.oGvar.strGestioneSconti.ToUpper = "S")
            ckSc1.Checked = (oApp.oGvar.strTrattaScA.ToUpper = "S")
            ckSc2.Checked = (oApp.oGvar.strTrattaScB.ToUpper = "S")
            ckSc3.Checked = (oApp.oGvar.strTrattaScC.ToUpper = "S")
            ckSc4.Checked = (oApp.oGvar.strTrattaScD.ToUpper = "S")
            ckSc5.Checked = (oApp.oGvar.strTrattaScE.ToUpper = "S")
            ckSc6.Checked = (oApp.oGvar.strTrattaScF.ToUpper = "S")
            ckSconGenex.Checked = (oApp.oGvar.strSconGenex.ToUpper = "S")
            ' The combos receive the raw oGvar strings. No case folding is applied here, unlike
            ' for the check boxes.
            cbSc1.SelectedValue = oApp.oGvar.strTrattaSc1
            cbSc2.SelectedValue = oApp.oGvar.strTrattaSc2
            cbSc3.SelectedValue = oApp.oGvar.strTrattaSc3
            cbSc4.SelectedValue = oApp.oGvar.strTrattaSc4
            cbSc5.SelectedValue = oApp.oGvar.strTrattaSc5
            cbSc6.SelectedValue = oApp.oGvar.strTrattaSc6
            cbScPrior.SelectedValue = oApp.oGvar.strPriorSconti
            ckSconSpecNoCum.Checked = (oApp.oGvar.strSconSpecNoCum.ToUpper = "S")
            ckSconClCliDaList.Checked = (oApp.oGvar.strSconClCliDaList.ToUpper = "S")

            ' Reached only after every assignment above has run, since any exception jumps
            ' straight to the Catch and skips this call.
            Call GctlSetRoules()

        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' All save work is delegated to Salva. An exception is reported through GestError and the form
    ''' stays open.
    ''' </summary>
    Public Overridable Sub tlbSalva_ItemClick(sender As Object, e As ItemClickEventArgs) Handles tlbSalva.ItemClick
        Try
            Call Salva()
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' Restores the company database setup data, after confirmation when a user clicks the button.
    ''' </summary>
    Public Overridable Sub tlbRipristina_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles tlbRipristina.ItemClick
        Dim msr As Windows.Forms.DialogResult
        Try
            ' Runs before the question is shown, so the control being edited finishes its
            ' validation before any restore takes place.
            ValidaLastControl()
            ' A Nothing sender marks a call made from code. In that case no question is asked and
            ' the answer is taken as Yes.
            If sender IsNot Nothing Then
                msr = oApp.MsgBoxInfoYesNo_DefYes(oApp.Tr(Me, 128300183072189954, "Ripristinare le modifiche apportate all'inizializzazione database azienda?"))
            Else
                msr = Windows.Forms.DialogResult.Yes
            End If
            Select Case msr
                Case Windows.Forms.DialogResult.Yes
                    ' The restore keeps the current position and filter of dcInsg. The discount
                    ' controls are then rewritten from oApp.oGvar with the same mapping Load uses,
                    ' because they are set by hand rather than through that data source in this
                    ' file.
                    oCleInsg.Ripristina(dcInsg.Position, dcInsg.Filter)
                    'visualizzo gli oggetti dello standard
                    ckSconti.Checked = (oApp.oGvar.strGestioneSconti.ToUpper = "S")
                    ckSc1.Checked = (oApp.oGvar.strTrattaScA.ToUpper = "S")
                    ckSc2.Checked = (oApp.oGvar.strTrattaScB.ToUpper = "S")
                    ckSc3.Checked = (oApp.oGvar.strTrattaScC.ToUpper = "S")
                    ckSc4.Checked = (oApp.oGvar.strTrattaScD.ToUpper = "S")
                    ckSc5.Checked = (oApp.oGvar.strTrattaScE.ToUpper = "S")
                    ckSc6.Checked = (oApp.oGvar.strTrattaScF.ToUpper = "S")
                    ckSconGenex.Checked = (oApp.oGvar.strSconGenex.ToUpper = "S")
                    cbSc1.SelectedValue = oApp.oGvar.strTrattaSc1
                    cbSc2.SelectedValue = oApp.oGvar.strTrattaSc2
                    cbSc3.SelectedValue = oApp.oGvar.strTrattaSc3
                    cbSc4.SelectedValue = oApp.oGvar.strTrattaSc4
                    cbSc5.SelectedValue = oApp.oGvar.strTrattaSc5
                    cbSc6.SelectedValue = oApp.oGvar.strTrattaSc6
                    cbScPrior.SelectedValue = oApp.oGvar.strPriorSconti
                    ckSconSpecNoCum.Checked = (oApp.oGvar.strSconSpecNoCum.ToUpper = "S")
                    ckSconClCliDaList.Checked = (oApp.oGvar.strSconClCliDaList.ToUpper = "S")
                ' Answering No leaves every control and value untouched. Any other dialog result
                ' does the same, since neither case matches it.
                Case Windows.Forms.DialogResult.No
            End Select
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
   
    Public Overridable Sub tlbGuida_ItemClick(ByVal sender As Object,
              ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbGuida.ItemClick
        ' Help opens through the same path as pressing F1. A sent {F1} keystroke does not
        ' arrive as F1 under Mono, so the path is called directly.
        MostraGuida()
    End Sub
    ''' <summary>
    ''' Closes the form. Any exception raised while closing, including one from closing handlers, is
    ''' reported through GestError.
    ''' </summary>
    Public Overridable Sub tlbEsci_ItemClick(ByVal sender As Object,
                                             ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbEsci.ItemClick
        Try
            Me.Close()
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Only a shrinking series length is checked. Example: baseline 5, new value 3: since 5 &gt; 3,
    ''' VerificaLenSerie(3) runs. If it returns False, the message is shown and the field goes back
    ''' to "5". Growing from 5 to 8, or keeping 5, skips the check and is accepted as it is.
    ''' </summary>
    Public Overridable Sub edTb_seriemaxlen_ValidatedAndChanged(sender As Object, e As EventArgs) Handles edTb_seriemaxlen.ValidatedAndChanged
        Try
            ' NTSCInt turns the field text into the integer compared here, so the comparison is
            ' numeric rather than textual.
            If nVecchiaLenSerie > NTSCInt(edTb_seriemaxlen.Text) Then
                If oCleInsg.VerificaLenSerie(NTSCInt(edTb_seriemaxlen.Text)) = False Then
                    oApp.MsgBoxErr(oApp.Tr(Me, 130071256573521923, "Non è possibile usare una serie con lunghezza " & edTb_seriemaxlen.Text & " in quanto è già stata usata in dei documenti\ordini\scadenze\ecc... una serie con lunghezza maggiore"))
                    ' Puts the last accepted length back into the field. The baseline update below
                    ' reads the field again, so the baseline stays at the restored value rather
                    ' than the rejected one.
                    edTb_seriemaxlen.NTSTextDB = nVecchiaLenSerie.ToString
                End If
            End If
            ' Runs on every path that reaches it, accepted or reverted, so the next change is
            ' compared with whatever the field now shows.
            nVecchiaLenSerie = NTSCInt(edTb_seriemaxlen.Text)
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern as the series length, for the item-code length. Example: baseline 20, new value
    ''' 15 calls VerificaLenCodart(15). A False result shows the warning and puts "20" back. Raising
    ''' the length is never checked.
    ''' </summary>
    Public Overridable Sub edTb_maxlencodart_ValidatedAndChanged(sender As Object, e As EventArgs) Handles edTb_maxlencodart.ValidatedAndChanged
        Try
            If nVecchiaLenCodart > NTSCInt(edTb_maxlencodart.Text) Then
                ' The warning text embeds the rejected value between "|" marks, inside the string
                ' passed to oApp.Tr.
                If oCleInsg.VerificaLenCodart(NTSCInt(edTb_maxlencodart.Text)) = False Then
                    oApp.MsgBoxErr(oApp.Tr(Me, 130541233414969626, "Attenzione!" & vbNewLine &
                    "Non è possibile indicare una lunghezza codice articolo pari a '|" &
                    edTb_maxlencodart.Text & "|'" & vbNewLine & "in quanto esistono già articoli in Anagrafica Articoli con lunghezza maggiore."))
                    edTb_maxlencodart.NTSTextDB = nVecchiaLenCodart.ToString
                End If
            End If

            ' Updated after a possible revert, so a rejected shrink leaves the baseline where it
            ' was and an accepted change moves it.
            nVecchiaLenCodart = NTSCInt(edTb_maxlencodart.Text)
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' Each ckTb_mod*, ckTb_mod2_* and ckTb_mod3_* handler in this region makes the same single
    ''' call to ColoraCheckBox. A change to any one of these boxes therefore triggers one full
    ''' ColoraCheckBox pass.
    ''' </summary>
    Public Overridable Sub ckTb_mod_1_CheckedChanged(sender As Object, e As EventArgs) Handles ckTb_mod_1.CheckedChanged
        Try
            ' GestError receives any exception from ColoraCheckBox, so a failure is reported and
            ' the check box keeps its new state.
            Call ColoraCheckBox()
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub ckTb_mod_2_CheckedChanged(sender As Object, e As EventArgs) Handles ckTb_mod_2.CheckedChanged
        Try
            Call ColoraCheckBox()
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_mod_3_CheckedChanged(sender As Object, e As EventArgs) Handles ckTb_mod_3.CheckedChanged
        Try
            Call ColoraCheckBox()
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_mod_4_CheckedChanged(sender As Object, e As EventArgs) Handles ckTb_mod_4.CheckedChanged
        Try
            Call ColoraCheckBox()
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub ckTb_mod_5_CheckedChanged(sender As Object, e As EventArgs) Handles ckTb_mod_5.CheckedChanged
        Try
            Call ColoraCheckBox()
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub ckTb_mod_6_CheckedChanged(sender As Object, e As EventArgs) Handles ckTb_mod_6.CheckedChanged
        Try
            Call ColoraCheckBox()
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub ckTb_mod_7_CheckedChanged(sender As Object, e As EventArgs) Handles ckTb_mod_7.CheckedChanged
        Try
            Call ColoraCheckBox()
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Each handler is Overridable, so a derived form can change the reaction of one check box
    ''' without touching the others.
    ''' </summary>
    Public Overridable Sub ckTb_mod_8_CheckedChanged(sender As Object, e As EventArgs) Handles ckTb_mod_8.CheckedChanged
        Try
            Call ColoraCheckBox()
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub ckTb_mod_9_CheckedChanged(sender As Object, e As EventArgs) Handles ckTb_mod_9.CheckedChanged
        Try
            Call ColoraCheckBox()
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub ckTb_mod_10_CheckedChanged(sender As Object, e As EventArgs) Handles ckTb_mod_10.CheckedChanged
        Try
            Call ColoraCheckBox()
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub ckTb_mod_11_CheckedChanged(sender As Object, e As EventArgs) Handles ckTb_mod_11.CheckedChanged
        Try
            Call ColoraCheckBox()
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub ckTb_mod_12_CheckedChanged(sender As Object, e As EventArgs) Handles ckTb_mod_12.CheckedChanged
        Try
            Call ColoraCheckBox()
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub ckTb_mod_13_CheckedChanged(sender As Object, e As EventArgs) Handles ckTb_mod_13.CheckedChanged
        Try
            Call ColoraCheckBox()
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub ckTb_mod_14_CheckedChanged(sender As Object, e As EventArgs) Handles ckTb_mod_14.CheckedChanged
        Try
            Call ColoraCheckBox()
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub ckTb_mod_15_CheckedChanged(sender As Object, e As EventArgs) Handles ckTb_mod_15.CheckedChanged
        Try
            Call ColoraCheckBox()
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' The second group, ckTb_mod2_1 to ckTb_mod2_15, follows the same pattern as the first group:
    ''' one ColoraCheckBox call wrapped in GestError.
    ''' </summary>
    Public Overridable Sub ckTb_mod2_1_CheckedChanged(sender As Object, e As EventArgs) Handles ckTb_mod2_1.CheckedChanged
        Try
            Call ColoraCheckBox()
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub ckTb_mod2_2_CheckedChanged(sender As Object, e As EventArgs) Handles ckTb_mod2_2.CheckedChanged
        Try
            Call ColoraCheckBox()
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub ckTb_mod2_3_CheckedChanged(sender As Object, e As EventArgs) Handles ckTb_mod2_3.CheckedChanged
        Try
            Call ColoraCheckBox()
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub ckTb_mod2_4_CheckedChanged(sender As Object, e As EventArgs) Handles ckTb_mod2_4.CheckedChanged
        Try
            Call ColoraCheckBox()
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub ckTb_mod2_5_CheckedChanged(sender As Object, e As EventArgs) Handles ckTb_mod2_5.CheckedChanged
        Try
            Call ColoraCheckBox()
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub ckTb_mod2_6_CheckedChanged(sender As Object, e As EventArgs) Handles ckTb_mod2_6.CheckedChanged
        Try
            Call ColoraCheckBox()
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub ckTb_mod2_7_CheckedChanged(sender As Object, e As EventArgs) Handles ckTb_mod2_7.CheckedChanged
        Try
            Call ColoraCheckBox()
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub ckTb_mod2_8_CheckedChanged(sender As Object, e As EventArgs) Handles ckTb_mod2_8.CheckedChanged
        Try
            Call ColoraCheckBox()
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub ckTb_mod2_9_CheckedChanged(sender As Object, e As EventArgs) Handles ckTb_mod2_9.CheckedChanged
        Try
            Call ColoraCheckBox()
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub ckTb_mod2_10_CheckedChanged(sender As Object, e As EventArgs) Handles ckTb_mod2_10.CheckedChanged
        Try
            Call ColoraCheckBox()
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub ckTb_mod2_11_CheckedChanged(sender As Object, e As EventArgs) Handles ckTb_mod2_11.CheckedChanged
        Try
            Call ColoraCheckBox()
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub ckTb_mod2_12_CheckedChanged(sender As Object, e As EventArgs) Handles ckTb_mod2_12.CheckedChanged
        Try
            Call ColoraCheckBox()
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub ckTb_mod2_13_CheckedChanged(sender As Object, e As EventArgs) Handles ckTb_mod2_13.CheckedChanged
        Try
            Call ColoraCheckBox()
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub ckTb_mod2_14_CheckedChanged(sender As Object, e As EventArgs) Handles ckTb_mod2_14.CheckedChanged
        Try
            Call ColoraCheckBox()
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub ckTb_mod2_15_CheckedChanged(sender As Object, e As EventArgs) Handles ckTb_mod2_15.CheckedChanged
        Try
            Call ColoraCheckBox()
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' The third group has four boxes, ckTb_mod3_1 to ckTb_mod3_4, and they react in the same way
    ''' as the other two groups.
    ''' </summary>
    Public Overridable Sub ckTb_mod3_1_CheckedChanged(sender As Object, e As EventArgs) Handles ckTb_mod3_1.CheckedChanged
        Try
            Call ColoraCheckBox()
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub ckTb_mod3_2_CheckedChanged(sender As Object, e As EventArgs) Handles ckTb_mod3_2.CheckedChanged
        Try
            Call ColoraCheckBox()
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub ckTb_mod3_3_CheckedChanged(sender As Object, e As EventArgs) Handles ckTb_mod3_3.CheckedChanged
        Try
            Call ColoraCheckBox()
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Last of the check-box handlers. A new box in any group needs its own CheckedChanged handler
    ''' calling ColoraCheckBox, or its changes will not trigger that call.
    ''' </summary>
    Public Overridable Sub ckTb_mod3_4_CheckedChanged(sender As Object, e As EventArgs) Handles ckTb_mod3_4.CheckedChanged
        Try
            Call ColoraCheckBox()
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub


#End Region


End Class
