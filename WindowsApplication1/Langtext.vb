' Prints an article's long text line by line, breaking at line feeds or at the last space before
' the width held in Menü.druckzeile. The outer loop repeats the character scan, shrinking the
' width for the final tail. Once zeile reaches ZeilenAnzahl, the unprinted rest goes into
' Menü.RestText and the count is returned early. Otherwise it returns after the whole text is
' printed.
Imports System.Drawing.Printing
Imports System.Data.SqlClient

Public Class Langtext

    Public Shared Function LangtextDrucken(ByRef quelle, zeile, ypos, printFont, xpos, ev, ZeilenAnzahl)


        '       Erklärung: Langtext aus der Tabelle Artikel wird auf die vorgegebene Breite ausgedrückt in
        '                  Abhängigkeit von der Schriftgröße.
        '                  Die Printing-function mit EinzelzeilenAusdruck löst diese Funktion auf.

        Dim Textlange, druckzeile As Integer
        Dim heightPerLine As Single = ev.MarginBounds.Top
        Dim i, leer As Integer
        Dim ein_char As String

        If Not IsDBNull(quelle) Then
            ' Texts of one character or fewer print nothing and return zeile unchanged.
            If quelle.Length > 1 Then
                Textlange = quelle.Length
                druckzeile = Menü.druckzeile
                Dim RestChar As Integer = druckzeile
                Dim beginn As Integer = 0
                For durchlauf = 0 To 80
                    If Textlange < beginn + druckzeile Then 'alles ausdrücken.
                        druckzeile = Textlange - beginn
                    End If
                    For i = beginn To Textlange - 1
                        Dim a_char = quelle.Substring(i, 1)
                        If a_char = vbLf Or quelle.Substring(i, 1) = vbCrLf Or i = beginn + druckzeile - 1 Then
                            If i < (beginn + druckzeile - 1) Then
                                ein_char = quelle.Substring(beginn, i - beginn + 1)
                                beginn = i + 1
                            Else
                                ' Word wrap applies only while the width is still the full
                                ' Menü.druckzeile. Example: width 10 and chunk "abc def gh" print
                                ' "abc def " and continue at "gh".
                                If RestChar = druckzeile Then
                                    leer = Leerstelle.letzteLeerstelle(quelle.Substring(beginn, druckzeile))
                                Else
                                    leer = 0
                                End If
                                ein_char = quelle.Substring(beginn, druckzeile - leer)
                                beginn = i - leer + 1 ' die Leerstelle mit überlesen
                            End If
                            zeile = zeile + 1
                            ' The position is the top margin plus zeile line heights. ypos is
                            ' passed by value, so the caller's variable is not changed.
                            ypos = heightPerLine + zeile * printFont.GetHeight(ev.Graphics)
                            ev.Graphics.DrawString(IIf(IsDBNull(quelle), "", ein_char), printFont, Brushes.Black, xpos, ypos, New StringFormat)

                        End If
                        ' The limit is checked after every character, not only after a printed
                        ' line. If zeile already meets ZeilenAnzahl on entry and the first
                        ' character does not end a line, nothing prints and RestText receives the
                        ' whole text.
                        If zeile >= ZeilenAnzahl Then
                            ' beginn already points past the last printed line, so RestText starts
                            ' exactly where printing stopped.
                            Menü.RestText = quelle.Substring(beginn, Textlange - beginn)
                            Return zeile
                        End If
                        'Leerstelle testen (nur wenn pace erreicht)
                        ' Hier nicht notwendig, da schon die Pace beachtet wird

                    Next
                    If beginn >= Textlange Then Exit For
                Next
            End If
        End If
        Return zeile
    End Function

    
End Class
