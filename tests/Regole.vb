''' <summary>
''' Checks that gctl rows for the form set control defaults, required fields, visibility and
''' enablement. Regola inserts one rule with the form name fixed to FRM__INSG. Each test deletes
''' every gctl row in Finally, so a failing assertion cannot leave rules behind that alter the other
''' tests.
''' </summary>
Public Class Regole
    Private Sub Regola(ByVal strControllo As String, ByVal strDefault As String, ByVal strObbligatorio As String, ByVal strVisibile As String, ByVal strAbilitato As String)
        ' A Nothing default is stored as SQL NULL through DBNull.Value. The other four values are
        ' passed as given.
        Esegui("INSERT INTO gctl (gc_form, gc_controllo, gc_default, gc_obbligatorio, gc_visibile, gc_abilitato) VALUES ('FRM__INSG', @p0, @p1, @p2, @p3, @p4)",
               strControllo, If(strDefault, CObj(DBNull.Value)), strObbligatorio, strVisibile, strAbilitato)
    End Sub

    <Fact>
    Public Sub ValorePredefinitoNelNuovoRecord()
        PulisciDitta("DEFAULT")
        ' The default applies when the record is created at open, so it is both stored in the
        ' table and shown in the field.
        Regola("edTb_anno770", "2026", "N", "S", "S")
        Try
            Dim frm As FRM__INSG = ApriForm("DEFAULT")
            Assert.Equal("2026", Esegui("SELECT tb_anno770::text FROM tabinsg WHERE codditt = 'DEFAULT'"))
            Assert.Equal("2026", frm.edTb_anno770.Text)
            frm.Close()
        Finally
            Esegui("DELETE FROM gctl")
        End Try
    End Sub

    <Fact>
    Public Sub CampoObbligatorioControllatoSoloConModifiche()
        PulisciDitta("OBBLIG")
        ' tb_annodich starts at 0. The first Salva passes anyway, because nothing has changed yet.
        Esegui("INSERT INTO tabinsg (codditt, tb_annodich) VALUES (@p0, 0)", "OBBLIG")
        Regola("edTb_annodich", Nothing, "S", "S", "S")
        Try
            Dim oApp As New AppTest
            Dim frm As FRM__INSG = ApriForm("OBBLIG", oApp)
            ' A Yes is queued before each Salva that is expected to succeed.
            oApp.Risposte.Enqueue(DialogResult.Yes)
            Assert.True(frm.Salva())
            ' After a change, the required field at 0 counts as empty. Salva then fails and names
            ' the field by its caption.
            Spunta(frm, frm.ckTb_mod_9, True)
            Assert.False(frm.Salva())
            Assert.Equal("Il campo 'Anno corrente dichiarazioni redditi' è obbligatorio", oApp.Messaggi.Last)
            ' Scrivi moves focus away by default, so the typed year is committed before the save.
            Scrivi(frm, frm.edTb_annodich, "2025")
            oApp.Risposte.Enqueue(DialogResult.Yes)
            Assert.True(frm.Salva())
            Assert.Equal("2025", Esegui("SELECT tb_annodich::text FROM tabinsg WHERE codditt = 'OBBLIG'"))
            frm.Close()
        Finally
            Esegui("DELETE FROM gctl")
        End Try
    End Sub

    <Fact>
    Public Sub ControlloNascostoOBloccato()
        ' ckTb_mod_9 is hidden and edTb_destcorr is disabled. Neighbours on the same pages are
        ' checked too, to show that each rule touches only its named control.
        Regola("ckTb_mod_9", Nothing, "N", "N", "S")
        Regola("edTb_destcorr", Nothing, "N", "S", "N")
        Try
            Dim frm As FRM__INSG = ApriForm("NASCOSTO")
            ' Each page is selected and pumped before reading because in WinForms Visible reports
            ' False for any control on a page that is not shown.
            frm.tsInsg.SelectedTabPage = frm.NtsTabPage1
            Application.DoEvents()
            Assert.False(frm.ckTb_mod_9.Visible)
            Assert.True(frm.ckTb_mod_8.Visible)
            frm.tsInsg.SelectedTabPage = frm.NtsTabPage3
            Application.DoEvents()
            Assert.False(frm.edTb_destcorr.Enabled)
            Assert.True(frm.edTb_destresan.Enabled)
            frm.Close()
        Finally
            Esegui("DELETE FROM gctl")
        End Try
    End Sub
End Class
