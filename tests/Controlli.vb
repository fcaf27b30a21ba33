''' <summary>
''' Checks the validation of the numeric length fields as each one is left. Apri seeds a row with
''' series length 3 and article-code length 30, and Scrivi types a value and moves focus so the
''' validation runs. A rejected value adds one message to AppTest and restores the previous text. An
''' accepted value adds no message.
''' </summary>
Public Class Controlli
    Private Function Apri(ByVal strDitta As String, ByVal oApp As AppTest) As FRM__INSG
        PulisciDitta(strDitta)
        Esegui("INSERT INTO tabinsg (codditt, tb_seriemaxlen, tb_maxlencodart) VALUES (@p0, 3, 30)", strDitta)
        Return ApriForm(strDitta, oApp)
    End Function

    <Fact>
    Public Sub LunghezzaSerieNonSottoUnaSerieUsata()
        Dim oApp As New AppTest
        Dim frm As FRM__INSG = Apri("LENSER", oApp)
        ' The series 'AB' is inserted after the form has opened, so the check must read testord
        ' when the field is validated, not at load.
        Esegui("INSERT INTO testord (codditt, td_serie) VALUES (@p0, 'AB')", "LENSER")
        Scrivi(frm, frm.edTb_seriemaxlen, "1")
        Assert.StartsWith("Non è possibile usare una serie con lunghezza 1 ", oApp.Messaggi.Single)
        Assert.Equal("3", frm.edTb_seriemaxlen.Text)
        ' The dataset row still holds 3, read back as a Short (hence 3S), so a rejected value
        ' never reaches the data.
        Assert.Equal(3S, frm.dsInsg.Tables("TABINSG").Rows(0)("tb_seriemaxlen"))
        ' 2 equals the length of the series in use and 3 is the original value, so both pass
        ' without a new message.
        Scrivi(frm, frm.edTb_seriemaxlen, "2")
        Scrivi(frm, frm.edTb_seriemaxlen, "3")
        Assert.Single(oApp.Messaggi)
        Assert.Equal("3", frm.edTb_seriemaxlen.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub LunghezzaCodiceArticoloNonSottoUnCodiceEsistente()
        Dim oApp As New AppTest
        Dim frm As FRM__INSG = Apri("LENCOD", oApp)
        Esegui("INSERT INTO artico (codditt, ar_codart) VALUES (@p0, @p1)", "LENCOD", New String("X"c, 20))
        ' 19 is one below the 20-character code and is rejected. 20 equals it and is accepted.
        Scrivi(frm, frm.edTb_maxlencodart, "19")
        Assert.Contains("lunghezza codice articolo pari a '19'", oApp.Messaggi.Single)
        Assert.Equal("30", frm.edTb_maxlencodart.Text)
        Scrivi(frm, frm.edTb_maxlencodart, "20")
        Assert.Single(oApp.Messaggi)
        Assert.Equal("20", frm.edTb_maxlencodart.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub ValoreFuoriLimitiONonNumericoRifiutato()
        Dim oApp As New AppTest
        Dim frm As FRM__INSG = Apri("LIMITI", oApp)
        ' 4 is refused even though no series is in use. 17 and 51 lie on either side of the
        ' accepted article-code range and abc is not numeric, so four messages result in total.
        Scrivi(frm, frm.edTb_seriemaxlen, "4")
        Assert.Contains("Lunghezza serie", oApp.Messaggi.Last)
        Assert.Equal("3", frm.edTb_seriemaxlen.Text)
        For Each strValore As String In {"17", "51", "abc"}
            Scrivi(frm, frm.edTb_maxlencodart, strValore)
            Assert.Contains("Lunghezza codice articolo", oApp.Messaggi.Last)
            Assert.Equal("30", frm.edTb_maxlencodart.Text)
        Next
        Assert.Equal(4, oApp.Messaggi.Count)
        frm.Close()
    End Sub
End Class
