''' <summary>
''' Avvio del programma: legge le impostazioni, crea applicazione e menu, apre FRM__INSG per la
''' ditta della riga di comando (altrimenti quella delle impostazioni).
''' </summary>
Public Class CLS__MAIN

    Public Shared Function Main(ByVal args() As String) As Integer
        Application.EnableVisualStyles()
        Dim frm As New FRM__INSG
        If Not frm.Init(CreaMenu(New CLE__APP), New CLE__CLDP, If(args.Length > 0, args(0), "")) Then Return 1
        Application.Run(frm)
        Return 0
    End Function

    ''' <summary>
    ''' Riempie oApp dalle impostazioni (cartelle relative alla cartella del programma), crea il
    ''' menu con la connessione e legge le opzioni in oApp.oGvar.
    ''' </summary>
    Public Shared Function CreaMenu(ByVal oApp As CLE__APP) As CLE__MENU
        Dim cfg As Specialized.NameValueCollection = Configuration.ConfigurationManager.AppSettings
        Dim strBase As String = AppDomain.CurrentDomain.BaseDirectory
        oApp.Ditta = cfg("Ditta")
        oApp.ServerDir = IO.Path.Combine(strBase, cfg("ServerDir"))
        oApp.NetDir = IO.Path.Combine(strBase, cfg("NetDir"))
        oApp.ChildImageDir = IO.Path.Combine(strBase, cfg("ChildImageDir"))
        oApp.ErrorLogFile = IO.Path.Combine(strBase, cfg("ErrorLogFile"))
        oApp.InfoError = Environment.UserName & "@" & Environment.MachineName
        Dim oMenu As New CLE__MENU(oApp, New CLE__COMM(cfg("Connessione")))
        oMenu.CaricaGvar()
        Return oMenu
    End Function

End Class
