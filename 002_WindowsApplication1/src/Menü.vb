Public Class Menü

    ''' <summary>
    ''' Zeichen pro gedruckter Zeile; Langtext bricht den Text auf diese Breite um.
    ''' </summary>
    Public druckzeile As Integer = 80
    ''' <summary>
    ''' Der Rest eines Langtexts, der auf der Seite nicht mehr Platz hatte (setzt Langtext).
    ''' </summary>
    Public RestText As String = ""

End Class
