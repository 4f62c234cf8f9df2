' Prints a text onto the page in lines of at most Textlange characters, breaking at line feeds or
' at the last space before that width. The outer loop repeats the inner character scan until the
' whole text is used. Each printed line raises zeile, which sets the line's vertical position
' below the top margin. The new count is returned so the caller can keep printing below the text.
Imports System.Drawing.Printing

Public Class LangXText

    Public Shared Function LangXtextDrucken(ByRef quelle, zeile, ypos, printFont, xpos, ev, Textlange)


        '       Erklärung: Langtext aus der Tabelle Artikel wird auf die vorgegebene Breite ausgedrückt in
        '                  Abhängigkeit von der Schriftgröße.
        '                  Die Printing-function mit EinzelzeilenAusdruck löst diese Funktion auf.

        Dim quellLaenge, druckzeile As Integer
        ' Lines are placed from the top margin, not from the ypos passed in.
        Dim heightPerLine As Single = ev.MarginBounds.Top
        Dim i, leer As Integer
        Dim ein_char As String

        If Not IsDBNull(quelle) Then
            If quelle > " " Then
                quellLaenge = quelle.Length
                druckzeile = Textlange
                Dim RestChar As Integer = druckzeile
                Dim beginn As Integer = 0
                ' A pass prints lines until the rest of the text is shorter than the width. The
                ' next pass shrinks druckzeile to that rest so the tail still prints. At most 81
                ' passes run.
                For durchlauf = 0 To 80
                    If quellLaenge < beginn + druckzeile Then 'alles ausdrücken.
                        druckzeile = quellLaenge - beginn
                    End If
                    For i = beginn To quellLaenge - 1
                        Dim a_char = quelle.Substring(i, 1)
                        If a_char = vbLf Or quelle.Substring(i, 1) = vbCrLf Or i = (beginn + druckzeile - 1) Then
                            If i < (beginn + druckzeile - 1) Then
                                ein_char = quelle.Substring(beginn, i - beginn + 1)
                                beginn = i + 1
                            Else
                                ' Example: width 10 and chunk "abc def gh" give leer = 2, so "abc
                                ' def " is printed and beginn moves to "gh". Word wrap is tried
                                ' only while the width is unshrunk, so the final tail prints
                                ' whole.
                                If RestChar = druckzeile Then
                                    leer = Leerstelle.letzteLeerstelle(quelle.Substring(beginn, druckzeile))
                                Else
                                    leer = 0
                                End If
                                ein_char = quelle.Substring(beginn, druckzeile - leer)
                                beginn = i - leer + 1 ' die Leerstelle mit überlesen
                            End If
                            zeile = zeile + 1
                            ypos = heightPerLine + zeile * printFont.GetHeight(ev.Graphics)
                            ev.Graphics.DrawString(IIf(IsDBNull(quelle), "", ein_char), printFont, Brushes.Black, xpos, ypos, New StringFormat)

                        End If
                    Next
                    ' Without this exit, the remaining passes would only rescan an empty range.
                    If beginn >= quellLaenge Then Exit For
                Next
            End If
        End If
        Return zeile
    End Function

End Class
