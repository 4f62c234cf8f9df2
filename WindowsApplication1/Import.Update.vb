' Copies field values from records in a Jet export database into the program's local tables and
' saves them. Each routine walks a fixed list of columns. For each column it passes vergleich the
' local row-0 value, the export value as text, a table code and a column name. It then calls the
' matching table adapter's Update, so any rows changed along the way are written back. Only
' Bootupdate queries Export.mdb itself; the charter, agency and crew routines read export tables
' that are already filled. Bootupdate and Charterupdate also set shared fields (charter, charter1,
' agentura) from the export record for later steps.
Imports System.Data.OleDb
Partial Public Class Import
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reloads the export BootE table with the rows whose bootname equals the current value of
    ''' boot. It then runs every boat column through vergleich against row 0 of the local Boot table
    ''' and saves the local table. Finally it hands the local boat name and marina to BootDir.
    ''' </summary>
    Private Sub Bootupdate()
        Dim dapBoot As New OleDbDataAdapter
        Dim CrvView As DataRowView = CType(bsBootE.Current, DataRowView)
        dapBoot.SelectCommand = New OleDb.OleDbCommand
        ' The data source is a bare file name, so the Jet provider resolves Export.mdb against the
        ' process's current directory. Fill opens and closes this connection on its own when it is
        ' closed.
        dapBoot.SelectCommand.Connection = New OleDb.OleDbConnection _
           ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=Export.mdb")
        ' OleDb matches ? placeholders by position, not by name, so the name given to the
        ' parameter below is only a label; a second placeholder would need a second parameter
        ' added in the same order.
        dapBoot.SelectCommand.CommandText = _
         "Select * from BootE where bootname = ?"
        ' If(boot, "") replaces a Nothing boot so that the parameter always carries a value when
        ' the query runs.
        dapBoot.SelectCommand.Parameters.AddWithValue("bootname", If(boot, ""))

        ' Any pending edit on the binding source's current item is cancelled before the export
        ' rows are cleared and reloaded underneath it.
        bsBootE.CancelEdit()

        ' Fill adds to whatever rows the table already holds, so clearing first leaves BootE with
        ' only the rows returned by this query.
        dsExport.BootE.Clear()
        dapBoot.Fill(dsExport.BootE)
        ' boot1 keeps the name that was just queried, for use after boot itself changes.
        boot1 = boot

        ' The export side is read at row ip of the freshly filled BootE. If the query returned ip
        ' rows or fewer, the Rows(ip) access throws before anything is saved. ToString turns a
        ' DBNull export value into an empty string, so vergleich always receives text. The third
        ' argument 1 marks the Boot table; the other routines in this class pass 2 for Charter, 3
        ' for CrewAdressen and 4 for Agentur. Only row 0 of the local table is ever compared or
        ' changed here.
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Bootname"), dsExport.BootE.Rows(ip).Item("Bootname").ToString, 1, "Bootname")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Marke"), dsExport.BootE.Rows(ip).Item("Marke").ToString, 1, "Marke")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Schiffstyp"), dsExport.BootE.Rows(ip).Item("Schiffstyp").ToString, 1, "Schiffstyp")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Kielart"), dsExport.BootE.Rows(ip).Item("Kielart").ToString, 1, "Kielart")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Schiffsnummer"), dsExport.BootE.Rows(ip).Item("Schiffsnummer").ToString, 1, "Schiffsnummer")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Durchfahrtshoehe"), dsExport.BootE.Rows(ip).Item("Durchfahrtshoehe").ToString, 1, "Durchfahrtshoehe")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Länge"), dsExport.BootE.Rows(ip).Item("Länge").ToString, 1, "Länge")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Breite"), dsExport.BootE.Rows(ip).Item("Breite").ToString, 1, "Breite")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Verdrängung"), dsExport.BootE.Rows(ip).Item("Verdrängung").ToString, 1, "Verdrängung")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Tiefgang"), dsExport.BootE.Rows(ip).Item("Tiefgang").ToString, 1, "Tiefgang")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Großsegel"), dsExport.BootE.Rows(ip).Item("Großsegel").ToString, 1, "Großsegel")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Vorsegel"), dsExport.BootE.Rows(ip).Item("Vorsegel").ToString, 1, "Vorsegel")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Wassertank"), dsExport.BootE.Rows(ip).Item("Wassertank").ToString, 1, "Wassertank")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Dieseltank"), dsExport.BootE.Rows(ip).Item("Dieseltank").ToString, 1, "Dieseltank")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Starterbatterie"), dsExport.BootE.Rows(ip).Item("Starterbatterie").ToString, 1, "Starterbatterie")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Servicebatterie"), dsExport.BootE.Rows(ip).Item("Servicebatterie").ToString, 1, "Servicebatterie")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Kabinenanzahl"), dsExport.BootE.Rows(ip).Item("Kabinenanzahl").ToString, 1, "Kabinenanzahl")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Kojenanzahl"), dsExport.BootE.Rows(ip).Item("Kojenanzahl").ToString, 1, "Kojenanzahl")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Nassraeumeanzahl"), dsExport.BootE.Rows(ip).Item("Nassraeumeanzahl").ToString, 1, "Nassraeumeanzahl")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Motor"), dsExport.BootE.Rows(ip).Item("Motor").ToString, 1, "Motor")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Kaution"), dsExport.BootE.Rows(ip).Item("Kaution").ToString, 1, "Kaution")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Bild"), dsExport.BootE.Rows(ip).Item("Bild").ToString, 1, "Bild")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Charterfirma"), dsExport.BootE.Rows(ip).Item("Charterfirma").ToString, 1, "Charterfirma")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Bemerkung"), dsExport.BootE.Rows(ip).Item("Bemerkung").ToString, 1, "Bemerkung")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("test"), dsExport.BootE.Rows(ip).Item("test").ToString, 1, "test")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Grosssegelart"), dsExport.BootE.Rows(ip).Item("Grosssegelart").ToString, 1, "Grosssegelart")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Baujahr"), dsExport.BootE.Rows(ip).Item("Baujahr").ToString, 1, "Baujahr")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("MMSI"), dsExport.BootE.Rows(ip).Item("MMSI").ToString, 1, "MMSI")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Radar"), dsExport.BootE.Rows(ip).Item("Radar").ToString, 1, "Radar")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Bugstrahlruder"), dsExport.BootE.Rows(ip).Item("Bugstrahlruder").ToString, 1, "Bugstrahlruder")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Clubnachlas"), dsExport.BootE.Rows(ip).Item("Clubnachlas").ToString, 1, "Clubnachlas")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Marinaort"), dsExport.BootE.Rows(ip).Item("Marinaort").ToString, 1, "Marinaort")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Marina"), dsExport.BootE.Rows(ip).Item("Marina").ToString, 1, "Marina")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Ansprechsperson"), dsExport.BootE.Rows(ip).Item("Ansprechsperson").ToString, 1, "Ansprechsperson")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Heizung"), dsExport.BootE.Rows(ip).Item("Heizung").ToString, 1, "Heizung")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Klimaanlage"), dsExport.BootE.Rows(ip).Item("Klimaanlage").ToString, 1, "Klimaanlage")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("R1"), dsExport.BootE.Rows(ip).Item("R1").ToString, 1, "R1")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("R2"), dsExport.BootE.Rows(ip).Item("R2").ToString, 1, "R2")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("R3"), dsExport.BootE.Rows(ip).Item("R3").ToString, 1, "R3")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Motoryacht"), dsExport.BootE.Rows(ip).Item("Motoryacht").ToString, 1, "Motoryacht")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Segelyacht"), dsExport.BootE.Rows(ip).Item("Segelyacht").ToString, 1, "Segelyacht")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("VerbrauchLiterproSm"), dsExport.BootE.Rows(ip).Item("VerbrauchLiterproSm").ToString, 1, "VerbrauchLiterproSm")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Reinigung"), dsExport.BootE.Rows(ip).Item("Reinigung").ToString, 1, "Reinigung")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Bettzeug"), dsExport.BootE.Rows(ip).Item("Bettzeug").ToString, 1, "Bettzeug")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Aussenborder"), dsExport.BootE.Rows(ip).Item("Aussenborder").ToString, 1, "Aussenborder")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Gas"), dsExport.BootE.Rows(ip).Item("Gas").ToString, 1, "Gas")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Spinaker"), dsExport.BootE.Rows(ip).Item("Spinaker").ToString, 1, "Spinaker")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Permit"), dsExport.BootE.Rows(ip).Item("Permit").ToString, 1, "Permit")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Marinakosten"), dsExport.BootE.Rows(ip).Item("Marinakosten").ToString, 1, "Marinakosten")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("SonstigeKosten"), dsExport.BootE.Rows(ip).Item("SonstigeKosten").ToString, 1, "SonstigeKosten")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("Inverter"), dsExport.BootE.Rows(ip).Item("Inverter").ToString, 1, "Inverter")
        vergleich(dsToernverwaltung.Boot.Rows(0).Item("WiFi"), dsExport.BootE.Rows(ip).Item("WiFi").ToString, 1, "WiFi")
        ' Update runs once, after every column has been compared. It writes only the rows of the
        ' local Boot table whose RowState is added, modified or deleted, so a pass in which
        ' vergleich changed nothing sends no commands.
        taBoot.Update(dsToernverwaltung.Boot)

        ' Both fields get the same charter company name from the export record, which later steps
        ' can use to locate the matching charter row.
        charter = dsExport.BootE.Rows(ip).Item("Charterfirma").ToString
        charter1 = dsExport.BootE.Rows(ip).Item("Charterfirma").ToString
        ' BootDir is called after the save and reads the local row. Its name and marina arguments
        ' are therefore whatever values that row holds once the comparisons are done.
        Call BootDir(dsToernverwaltung.Boot.Rows(0).Item("Bootname"), dsToernverwaltung.Boot.Rows(0).Item("Marina"))
    End Sub

    ''' <summary>
    ''' Compares every charter column between row 0 of the local Charter table and row ic of the
    ''' export CharterE table, under table code 2, and then saves the local table. CharterE must
    ''' already be filled and must have more than ic rows, or the Rows(ic) access throws.
    ''' </summary>
    Private Sub Charterupdate()

        vergleich(dsToernverwaltung.Charter.Rows(0).Item("Charterfirma"), dsExport.CharterE.Rows(ic).Item("Charterfirma").ToString, 2, "Charterfirma")
        vergleich(dsToernverwaltung.Charter.Rows(0).Item("Straße"), dsExport.CharterE.Rows(ic).Item("Straße").ToString, 2, "Straße")
        vergleich(dsToernverwaltung.Charter.Rows(0).Item("PLZ"), dsExport.CharterE.Rows(ic).Item("PLZ").ToString, 2, "PLZ")
        vergleich(dsToernverwaltung.Charter.Rows(0).Item("Ort"), dsExport.CharterE.Rows(ic).Item("Ort").ToString, 2, "Ort")
        vergleich(dsToernverwaltung.Charter.Rows(0).Item("Land"), dsExport.CharterE.Rows(ic).Item("Land").ToString, 2, "Land")
        vergleich(dsToernverwaltung.Charter.Rows(0).Item("Telefon"), dsExport.CharterE.Rows(ic).Item("Telefon").ToString, 2, "Telefon")
        vergleich(dsToernverwaltung.Charter.Rows(0).Item("Handy"), dsExport.CharterE.Rows(ic).Item("Handy").ToString, 2, "Handy")
        vergleich(dsToernverwaltung.Charter.Rows(0).Item("email"), dsExport.CharterE.Rows(ic).Item("email").ToString, 2, "email")
        vergleich(dsToernverwaltung.Charter.Rows(0).Item("WEBAuftritt"), dsExport.CharterE.Rows(ic).Item("WEBAuftritt").ToString, 2, "WEBAuftritt")
        vergleich(dsToernverwaltung.Charter.Rows(0).Item("Ansprechsperson"), dsExport.CharterE.Rows(ic).Item("Ansprechsperson").ToString, 2, "Ansprechsperson")
        vergleich(dsToernverwaltung.Charter.Rows(0).Item("Marina"), dsExport.CharterE.Rows(ic).Item("Marina").ToString, 2, "Marina")
        vergleich(dsToernverwaltung.Charter.Rows(0).Item("Marinaort"), dsExport.CharterE.Rows(ic).Item("Marinaort").ToString, 2, "Marinaort")
        vergleich(dsToernverwaltung.Charter.Rows(0).Item("Bemerkung"), dsExport.CharterE.Rows(ic).Item("Bemerkung").ToString, 2, "Bemerkung")
        vergleich(dsToernverwaltung.Charter.Rows(0).Item("Fax"), dsExport.CharterE.Rows(ic).Item("Fax").ToString, 2, "Fax")
        vergleich(dsToernverwaltung.Charter.Rows(0).Item("Agentur"), dsExport.CharterE.Rows(ic).Item("Agentur").ToString, 2, "Agentur")
        ' agentura takes the export record's agency name whether or not vergleich changed the
        ' local Agentur column, so the following agency step can look up that agency.
        agentura = dsExport.CharterE.Rows(ic).Item("Agentur").ToString
        ' This is a single save after all fifteen comparisons. It writes only the changed rows of
        ' the local Charter table.
        taCharter.Update(dsToernverwaltung.Charter)
    End Sub

    ''' <summary>
    ''' Compares every agency column between row 0 of the local Agentur table and row ic of the
    ''' export AgenturE table, under table code 4. It then saves the local table with taAgentur.
    ''' AgenturE must already hold more than ic rows.
    ''' </summary>
    Private Sub Agenturupdate()
        vergleich(dsToernverwaltung.Agentur.Rows(0).Item("agentur"), dsExport.AgenturE.Rows(ic).Item("agentur").ToString, 4, "agentur")
        vergleich(dsToernverwaltung.Agentur.Rows(0).Item("Straße"), dsExport.AgenturE.Rows(ic).Item("Straße").ToString, 4, "Straße")
        vergleich(dsToernverwaltung.Agentur.Rows(0).Item("PLZ"), dsExport.AgenturE.Rows(ic).Item("PLZ").ToString, 4, "PLZ")
        vergleich(dsToernverwaltung.Agentur.Rows(0).Item("Ort"), dsExport.AgenturE.Rows(ic).Item("Ort").ToString, 4, "Ort")
        vergleich(dsToernverwaltung.Agentur.Rows(0).Item("Land"), dsExport.AgenturE.Rows(ic).Item("Land").ToString, 4, "Land")
        vergleich(dsToernverwaltung.Agentur.Rows(0).Item("Tel"), dsExport.AgenturE.Rows(ic).Item("Tel").ToString, 4, "Tel")
        vergleich(dsToernverwaltung.Agentur.Rows(0).Item("Handy"), dsExport.AgenturE.Rows(ic).Item("Handy").ToString, 4, "Handy")
        vergleich(dsToernverwaltung.Agentur.Rows(0).Item("email"), dsExport.AgenturE.Rows(ic).Item("email").ToString, 4, "email")
        vergleich(dsToernverwaltung.Agentur.Rows(0).Item("WEB"), dsExport.AgenturE.Rows(ic).Item("WEB").ToString, 4, "WEB")
        ' The local table calls this column Ansprechspartner, while the export calls it
        ' Ansprechsperson. vergleich writes the local column, so the local name is passed.
        vergleich(dsToernverwaltung.Agentur.Rows(0).Item("Ansprechspartner"), dsExport.AgenturE.Rows(ic).Item("Ansprechsperson").ToString, 4, "Ansprechspartner")
        vergleich(dsToernverwaltung.Agentur.Rows(0).Item("Bemerkung"), dsExport.AgenturE.Rows(ic).Item("Bemerkung").ToString, 4, "Bemerkung")
        vergleich(dsToernverwaltung.Agentur.Rows(0).Item("Fax"), dsExport.AgenturE.Rows(ic).Item("Fax").ToString, 4, "Fax")
        ' Update writes only the rows of the local Agentur table whose RowState shows a change
        ' since the last save.
        taAgentur.Update(dsToernverwaltung.Agentur)
    End Sub

    ''' <summary>
    ''' Compares every crew address column between row 0 of the local CrewAdressen table and row 0
    ''' of the export CrewAdressenE table, under table code 3. It then saves the local table. Both
    ''' tables must already hold at least one row. Unlike the other routines, this one uses no index
    ''' field, so only the first export record is ever read.
    ''' </summary>
    Private Sub Adressenupdate(ByVal namevz)
        vergleich(dsToernverwaltung.CrewAdressen.Rows(0).Item("Zuname"), dsExport.CrewAdressenE.Rows(0).Item("Zuname").ToString, 3, "Zuname")
        vergleich(dsToernverwaltung.CrewAdressen.Rows(0).Item("Vorname"), dsExport.CrewAdressenE.Rows(0).Item("Vorname").ToString, 3, "Vorname")
        vergleich(dsToernverwaltung.CrewAdressen.Rows(0).Item("Anrede"), dsExport.CrewAdressenE.Rows(0).Item("Anrede").ToString, 3, "Anrede")
        vergleich(dsToernverwaltung.CrewAdressen.Rows(0).Item("VZname"), dsExport.CrewAdressenE.Rows(0).Item("VZname").ToString, 3, "VZname")
        vergleich(dsToernverwaltung.CrewAdressen.Rows(0).Item("Handy"), dsExport.CrewAdressenE.Rows(0).Item("Handy").ToString, 3, "Handy")
        vergleich(dsToernverwaltung.CrewAdressen.Rows(0).Item("email"), dsExport.CrewAdressenE.Rows(0).Item("email").ToString, 3, "email")
        vergleich(dsToernverwaltung.CrewAdressen.Rows(0).Item("toernnr"), dsExport.CrewAdressenE.Rows(0).Item("toernnr").ToString, 3, "toernnr")
        ' The name passed here differs from the column read only in letter case. DataRow lookups
        ' by column name fall back to a case-insensitive match, so a lookup with either spelling
        ' finds the same column.
        vergleich(dsToernverwaltung.CrewAdressen.Rows(0).Item("AlterersterToern"), dsExport.CrewAdressenE.Rows(0).Item("AlterersterToern").ToString, 3, "AlterErsterToern")
        vergleich(dsToernverwaltung.CrewAdressen.Rows(0).Item("Straße"), dsExport.CrewAdressenE.Rows(0).Item("Straße").ToString, 3, "Straße")
        vergleich(dsToernverwaltung.CrewAdressen.Rows(0).Item("Plz"), dsExport.CrewAdressenE.Rows(0).Item("Plz").ToString, 3, "Plz")
        vergleich(dsToernverwaltung.CrewAdressen.Rows(0).Item("Ort"), dsExport.CrewAdressenE.Rows(0).Item("Ort").ToString, 3, "Ort")
        vergleich(dsToernverwaltung.CrewAdressen.Rows(0).Item("ReisepassNr"), dsExport.CrewAdressenE.Rows(0).Item("ReisepassNr").ToString, 3, "ReisepassNr")
        vergleich(dsToernverwaltung.CrewAdressen.Rows(0).Item("GebDatum"), dsExport.CrewAdressenE.Rows(0).Item("GebDatum").ToString, 3, "GebDatum")
        vergleich(dsToernverwaltung.CrewAdressen.Rows(0).Item("GebOrt"), dsExport.CrewAdressenE.Rows(0).Item("GebOrt").ToString, 3, "GebOrt")
        vergleich(dsToernverwaltung.CrewAdressen.Rows(0).Item("Funk"), dsExport.CrewAdressenE.Rows(0).Item("Funk").ToString, 3, "Funk")
        vergleich(dsToernverwaltung.CrewAdressen.Rows(0).Item("Segelschein"), dsExport.CrewAdressenE.Rows(0).Item("Segelschein").ToString, 3, "Segelschein")
        vergleich(dsToernverwaltung.CrewAdressen.Rows(0).Item("Bemerkung"), dsExport.CrewAdressenE.Rows(0).Item("Bemerkung").ToString, 3, "Bemerkung")
        ' The passed name Nationalitaet again differs only in case from the nationalitaet column
        ' that is read, so a name lookup still finds the same column.
        vergleich(dsToernverwaltung.CrewAdressen.Rows(0).Item("nationalitaet"), dsExport.CrewAdressenE.Rows(0).Item("nationalitaet").ToString, 3, "Nationalitaet")
        vergleich(dsToernverwaltung.CrewAdressen.Rows(0).Item("Reihenfolge"), dsExport.CrewAdressenE.Rows(0).Item("Reihenfolge").ToString, 3, "Reihenfolge")
        vergleich(dsToernverwaltung.CrewAdressen.Rows(0).Item("SegelscheinDatum"), dsExport.CrewAdressenE.Rows(0).Item("SegelscheinDatum").ToString, 3, "SegelscheinDatum")
        vergleich(dsToernverwaltung.CrewAdressen.Rows(0).Item("SegelscheinVerband"), dsExport.CrewAdressenE.Rows(0).Item("SegelscheinVerband").ToString, 3, "SegelscheinVerband")
        ' The save runs once, after all twenty-one crew columns have been compared, and writes
        ' only the changed rows of CrewAdressen.
        taCrewAdressen.Update(dsToernverwaltung.CrewAdressen)

    End Sub

End Class
