''' <summary>
''' Etichetta della form; il suo Tooltip è mostrato dal controller dei tool tip della form.
''' </summary>
Public Class NTSLabel
    Inherits System.Windows.Forms.Label

    Public Property NTSDbField As String = ""
    Public Property Tooltip As String = ""
End Class
