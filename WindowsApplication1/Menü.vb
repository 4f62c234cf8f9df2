Public Class Menü

    ''' <summary>
    ''' Zeichen pro gedruckter Zeile; Langtext bricht den Text auf diese Breite um.
    ''' </summary>
    Public druckzeile As Integer = 80
    ''' <summary>
    ''' Der Rest eines Langtexts, der auf der Seite nicht mehr Platz hatte (setzt Langtext).
    ''' </summary>
    Public RestText As String = ""

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Forms.Update.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Kursverwaltung.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Import.Show()
    End Sub

End Class
