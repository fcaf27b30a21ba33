''' <summary>
''' Checks how the form opens for a company code. Each test clears or seeds that company's tabinsg
''' row, opens the form through ApriForm, and then asserts on the stored row, on the captions, or on
''' the messages AppTest collected. Failures are forced through the Prima callback, which runs after
''' Init and before Show and points a connection at another database name, so the loading that
''' follows runs against it. Every test either closes its form or asserts that the form disposed
''' itself.
''' </summary>
Public Class Apertura
    <Fact>
    Public Sub DittaSenzaRecordLoCreaConIValoriPredefiniti()
        PulisciDitta("NUOVA")
        Dim frm As FRM__INSG = ApriForm("NUOVA")
        ' With no row for the company, opening inserts one. A count of exactly 1 also shows that
        ' the values 18 and 'N' were written to the table, not only held in the form.
        Assert.Equal(1L, Esegui("SELECT COUNT(*) FROM tabinsg WHERE codditt = @p0 AND tb_maxlencodart = 18 AND tb_mod_6 = 'N'", "NUOVA"))
        Assert.Equal("INIZIALIZZAZIONE DATABASE AZIENDA", frm.Text)
        ' Only ToolStripButton items are compared, in order, so separators or other item types in
        ' the toolbar do not affect the check.
        Assert.Equal({"Salva", "Ripristina", "Guida", "Esci"}, frm.tlbMain.ToolStrip.Items.OfType(Of ToolStripButton).Select(Function(b) b.Text).ToArray)
        Assert.Equal({"Gestione sconti", "&Altro", "Moduli &1", "Moduli &2", "Mod Supl", "Mod Supl Ext", "Mod Partner", "Mod Partner Ext"},
                     frm.tsInsg.TabPages.Cast(Of TabPage).Select(Function(p) p.Text).ToArray)
        frm.Close()
    End Sub

    <Fact>
    Public Sub DittaConRecordMostraIValori()
        PulisciDitta("MOSTRA")
        ' tb_mod_7 is not set here, and the form must still show it unchecked.
        Esegui("INSERT INTO tabinsg (codditt, tb_mod_6, tb_seriemaxlen, tb_opz_1) VALUES (@p0, 'S', 2, 'E')", "MOSTRA")
        Dim frm As FRM__INSG = ApriForm("MOSTRA")
        Assert.True(frm.ckTb_mod_6.Checked)
        Assert.False(frm.ckTb_mod_7.Checked)
        Assert.Equal("2", frm.edTb_seriemaxlen.Text)
        ' The stored code 'E' must appear in the combo as 'EUR Euro', not as the raw code.
        Assert.Equal("EUR Euro", frm.cbTb_opz_1.Text)
        Assert.Equal(2, frm.cbSc1.Items.Count)
        ' PulisciDitta empties settingbus, so ABCDEF is what the form selects when there is no
        ' stored priority.
        Assert.Equal("ABCDEF", frm.cbScPrior.SelectedValue)
        frm.Close()
    End Sub

    <Fact>
    Public Sub DatabaseIrraggiungibileUnSoloErroreENessunCaricamento()
        Dim oApp As New AppTest
        ' The connection string is changed after Init. Exactly one message shows that the failed
        ' load is reported once and that no later step adds its own error.
        Dim frm As FRM__INSG = ApriForm("IRRAGG", oApp, Sub(f) f.oMenu.oCleComm.strConnessione &= ";Database=sytavan_manca")
        Assert.Single(oApp.Messaggi)
        frm.Close()
    End Sub

    <Fact>
    Public Sub RecordNonApribileChiudeLaFinestraSenzaAltro()
        PulisciDitta("NONAPRE")
        Dim oApp As New AppTest
        ' Only oCleInsg is re-initialised, with a new CLE__COMM on the other database, so the
        ' record itself cannot be opened. The form must then report once and dispose itself.
        Dim frm As FRM__INSG = ApriForm("NONAPRE", oApp, Sub(f) f.oCleInsg.Init(f.oApp, Nothing, New CLE__COMM(f.oMenu.oCleComm.strConnessione & ";Database=sytavan_manca"), "", False, "", ""))
        Assert.Single(oApp.Messaggi)
        Assert.True(frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub EsciChiudeLaFinestra()
        Dim frm As FRM__INSG = ApriForm("ESCI")
        frm.tlbEsci.PerformClick()
        Assert.True(frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub GuidaMostraLaGuidaDellaForm()
        Dim frm As FRM__INSG = ApriForm("GUIDA")
        frm.tlbGuida.PerformClick()
        ' The help form is found among Application.OpenForms by its Name, and its first control
        ' holds the text that must list the shortcut.
        Dim frmGuida As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Name = "FRM__GUIDA")
        Assert.Contains("Ripristina (F8)", frmGuida.Controls(0).Text)
        frmGuida.Close()
        frm.Close()
    End Sub

    <Fact>
    Public Sub SenzaDittaApreQuellaDelleImpostazioni()
        ' An empty company code still opens a company: the form reports PROVA, and a tabinsg row
        ' for PROVA exists afterwards.
        Dim frm As FRM__INSG = ApriForm("")
        Assert.Equal("PROVA", frm.DittaCorrente)
        Assert.Equal(1L, Esegui("SELECT COUNT(*) FROM tabinsg WHERE codditt = 'PROVA'"))
        frm.Close()
    End Sub
End Class
