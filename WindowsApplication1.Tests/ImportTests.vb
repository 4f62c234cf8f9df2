Imports System.IO

' Import: Menü → Import → "Import starten" liest Export.mdb im Arbeitsverzeichnis und die Dateien
' unter export\; Reorg verknüpft die IDs neu; Drucken legt das Protokoll in Temp und druckt es.
Public Class ImportTests

    ''' <summary>
    ''' Each kind is a settings application name whose key Pfad in section T holds a target folder.
    ''' Aufraeumen deletes them again.
    ''' </summary>
    Private ReadOnly arten As String() = {"karte", "Logbuch", "Bericht", "Boot", "Marina", "Foto"}

    ' Legt Toernverwaltung.mdb, Export.mdb und den Ordner export\ an; die Pfadeinstellungen zeigen
    ' auf Zielordner unter ziel\.
    Private Function Vorbereiten(ByVal lokal As String) As String
        Dim ordner = NeuerOrdner()
        ' lokal names extra data for the local database. Nothing leaves it with the empty schema,
        ' so every imported record is new.
        Datenbank(ordner, "Toernverwaltung.mdb", "Toernverwaltung", lokal)
        Datenbank(ordner, "Export.mdb", "Export", "Export")
        ' The source folders use their own names, such as crewfoto and lowercase logbuch, while
        ' the targets are reached through the settings. Each file's content is just its relative
        ' path.
        For Each datei In {"karte/Kornati2025.jpg", "logbuch/Kornati2025.pdf", "Bericht/Kornati2025.pdf", "Boot/Seestern1.jpg", "Boot/Seestern2.jpg", "Marina/ACISplit.jpg", "crewfoto/Hansi.jpg"}
            Directory.CreateDirectory(Path.GetDirectoryName(Path.Combine(ordner, "export", datei)))
            File.WriteAllText(Path.Combine(ordner, "export", datei), datei)
        Next
        For Each art In arten
            Directory.CreateDirectory(Path.Combine(ordner, "ziel", art))
            ' Every kind points to its own folder under ziel, stored with a trailing slash.
            SaveSetting(art, "Pfad", "T", Path.Combine(ordner, "ziel", art) & "/")
        Next
        Return ordner
    End Function

    Private Function Formular() As WindowsApplication1.Import
        Dim menue = Global.WindowsApplication1.My.MyProject.Forms.Menü
        menue.Show()
        ' Button3 on Menü opens the Import form.
        menue.Button3.PerformClick()
        Return Global.WindowsApplication1.My.MyProject.Forms.Import
    End Function

    ' Die Zeilen des Protokolls, jede als "Törn|Boot|Charter|ID|Agentur|neuer Wert|Ergebnis".
    Private Function Protokoll(ByVal import As WindowsApplication1.Import) As List(Of String)
        Dim zeilen As New List(Of String)
        For Each zeile As DataGridViewRow In import.DataGridView3.Rows
            ' The placeholder new row is skipped, and empty cells become "" through & "". For
            ' example, a tour entry reads "Kornati 2025||||||importiert".
            If Not zeile.IsNewRow Then zeilen.Add(String.Join("|", zeile.Cells.Cast(Of DataGridViewCell).Select(Function(z) z.Value & "")))
        Next
        Return zeilen
    End Function

    Private Sub Aufraeumen(ByVal import As Form)
        import.Close()
        For Each art In arten
            ' DeleteSetting removes each kind's whole section, so the temporary paths do not stay
            ' in the user's settings.
            DeleteSetting(art)
        Next
    End Sub

    <Fact>
    Public Sub Import_eines_neuen_Toerns_uebernimmt_alle_Saetze_und_Dateien()
        Dim ordner = Vorbereiten(Nothing)
        Dim import = Formular()
        import.Importieren.PerformClick()

        Dim db = Path.Combine(ordner, "Toernverwaltung.mdb")
        Dim toern = Abfrage(db, "select * from Toernname")
        Assert.Equal(1, toern.Rows.Count)
        Assert.Equal("ACI Split", toern.Rows(0)("Ausgangsmarina"))
        Assert.Equal(New Date(2025, 6, 7), toern.Rows(0)("DatumVon"))
        ' The imported tour's IDToern holds its own new local ID as text.
        Assert.Equal(toern.Rows(0)("ID").ToString, toern.Rows(0)("IDToern"))
        Dim boot = Abfrage(db, "select * from Boot where Bootname = 'Seestern'").Rows(0)
        Assert.Equal("Bavaria", boot("Marke"))
        ' These Boot columns are compared through ToString, so each must read as 0 whatever its
        ' column type.
        For Each spalte In {"VerbrauchLiterproSm", "Reinigung", "Bettzeug", "Aussenborder", "Gas", "Spinaker", "Permit", "Marinakosten", "SonstigeKosten", "Inverter", "WiFi"}
            Assert.Equal("0", boot(spalte).ToString)
        Next
        Assert.Equal("Adria Yachting", Abfrage(db, "select Agentur from Charter where Charterfirma = 'Sail Split'").Rows(0)(0))
        Assert.Equal("Frau Berger", Abfrage(db, "select Ansprechspartner from Agentur where Agentur = 'Adria Yachting'").Rows(0)(0))
        Assert.Equal(2, Abfrage(db, "select * from CrewAdressen where VZname in ('Hansi', 'Evi')").Rows.Count)
        Dim crew = Abfrage(db, "select IDToern from TC where Toern = 'Kornati 2025'")
        Assert.Equal(2, crew.Rows.Count)
        ' Both crew rows in TC point to the new local ID of the tour, not to the ID it had in
        ' Export.mdb.
        Assert.All(crew.Rows.Cast(Of DataRow), Sub(z) Assert.Equal(toern.Rows(0)("ID").ToString, z(0)))

        ' The crewfoto source file must arrive under the Foto target folder taken from the
        ' settings.
        For Each datei In {"karte/Kornati2025.jpg", "Logbuch/Kornati2025.pdf", "Bericht/Kornati2025.pdf", "Boot/Seestern1.jpg", "Boot/Seestern2.jpg", "Marina/ACISplit.jpg", "Foto/Hansi.jpg"}
            Assert.True(File.Exists(Path.Combine(ordner, "ziel", datei)), datei)
        Next
        Dim log = Protokoll(import)
        Assert.Contains("Kornati 2025||||||importiert", log)
        ' Record entries put their name in a fixed column: the boat in column 2, the charter firm
        ' in 3, crew members in 4 and the agency in 5.
        Assert.Contains("|Seestern|||||importiert", log)
        Assert.Contains("||Sail Split||||importiert", log)
        Assert.Contains("||||Adria Yachting||importiert", log)
        Assert.Contains("|||Hansi|||importiert", log)
        Assert.Contains("|||Evi|||importiert", log)
        Assert.Contains("Kornati 2025||||||Karte wurde importiert", log)
        Assert.Contains("Kornati 2025||||||Logbuch wurde importiert", log)
        ' File entries use other columns than records, for example the boat photo sits in the
        ' third column.
        Assert.Contains("||Seestern||||Boot Foto wurde importiert", log)
        Assert.Contains("||ACISplit||||Marina Foto wurde nicht ersetzt", log)
        Assert.Contains("|||Hansi|||Crew Foto wurde importiert", log)
        Aufraeumen(import)
    End Sub

    <Fact>
    Public Sub Import_eines_Toerns_ohne_bekanntes_Boot_uebernimmt_die_Crew()
        Dim ordner = Vorbereiten(Nothing)
        ' With every BootE row deleted, no boat is imported, yet both crew rows for the tour still
        ' arrive.
        Abfrage(Path.Combine(ordner, "Export.mdb"), "delete from BootE")
        Dim import = Formular()
        import.Importieren.PerformClick()

        Dim db = Path.Combine(ordner, "Toernverwaltung.mdb")
        Assert.Empty(Abfrage(db, "select * from Boot").Rows)
        Assert.Equal(2, Abfrage(db, "select * from TC where Toern = 'Kornati 2025'").Rows.Count)
        Aufraeumen(import)
    End Sub

    <Fact>
    Public Sub Import_eines_vorhandenen_Toerns_fragt_jede_Abweichung_und_ersetzt_keine_Datei()
        ' The local data already holds the tour, and the map target already holds its own file. An
        ' empty path for Bericht means no report file is copied and no log line mentions it.
        Dim ordner = Vorbereiten("VorhandenerToern")
        File.WriteAllText(Path.Combine(ordner, "ziel", "karte", "Kornati2025.jpg"), "eigene Karte")
        SaveSetting("Bericht", "Pfad", "T", "")
        Dim import = Formular()
        ' The answers are used in the order the questions appear: OK for Ausgangsmarina, Cancel
        ' for smSegel, OK for Ansprechspartner. The recorded texts prove that order.
        Using meldungen As New Meldungen(DialogResult.OK, DialogResult.Cancel, DialogResult.OK)
            import.Importieren.PerformClick()
            Assert.Equal({" Die Daten für ""Ausgangsmarina"" sind unterschiedlich - Update durchführen?", " Die Daten für ""smSegel"" sind unterschiedlich - Update durchführen?", " Die Daten für ""Ansprechspartner"" sind unterschiedlich - Update durchführen?"}, meldungen.Texte)
        End Using

        Dim toern = Abfrage(Path.Combine(ordner, "Toernverwaltung.mdb"), "select * from Toernname")
        Assert.Equal(1, toern.Rows.Count)
        Assert.Equal("ACI Split", toern.Rows(0)("Ausgangsmarina"))
        ' smSegel keeps its local 100 because of Cancel, while the log records the rejected 120 as
        ' Verworfen. Bemerkung keeps Alt and raised no question.
        Assert.Equal("100", toern.Rows(0)("smSegel"))
        Assert.Equal("Alt", toern.Rows(0)("Bemerkung"))
        Dim log = Protokoll(import)
        Assert.Contains("Kornati 2025|||||ACI Split|Update", log)
        Assert.Contains("Kornati 2025|||||120|Verworfen", log)
        ' This expected line carries a single space in the second column, exactly as the grid
        ' holds it.
        Assert.Contains("Kornati 2025| |||Adria Yachting|Frau Berger|Update", log)
        Assert.Equal("Frau Berger", Abfrage(Path.Combine(ordner, "Toernverwaltung.mdb"), "select Ansprechspartner from Agentur").Rows(0)(0))
        Assert.Contains("|||Hansi|||Crew Foto wurde importiert", log)
        ' The existing map is reported as not replaced, and its content stays "eigene Karte".
        Assert.Contains("Kornati 2025||||||Karte wurde nicht ersetzt", log)
        Assert.Equal("eigene Karte", File.ReadAllText(Path.Combine(ordner, "ziel", "karte", "Kornati2025.jpg")))
        Assert.DoesNotContain(log, Function(z) z.Contains("Bericht"))
        Assert.False(File.Exists(Path.Combine(ordner, "ziel", "Bericht", "Kornati2025.pdf")))
        Aufraeumen(import)
    End Sub

    <Fact>
    Public Sub Reorg_verknuepft_Crew_und_Kalkulationen_mit_ihren_Toerns()
        Dim ordner = NeuerOrdner()
        Datenbank(ordner, "Toernverwaltung.mdb", "Toernverwaltung", "Reorg")
        Dim import = Formular()
        Using meldungen As New Meldungen()
            ' Reorg reports one tour that is already gone and sets Label5 to "fertig" when done.
            import.Reorg.PerformClick()
            Assert.Equal({"Törn Dalmatien 2019 wurde bereits gelöscht"}, meldungen.Texte)
        End Using
        Assert.Equal("fertig", import.Label5.Text)
        Dim db = Path.Combine(ordner, "Toernverwaltung.mdb")
        ' IDToern values are read as text in ID order. TC and Toernname point to tours 5, 8 and 3,
        ' and both calculation tables to 11 and 12.
        Assert.Equal({"5", "8", "3"}, Abfrage(db, "select IDToern from TC order by ID").Rows.Cast(Of DataRow).Select(Function(z) z(0).ToString))
        Assert.Equal({"5", "8"}, Abfrage(db, "select IDToern from Toernname order by ID").Rows.Cast(Of DataRow).Select(Function(z) z(0).ToString))
        Assert.Equal({"11", "12"}, Abfrage(db, "select IDToern from ToernKalkulation order by ID").Rows.Cast(Of DataRow).Select(Function(z) z(0).ToString))
        Assert.Equal({"11", "12"}, Abfrage(db, "select IDToern from BootKalkulation order by ID").Rows.Cast(Of DataRow).Select(Function(z) z(0).ToString))
        import.Close()
    End Sub

    <Fact>
    Public Sub Drucken_legt_das_Protokoll_in_Temp_und_druckt_eine_Zeile_je_Eintrag()
        Dim ordner = NeuerOrdner()
        Datenbank(ordner, "Toernverwaltung.mdb", "Toernverwaltung")
        Dim db = Path.Combine(ordner, "Toernverwaltung.mdb")
        ' A leftover Temp row from an earlier print must be gone afterwards, so printing empties
        ' Temp before filling it.
        Abfrage(db, "insert into Temp (Feld1) values ('vom letzten Mal')")
        ' The print ends up as a PDF in the PDF folder under the user's Personal folder. The files
        ' already there are noted so the new one can be told apart.
        Dim pdfOrdner = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "PDF")
        Dim vorher = If(Directory.Exists(pdfOrdner), Directory.GetFiles(pdfOrdner, "*.pdf"), New String() {})
        Dim import = Formular()
        ' The grid rows are added directly in column order Törn, Boot, Charter, ID, Agentur, neuer
        ' Wert, Ergebnis, so no import has to run first.
        import.DataGridView3.Rows.Add("Kornati 2025", "", "", "", "", "", "importiert")
        import.DataGridView3.Rows.Add("", "Seestern", "", "", "", "ACI Split", "Update")
        import.DataGridView3.Rows.Add("", "", "", "Hansi", "", "", "Crew Foto wurde importiert")
        import.Button1.PerformClick()

        ' Feld1, Feld2, Feld6 and Feld7 take grid columns 1, 2, 6 and 7, so the second row becomes
        ' "|Seestern|ACI Split|Update". Only rows with a result are read.
        Dim temp = Abfrage(db, "select Feld1, Feld2, Feld6, Feld7 from Temp where Feld7 <> ''").Rows.Cast(Of DataRow).Select(Function(z) String.Join("|", z.ItemArray)).ToList()
        Assert.Equal({"Kornati 2025|||importiert", "|Seestern|ACI Split|Update", "|||Crew Foto wurde importiert"}, temp)
        Assert.Empty(Abfrage(db, "select * from Temp where Feld1 = 'vom letzten Mal'").Rows)

        Dim neu As String = Nothing
        ' The test polls up to 150 × 200 ms = 30 seconds for a new PDF, then waits 500 ms more so
        ' writing can finish.
        For i = 1 To 150
            neu = If(Directory.Exists(pdfOrdner), Directory.GetFiles(pdfOrdner, "*.pdf").Except(vorher).FirstOrDefault(), Nothing)
            If neu IsNot Nothing Then Exit For
            Threading.Thread.Sleep(200)
        Next
        Assert.NotNull(neu)
        Threading.Thread.Sleep(500)
        ' pdftotext with -layout keeps each printed row on one text line, and "-" sends the text
        ' to standard output.
        Dim aufruf = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & neu & """ -") With {.RedirectStandardOutput = True, .UseShellExecute = False})
        Dim text = aufruf.StandardOutput.ReadToEnd()
        aufruf.WaitForExit()
        Dim zeilen = text.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        ' Assert.Single requires each grid entry to appear on exactly one printed line.
        Assert.Single(zeilen, Function(z) z.Contains("Kornati 2025") AndAlso z.Contains("importiert"))
        Assert.Single(zeilen, Function(z) z.Contains("Seestern") AndAlso z.Contains("ACI Split") AndAlso z.Contains("Update"))
        Assert.Single(zeilen, Function(z) z.Contains("Hansi") AndAlso z.Contains("Crew Foto wurde"))
        import.Close()
    End Sub

End Class
