' Validates and saves the company database initialization settings from this form, then publishes
' the discount options to the running session and to the menu settings. Salva first enforces a
' fixed discount layout whenever generic customer and article discounts are combined. It then asks
' for confirmation, warning more strongly when the series length differs from nSerieEsistente. If
' the article code length changes, a shrink is refused when stored codes are already longer. Only
' after oCleInsg.Salva succeeds are nSerieEsistente, the oApp.oGvar discount values and the menu
' settings updated. Answering No to the first prompt reloads the form through the restore toolbar
' handler.
Imports DevExpress.XtraEditors
Imports System.Windows.Forms
Imports SytaVan.CLN__STD
Partial Public Class FRM__INSG
    Inherits FRM__CHIL

#Region " Metodi Personalizzati "

    Public Overridable Function Salva() As Boolean
#Region "Dichiarazione variabili locali"
        Dim nCodartLen As Integer = 18 'lunghezza MAX cod. articolo attuale
        Dim MaxCodartLenEff As Integer = 0   'maxlen codart effettiva
        Dim DlgRis As DialogResult
#End Region

        Try
            ' Called before any control value is read, so every check below works on the form's
            ' final values.
            Me.ValidaLastControl()

            ' se sono gestiti gli sconti generici cliente con sconti generici articolo:
            '- non devono essere trattati gli sconti per classi articolo (C, D)
            '- sconti da 1 a 4 sostitutivi, 5 e 6 cumulativi
            '- classe cliente presa da listino
            '- ignora altri sconti se trovato sconto specifico cliente/articolo
            '- priorita' sconti = ABCDEF
            If ckSconGenex.Checked Then
                ' Any single mismatch blocks the save. For example, with ckSconGenex checked and
                ' cbSc5 set to "S" instead of "C", the message is shown and Salva returns False
                ' before any confirmation prompt.
                If ckSc3.Checked Or ckSc4.Checked Or Not ckSconClCliDaList.Checked Or
                    cbSc1.SelectedValue <> "S" Or cbSc2.SelectedValue <> "S" Or cbSc3.SelectedValue <> "S" Or cbSc4.SelectedValue <> "S" Or cbSc5.SelectedValue <> "C" Or
                    cbSc6.SelectedValue <> "C" Or Not ckSconSpecNoCum.Checked Or cbScPrior.SelectedValue <> "ABCDEF" Then
                    oApp.MsgBoxErr(oApp.Tr(Me, 130431654866172051, "Il flag 'Gestisci sconti generici cliente con sconti generici articolo' può essere spuntato solo SE:" & vbCrLf &
                        "- non è spuntata la gestione degli sconti per classi articolo (ovvero C, D)" & vbCrLf &
                        "- gli sconti da 1 a 4 sono impostati su 'sostitutivo' e 5 e 6 su 'cumulativo'" & vbCrLf &
                        "- è spuntato il flag 'Classe sconto cliente presa da numero listino'" & vbCrLf &
                        "- è spuntato il flag 'Ignora altri sconti se trovato sconto specifico cliente/articolo'" & vbCrLf &
                        "- la priorità sconti deve essere 'ABCDEF'"))
                    Return False
                End If
            End If

            'Se salvo senza apportare modifiche non faccio i controlli sui campi obbligatori
            If Not GctlControllaOutNotEqual() Then Return False
            ' An unchanged series length gets a default-Yes prompt. A changed length, for example
            ' from 6 to 8, gets a warning whose default is No, because the old length can't be
            ' restored once movements exist.
            If edTb_seriemaxlen.Text = nSerieEsistente.ToString Then
                DlgRis = oApp.MsgBoxInfoYesNo_DefYes(oApp.Tr(Me, 128300183335593354, "Salvo l'inizializzazione database azienda?"))
            Else
                DlgRis = oApp.MsgBoxInfoYesNo_DefNo(oApp.Tr(Me, 130372941942149735, "Attenzione!" & vbCrLf & "Si sta variando la lunghezza della serie" & _
                                                vbCrLf & "   (da |" & nSerieEsistente.ToString & "| a |" & edTb_seriemaxlen.Text & _
                                                "| caratteri)" & vbCrLf & _
                                                "e non sarà più possibile ritornare all'impostazione precedente una volta creati movimenti." & _
                                                vbCrLf & "Salvare l'inizializzazione database azienda?"))
            End If
            ' Cancel stops here with nothing saved and the form left as edited.
            If DlgRis = Windows.Forms.DialogResult.Cancel Then Return False
            If DlgRis = Windows.Forms.DialogResult.Yes Then

                'Verifico se la chiave codice articolo viene ridotta in termini di lunghezza
                If dsInsg.Tables("TABINSG").Rows.Count > 0 Then
                    ' Reads the Original row version, so the comparison is against the length as
                    ' loaded from the database and ignores unsaved edits bound to the row.
                    nCodartLen = NTSCInt(dsInsg.Tables("TABINSG").Rows(0).Item("tb_maxlencodart", DataRowVersion.Original))
                End If
                If NTSCInt(edTb_maxlencodart.Text) <> nCodartLen Then
                    ' Only a shrink needs the data check, because existing codes can't be longer
                    ' than a limit that is being raised.
                    If NTSCInt(edTb_maxlencodart.Text) < nCodartLen Then
                        'Reinizializzazione : la lunghezza codice articolo viene minorata.
                        'Recupero la lunghezza massima effettiva ed eseguo il controllo
                        MaxCodartLenEff = oCleInsg.GetMaxCodartLen()
                        ' Example: stored limit 18, new value 15, longest existing code 16. Since
                        ' 16 > 15 the save is refused. With a longest code of 14 it passes on to
                        ' the confirmation below.
                        If MaxCodartLenEff > NTSCInt(edTb_maxlencodart.Text) Then
                            ' Il cod. articolo presenta campi con lunghezza maggiore
                            oApp.MsgBoxErr(oApp.Tr(Me, 130547459499245277, "Attenzione. " & _
                                                "Sono presenti codici articolo o codici alternativi  articoli di lunghezza " & _
                                                "|" & MaxCodartLenEff.ToString & "|." & _
                                                " Impossibile salvare in quanto è stato dichiarato che la lunghezza  massima per il codice articolo deve essere di " & _
                                                "|" & edTb_maxlencodart.Text & "| caratteri"))
                            Return False
                        End If
                    End If
                    DlgRis = oApp.MsgBoxInfoYesNo_DefNo(oApp.Tr(Me, 130547450994071564, "Attenzione!" & vbCrLf & _
                                                                "Si sta variando la lunghezza del codice articolo da |" & nCodartLen.ToString & "| a |" & _
                                                                edTb_maxlencodart.Text & _
                                                                "| caratteri." _
                                                                & vbCrLf & _
                                                                "Dovranno essere verificati da parte dell'installatore e, al bisogno, aggiornati i seguenti componenti personalizzati (se presenti):" & vbCrLf & _
                                                                "- report (verifica database solo se il campo è stato dichiarato più grande), " & vbCrLf & _
                                                                "- stored procedure (se contenenti variabili che trattano il cod. articolo ed il campo è stato allargato), " & vbCrLf & _
                                                                "- campi di testo / colonne di griglia aggiunti in form che trattano il cod. articolo" & vbCrLf & _
                                                                "- campi di database personalizzati che memorizzano il cod. articolo (se il campo è stato allargato)" & _
                                                                vbCrLf & vbCrLf & "Salvare l'inizializzazione database azienda?"))
                    If DlgRis = Windows.Forms.DialogResult.No Then Return False
                End If

                ' The persistent save happens only after every check and confirmation. If it
                ' fails, the session values and menu settings below stay untouched.
                If Not oCleInsg.Salva(False) Then Return False

                ' Updated only after a successful save, so the next call to Salva compares against
                ' the length just stored and no longer warns about it.
                nSerieEsistente = NTSCInt(edTb_seriemaxlen.Text)

                ' IIf returns Object, hence ToString. Each checkbox becomes "S" or "N" in
                ' oApp.oGvar.
                oApp.oGvar.strGestioneSconti = IIf(ckSconti.Checked, "S", "N").ToString
                oApp.oGvar.strTrattaScA = IIf(ckSc1.Checked, "S", "N").ToString
                oApp.oGvar.strTrattaScB = IIf(ckSc2.Checked, "S", "N").ToString
                oApp.oGvar.strTrattaScC = IIf(ckSc3.Checked, "S", "N").ToString
                oApp.oGvar.strTrattaScD = IIf(ckSc4.Checked, "S", "N").ToString
                oApp.oGvar.strTrattaScE = IIf(ckSc5.Checked, "S", "N").ToString
                oApp.oGvar.strTrattaScF = IIf(ckSc6.Checked, "S", "N").ToString
                oApp.oGvar.strSconGenex = IIf(ckSconGenex.Checked, "S", "N").ToString

                ' Combo values are stored as given, for example "S" or "C" for each discount and a
                ' priority string such as "ABCDEF".
                oApp.oGvar.strTrattaSc1 = cbSc1.SelectedValue
                oApp.oGvar.strTrattaSc2 = cbSc2.SelectedValue
                oApp.oGvar.strTrattaSc3 = cbSc3.SelectedValue
                oApp.oGvar.strTrattaSc4 = cbSc4.SelectedValue
                oApp.oGvar.strTrattaSc5 = cbSc5.SelectedValue
                oApp.oGvar.strTrattaSc6 = cbSc6.SelectedValue
                oApp.oGvar.strPriorSconti = cbScPrior.SelectedValue
                oApp.oGvar.strSconSpecNoCum = IIf(ckSconSpecNoCum.Checked, "S", "N").ToString
                oApp.oGvar.strSconClCliDaList = IIf(ckSconClCliDaList.Checked, "S", "N").ToString
                ' aggiorno i parametri sconti da menu
                oMenu.SaveSettingBus("OPZIONI", ".", ".", "GestioneSconti", oApp.oGvar.strGestioneSconti, "", "N", "N", "N")

                oMenu.SaveSettingBus("OPZIONI", ".", ".", "TrattaSc1", oApp.oGvar.strTrattaSc1, "", "N", "N", "N")
                oMenu.SaveSettingBus("OPZIONI", ".", ".", "TrattaSc2", oApp.oGvar.strTrattaSc2, "", "N", "N", "N")
                oMenu.SaveSettingBus("OPZIONI", ".", ".", "TrattaSc3", oApp.oGvar.strTrattaSc3, "", "N", "N", "N")
                oMenu.SaveSettingBus("OPZIONI", ".", ".", "TrattaSc4", oApp.oGvar.strTrattaSc4, "", "N", "N", "N")
                oMenu.SaveSettingBus("OPZIONI", ".", ".", "TrattaSc5", oApp.oGvar.strTrattaSc5, "", "N", "N", "N")
                oMenu.SaveSettingBus("OPZIONI", ".", ".", "TrattaSc6", oApp.oGvar.strTrattaSc6, "", "N", "N", "N")
                oMenu.SaveSettingBus("OPZIONI", ".", ".", "TrattaScA", oApp.oGvar.strTrattaScA, "", "N", "N", "N")
                oMenu.SaveSettingBus("OPZIONI", ".", ".", "TrattaScB", oApp.oGvar.strTrattaScB, "", "N", "N", "N")
                oMenu.SaveSettingBus("OPZIONI", ".", ".", "TrattaScC", oApp.oGvar.strTrattaScC, "", "N", "N", "N")
                oMenu.SaveSettingBus("OPZIONI", ".", ".", "TrattaScD", oApp.oGvar.strTrattaScD, "", "N", "N", "N")
                oMenu.SaveSettingBus("OPZIONI", ".", ".", "TrattaScE", oApp.oGvar.strTrattaScE, "", "N", "N", "N")
                oMenu.SaveSettingBus("OPZIONI", ".", ".", "TrattaScF", oApp.oGvar.strTrattaScF, "", "N", "N", "N")
                oMenu.SaveSettingBus("OPZIONI", ".", ".", "PriorSconti", oApp.oGvar.strPriorSconti, "", "N", "N", "N")
                oMenu.SaveSettingBus("OPZIONI", ".", ".", "SconSpecNoCum", oApp.oGvar.strSconSpecNoCum, "", "N", "N", "N")
                oMenu.SaveSettingBus("OPZIONI", ".", ".", "SconClCliDaList", oApp.oGvar.strSconClCliDaList, "", "N", "N", "N")
                oMenu.SaveSettingBus("OPZIONI", ".", ".", "SconGenex", oApp.oGvar.strSconGenex, "", "N", "N", "N")
            End If
            ' After a No on the first prompt, the restore handler reloads the saved values,
            ' discarding the edits, and Salva still returns True.
            If DlgRis = Windows.Forms.DialogResult.No Then
                tlbRipristina_ItemClick(Nothing, Nothing)
            End If
            ' True is also returned when the user declined, so callers can't tell a save from a
            ' decline by the result alone.
            Return True
        Catch ex As Exception
            ' After the error is handled, the function ends without a Return, so VB gives the
            ' default Boolean value and the caller receives False.
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Function

#End Region
End Class
