''' <summary>
''' Barra strumenti della form.
''' </summary>
Public Class NTSBar
    Inherits DevExpress.XtraBars.Bar

    ''' <summary>
    ''' Il tool tip di ogni bottone è la sua didascalia seguita dal tasto di scelta rapida, se c'è.
    ''' </summary>
    Public Overridable Sub SOLNONEXSetToolTip()
        For Each oItem As DevExpress.XtraBars.BarItem In ItemLinks
            If oItem.ItemShortcut Is Nothing Then
                oItem.Hint = oItem.Caption
            Else
                oItem.Hint = oItem.Caption & " (" & oItem.ItemShortcut.ToString & ")"
            End If
        Next
    End Sub
End Class
