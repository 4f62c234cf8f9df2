Imports System.Drawing.Printing

' Die Druckhilfen zeichnen auf ein PrintPageEventArgs; hier liegt es über einem Bitmap, und das
' Ergebnis wird Pixel für Pixel mit den erwarteten Zeilen verglichen.
Public Class DruckhilfenTests

    ''' <summary>
    ''' The same monospace font at size 10 is used both for the expected bitmap and for the helpers,
    ''' so line heights and glyphs match pixel for pixel.
    ''' </summary>
    Private ReadOnly schrift As New Font(FontFamily.GenericMonospace, 10)

    Private Function Seite(ByVal bild As Bitmap) As PrintPageEventArgs
        ' The page is 600×400 with margins 20 pixels wide, so MarginBounds.Top is 20. The page
        ' settings are Nothing.
        Return New PrintPageEventArgs(Graphics.FromImage(bild), New Rectangle(20, 20, 560, 360), New Rectangle(0, 0, 600, 400), Nothing)
    End Function

    ' Zeichnet die erwarteten Zeilen so, wie die Druckhilfen es tun (Zeile 1 ab MarginBounds.Top).
    Private Function Erwartet(ByVal ParamArray zeilen() As String) As Bitmap
        Dim bild As New Bitmap(600, 400)
        Dim ev = Seite(bild)
        For i = 0 To zeilen.Length - 1
            ' Line i is drawn at x = 10, the value the helpers receive as their fifth argument, at
            ' Top + (i + 1) × line height. The first line therefore sits one line height below 20,
            ' not at 20.
            ev.Graphics.DrawString(zeilen(i), schrift, Brushes.Black, 10, ev.MarginBounds.Top + (i + 1) * schrift.GetHeight(ev.Graphics), New StringFormat)
        Next
        Return bild
    End Function

    Private Sub GleichesBild(ByVal a As Bitmap, ByVal b As Bitmap)
        For x = 0 To a.Width - 1
            For y = 0 To a.Height - 1
                ' The first differing pixel fails the test and reports its coordinates.
                If a.GetPixel(x, y) <> b.GetPixel(x, y) Then Assert.True(False, "Pixel " & x & "," & y & " weicht ab")
            Next
        Next
    End Sub

    ''' <summary>
    ''' A new blank bitmap goes back through ByRef so the caller can compare it. The return value is
    ''' the number of lines printed.
    ''' </summary>
    Private Function LangX(ByVal text As String, ByVal breite As Integer, ByRef bild As Bitmap) As Integer
        bild = New Bitmap(600, 400)
        Return WindowsApplication1.LangXText.LangXtextDrucken(text, 0, 0, schrift, 10, Seite(bild), breite)
    End Function

    Private Function Lang(ByVal text As String, ByVal zeilen As Integer, ByRef bild As Bitmap) As Integer
        bild = New Bitmap(600, 400)
        Return WindowsApplication1.Langtext.LangtextDrucken(text, 0, 0, schrift, 10, Seite(bild), zeilen)
    End Function

    <Fact>
    Public Sub LangXText_bricht_an_der_letzten_Leerstelle_um_und_druckt_das_letzte_Zeichen()
        Dim bild As Bitmap = Nothing
        ' With width 10, each line breaks after its last space: "aaaaaa ", "bbbbbb ", "ccccccccc
        ' ", "d", giving 4 lines. Text without any space is cut hard after 10 characters, giving
        ' "abcdefghij" and "k".
        Assert.Equal(4, LangX("aaaaaa bbbbbb ccccccccc d", 10, bild))
        GleichesBild(Erwartet("aaaaaa ", "bbbbbb ", "ccccccccc ", "d"), bild)
        Assert.Equal(2, LangX("abcdefghijk", 10, bild))
        GleichesBild(Erwartet("abcdefghij", "k"), bild)
    End Sub

    <Fact>
    Public Sub LangXText_beginnt_nach_einem_Zeilenvorschub_eine_neue_Zeile()
        Dim bild As Bitmap = Nothing
        ' The line feed stays at the end of the first line and "cdef" starts the second.
        Assert.Equal(2, LangX("ab" & vbLf & "cdef", 10, bild))
        GleichesBild(Erwartet("ab" & vbLf, "cdef"), bild)
    End Sub

    <Fact>
    Public Sub Langtext_bricht_auf_Menue_druckzeile_um_und_behaelt_den_Rest_der_Seite()
        Dim bild As Bitmap = Nothing
        ' Langtext takes its line width from Menü.druckzeile, set to 10 here, and its last
        ' argument caps the number of lines.
        Global.WindowsApplication1.My.MyProject.Forms.Menü.druckzeile = 10
        Assert.Equal(2, Lang("abcdefghijk", 5, bild))
        GleichesBild(Erwartet("abcdefghij", "k"), bild)
        Assert.Equal(2, Lang("ab" & vbLf & "cdef", 5, bild))
        GleichesBild(Erwartet("ab" & vbLf, "cdef"), bild)
        ' With only 1 line allowed, "abcd " is printed and the unprinted "efghijk lm" is left in
        ' Menü.RestText for the next page.
        Assert.Equal(1, Lang("abcd efghijk lm", 1, bild))
        GleichesBild(Erwartet("abcd "), bild)
        Assert.Equal("efghijk lm", Global.WindowsApplication1.My.MyProject.Forms.Menü.RestText)
    End Sub

    <Fact>
    Public Sub AutoSizeImage_verkleinert_nur_zu_grosse_Bilder_ausser_bei_bStretch()
        Dim gross As New Bitmap(1920, 1080)
        Dim klein = WindowsApplication1.AutoSizeI.AutoSizeImage(gross, 960, 641)
        ' 1920×1080 is scaled by 960/1920 = 0.5 to 960×540, which also fits the height limit of
        ' 641, so the aspect ratio is kept.
        Assert.Equal(New Size(960, 540), klein.Size)
        Dim passt As New Bitmap(100, 50)
        ' An image that already fits is returned as the very same object. With bStretch True, the
        ' 100×50 image grows to 200×100, keeping 2:1 inside 200×200.
        Assert.Same(passt, WindowsApplication1.AutoSizeI.AutoSizeImage(passt, 960, 641))
        Assert.Equal(New Size(200, 100), WindowsApplication1.AutoSizeI.AutoSizeImage(passt, 200, 200, True).Size)
    End Sub

    <Fact>
    Public Sub letzteLeerstelle_zaehlt_die_Zeichen_nach_der_letzten_Leerstelle()
        ' The result counts the characters after the last space: "ab cd" gives 2, "a b cde" gives
        ' 3, and text without a space gives 0.
        Assert.Equal(2, WindowsApplication1.Leerstelle.letzteLeerstelle("ab cd"))
        Assert.Equal(3, WindowsApplication1.Leerstelle.letzteLeerstelle("a b cde"))
        Assert.Equal(0, WindowsApplication1.Leerstelle.letzteLeerstelle("abcd"))
    End Sub

    <Fact>
    Public Sub letztes_liefert_den_Text_nach_dem_letzten_Trennzeichen()
        Dim aus As Object = Nothing
        ' The result comes back through the ByRef Object argument. Without any separator, the
        ' whole text is returned.
        WindowsApplication1.LetzterString.letztes("ab:cd", ":", aus)
        Assert.Equal("cd", aus)
        WindowsApplication1.LetzterString.letztes("a:b:c", ":", aus)
        Assert.Equal("c", aus)
        WindowsApplication1.LetzterString.letztes("abc", ":", aus)
        Assert.Equal("abc", aus)
    End Sub

End Class
