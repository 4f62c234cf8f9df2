Imports System.IO

' Kursverwaltung: Menü → Kursverwaltung → Startbild; kopiert Ausbildung.mdb nach AusbildungNeu.mdb.
Public Class KursverwaltungTests

    ''' <summary>
    ''' The backup lies in updateTD next to the program assembly, outside the per-test folder. Each
    ''' test rewrites it in Starten.
    ''' </summary>
    Private ReadOnly sicherung As String = Path.Combine(Path.GetDirectoryName(GetType(WindowsApplication1.Menü).Assembly.Location), "updateTD", "AusbildungAlt.mdb")

    Private Function Starten(ByVal ordner As String) As WindowsApplication1.Kursverwaltung
        ' The old Ausbildung.mdb gets the AlteAusbildung data, while AusbildungNeu.mdb starts with
        ' only the empty schema.
        Datenbank(ordner, "Ausbildung.mdb", "Ausbildung", "AlteAusbildung")
        Datenbank(ordner, "AusbildungNeu.mdb", "Ausbildung")
        ' Eine Sicherung von früher liegt schon da: die Frage nach dem Überschreiben kommt.
        Directory.CreateDirectory(Path.GetDirectoryName(sicherung))
        ' The content "alt" marks the old backup. After Cancel it must remain, and after OK it
        ' must be a real database with two Kurse rows.
        File.WriteAllText(sicherung, "alt")
        Dim menue = Global.WindowsApplication1.My.MyProject.Forms.Menü
        menue.Show()
        ' Button2 on Menü opens Kursverwaltung.
        menue.Button2.PerformClick()
        Return Global.WindowsApplication1.My.MyProject.Forms.Kursverwaltung
    End Function

    <Fact>
    Public Sub Kursverwaltung_kopiert_alle_Tabellen_und_ersetzt_nach_OK_die_alte_Sicherung()
        Dim ordner = NeuerOrdner()
        Dim kurs = Starten(ordner)
        Using meldungen As New Meldungen(DialogResult.OK)
            Klick(kurs.PictureBox1)
            Assert.Equal({"Alte AusbildungAlt.mdb ist vorhanden. Überschreiben?"}, meldungen.Texte)
        End Using
        Assert.Equal("Update ist fertig, die Datenbank Ausbildung.mdb ist auf dem neuesten Stand", kurs.Label23.Text)
        ' Label12, Label11 and Label22 show the counts per table, and Label22 must also be
        ' visible.
        Assert.Equal("Kurse: 2/2 Sätze", kurs.Label12.Text)
        Assert.Equal("VeranstalTeilnehmer: 1/1 Sätze", kurs.Label11.Text)
        Assert.Equal("Standort: 2/2 Sätze", kurs.Label22.Text)
        Assert.True(kurs.Label22.Visible)
        Assert.False(File.Exists(Path.Combine(ordner, "AusbildungNeu.mdb")))
        Assert.Equal(2L, Abfrage(sicherung, "select count(*) from Kurse").Rows(0)(0))

        Dim neu = Path.Combine(ordner, "Ausbildung.mdb")
        ' Kurse and Standort hold two rows each, and the other nine tables one row each.
        For Each tabelle In {"Kurse", "Standort"}
            Assert.Equal(2L, Abfrage(neu, "select count(*) from " & tabelle).Rows(0)(0))
        Next
        For Each tabelle In {"Teilnehmer", "Termine", "Kontakte", "Listbox", "Werbemassnahme", "Kursmaterial", "MaterialKurs", "Veranstaltungen", "VeranstalTeilnehmer"}
            Assert.Equal(1L, Abfrage(neu, "select count(*) from " & tabelle).Rows(0)(0))
        Next
        Dim kurse = Abfrage(neu, "select * from Kurse order by ID")
        Assert.Equal(390D, kurse.Rows(0)("Preis1"))
        ' The second course is expected with 0 for Preis1 and 1 January 2000 for Kursbeginn.
        Assert.Equal(0D, kurse.Rows(1)("Preis1"))
        Assert.Equal(New Date(2000, 1, 1), kurse.Rows(1)("Kursbeginn"))
        Assert.Equal(True, Abfrage(neu, "select Anwesend from Termine").Rows(0)(0))
        Assert.Equal("evi@example.org", Abfrage(neu, "select emailAdresse from Kontakte").Rows(0)(0))
        kurs.Close()
    End Sub

    <Fact>
    Public Sub Kursverwaltung_bricht_nach_Abbrechen_ab_und_laesst_Ausbildung_mdb_stehen()
        Dim ordner = NeuerOrdner()
        Dim kurs = Starten(ordner)
        Using meldungen As New Meldungen(DialogResult.Cancel)
            Klick(kurs.PictureBox1)
            ' After Cancel, a second message reports that the update did not run. Ausbildung.mdb
            ' keeps its two Kurse rows and AusbildungNeu.mdb stays on disk.
            Assert.Equal({"Alte AusbildungAlt.mdb ist vorhanden. Überschreiben?", "Update von Ausbildung.mdb wurde nicht durchgeführt"}, meldungen.Texte)
        End Using
        Assert.Equal("alt", File.ReadAllText(sicherung))
        Assert.Equal(2L, Abfrage(Path.Combine(ordner, "Ausbildung.mdb"), "select count(*) from Kurse").Rows(0)(0))
        Assert.True(File.Exists(Path.Combine(ordner, "AusbildungNeu.mdb")))
        ' After Cancel the form has already disposed itself, so the test calls no Close.
        Assert.True(kurs.IsDisposed)
    End Sub

End Class
