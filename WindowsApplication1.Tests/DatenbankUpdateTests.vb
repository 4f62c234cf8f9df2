Imports System.IO

' Datenbank Update: Menü → Update → "Datenbank Update starten" → Toerndaten → Startbild.
Public Class DatenbankUpdateTests

    ''' <summary>
    ''' This is the folder of the assembly that contains Menü. The update keeps its backup
    ''' Toernverwaltungalt.mdb under updateTD there, outside the per-test folder.
    ''' </summary>
    Private ReadOnly programmOrdner As String = Path.GetDirectoryName(GetType(WindowsApplication1.Menü).Assembly.Location)

    <Fact>
    Public Sub Toerndaten_kopiert_jede_Tabelle_in_die_neue_Datenbank_und_tauscht_die_Dateien()
        Dim ordner = NeuerOrdner()
        ' The old database gets the schema plus the AlteToernverwaltung data. The new one gets
        ' only the empty schema, which the update fills from the old one.
        Datenbank(ordner, "Toernverwaltung.mdb", "Toernverwaltung", "AlteToernverwaltung")
        Datenbank(ordner, "ToernverwaltungNeu.mdb", "Toernverwaltung")
        Dim sicherung = Path.Combine(programmOrdner, "updateTD", "Toernverwaltungalt.mdb")
        ' The previous backup is deleted so the count check at the end reads the backup this run
        ' produced.
        File.Delete(sicherung)

        ' The click path is: Button1 on Menü opens Update, UpdateStart opens Toerndaten, and a
        ' click on PictureBox1 runs the copy. PictureBox has no PerformClick, so Klick raises
        ' OnClick instead.
        Dim menue = Global.WindowsApplication1.My.MyProject.Forms.Menü
        menue.Show()
        menue.Button1.PerformClick()
        Dim update = Global.WindowsApplication1.My.MyProject.Forms.Update
        update.UpdateStart.PerformClick()
        Dim toerndaten = Global.WindowsApplication1.My.MyProject.Forms.Toerndaten
        Klick(toerndaten.PictureBox1)

        Assert.Equal("Update ist fertig, die Datenbank Toernverwaltung.mdb ist auf dem neuesten Stand", toerndaten.Label23.Text)
        Assert.True(toerndaten.PictureBox2.Visible)
        ' Wacheplan is reported as new with 0 rows, and Steuerdaten shows its two rows as 2/2.
        Assert.Equal("Wacheplan: ist neu 0 Sätze", toerndaten.Label3.Text)
        Assert.Equal("Steuerdaten: 2/2 Sätze", toerndaten.Label14.Text)
        ' After the swap, ToernverwaltungNeu.mdb is gone under its own name. The previous database
        ' now sits in updateTD and still holds its two Toernname rows.
        Assert.False(File.Exists(Path.Combine(ordner, "ToernverwaltungNeu.mdb")))
        Assert.Equal(2L, Abfrage(sicherung, "select count(*) from Toernname").Rows(0)(0))

        Dim neu = Path.Combine(ordner, "Toernverwaltung.mdb")
        Dim zaehlen = Function(tabelle As String) CInt(Abfrage(neu, "select count(*) from " & tabelle).Rows(0)(0))
        ' Six tables arrive with two rows, six with one row, and Wacheplan stays empty.
        For Each tabelle In {"Agentur", "Boot", "CrewAdressen", "Postleitzahlen", "Steuerdaten", "Toernname"}
            Assert.Equal(2, zaehlen(tabelle))
        Next
        For Each tabelle In {"BootKalkulation", "Bordkassa", "Charter", "Listdaten", "TC", "ToernKalkulation"}
            Assert.Equal(1, zaehlen(tabelle))
        Next
        Assert.Equal(0, zaehlen("Wacheplan"))

        Dim boot = Abfrage(neu, "select * from Boot order by ID")
        Assert.Equal("Seestern", boot.Rows(0)("Bootname"))
        Assert.Equal(300L, boot.Rows(0)("Wassertank"))
        Assert.Equal(1500.5D, boot.Rows(0)("Kaution"))
        Assert.Equal(True, boot.Rows(0)("Radar"))
        ' For the second rows the test expects 0 for Wassertank, False for Radar and 1 January
        ' 2000 for DatumVon. The copy must produce exactly these values for those rows.
        Assert.Equal(0L, boot.Rows(1)("Wassertank"))
        Assert.Equal(False, boot.Rows(1)("Radar"))
        Dim toern = Abfrage(neu, "select * from Toernname order by ID")
        Assert.Equal(New Date(2023, 5, 1), toern.Rows(0)("DatumVon"))
        Assert.Equal(New Date(2000, 1, 1), toern.Rows(1)("DatumVon"))
        Assert.Equal("Drucker", Abfrage(neu, "select Bezeichnung from Steuerdaten order by ID").Rows(0)(0))
        Assert.Equal("Obala 1", Abfrage(neu, "select Straße from Charter").Rows(0)(0))
        ' My.Forms hands out default instances shared by all tests. Closing them here lets a later
        ' test get fresh forms.
        toerndaten.Close()
        update.Close()
    End Sub

    <Fact>
    Public Sub Toerndaten_meldet_fehlende_Dateien()
        Dim ordner = NeuerOrdner()
        Datenbank(ordner, "Toernverwaltung.mdb", "Toernverwaltung", "AlteToernverwaltung")
        ' Die Kopie öffnet die Datei wie Jet ohne Rücksicht auf Groß/Klein, die Prüfung vor dem
        ' Tausch findet "ToernverwaltungNeu.mdb" unter diesem Namen nicht.
        Datenbank(ordner, "toernverwaltungneu.mdb", "Toernverwaltung")
        ' The form is shown directly here without going through Menü and Update; only the click on
        ' PictureBox1 is needed to start the copy.
        Dim toerndaten = Global.WindowsApplication1.My.MyProject.Forms.Toerndaten
        toerndaten.Show()
        Using meldungen As New Meldungen()
            Klick(toerndaten.PictureBox1)
            ' Only one message appears. The new-data picture PictureBox2 stays hidden and
            ' Toernverwaltung.mdb is left in place.
            Assert.Equal({"Datei - Toernverwaltung oder ToernverwaltungNeu - nicht gefunden"}, meldungen.Texte)
        End Using
        Assert.False(toerndaten.PictureBox2.Visible)
        Assert.True(File.Exists(Path.Combine(ordner, "Toernverwaltung.mdb")))
        toerndaten.Close()
    End Sub

End Class
