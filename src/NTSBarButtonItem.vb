''' <summary>
''' Bottone della barra strumenti; GlyphPath carica la sua immagine quando il file esiste.
''' </summary>
Public Class NTSBarButtonItem
    Inherits DevExpress.XtraBars.BarButtonItem

    Private strGlyphPath As String = ""

    Public Property GlyphPath As String
        Get
            Return strGlyphPath
        End Get
        Set(ByVal value As String)
            strGlyphPath = value
            Dim strFile As String = value.Replace("\"c, IO.Path.DirectorySeparatorChar)
            If strFile <> "" AndAlso IO.File.Exists(strFile) Then Glyph = Image.FromFile(strFile)
        End Set
    End Property
End Class
