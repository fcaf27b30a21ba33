Public Class Prova
    <Fact>
    Public Sub Apre()
        Dim frm As New FRM__INSG
        Assert.True(frm.Init(CLS__MAIN.CreaMenu(New CLE__APP), New CLE__CLDP, "PROVA"))
        frm.Show()
        Application.DoEvents()
        Assert.Equal("INIZIALIZZAZIONE DATABASE AZIENDA", frm.Text)
        frm.Close()
    End Sub
End Class
