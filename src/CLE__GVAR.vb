''' <summary>
''' Variabili globali delle opzioni sconti, lette all'avvio dalle impostazioni (CLE__MENU).
''' </summary>
Public Class CLE__GVAR
    ''' <summary>
    ''' CLE__MENU.CaricaGvar sets every public field here from section "OPZIONI", keyed by the field
    ''' name minus its first three characters; these initial values apply when that setting is
    ''' missing.
    ''' </summary>
    Public strGestioneSconti As String = "N"
    Public strTrattaScA As String = "N"
    Public strTrattaScB As String = "N"
    Public strTrattaScC As String = "N"
    Public strTrattaScD As String = "N"
    Public strTrattaScE As String = "N"
    Public strTrattaScF As String = "N"
    Public strTrattaSc1 As String = "C"
    Public strTrattaSc2 As String = "C"
    Public strTrattaSc3 As String = "C"
    Public strTrattaSc4 As String = "C"
    Public strTrattaSc5 As String = "C"
    Public strTrattaSc6 As String = "C"
    Public strPriorSconti As String = "ABCDEF"
    Public strSconSpecNoCum As String = "N"
    Public strSconClCliDaList As String = "N"
    ''' <summary>
    ''' For example, this field reads key "SconGenex", so renaming a field changes its key.
    ''' </summary>
    Public strSconGenex As String = "N"
End Class
