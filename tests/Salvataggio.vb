''' <summary>
''' Checks saving and restoring through the toolbar and Salva. Apri queues the Yes/No answers before
''' opening, so each question the form asks takes the next one. Campo reads a tabinsg column back as
''' text for comparison. Besides the tabinsg row, the tests check the discount options, which go to
''' settingbus and to oApp.oGvar, and the length checks that Salva runs. A question with no queued
''' answer throws from Dequeue.
''' </summary>
Public Class Salvataggio
    Private Function Apri(ByVal strDitta As String, ByVal oApp As AppTest, ParamArray risposte() As DialogResult) As FRM__INSG
        ' Answers are consumed in the order given, one per question.
        For Each r As DialogResult In risposte
            oApp.Risposte.Enqueue(r)
        Next
        Return ApriForm(strDitta, oApp)
    End Function

    Private Function Campo(ByVal strDitta As String, ByVal strColonna As String) As String
        ' The SQL cast to text lets numbers and flags compare as strings, so a stored 2 is read as
        ' "2".
        Return Esegui("SELECT " & strColonna & "::text FROM tabinsg WHERE codditt = @p0", strDitta).ToString
    End Function

    <Fact>
    Public Sub SalvaScriveIlRecordELeOpzioniSconti()
        PulisciDitta("SALVA")
        Dim oApp As New AppTest
        Dim frm As FRM__INSG = Apri("SALVA", oApp, DialogResult.Yes)
        Spunta(frm, frm.ckTb_mod_9, True)
        frm.ckSconti.Checked = True
        frm.cbSc2.SelectedValue = "S"
        frm.tlbSalva.PerformClick()
        ' The save confirmation is the only message, and the queued Yes lets the write proceed.
        Assert.Equal("Salvo l'inizializzazione database azienda?", oApp.Messaggi.Single)
        Assert.Equal("S", Campo("SALVA", "tb_mod_9"))
        ' Saving updates the in-memory oGvar as well as the settingbus key TrattaSc2, which holds
        ' the cbSc2 choice.
        Assert.Equal("S", oApp.oGvar.strGestioneSconti)
        Assert.Equal("S", Esegui("SELECT sb_valore FROM settingbus WHERE sb_chiave = 'TrattaSc2'"))
        frm.Close()
        ' Reopening with a fresh AppTest reloads everything from the database, proving that the
        ' values persisted.
        frm = ApriForm("SALVA")
        Assert.True(frm.ckTb_mod_9.Checked)
        Assert.True(frm.ckSconti.Checked)
        Assert.Equal("S", frm.cbSc2.SelectedValue)
        frm.Close()
    End Sub

    <Fact>
    Public Sub SalvaConNoRipristinaENonScrive()
        PulisciDitta("SALVANO")
        ' No answers the save question. Salva still returns True, but it restores the form instead
        ' of writing.
        Dim frm As FRM__INSG = Apri("SALVANO", New AppTest, DialogResult.No)
        Spunta(frm, frm.ckTb_mod_9, True)
        ' ckSconti is set opposite to the stored option so that the restore visibly brings it
        ' back.
        frm.ckSconti.Checked = Not frm.oApp.oGvar.strGestioneSconti = "S"
        Assert.True(frm.Salva())
        Assert.False(frm.ckTb_mod_9.Checked)
        Assert.Equal(frm.oApp.oGvar.strGestioneSconti = "S", frm.ckSconti.Checked)
        Assert.Equal("N", Campo("SALVANO", "tb_mod_9"))
        frm.Close()
    End Sub

    Private Sub ImpostaScontiGenerici(ByVal frm As FRM__INSG)
        ' Builds the combination under which ckSconGenex is accepted. The test then breaks one
        ' condition at a time.
        frm.ckSconGenex.Checked = True
        frm.ckSc3.Checked = False
        frm.ckSc4.Checked = False
        frm.ckSconClCliDaList.Checked = True
        frm.ckSconSpecNoCum.Checked = True
        For Each cb As NTSComboBox In {frm.cbSc1, frm.cbSc2, frm.cbSc3, frm.cbSc4}
            cb.SelectedValue = "S"
        Next
        frm.cbSc5.SelectedValue = "C"
        frm.cbSc6.SelectedValue = "C"
        frm.cbScPrior.SelectedValue = "ABCDEF"
    End Sub

    <Fact>
    Public Sub ScontiGenericiSalvaSoloConTutteLeCondizioni()
        PulisciDitta("GENEX")
        Dim oApp As New AppTest
        Dim frm As FRM__INSG = Apri("GENEX", oApp, DialogResult.Yes)
        Spunta(frm, frm.ckTb_mod_9, True)
        ImpostaScontiGenerici(frm)
        ' With another priority order the flag is refused before any question is asked, so the
        ' error is the only message and the Yes stays queued.
        frm.cbScPrior.SelectedValue = "ACBDFE"
        Assert.False(frm.Salva())
        Assert.StartsWith("Il flag 'Gestisci sconti generici cliente con sconti generici articolo'", oApp.Messaggi.Single)
        Assert.Equal("N", Campo("GENEX", "tb_mod_9"))
        frm.cbScPrior.SelectedValue = "ABCDEF"
        ' Checking ckSc3 is a second condition that blocks the flag.
        frm.ckSc3.Checked = True
        Assert.False(frm.Salva())
        frm.ckSc3.Checked = False
        ' This save consumes the Yes still waiting from Apri.
        Assert.True(frm.Salva())
        Assert.Equal("S", Campo("GENEX", "tb_mod_9"))
        Assert.Equal("S", oApp.oGvar.strSconGenex)
        frm.ckSconGenex.Checked = False
        ' A fresh Yes is queued for this extra save. Its result is not asserted.
        oApp.Risposte.Enqueue(DialogResult.Yes)
        frm.Salva()
        frm.Close()
    End Sub

    <Fact>
    Public Sub LunghezzaSerieCambiataChiedeConferma()
        PulisciDitta("SERIE")
        Dim oApp As New AppTest
        ' Yes, then No: the first length change is confirmed and the second is refused.
        Dim frm As FRM__INSG = Apri("SERIE", oApp, DialogResult.Yes, DialogResult.No)
        ' bPassaOltre False leaves focus in the field, yet "2" is still stored, so Salva picks up
        ' the pending value itself.
        Scrivi(frm, frm.edTb_seriemaxlen, "2", False)
        Assert.True(frm.Salva())
        ' The message quotes the old and new lengths. The record created at open had 1, so it
        ' reads from 1 to 2.
        Assert.Contains("(da 1 a 2 caratteri)", oApp.Messaggi.Last)
        Assert.Equal("2", Campo("SERIE", "tb_seriemaxlen"))
        Scrivi(frm, frm.edTb_seriemaxlen, "3")
        ' The No makes Salva return True without writing, and both the table and the field stay at
        ' 2.
        Assert.True(frm.Salva())
        Assert.Contains("(da 2 a 3 caratteri)", oApp.Messaggi.Last)
        Assert.Equal("2", Campo("SERIE", "tb_seriemaxlen"))
        Assert.Equal("2", frm.edTb_seriemaxlen.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub LunghezzaCodiceArticoloRidottaSottoIlPiuLungoRifiutata()
        PulisciDitta("CODART")
        Esegui("INSERT INTO tabinsg (codditt, tb_maxlencodart) VALUES (@p0, 30)", "CODART")
        Dim oApp As New AppTest
        Dim frm As FRM__INSG = Apri("CODART", oApp, DialogResult.Yes)
        Scrivi(frm, frm.edTb_maxlencodart, "19")
        ' The 20-character alternative code is inserted after 19 was typed, so the refusal comes
        ' from the check Salva runs, which reads artalt.
        Esegui("INSERT INTO artalt (codditt, aa_codalt) VALUES (@p0, @p1)", "CODART", New String("A"c, 20))
        Assert.False(frm.Salva())
        Assert.Contains("lunghezza 20.", oApp.Messaggi.Last)
        Assert.Equal("30", Campo("CODART", "tb_maxlencodart"))
        frm.Close()
    End Sub

    <Fact>
    Public Sub LunghezzaCodiceArticoloCambiataChiedeAvviso()
        PulisciDitta("CODART2")
        Esegui("INSERT INTO tabinsg (codditt, tb_maxlencodart) VALUES (@p0, 30)", "CODART2")
        ' A 20-character article code still fits in 25, so only the warning about the change
        ' itself applies.
        Esegui("INSERT INTO artico (codditt, ar_codart) VALUES (@p0, @p1)", "CODART2", New String("A"c, 20))
        Dim oApp As New AppTest
        ' The save meets two questions. The No given to the length warning stops it, so Salva
        ' returns False, the table keeps 30 and the field keeps 25.
        Dim frm As FRM__INSG = Apri("CODART2", oApp, DialogResult.Yes, DialogResult.No)
        Scrivi(frm, frm.edTb_maxlencodart, "25")
        Assert.False(frm.Salva())
        Assert.Contains("da 30 a 25 caratteri", oApp.Messaggi.Last)
        Assert.Equal("25", frm.edTb_maxlencodart.Text)
        Assert.Equal("30", Campo("CODART2", "tb_maxlencodart"))
        ' Two more Yes answers let both questions pass on the second attempt.
        oApp.Risposte.Enqueue(DialogResult.Yes)
        oApp.Risposte.Enqueue(DialogResult.Yes)
        Assert.True(frm.Salva())
        Assert.Equal("25", Campo("CODART2", "tb_maxlencodart"))
        frm.Close()
    End Sub

    <Fact>
    Public Sub RipristinaAnnullaLeModificheSoloConSi()
        PulisciDitta("RIPR")
        Dim oApp As New AppTest
        ' The No answers the first Ripristina and keeps the edits. The Yes answers the second and
        ' restores the form.
        Dim frm As FRM__INSG = Apri("RIPR", oApp, DialogResult.No, DialogResult.Yes)
        Dim bSconti As Boolean = frm.ckSconti.Checked
        Spunta(frm, frm.ckTb_mod_9, True)
        frm.ckSconti.Checked = Not bSconti
        frm.tlbRipristina.PerformClick()
        Assert.True(frm.ckTb_mod_9.Checked)
        Assert.Equal(Not bSconti, frm.ckSconti.Checked)
        frm.tlbRipristina.PerformClick()
        ' The last message after the second click is the restore question.
        Assert.StartsWith("Ripristinare le modifiche", oApp.Messaggi.Last)
        Assert.False(frm.ckTb_mod_9.Checked)
        Assert.Equal(bSconti, frm.ckSconti.Checked)
        frm.Close()
    End Sub

    <Fact>
    Public Sub ErroreDelDatabaseSegnalatoELaFormResta()
        PulisciDitta("ERRORE")
        Dim oApp As New AppTest
        Dim frm As FRM__INSG = Apri("ERRORE", oApp, DialogResult.Yes)
        Spunta(frm, frm.ckTb_mod_9, True)
        ' The row behind the form is deleted, so the save fails in the database. The error is
        ' reported under the form's name, and the form stays open with the unsaved check intact.
        Esegui("DELETE FROM tabinsg WHERE codditt = @p0", "ERRORE")
        frm.tlbSalva.PerformClick()
        Assert.StartsWith("Errore in FRM__INSG", oApp.Messaggi.Last)
        Assert.False(frm.IsDisposed)
        Assert.True(frm.ckTb_mod_9.Checked)
        frm.Close()
    End Sub
End Class
