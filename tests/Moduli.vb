''' <summary>
''' Checks the module check boxes. In these tests a checked module shows " *" after its caption and
''' an unchecked one shows the plain caption. Clearing tb_mod4_11 or tb_mod4_15 clears the dependent
''' columns in the dataset row and the boxes on the later pages. Partner captions come from
''' tabmodptn and tabmodptnext. Boxes are driven through Spunta so that their page is selected
''' first, and a Yes is queued wherever a confirmation is met, since Dequeue on an empty queue
''' throws.
''' </summary>
Public Class Moduli
    <Fact>
    Public Sub ModuloSpuntatoNonAcquistatoHaLAsterisco()
        PulisciDitta("LICENZA")
        ' Only tb_mod_6 is stored as 'S', so at load it alone carries the asterisk.
        Esegui("INSERT INTO tabinsg (codditt, tb_mod_6) VALUES (@p0, 'S')", "LICENZA")
        Dim frm As FRM__INSG = ApriForm("LICENZA")
        Assert.Equal("Magazzino *", frm.ckTb_mod_6.Text)
        Assert.Equal("Distinta Base", frm.ckTb_mod_7.Text)
        Spunta(frm, frm.ckTb_mod_7, True)
        Spunta(frm, frm.ckTb_mod_6, False)
        Assert.Equal("Distinta Base *", frm.ckTb_mod_7.Text)
        Assert.Equal("Magazzino", frm.ckTb_mod_6.Text)
        ' ckTb_modsupext_5 is on another page. Spunta selects that page first, and the caption
        ' must update there as well.
        Spunta(frm, frm.ckTb_modsupext_5, True)
        Assert.Equal("Analisi di bilancio *", frm.ckTb_modsupext_5.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub RipristinoTogliePureLAsteriscoDelModuloSupl19()
        PulisciDitta("SUPL19")
        Dim oApp As New AppTest
        ' This single Yes answers the Ripristina question. There is no seeded row, so the restore
        ' returns to the values created at open, which leave the box unchecked and the caption
        ' without the asterisk.
        oApp.Risposte.Enqueue(DialogResult.Yes)
        Dim frm As FRM__INSG = ApriForm("SUPL19", oApp)
        Spunta(frm, frm.ckTb_modsup_19, True)
        Assert.EndsWith(" *", frm.ckTb_modsup_19.Text)
        frm.tlbRipristina.PerformClick()
        Assert.False(frm.ckTb_modsup_19.Checked)
        Assert.Equal("Bus4People Extented", frm.ckTb_modsup_19.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub TogliereModuliSupplementariTogliePagineSuplEExt()
        PulisciDitta("SUPL")
        ' tb_modptn_2 is also set to 'S' so the test can prove that clearing tb_mod4_11 changes
        ' only the Supl and Supl Ext columns.
        Esegui("INSERT INTO tabinsg (codditt, tb_mod4_11, tb_modsup_3, tb_modsupext_5, tb_modptn_2) VALUES (@p0, 'S', 'S', 'S', 'S')", "SUPL")
        Dim oApp As New AppTest
        oApp.Risposte.Enqueue(DialogResult.Yes)
        Dim frm As FRM__INSG = ApriForm("SUPL", oApp)
        Spunta(frm, frm.ckTb_mod4_11, False)
        ' The dataset row is read directly: the dependent columns are already 'N' before any save.
        Dim dr As DataRow = frm.dsInsg.Tables("TABINSG").Rows(0)
        Assert.Equal("N", dr("tb_modsup_3"))
        Assert.Equal("N", dr("tb_modsupext_5"))
        Assert.Equal("S", dr("tb_modptn_2"))
        Assert.False(frm.ckTb_mod4_11.Checked)
        Assert.False(frm.ckTb_modsup_3.Checked)
        ' The Mod Supl Ext page is selected and messages are pumped so its box can be read as the
        ' form shows it.
        frm.tsInsg.SelectedTabPage = frm.NtsTabPage5
        Application.DoEvents()
        Assert.False(frm.ckTb_modsupext_5.Checked)
        Assert.True(frm.Salva())
        ' Only after Salva does the table hold the cleared values. A count of one confirms that
        ' all three columns were written.
        Assert.Equal(1L, Esegui("SELECT COUNT(*) FROM tabinsg WHERE codditt = @p0 AND tb_modsup_3 = 'N' AND tb_modsupext_5 = 'N' AND tb_mod4_11 = 'N'", "SUPL"))
        frm.Close()
    End Sub

    <Fact>
    Public Sub TogliereModuliPartnerTogliePaginePartnerEExt()
        PulisciDitta("PTN")
        ' tb_modsup_3 is seeded as 'S' so the test can show that clearing tb_mod4_15 leaves it
        ' alone.
        Esegui("INSERT INTO tabinsg (codditt, tb_mod4_15, tb_modptn_2, tb_modptnext_4, tb_modsup_3) VALUES (@p0, 'S', 'S', 'S', 'S')", "PTN")
        Dim oApp As New AppTest
        oApp.Risposte.Enqueue(DialogResult.Yes)
        Dim frm As FRM__INSG = ApriForm("PTN", oApp)
        Spunta(frm, frm.ckTb_mod4_15, False)
        Dim dr As DataRow = frm.dsInsg.Tables("TABINSG").Rows(0)
        Assert.Equal("N", dr("tb_modptn_2"))
        Assert.Equal("N", dr("tb_modptnext_4"))
        Assert.Equal("S", dr("tb_modsup_3"))
        Assert.False(frm.ckTb_mod4_15.Checked)
        frm.tsInsg.SelectedTabPage = frm.NtsTabPage6
        Application.DoEvents()
        Assert.False(frm.ckTb_modptn_2.Checked)
        Assert.True(frm.Salva())
        Assert.Equal(1L, Esegui("SELECT COUNT(*) FROM tabinsg WHERE codditt = @p0 AND tb_modptn_2 = 'N' AND tb_modptnext_4 = 'N' AND tb_mod4_15 = 'N'", "PTN"))
        frm.Close()
    End Sub

    <Fact>
    Public Sub ModuliPartnerPortanoIlNomeDelleTabellePartner()
        ' Both tables are emptied and refilled so the captions depend only on these rows. They are
        ' emptied again right after opening, so the assertions read captions already set at load.
        Esegui("DELETE FROM tabmodptn")
        Esegui("DELETE FROM tabmodptnext")
        Esegui("INSERT INTO tabmodptn (cod) VALUES ('PB'), ('PA')")
        Esegui("INSERT INTO tabmodptnext (cod) VALUES ('PX')")
        Dim frm As FRM__INSG = ApriForm("NOMI")
        Esegui("DELETE FROM tabmodptn")
        Esegui("DELETE FROM tabmodptnext")
        ' PA was inserted after PB but goes to the first box, so the codes are assigned in sorted
        ' order.
        Assert.Equal("PA", frm.ckTb_modptn_1.Text)
        Assert.Equal("PB", frm.ckTb_modptn_2.Text)
        ' With only two partner rows, the third box keeps its dotted caption.
        Assert.Equal("......................................", frm.ckTb_modptn_3.Text)
        Assert.Equal("PX", frm.ckTb_modptnext_1.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub InternationalDalRecordDellaDitta()
        PulisciDitta("INTER")
        PulisciDitta("NAZION")
        Esegui("INSERT INTO tabinsg (codditt, tb_mod4_3) VALUES (@p0, 'S')", "INTER")
        Esegui("INSERT INTO tabinsg (codditt, tb_mod4_2, tb_mod4_4) VALUES (@p0, 'S', 'S')", "NAZION")
        Dim frm As FRM__INSG = ApriForm("INTER")
        ' INTER sets only tb_mod4_3 and reads as international. NAZION sets tb_mod4_2 and
        ' tb_mod4_4 and does not.
        Assert.True(frm.oCleInsg.bInternazionale)
        frm.Close()
        frm = ApriForm("NAZION")
        Assert.False(frm.oCleInsg.bInternazionale)
        frm.Close()
    End Sub
End Class
