Imports System.Drawing.Printing
Imports System.Math

''' <summary>
''' Druckt die Ergebnisliste des Imports (Feld1 .. Feld7: Törn, Boot, Charter, ID, Agentur, neuer
''' Wert, Ergebnis) auf dem Standarddrucker, eine Zeile je Tabellenzeile in sieben Spalten.
''' </summary>
Public Class PrintOutIM

    Private WithEvents Dokument As New PrintDocument
    Private Tabelle As DataTable
    ' Nächste zu druckende Tabellenzeile, über die Seiten hinweg.
    Private zeilenNr As Integer
    Private seite As Integer
    Private printFont As New Font("Arial", 8)
    Private titelFont As New Font("Arial", 11, FontStyle.Bold)
    Private kopf() As String = {"Törn", "Boot", "Charter", "ID", "Agentur", "neuer Wert", "Ergebnis"}

    Public Sub PrintImport(ByVal dt As DataTable)
        Tabelle = dt
        zeilenNr = 0
        seite = 0
        Dokument.DocumentName = "Import"
        Dokument.Print()
    End Sub

    Private Sub Dokument_PrintPage(ByVal sender As Object, ByVal ev As PrintPageEventArgs) Handles Dokument.PrintPage
        Dim spalte As Single = ev.MarginBounds.Width / 7
        Dim hoehe As Single = printFont.GetHeight(ev.Graphics)
        Dim maxZeilen As Integer = Int(ev.MarginBounds.Height / hoehe)
        ' Zeichen je Spalte aus der mittleren Zeichenbreite der Schrift.
        Dim Textlange As Integer = Int(spalte / (ev.Graphics.MeasureString("abcdefghijklmnopqrstuvwxyz", printFont).Width / 26)) - 1
        Dim zeile, neu, benoetigt, i As Integer
        Dim wert As String

        ' Unter Mono landen die Koordinaten (1/100 Zoll) als Punkt (1/72 Zoll) auf dem Blatt.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then ev.Graphics.ScaleTransform(0.72, 0.72)
        seite = seite + 1
        ev.Graphics.DrawString("Import - Ergebnis        Seite " & seite, titelFont, Brushes.Black, ev.MarginBounds.Left, ev.MarginBounds.Top)
        For i = 0 To 6
            ev.Graphics.DrawString(kopf(i), New Font(printFont, FontStyle.Bold), Brushes.Black, ev.MarginBounds.Left + i * spalte, ev.MarginBounds.Top + 2 * hoehe)
        Next
        zeile = 2

        Do While zeilenNr < Tabelle.Rows.Count
            ' Platz für die längste Spalte schätzen; passt die Zeile nicht mehr, neue Seite.
            benoetigt = 1
            For i = 0 To 6
                wert = Tabelle.Rows(zeilenNr).Item(i).ToString
                benoetigt = Max(benoetigt, CInt(Ceiling(Len(wert) / Textlange)) + UBound(Split(wert, vbLf)))
            Next
            If zeile + benoetigt > maxZeilen And zeile > 2 Then Exit Do

            neu = zeile
            For i = 0 To 6
                neu = Max(neu, LangXText.LangXtextDrucken(Tabelle.Rows(zeilenNr).Item(i).ToString, zeile, 0, printFont, ev.MarginBounds.Left + i * spalte, ev, Textlange))
            Next
            ' Eine leere Zeile belegt trotzdem eine Druckzeile.
            zeile = Max(neu, zeile + 1)
            zeilenNr = zeilenNr + 1
        Loop

        ev.HasMorePages = zeilenNr < Tabelle.Rows.Count
    End Sub

End Class
