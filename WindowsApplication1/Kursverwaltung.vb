''' <summary>
''' Copies every row of eleven tables from ausbildung.mdb into ausbildungneu.mdb, then swaps the
''' files so that Ausbildung.mdb holds the migrated data and the previous file is kept as
''' updateTD\AusbildungAlt.mdb. Loading the form fills two typed datasets: dsAusbildung for the
''' source and dsAusbildungN for the target. A click on PictureBox1 calls one copy routine per table
''' in a fixed order and then does the file swap. Each copy routine reloads both tables through the
''' shared adapters LAdapter and nAdapter, adds one target row per source row and fills its columns
''' through a matching UPstring helper. It then writes the target table through its table adapter
''' and reloads it. The helpers share the field aaa and copy each value as text, writing a default
''' given by the caller whenever reading or storing that text fails.
''' </summary>
Public Class Kursverwaltung
    ''' <summary>
    ''' Holds the text of the value most recently read by any UPstring helper; every helper call
    ''' overwrites it between its read and its write.
    ''' </summary>
    Dim aaa As String
    ''' <summary>
    ''' Receives the result of each IsFileInUse call in the click handler; each call replaces the
    ''' previous result.
    ''' </summary>
    Dim fl As Boolean
    ''' <summary>
    ''' Default written into date columns when copying a value fails; the text uses the same number
    ''' for day and month, so day-first and month-first cultures parse it alike.
    ''' </summary>
    Dim datumfuellen As Date = Date.Parse("01.01.2000")
    Dim Jafuellen As Boolean = True
    ''' <summary>
    ''' Default written into yes/no columns such as Anwesend and the Reserve flags of Kontakte when
    ''' copying fails.
    ''' </summary>
    Dim Neinfuellen As Boolean = False
    ''' <summary>
    ''' Reads the source tables; each copy routine gives it a new command and a new connection to
    ''' ausbildung.mdb before filling, so it always points at the table of the routine that set it
    ''' last.
    ''' </summary>
    Dim LAdapter As New System.Data.OleDb.OleDbDataAdapter()
    ''' <summary>
    ''' Reads the target tables from ausbildungneu.mdb; each copy routine replaces its command and
    ''' connection, then reuses that command for the reload after every written row.
    ''' </summary>
    Dim nAdapter As New System.Data.OleDb.OleDbDataAdapter()

    ''' <summary>
    ''' Fills every table of both datasets through the designer table adapters, first the target set
    ''' and then the source set, so the binding sources hold data when the form appears; the copy
    ''' routines later reload the same tables through their own adapters.
    ''' </summary>
    Private Sub Kursverwaltung_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        taStandort.Fill(Me.dsAusbildung.Standort)
        taStandortN.Fill(Me.dsAusbildungN.Standort)
        taWerbemassnahmeN.Fill(dsAusbildungN.Werbemassnahme)
        taVeranstaltungenN.Fill(dsAusbildungN.Veranstaltungen)
        taVeranstalTeilnehmerN.Fill(dsAusbildungN.VeranstalTeilnehmer)
        taTermineN.Fill(dsAusbildungN.Termine)
        taTeilnehmerN.Fill(dsAusbildungN.Teilnehmer)
        taMaterialKursN.Fill(dsAusbildungN.MaterialKurs)
        taListboxN.Fill(dsAusbildungN.Listbox)
        taKursmaterialN.Fill(dsAusbildungN.Kursmaterial)
        taKurseN.Fill(dsAusbildungN.Kurse)
        taKontakteN.Fill(dsAusbildungN.Kontakte)

        taWerbemassnahme.Fill(dsAusbildung.Werbemassnahme)
        taVeranstaltungen.Fill(dsAusbildung.Veranstaltungen)
        taVeranstalTeilnehmer.Fill(dsAusbildung.VeranstalTeilnehmer)
        taTermine.Fill(dsAusbildung.Termine)
        taTeilnehmer.Fill(dsAusbildung.Teilnehmer)
        taMaterialKurs.Fill(dsAusbildung.MaterialKurs)
        taListbox.Fill(dsAusbildung.Listbox)
        taKursmaterial.Fill(dsAusbildung.Kursmaterial)
        taKurse.Fill(dsAusbildung.Kurse)
        taKontakte.Fill(dsAusbildung.Kontakte)

        ' Label3 to Label12 each show the progress of one table and Label23 shows the final
        ' message, so all start blank; PictureBox2, which closes the form, stays hidden until the
        ' swap has finished.
        Label3.Text = "" : Label4.Text = ""
        Label5.Text = "" : Label6.Text = ""
        Label7.Text = "" : Label8.Text = ""
        Label9.Text = "" : Label10.Text = ""
        Label11.Text = "" : Label12.Text = ""
        Label23.Text = ""
        PictureBox2.Visible = False
    End Sub
    ''' <summary>
    ''' Copies table kurse: loads all source rows, loads the rows already in the target, then for
    ''' each source index adds a target row, fills the twelve columns named in the loop through
    ''' UPstringKurse and writes the table. Only the columns named in the loop are copied; any other
    ''' target column keeps whatever the new row starts with.
    ''' </summary>
    Private Sub kurse()
        'holt alle Zeilen aus ausbildung in der Tabelle kurse 
        Dim c As DataRowView = bsKurse.Current
        ' A new command and connection are built on every call; Fill opens the closed connection
        ' itself and closes it again afterwards, so this routine never opens or closes it.
        LAdapter.SelectCommand = New System.Data.OleDb.OleDbCommand()
        LAdapter.SelectCommand.Connection =
            New System.Data.OleDb.OleDbConnection(
            "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=ausbildung.mdb")
        LAdapter.SelectCommand.CommandText = "Select * from kurse  "
        ' Any edit still pending on the binding source is discarded before its table is emptied
        ' and refilled from the file.
        bsKurse.CancelEdit()
        dsAusbildung.Kurse.Clear()
        LAdapter.Fill(dsAusbildung.Kurse)
        ' Puts the binding source on the first reloaded row; with an empty table there is no
        ' current row.
        bsKurse.Position = 0

        'holt alle Zeilen aus Ausbildungsneu in der Tabelle kurse1          
        Dim m As DataRowView = bsKurseN.Current
        nAdapter.SelectCommand = New System.Data.OleDb.OleDbCommand
        nAdapter.SelectCommand.Connection = New System.Data.OleDb.OleDbConnection _
    ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=ausbildungneu.mdb")
        nAdapter.SelectCommand.CommandText = "Select * from kurse  "
        ' The target is reloaded from the file before copying, so rows already stored there are
        ' part of the table before new ones are added.
        bsKurseN.CancelEdit()
        dsAusbildungN.Kurse.Clear()
        nAdapter.Fill(dsAusbildungN.Kurse)
        bsKurseN.Position = 0

        'Übertragung von Ausbildung nach Ausbildungneu, Tabelle kurse, Spalten bis 
        bsKurseN.AddNew()
        If bsKurse.Count > 0 Then
            ' ij runs over the source row indexes 0 to Count - 1 and is passed unchanged to the
            ' helper, which uses it to address both the source and the target table, so the copy
            ' relies on target row ij lining up with source row ij.
            For ij = 0 To bsKurse.Count - 1
                bsKurseN.AddNew()

                ' Each call copies one column of source row ij as text; the third argument is
                ' stored instead when that fails: a blank for text, 0 for numbers, datumfuellen
                ' for dates.
                UPstringKurse(ij, "Kursbezeichnung", " ")
                UPstringKurse(ij, "Fahrtbereich", " ")
                UPstringKurse(ij, "preis1", 0)
                UPstringKurse(ij, "preis2", 0)
                UPstringKurse(ij, "preis3", 0)
                UPstringKurse(ij, "Kursbeginn", datumfuellen)
                UPstringKurse(ij, "bemerkung", " ")
                UPstringKurse(ij, "Vortragende", " ")
                UPstringKurse(ij, "Reserve", " ")
                UPstringKurse(ij, "Kursdauer", 0)
                UPstringKurse(ij, "Kursort", " ")
                UPstringKurse(ij, "KostenKursort", " ")

                'Aktualisiere und schreibe .
                taKurseN.Update(dsAusbildungN.Kurse)
                ' Shows total/copied: with 25 source rows the label reads "Kurse: 25/1 Sätze"
                ' after the first pass and "Kurse: 25/25 Sätze" after the last; Refresh repaints
                ' at once because the loop keeps the UI thread busy.
                Label12.Text = "Kurse: " + bsKurse.Count.ToString + "/" + (ij + 1).ToString + " Sätze"
                Label12.Refresh()
                nAdapter.SelectCommand.CommandText = "Select * from kurse  "
                ' The target table is emptied and refilled from the file after every written row,
                ' so the next pass works on the rows as stored rather than on the state left in
                ' memory by Update.
                dsAusbildungN.Kurse.Clear()
                nAdapter.Fill(dsAusbildungN.Kurse)
                bsKurseN.AddNew()
            Next
        End If
    End Sub
    ''' <summary>
    ''' Copies table Teilnehmer in the same sequence as kurse, through UPstringTeilnehmer, with
    ''' progress in Label3; the four money columns fall back to 0 and the two date columns to
    ''' datumfuellen.
    ''' </summary>
    Private Sub Teilnehmer()
        'holt alle Zeilen aus ausbildung in der Tabelle Teilnehmer 
        Dim ct As DataRowView = bsTeilnehmer.Current
        ' The source command and connection are replaced here, so LAdapter no longer reads kurse
        ' after this line.
        LAdapter.SelectCommand = New System.Data.OleDb.OleDbCommand()
        LAdapter.SelectCommand.Connection =
            New System.Data.OleDb.OleDbConnection(
            "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=ausbildung.mdb")
        LAdapter.SelectCommand.CommandText = "Select * from Teilnehmer  "
        bsTeilnehmer.CancelEdit()
        dsAusbildung.Teilnehmer.Clear()
        LAdapter.Fill(dsAusbildung.Teilnehmer)
        bsTeilnehmer.Position = 0

        'holt alle Zeilen aus ausbildungneu in der Tabelle Teilnehmer          
        Dim mt As DataRowView = bsTeilnehmerN.Current
        nAdapter.SelectCommand = New System.Data.OleDb.OleDbCommand
        nAdapter.SelectCommand.Connection = New System.Data.OleDb.OleDbConnection _
    ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=ausbildungneu.mdb")
        nAdapter.SelectCommand.CommandText = "Select * from Teilnehmer  "
        bsTeilnehmerN.CancelEdit()
        dsAusbildungN.Teilnehmer.Clear()
        nAdapter.Fill(dsAusbildungN.Teilnehmer)
        bsTeilnehmerN.Position = 0

        'Übertraung von Ausbildung nach Ausbildungneu, Tabelle Teilnehmer, Spalten bis 
        bsTeilnehmerN.AddNew()
        If bsTeilnehmer.Count > 0 Then
            For ij = 0 To bsTeilnehmer.Count - 1
                bsTeilnehmerN.AddNew()
                UPstringTeilnehmer(ij, "VZName", " ")
                UPstringTeilnehmer(ij, "Kurs", " ")
                UPstringTeilnehmer(ij, "FB", " ")
                ' KursPreis and KursBezahlt are numeric in spirit and receive 0 when their text
                ' cannot be stored in the target column.
                UPstringTeilnehmer(ij, "KursPreis", 0)
                UPstringTeilnehmer(ij, "KursBezahlt", 0)
                UPstringTeilnehmer(ij, "bemerkung", " ")
                UPstringTeilnehmer(ij, "Materialpreis", 0)
                UPstringTeilnehmer(ij, "MaterialBezahlt", 0)
                UPstringTeilnehmer(ij, "DatumKursBezahlt", datumfuellen)
                UPstringTeilnehmer(ij, "DatumKBFaellig", datumfuellen)

                'Aktualisiere und schreibe .
                taTeilnehmerN.Update(dsAusbildungN.Teilnehmer)

                ' Same total/copied format as the kurse progress, shown in Label3.
                Label3.Text = "Teilnehmer: " + bsTeilnehmer.Count.ToString + "/" + (ij + 1).ToString + " Sätze"
                Label3.Refresh()
                nAdapter.SelectCommand.CommandText = "Select * from Teilnehmer  "
                dsAusbildungN.Teilnehmer.Clear()
                nAdapter.Fill(dsAusbildungN.Teilnehmer)
                bsTeilnehmerN.AddNew()
            Next
        End If
    End Sub
    ''' <summary>
    ''' Copies table Termine like kurse, through UPstringTermine, with progress in Label4; Datum
    ''' falls back to datumfuellen and the attendance flag Anwesend to Neinfuellen.
    ''' </summary>
    Private Sub termine()
        'holt alle Zeilen aus ausbildung in der Tabelle Termine 
        Dim tt As DataRowView = bsTermine.Current
        LAdapter.SelectCommand = New System.Data.OleDb.OleDbCommand()
        LAdapter.SelectCommand.Connection =
            New System.Data.OleDb.OleDbConnection(
            "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=ausbildung.mdb")
        LAdapter.SelectCommand.CommandText = "Select * from Termine  "
        bsTermine.CancelEdit()
        dsAusbildung.Termine.Clear()
        LAdapter.Fill(dsAusbildung.Termine)
        bsTermine.Position = 0

        'holt alle Zeilen aus ausbildungneu in der Tabelle Termine          
        Dim mttn As DataRowView = bsTermineN.Current
        nAdapter.SelectCommand = New System.Data.OleDb.OleDbCommand
        nAdapter.SelectCommand.Connection = New System.Data.OleDb.OleDbConnection _
    ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=ausbildungneu.mdb")
        nAdapter.SelectCommand.CommandText = "Select * from Termine  "
        bsTermineN.CancelEdit()
        dsAusbildungN.Termine.Clear()
        nAdapter.Fill(dsAusbildungN.Termine)
        bsTermineN.Position = 0

        'Übertraung von Ausbildung nach Ausbildungneu, Tabelle Termine, Spalten bis 
        bsTermineN.AddNew()
        If bsTermine.Count > 0 Then
            For ij = 0 To bsTermine.Count - 1
                bsTermineN.AddNew()
                UPstringTermine(ij, "Kursbezeichnung", " ")
                UPstringTermine(ij, "Fahrtbereich", " ")
                UPstringTermine(ij, "VZName", " ")
                UPstringTermine(ij, "Datum", datumfuellen)
                UPstringTermine(ij, "Thema", " ")
                ' A yes/no column whose copy fails is set to False through Neinfuellen.
                UPstringTermine(ij, "Anwesend", Neinfuellen)
                UPstringTermine(ij, "bemerkung", " ")
                UPstringTermine(ij, "AnzahlEinheiten", " ")
                'Aktualisiere und schreibe .
                taTermineN.Update(dsAusbildungN.Termine)
                ' Progress for Termine, in the same total/copied format.
                Label4.Text = "Termine: " + bsTermine.Count.ToString + "/" + (ij + 1).ToString + " Sätze"
                Label4.Refresh()
                nAdapter.SelectCommand.CommandText = "Select * from Termine  "
                dsAusbildungN.Termine.Clear()
                nAdapter.Fill(dsAusbildungN.Termine)
                bsTermineN.AddNew()
            Next
        End If
    End Sub
    ''' <summary>
    ''' Copies table Kontakte like kurse, through UPstringKontakte, with progress in Label5; the
    ''' reserve columns mix defaults: Neinfuellen for Reserve1, Reserve4 and Reserve5, datumfuellen
    ''' for Reserve2, and a blank for Reserve3.
    ''' </summary>
    Private Sub kontakte()
        'holt alle Zeilen aus ausbildung in der Tabelle Kontakte 
        Dim cc As DataRowView = bsKontakte.Current
        LAdapter.SelectCommand = New System.Data.OleDb.OleDbCommand()
        LAdapter.SelectCommand.Connection =
            New System.Data.OleDb.OleDbConnection(
            "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=ausbildung.mdb")
        LAdapter.SelectCommand.CommandText = "Select * from Kontakte  "
        bsKontakte.CancelEdit()
        dsAusbildung.Kontakte.Clear()
        LAdapter.Fill(dsAusbildung.Kontakte)
        bsKontakte.Position = 0

        'holt alle Zeilen aus ausbildungneu in der Tabelle Kontakte          
        Dim mcc As DataRowView = bsKontakteN.Current
        nAdapter.SelectCommand = New System.Data.OleDb.OleDbCommand
        nAdapter.SelectCommand.Connection = New System.Data.OleDb.OleDbConnection _
    ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=ausbildungneu.mdb")
        nAdapter.SelectCommand.CommandText = "Select * from Kontakte  "
        bsKontakteN.CancelEdit()
        dsAusbildungN.Kontakte.Clear()
        nAdapter.Fill(dsAusbildungN.Kontakte)
        bsKontakteN.Position = 0

        'Übertraung von Ausbildung nach Ausbildungneu, Tabelle Kontakte, Spalten bis 
        bsKontakteN.AddNew()
        If bsKontakte.Count > 0 Then
            For ij = 0 To bsKontakte.Count - 1
                bsKontakteN.AddNew()
                UPstringKontakte(ij, "VZName", " ")
                UPstringKontakte(ij, "Kontaktart", " ")
                UPstringKontakte(ij, "emailAdresse", " ")
                ' Reserve1, Reserve4 and Reserve5 take Neinfuellen and Reserve2 takes
                ' datumfuellen, so each fallback matches the kind of value those columns receive.
                UPstringKontakte(ij, "Reserve1", Neinfuellen)
                UPstringKontakte(ij, "Reserve2", datumfuellen)
                UPstringKontakte(ij, "Reserve3", " ")
                UPstringKontakte(ij, "Reserve4", Neinfuellen)
                UPstringKontakte(ij, "Reserve5", Neinfuellen)
                UPstringKontakte(ij, "bemerkung", " ")
                UPstringKontakte(ij, "HandyNr", " ")
                UPstringKontakte(ij, "DatumT", " ")
                'Aktualisiere und schreibe .
                taKontakteN.Update(dsAusbildungN.Kontakte)
                ' Progress for Kontakte, in the same total/copied format.
                Label5.Text = "Kontakte: " + bsKontakte.Count.ToString + "/" + (ij + 1).ToString + " Sätze"
                Label5.Refresh()
                nAdapter.SelectCommand.CommandText = "Select * from Kontakte  "
                dsAusbildungN.Kontakte.Clear()
                nAdapter.Fill(dsAusbildungN.Kontakte)
                bsKontakteN.AddNew()
            Next
        End If
    End Sub
    ''' <summary>
    ''' Copies table Listbox like kurse, through UPstringListbox, with progress in Label6;
    ''' Formularname and all 28 fields Feld1 to Feld28 fall back to a blank, so a field that the
    ''' source table lacks still gets a value in the target.
    ''' </summary>
    Private Sub Listbox()
        'holt alle Zeilen aus ausbildung in der Tabelle Listbox 
        Dim ld As DataRowView = bsListbox.Current
        LAdapter.SelectCommand = New System.Data.OleDb.OleDbCommand()
        LAdapter.SelectCommand.Connection =
            New System.Data.OleDb.OleDbConnection(
            "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=ausbildung.mdb")
        LAdapter.SelectCommand.CommandText = "Select * from Listbox  "
        bsListbox.CancelEdit()
        dsAusbildung.Listbox.Clear()
        LAdapter.Fill(dsAusbildung.Listbox)
        bsListbox.Position = 0

        'holt alle Zeilen aus ausbildungneu in der Tabelle Listbox          
        Dim nld As DataRowView = bsListboxN.Current
        nAdapter.SelectCommand = New System.Data.OleDb.OleDbCommand
        nAdapter.SelectCommand.Connection = New System.Data.OleDb.OleDbConnection _
    ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=ausbildungneu.mdb")
        nAdapter.SelectCommand.CommandText = "Select * from Listbox  "
        bsListboxN.CancelEdit()
        dsAusbildungN.Listbox.Clear()
        nAdapter.Fill(dsAusbildungN.Listbox)
        bsListboxN.Position = 0

        'Übertraung von Ausbildung nach Ausbildungneu, Tabelle Listbox, Spalten bis 
        bsListboxN.AddNew()
        If bsListbox.Count > 0 Then
            For ij = 0 To bsListbox.Count - 1
                bsListboxN.AddNew()
                ' Each of the 29 calls reads one column of source row ij by name; a name missing
                ' from the source table makes the read throw, and the helper stores the blank
                ' instead.
                UPstringListbox(ij, "Formularname", " ")
                UPstringListbox(ij, "Feld1", " ")
                UPstringListbox(ij, "Feld2", " ")
                UPstringListbox(ij, "Feld3", " ")
                UPstringListbox(ij, "Feld4", " ")
                UPstringListbox(ij, "Feld5", " ")
                UPstringListbox(ij, "Feld6", " ")
                UPstringListbox(ij, "Feld7", " ")
                UPstringListbox(ij, "Feld8", " ")
                UPstringListbox(ij, "Feld9", " ")
                UPstringListbox(ij, "Feld10", " ")
                UPstringListbox(ij, "Feld11", " ")
                UPstringListbox(ij, "Feld12", " ")
                UPstringListbox(ij, "Feld13", " ")
                UPstringListbox(ij, "Feld14", " ")
                UPstringListbox(ij, "Feld15", " ")
                UPstringListbox(ij, "Feld16", " ")
                UPstringListbox(ij, "Feld17", " ")
                UPstringListbox(ij, "Feld18", " ")
                UPstringListbox(ij, "Feld19", " ")
                UPstringListbox(ij, "Feld20", " ")
                UPstringListbox(ij, "Feld21", " ")
                UPstringListbox(ij, "Feld22", " ")
                UPstringListbox(ij, "Feld23", " ")
                UPstringListbox(ij, "Feld24", " ")
                UPstringListbox(ij, "Feld25", " ")
                UPstringListbox(ij, "Feld26", " ")
                UPstringListbox(ij, "Feld27", " ")
                UPstringListbox(ij, "Feld28", " ")

                'Aktualisiere und schreibe.
                taListboxN.Update(dsAusbildungN.Listbox)
                ' Progress for Listbox, in the same total/copied format.
                Label6.Text = "Listbox: " + bsListbox.Count.ToString + "/" + (ij + 1).ToString + " Sätze"
                Label6.Refresh()
                nAdapter.SelectCommand.CommandText = "Select * from Listbox  "
                dsAusbildungN.Listbox.Clear()
                nAdapter.Fill(dsAusbildungN.Listbox)
                bsListboxN.AddNew()
            Next
        End If

    End Sub
    ''' <summary>
    ''' Copies table Werbemassnahme like kurse, through UPstringWerbemassnahme, with progress in
    ''' Label7; Datumbeginn and Werbedatum fall back to datumfuellen.
    ''' </summary>
    Private Sub Werbemassnahme()
        'holt alle Zeilen aus ausbildung in der Tabelle Werbemassnahme 
        Dim wm As DataRowView = bsWerbemassnahme.Current
        LAdapter.SelectCommand = New System.Data.OleDb.OleDbCommand()
        LAdapter.SelectCommand.Connection =
            New System.Data.OleDb.OleDbConnection(
            "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=ausbildung.mdb")
        LAdapter.SelectCommand.CommandText = "Select * from Werbemassnahme  "
        bsWerbemassnahme.CancelEdit()
        dsAusbildung.Werbemassnahme.Clear()
        LAdapter.Fill(dsAusbildung.Werbemassnahme)
        bsWerbemassnahme.Position = 0

        'holt alle Zeilen aus ausbildungneu in der TabelleWerbemassnahme          
        Dim nwn As DataRowView = bsWerbemassnahmeN.Current
        nAdapter.SelectCommand = New System.Data.OleDb.OleDbCommand
        nAdapter.SelectCommand.Connection = New System.Data.OleDb.OleDbConnection _
    ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=ausbildungneu.mdb")
        nAdapter.SelectCommand.CommandText = "Select * from Werbemassnahme  "
        bsWerbemassnahmeN.CancelEdit()
        dsAusbildungN.Werbemassnahme.Clear()
        nAdapter.Fill(dsAusbildungN.Werbemassnahme)
        bsWerbemassnahmeN.Position = 0

        'Übertraung von Ausbildung nach Ausbildungneu, Tabelle Werbemassnahme, Spalten bis 
        bsWerbemassnahmeN.AddNew()
        If bsWerbemassnahme.Count > 0 Then
            For ij = 0 To bsWerbemassnahme.Count - 1
                bsWerbemassnahmeN.AddNew()
                UPstringWerbemassnahme(ij, "Kurs", " ")
                UPstringWerbemassnahme(ij, "FB", " ")
                ' A date whose text cannot be stored back into the target column is replaced by
                ' datumfuellen.
                UPstringWerbemassnahme(ij, "Datumbeginn", datumfuellen)
                UPstringWerbemassnahme(ij, "Werbeart", " ")
                UPstringWerbemassnahme(ij, "Werbeort", " ")
                UPstringWerbemassnahme(ij, "Werbedatum", datumfuellen)
                UPstringWerbemassnahme(ij, "bemerkung", " ")

                'Aktualisiere und schreibe .
                taWerbemassnahmeN.Update(dsAusbildungN.Werbemassnahme)
                ' Progress for Werbemassnahme, in the same total/copied format.
                Label7.Text = "Werbemassnahme: " + bsWerbemassnahme.Count.ToString + "/" + (ij + 1).ToString + " Sätze"
                Label7.Refresh()
                nAdapter.SelectCommand.CommandText = "Select * from Werbemassnahme  "
                dsAusbildungN.Werbemassnahme.Clear()
                nAdapter.Fill(dsAusbildungN.Werbemassnahme)
                bsWerbemassnahmeN.AddNew()
            Next
        End If
    End Sub
    ''' <summary>
    ''' Copies table Kursmaterial like kurse, through UPstringKursmaterial, with progress in Label8;
    ''' Listenpreis and Einkaufspreis fall back to 0 and Datum to datumfuellen.
    ''' </summary>
    Private Sub Kursmaterial()
        'holt alle Zeilen aus ausbildung in der Tabelle Kursmaterial 
        Dim cm As DataRowView = bsKursmaterial.Current
        LAdapter.SelectCommand = New System.Data.OleDb.OleDbCommand()
        LAdapter.SelectCommand.Connection =
            New System.Data.OleDb.OleDbConnection(
            "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=ausbildung.mdb")
        LAdapter.SelectCommand.CommandText = "Select * from Kursmaterial  "
        bsKursmaterial.CancelEdit()
        dsAusbildung.Kursmaterial.Clear()
        LAdapter.Fill(dsAusbildung.Kursmaterial)
        bsKursmaterial.Position = 0

        'holt alle Zeilen aus ausbildungneu in der TabelleKursmaterial          
        Dim nwn As DataRowView = bsKursmaterialN.Current
        nAdapter.SelectCommand = New System.Data.OleDb.OleDbCommand
        nAdapter.SelectCommand.Connection = New System.Data.OleDb.OleDbConnection _
    ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=ausbildungneu.mdb")
        nAdapter.SelectCommand.CommandText = "Select * from Kursmaterial  "
        bsKursmaterialN.CancelEdit()
        dsAusbildungN.Kursmaterial.Clear()
        nAdapter.Fill(dsAusbildungN.Kursmaterial)
        bsKursmaterialN.Position = 0

        'Übertraung von Ausbildung nach Ausbildungneu, Tabelle Kursmaterial, Spalten bis
        bsKursmaterialN.AddNew()
        If bsKursmaterial.Count > 0 Then
            For ij = 0 To bsKursmaterial.Count - 1
                bsKursmaterialN.AddNew()

                UPstringKursmaterial(ij, "Material", " ")
                ' A price whose text cannot be stored as the target column's type is written as 0.
                UPstringKursmaterial(ij, "Listenpreis", 0)
                UPstringKursmaterial(ij, "Einkaufspreis", 0)
                UPstringKursmaterial(ij, "Lieferant", " ")
                UPstringKursmaterial(ij, "Datum", datumfuellen)
                UPstringKursmaterial(ij, "bemerkung", " ")

                'Aktualisiere  und schreibe
                taKursmaterialN.Update(dsAusbildungN.Kursmaterial)
                ' Progress for Kursmaterial, in the same total/copied format.
                Label8.Text = "Kursmaterial: " + bsKursmaterial.Count.ToString + "/" + (ij + 1).ToString + " Sätze"
                Label8.Refresh()
                nAdapter.SelectCommand.CommandText = "Select * from Kursmaterial  "
                dsAusbildungN.Kursmaterial.Clear()
                nAdapter.Fill(dsAusbildungN.Kursmaterial)
                bsKursmaterialN.AddNew()
            Next
        End If
    End Sub
    ''' <summary>
    ''' Copies table MaterialKurs like kurse, through UPstringMaterialKurs, with progress in Label9;
    ''' only Verkaufspreis falls back to 0 and every other column to a blank.
    ''' </summary>
    Private Sub MaterialKurs()
        'holt alle Zeilen aus ausbildung in der Tabelle MaterialKurs
        Dim mk As DataRowView = bsMaterialKurs.Current
        LAdapter.SelectCommand = New System.Data.OleDb.OleDbCommand()
        LAdapter.SelectCommand.Connection =
            New System.Data.OleDb.OleDbConnection(
            "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=ausbildung.mdb")
        LAdapter.SelectCommand.CommandText = "Select * from MaterialKurs  "
        bsMaterialKurs.CancelEdit()
        dsAusbildung.MaterialKurs.Clear()
        LAdapter.Fill(dsAusbildung.MaterialKurs)
        bsMaterialKurs.Position = 0

        'holt alle Zeilen aus ausbildungneu in der TabelleMaterialKurs          
        Dim mkn As DataRowView = bsMaterialKursN.Current
        nAdapter.SelectCommand = New System.Data.OleDb.OleDbCommand
        nAdapter.SelectCommand.Connection = New System.Data.OleDb.OleDbConnection _
     ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=ausbildungneu.mdb")
        nAdapter.SelectCommand.CommandText = "Select * from MaterialKurs  "
        bsMaterialKursN.CancelEdit()
        dsAusbildungN.MaterialKurs.Clear()
        nAdapter.Fill(dsAusbildungN.MaterialKurs)
        bsMaterialKursN.Position = 0

        'Übertraung von Ausbildung nach Ausbildungneu, Tabelle MaterialKurs, Spalten bis 
        bsMaterialKursN.AddNew()
        If bsMaterialKurs.Count > 0 Then
            For ij = 0 To bsMaterialKurs.Count - 1
                bsMaterialKursN.AddNew()
                UPstringMaterialKurs(ij, "Kurs", " ")
                UPstringMaterialKurs(ij, "FB", " ")
                UPstringMaterialKurs(ij, "Material", " ")
                UPstringMaterialKurs(ij, "VZName", " ")
                ' Verkaufspreis falls back to 0 when its text cannot be stored.
                UPstringMaterialKurs(ij, "Verkaufspreis", 0)
                UPstringMaterialKurs(ij, "bemerkung", " ")

                'Aktualisiere  und schreibe
                taMaterialKursN.Update(dsAusbildungN.MaterialKurs)
                ' Progress for MaterialKurs, in the same total/copied format.
                Label9.Text = "MaterialKurs: " + bsMaterialKurs.Count.ToString + "/" + (ij + 1).ToString + " Sätze"
                Label9.Refresh()
                nAdapter.SelectCommand.CommandText = "Select * from MaterialKurs  "
                dsAusbildungN.MaterialKurs.Clear()
                nAdapter.Fill(dsAusbildungN.MaterialKurs)
                bsMaterialKursN.AddNew()
            Next
        End If
    End Sub
    ''' <summary>
    ''' Copies table Veranstaltungen like kurse, through UPstringVeranstaltungen, with progress in
    ''' Label10; Datum falls back to datumfuellen and every other column, including Kosten and
    ''' MaxAnzahl, to a blank.
    ''' </summary>
    Private Sub Veranstaltungen()
        'holt alle Zeilen aus ausbildung in der Tabelle Veranstaltungen
        Dim vr As DataRowView = bsVeranstaltungen.Current
        LAdapter.SelectCommand = New System.Data.OleDb.OleDbCommand()
        LAdapter.SelectCommand.Connection =
            New System.Data.OleDb.OleDbConnection(
            "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=ausbildung.mdb")
        LAdapter.SelectCommand.CommandText = "Select * from Veranstaltungen  "
        bsVeranstaltungen.CancelEdit()
        dsAusbildung.Veranstaltungen.Clear()
        LAdapter.Fill(dsAusbildung.Veranstaltungen)
        bsVeranstaltungen.Position = 0

        'holt alle Zeilen aus ausbildungneu in der TabelleVeranstaltungen          
        Dim vrn As DataRowView = bsVeranstaltungenN.Current
        nAdapter.SelectCommand = New System.Data.OleDb.OleDbCommand
        nAdapter.SelectCommand.Connection = New System.Data.OleDb.OleDbConnection _
     ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=ausbildungneu.mdb")
        nAdapter.SelectCommand.CommandText = "Select * from Veranstaltungen  "
        bsVeranstaltungenN.CancelEdit()
        dsAusbildungN.Veranstaltungen.Clear()
        nAdapter.Fill(dsAusbildungN.Veranstaltungen)
        bsVeranstaltungenN.Position = 0

        'Übertraung von Ausbildung nach Ausbildungneu, Tabelle Veranstaltungen, Spalten bis
        bsVeranstaltungenN.AddNew()
        If bsVeranstaltungen.Count > 0 Then
            For ij = 0 To bsVeranstaltungen.Count - 1
                bsVeranstaltungenN.AddNew()


                ' Kosten and MaxAnzahl below pass a blank as fallback, unlike the 0 used for
                ' prices in other tables.
                UPstringVeranstaltungen(ij, "Veranstaltung", " ")
                UPstringVeranstaltungen(ij, "Datum", datumfuellen)
                UPstringVeranstaltungen(ij, "Kosten", " ")
                UPstringVeranstaltungen(ij, "MaxAnzahl", " ")
                UPstringVeranstaltungen(ij, "bemerkung", " ")
                UPstringVeranstaltungen(ij, "Ort1", " ")
                UPstringVeranstaltungen(ij, "Ort2", " ")
                UPstringVeranstaltungen(ij, "Ort3", " ")

                'Aktualisiere  und schreibe
                taVeranstaltungenN.Update(dsAusbildungN.Veranstaltungen)
                ' Progress for Veranstaltungen, in the same total/copied format.
                Label10.Text = "Veranstaltungen: " + bsVeranstaltungen.Count.ToString + "/" + (ij + 1).ToString + " Sätze"
                Label10.Refresh()
                nAdapter.SelectCommand.CommandText = "Select * from Veranstaltungen  "
                dsAusbildungN.Veranstaltungen.Clear()
                nAdapter.Fill(dsAusbildungN.Veranstaltungen)
                bsVeranstaltungenN.AddNew()
            Next
        End If
    End Sub
    ''' <summary>
    ''' Copies table VeranstalTeilnehmer like kurse, through UPstringVeranstalTeilnehmer, with
    ''' progress in Label11; Veranstaltungsdatum and Anmeldedatum fall back to datumfuellen.
    ''' </summary>
    Private Sub VeranstalTeilnehmer()
        'holt alle Zeilen aus ausbildung in der Tabelle VeranstalTeilnehmer
        Dim ve As DataRowView = bsVeranstalTeilnehmer.Current
        LAdapter.SelectCommand = New System.Data.OleDb.OleDbCommand()
        LAdapter.SelectCommand.Connection =
            New System.Data.OleDb.OleDbConnection(
            "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=ausbildung.mdb")
        LAdapter.SelectCommand.CommandText = "Select * from VeranstalTeilnehmer  "
        bsVeranstalTeilnehmer.CancelEdit()
        dsAusbildung.VeranstalTeilnehmer.Clear()
        LAdapter.Fill(dsAusbildung.VeranstalTeilnehmer)
        bsVeranstalTeilnehmer.Position = 0

        'holt alle Zeilen aus ausbildungneu in der TabelleVeranstalTeilnehmer          
        Dim vne As DataRowView = bsVeranstalTeilnehmerN.Current
        nAdapter.SelectCommand = New System.Data.OleDb.OleDbCommand
        nAdapter.SelectCommand.Connection = New System.Data.OleDb.OleDbConnection _
     ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=ausbildungneu.mdb")
        nAdapter.SelectCommand.CommandText = "Select * from VeranstalTeilnehmer  "
        bsVeranstalTeilnehmerN.CancelEdit()
        dsAusbildungN.VeranstalTeilnehmer.Clear()
        nAdapter.Fill(dsAusbildungN.VeranstalTeilnehmer)
        bsVeranstalTeilnehmerN.Position = 0

        'Übertraung von Ausbildung nach Ausbildungneu, Tabelle VeranstalTeilnehmer, Spalten bis
        bsVeranstalTeilnehmerN.AddNew()
        If bsVeranstalTeilnehmer.Count > 0 Then
            For ij = 0 To bsVeranstalTeilnehmer.Count - 1
                bsVeranstalTeilnehmerN.AddNew()

                UPstringVeranstalTeilnehmer(ij, "VZName", " ")
                UPstringVeranstalTeilnehmer(ij, "Veranstaltung", " ")
                ' Both dates of a registration take datumfuellen when their text cannot be stored.
                UPstringVeranstalTeilnehmer(ij, "Veranstaltungsdatum", datumfuellen)
                UPstringVeranstalTeilnehmer(ij, "Anmeldedatum", datumfuellen)
                UPstringVeranstalTeilnehmer(ij, "Beitrag", " ")
                UPstringVeranstalTeilnehmer(ij, "bemerkung", " ")

                'Aktualisiere  und schreibe
                taVeranstalTeilnehmerN.Update(dsAusbildungN.VeranstalTeilnehmer)
                ' Progress for VeranstalTeilnehmer, in the same total/copied format.
                Label11.Text = "VeranstalTeilnehmer: " + bsVeranstalTeilnehmer.Count.ToString + "/" + (ij + 1).ToString + " Sätze"
                Label11.Refresh()
                nAdapter.SelectCommand.CommandText = "Select * from VeranstalTeilnehmer  "
                dsAusbildungN.VeranstalTeilnehmer.Clear()
                nAdapter.Fill(dsAusbildungN.VeranstalTeilnehmer)
                bsVeranstalTeilnehmerN.AddNew()
            Next
        End If
    End Sub
    ''' <summary>
    ''' Copies table Standort like kurse, through UPstringStandort, with progress in Label22; Plz
    ''' falls back to 0 and the thirteen other columns to a blank.
    ''' </summary>
    Private Sub Standort()
        'holt alle Zeilen aus ausbildung in der Tabelle Standort
        Dim ve As DataRowView = bsStandort.Current
        LAdapter.SelectCommand = New System.Data.OleDb.OleDbCommand()
        LAdapter.SelectCommand.Connection =
            New System.Data.OleDb.OleDbConnection(
            "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=ausbildung.mdb")
        LAdapter.SelectCommand.CommandText = "Select * from Standort"
        bsStandort.CancelEdit()
        dsAusbildung.Standort.Clear()
        LAdapter.Fill(dsAusbildung.Standort)
        bsStandort.Position = 0

        'holt alle Zeilen aus ausbildungneu in der TabelleStandort          
        Dim vne As DataRowView = bsStandortN.Current
        nAdapter.SelectCommand = New System.Data.OleDb.OleDbCommand
        nAdapter.SelectCommand.Connection = New System.Data.OleDb.OleDbConnection _
   ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=ausbildungneu.mdb")
        nAdapter.SelectCommand.CommandText = "Select * from Standort"
        bsStandortN.CancelEdit()
        dsAusbildungN.Standort.Clear()
        nAdapter.Fill(dsAusbildungN.Standort)
        bsStandortN.Position = 0

        'Übertraung von Ausbildung nach Ausbildungneu, Tabelle Standort, Spalten bis 
        bsStandortN.AddNew()
        If bsStandort.Count > 0 Then
            For ij = 0 To bsStandort.Count - 1
                bsStandortN.AddNew()

                UPstringStandort(ij, "Bezeichnung", " ")
                UPstringStandort(ij, "Strasse", " ")
                ' Plz is the only column of this table whose fallback is 0.
                UPstringStandort(ij, "Plz", 0)
                UPstringStandort(ij, "Ort", " ")
                UPstringStandort(ij, "Typ", " ")
                UPstringStandort(ij, "MaxTeilnehmer", " ")
                UPstringStandort(ij, "Infrastruktur", " ")
                UPstringStandort(ij, "Kosten", " ")
                UPstringStandort(ij, "bemerkung", " ")
                UPstringStandort(ij, "Link", " ")
                UPstringStandort(ij, "Karte", " ")
                UPstringStandort(ij, "email", " ")
                UPstringStandort(ij, "WEBSeite", " ")
                UPstringStandort(ij, "Telefon", " ")

                'Aktualisiere  und schreibe
                taStandortN.Update(dsAusbildungN.Standort)
                ' Label22 is not blanked in the Load handler, so it is made visible here before
                ' its first progress text is shown.
                Label22.Visible = True
                Label22.Text = "Standort: " + bsStandort.Count.ToString + "/" + (ij + 1).ToString + " Sätze"
                Label22.Refresh()
                nAdapter.SelectCommand.CommandText = "Select * from Standort"
                dsAusbildungN.Standort.Clear()
                nAdapter.Fill(dsAusbildungN.Standort)
                bsStandortN.AddNew()
            Next
        End If
    End Sub
    'Eigene Schreibroutine für Kurse, es wird erst geprüft, dass nur Felder die vorhanden sind, verwendet werden. Z.B. Feld3 ab 2010
    Private Sub UPstringKurse(ByVal ij, ByVal feld1, ByVal wert)
        ' Used by kurse. ij, feld1 and wert are untyped and so passed as Object; ij is the row
        ' index used for both tables and feld1 is the column name. Storing the source value as
        ' text leaves its conversion to the target column's type. A missing source column, an ij
        ' past the last row or text that cannot be converted all lead to the Catch, which writes
        ' wert into the same target cell. A failure of that write is not handled here and reaches
        ' the copy routine.
        Try
            ' Example: the text "abc" in a column that is numeric in the target fails the
            ' conversion on the next line, so the 0 passed as wert is stored instead.
            aaa = dsAusbildung.Kurse.Rows.Item(ij).Item(feld1).ToString
            dsAusbildungN.Kurse.Rows.Item(ij).Item(feld1) = aaa
        Catch ex As Exception
            ' Writes the caller's default into target row ij; this needs the target table to have
            ' a row at index ij.
            dsAusbildungN.Kurse.Rows.Item(ij).Item(feld1) = wert
        End Try
    End Sub
    'Eigene Schreibroutine für Teilnehmer, es wird erst geprüft, dass nur Felder die vorhanden sind, verwendet werden. Z.B. Feld3 ab 2010
    Private Sub UPstringTeilnehmer(ByVal ij, ByVal feld1, ByVal wert)
        ' Same read-as-text, write-or-fall-back steps as UPstringKurse, on the Teilnehmer tables
        ' of both datasets.
        Try
            aaa = dsAusbildung.Teilnehmer.Rows.Item(ij).Item(feld1).ToString
            dsAusbildungN.Teilnehmer.Rows.Item(ij).Item(feld1) = aaa
        Catch ex As Exception
            dsAusbildungN.Teilnehmer.Rows.Item(ij).Item(feld1) = wert
        End Try
    End Sub
    'Eigene Schreibroutine für Termine, es wird erst geprüft, dass nur Felder die vorhanden sind, verwendet werden. Z.B. Feld3 ab 2010
    Private Sub UPstringTermine(ByVal ij, ByVal feld1, ByVal wert)
        ' Same steps as UPstringKurse, on the Termine tables; the fallback for Anwesend arrives
        ' here as a Boolean.
        Try
            aaa = dsAusbildung.Termine.Rows.Item(ij).Item(feld1).ToString
            dsAusbildungN.Termine.Rows.Item(ij).Item(feld1) = aaa
        Catch ex As Exception
            dsAusbildungN.Termine.Rows.Item(ij).Item(feld1) = wert
        End Try
    End Sub
    'Eigene Schreibroutine für Kontakte, es wird erst geprüft, dass nur Felder die vorhanden sind, verwendet werden. Z.B. Feld3 ab 2010
    Private Sub UPstringKontakte(ByVal ij, ByVal feld1, ByVal wert)
        ' Same steps as UPstringKurse, on the Kontakte tables; wert may be text, a date or a
        ' Boolean depending on the column.
        Try
            aaa = dsAusbildung.Kontakte.Rows.Item(ij).Item(feld1).ToString
            dsAusbildungN.Kontakte.Rows.Item(ij).Item(feld1) = aaa
        Catch ex As Exception
            dsAusbildungN.Kontakte.Rows.Item(ij).Item(feld1) = wert
        End Try
    End Sub
    'Eigene Schreibroutine für Listbox, es wird erst geprüft, dass nur Felder die vorhanden sind, verwendet werden. Z.B. Feld3 ab 2010
    Private Sub UPstringListbox(ByVal ij, ByVal feld1, ByVal wert)
        ' Same steps as UPstringKurse, on the Listbox tables; every call from Listbox passes a
        ' blank as wert.
        Try
            aaa = dsAusbildung.Listbox.Rows.Item(ij).Item(feld1).ToString
            dsAusbildungN.Listbox.Rows.Item(ij).Item(feld1) = aaa
        Catch ex As Exception
            dsAusbildungN.Listbox.Rows.Item(ij).Item(feld1) = wert
        End Try
    End Sub
    'Eigene Schreibroutine für Werbemassnahme, es wird erst geprüft, dass nur Felder die vorhanden sind, verwendet werden. Z.B. Feld3 ab 2010
    Private Sub UPstringWerbemassnahme(ByVal ij, ByVal feld1, ByVal wert)
        ' Same steps as UPstringKurse, on the Werbemassnahme tables.
        Try
            aaa = dsAusbildung.Werbemassnahme.Rows.Item(ij).Item(feld1).ToString
            dsAusbildungN.Werbemassnahme.Rows.Item(ij).Item(feld1) = aaa
        Catch ex As Exception
            dsAusbildungN.Werbemassnahme.Rows.Item(ij).Item(feld1) = wert
        End Try
    End Sub
    'Eigene Schreibroutine für Kursmaterial, es wird erst geprüft, dass nur Felder die vorhanden sind, verwendet werden. Z.B. Feld3 ab 2010
    Private Sub UPstringKursmaterial(ByVal ij, ByVal feld1, ByVal wert)
        ' Same steps as UPstringKurse, on the Kursmaterial tables.
        Try
            aaa = dsAusbildung.Kursmaterial.Rows.Item(ij).Item(feld1).ToString
            dsAusbildungN.Kursmaterial.Rows.Item(ij).Item(feld1) = aaa
        Catch ex As Exception
            dsAusbildungN.Kursmaterial.Rows.Item(ij).Item(feld1) = wert
        End Try
    End Sub
    'Eigene Schreibroutine für MaterialKurs, es wird erst geprüft, dass nur Felder die vorhanden sind, verwendet werden. Z.B. Feld3 ab 2010
    Private Sub UPstringMaterialKurs(ByVal ij, ByVal feld1, ByVal wert)
        ' Same steps as UPstringKurse, on the MaterialKurs tables.
        Try
            aaa = dsAusbildung.MaterialKurs.Rows.Item(ij).Item(feld1).ToString
            dsAusbildungN.MaterialKurs.Rows.Item(ij).Item(feld1) = aaa
        Catch ex As Exception
            dsAusbildungN.MaterialKurs.Rows.Item(ij).Item(feld1) = wert
        End Try
    End Sub
    'Eigene Schreibroutine für Veranstaltungen, es wird erst geprüft, dass nur Felder die vorhanden sind, verwendet werden. Z.B. Feld3 ab 2010
    Private Sub UPstringVeranstaltungen(ByVal ij, ByVal feld1, ByVal wert)
        ' Same steps as UPstringKurse, on the Veranstaltungen tables.
        Try
            aaa = dsAusbildung.Veranstaltungen.Rows.Item(ij).Item(feld1).ToString
            dsAusbildungN.Veranstaltungen.Rows.Item(ij).Item(feld1) = aaa
        Catch ex As Exception
            dsAusbildungN.Veranstaltungen.Rows.Item(ij).Item(feld1) = wert
        End Try
    End Sub
    'Eigene Schreibroutine für VeranstalTeilnehmer, es wird erst geprüft, dass nur Felder die vorhanden sind, verwendet werden. Z.B. Feld3 ab 2010
    Private Sub UPstringVeranstalTeilnehmer(ByVal ij, ByVal feld1, ByVal wert)
        ' Same steps as UPstringKurse, on the VeranstalTeilnehmer tables.
        Try
            aaa = dsAusbildung.VeranstalTeilnehmer.Rows.Item(ij).Item(feld1).ToString
            dsAusbildungN.VeranstalTeilnehmer.Rows.Item(ij).Item(feld1) = aaa
        Catch ex As Exception
            dsAusbildungN.VeranstalTeilnehmer.Rows.Item(ij).Item(feld1) = wert
        End Try
    End Sub
    'Eigene Schreibroutine für Standort, es wird erst geprüft, dass nur Felder die vorhanden sind, verwendet werden. Z.B. Feld3 ab 2010
    Private Sub UPstringStandort(ByVal ij, ByVal feld1, ByVal wert)
        ' Same steps as UPstringKurse, on the Standort tables; Plz is the only call that passes 0
        ' as wert.
        Try
            aaa = dsAusbildung.Standort.Rows.Item(ij).Item(feld1).ToString
            dsAusbildungN.Standort.Rows.Item(ij).Item(feld1) = aaa
        Catch ex As Exception
            dsAusbildungN.Standort.Rows.Item(ij).Item(feld1) = wert
        End Try
    End Sub
    ''' <summary>
    ''' Runs the whole update on the UI thread: the eleven table copies in a fixed order, each
    ''' finishing before the next starts, and then the file swap; the form only repaints where a
    ''' label is refreshed explicitly.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' Disabled first so a second click cannot start the copy again; nothing in this handler
        ' enables it again.
        PictureBox1.Enabled = False
        kurse() 'Alle Sätze der Ausbildung.mdb werden in die ausbildungneu.mdb kopiert. Die Sätze werden in der Zahl danntrackview angezeigt

        Teilnehmer()
        termine()

        kontakte() 'Alle Sätze der Ausbildung.mdb werden in die ausbildungneu.mdb kopiert. Die Sätze werden in der Zahl danntrackview angezeigt
        Listbox()
        Werbemassnahme()
        Kursmaterial()
        MaterialKurs()
        Veranstaltungen()
        VeranstalTeilnehmer()
        Standort()
        'Beide Dateien überprüfen, ob sie geöffnet sind. Dann löschen und neu kopieren

        fl = IsFileInUse("Ausbildung.mdb")
        ' IsFileInUse returns False for a file that does not exist, so these checks cannot detect
        ' a missing file; the existence test follows.
        fl = IsFileInUse("AusbildungNeu.mdb")

        ' These paths are relative to the current working directory, while the backup goes under
        ' the application's folder; And evaluates both calls, and the swap needs both files.
        If My.Computer.FileSystem.FileExists("Ausbildung.mdb") And My.Computer.FileSystem.FileExists("AusbildungNeu.mdb") Then
            'Zuerst Ausbildung kopieren
            fl = IsFileInUse("Ausbildung.mdb")
            ' CopyFile does not overwrite, so an existing AusbildungAlt.mdb raises an exception
            ' here. Any other copy failure ends the update without asking.
            Try
                My.Computer.FileSystem.CopyFile("Ausbildung.mdb", _
                                                My.Application.Info.DirectoryPath & "\updateTD\AusbildungAlt.mdb")
            Catch
                ' Without an existing backup the failure had another cause, so the update stops
                ' and the form closes before either database file is deleted.
                If Not My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\updateTD\AusbildungAlt.mdb") Then
                    MsgBox("Update von Ausbildung.mdb wurde nicht durchgeführt")
                    Me.Close()
                    Exit Sub
                End If
                ' MsgBox returns a MsgBoxResult, kept here as a Single and compared with vbOK; OK
                ' replaces the old backup, while Cancel ends the update with Ausbildung.mdb
                ' unchanged.
                Dim antwort As Single = MsgBox("Alte AusbildungAlt.mdb ist vorhanden. Überschreiben?", vbOKCancel)
                If antwort = vbOK Then
                    System.IO.File.Delete(My.Application.Info.DirectoryPath & "\updateTD\AusbildungAlt.mdb")
                    ' This second copy is outside any Try, so a failure here ends the handler with
                    ' an exception before anything is deleted.
                    My.Computer.FileSystem.CopyFile("Ausbildung.mdb", _
                                                My.Application.Info.DirectoryPath & "\updateTD\AusbildungAlt.mdb")
                Else
                    MsgBox("Update von Ausbildung.mdb wurde nicht durchgeführt")
                    Me.Close()
                    Exit Sub
                End If
            End Try
            ' The result goes into fl like the checks above; the delete on the next line runs
            ' either way.
            fl = IsFileInUse("Ausbildung.mdb")

            ' Order matters: the original is deleted only once its backup exists, and the new file
            ' only after it has been copied; if the copy below fails, AusbildungAlt.mdb is the
            ' remaining copy of the old data.
            System.IO.File.Delete("Ausbildung.mdb")

            fl = IsFileInUse("AusbildungNeu.mdb")

            ' Takes the name of the deleted original, so later runs of the program open the
            ' migrated data as Ausbildung.mdb.
            My.Computer.FileSystem.CopyFile("AusbildungNeu.mdb", "Ausbildung.mdb")


            fl = IsFileInUse("AusbildungNeu.mdb")
            ' Removing AusbildungNeu.mdb means a new run finds only one of the two files and stops
            ' at the existence test above.
            System.IO.File.Delete("AusbildungNeu.mdb")


            ' Reached only after both deletes and the copy succeeded; showing PictureBox2 gives
            ' the user a way to close the form.
            Label23.Text = "Update ist fertig, die Datenbank Ausbildung.mdb ist auf dem neuesten Stand"
            PictureBox2.Visible = True

        Else
            ' Nothing is copied or deleted here when either file is missing, although the table
            ' copies above have already written into the target database.
            MsgBox("Datei - Ausbildung oder AusbildungNeu - nicht gefunden")
        End If
    End Sub
    ''' <summary>
    ''' Reports whether a file can be opened exclusively: FreeFile picks an unused file number,
    ''' FileOpen asks for read-write access with LockReadWrite, and any failure to open counts as in
    ''' use. The function's own name is the result variable, which starts False, so a missing file
    ''' or a successful open both return False. The Finally block closes the file number again.
    ''' </summary>
    Public Function IsFileInUse(ByVal fullFilePath As String) As Boolean
        Dim intH As Integer = FreeFile()
        If IO.File.Exists(fullFilePath) Then
            Try
                ' If another process holds the file open, or the file is read-only, this open
                ' throws and the function reports True.
                FileOpen(intH, fullFilePath, OpenMode.Binary, OpenAccess.ReadWrite, OpenShare.LockReadWrite)
            Catch
                IsFileInUse = True
            Finally
                FileClose(intH)
            End Try
            FileClose(intH)
        End If
        Return IsFileInUse
    End Function

    ''' <summary>
    ''' Visible only after a completed swap; clicking it closes the update form.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Me.Close()
    End Sub

End Class
