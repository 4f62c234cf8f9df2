' Copies every row of thirteen tables from the Access file toernverwaltung.mdb into the tables
' read from toernverwaltungneu.mdb, then backs up the old file and puts the new file in its place.
' On Load, each table of both typed datasets is filled: the plain dataset, binding sources and
' adapters serve the old data, and those ending in N serve the new data. A click on PictureBox1
' runs one copy routine per table in a fixed order. Each routine reloads both tables through the
' shared adapters LAdapter and nAdapter, then, for each source row index, adds a target row, fills
' it column by column through that table's UPstring helper, saves it through the N table adapter
' and shows progress in a label. After the last routine, the files are swapped, and PictureBox2
' appears; clicking it closes the form.
Imports System.Data.OleDb
Imports System.Runtime.InteropServices
Imports VB = Microsoft.VisualBasic
Imports System.IO

''' <summary>
''' Every table exists twice: the unsuffixed dataset, binding source and adapter hold the old data,
''' and the members ending in N hold the new data. Copy routines read from the first set and write
''' into the second, always matching rows by their position index.
''' </summary>
Public Class Toerndaten
    ''' <summary>
    ''' Reads source tables from toernverwaltung.mdb. Every copy routine replaces its SelectCommand
    ''' and connection before use, so nothing carries over from one table to the next.
    ''' </summary>
    Dim LAdapter As New OleDbDataAdapter
    ''' <summary>
    ''' Reads target tables from toernverwaltungneu.mdb. Most routines also use it inside their row
    ''' loop to reload the target table after each save.
    ''' </summary>
    Dim nAdapter As New OleDbDataAdapter
    ''' <summary>
    ''' Scratch holder for the string form of the last source cell read. The UPstring helpers share
    ''' it, and each helper sets it right before using it.
    ''' </summary>
    Dim aaa As String
    ''' <summary>
    ''' Receives the IsFileInUse results during the file swap in PictureBox1_Click.
    ''' </summary>
    Dim fl As Boolean
    ''' <summary>
    ''' Fallback written into date columns when a source value cannot be copied. It is parsed once
    ''' per form instance with the current culture's date rules.
    ''' </summary>
    Dim datumfuellen As Date = Date.Parse("01.01.2000")
    ''' <summary>
    ''' Fallback value True for Boolean columns. In the copy routines, only Segelyacht uses it.
    ''' </summary>
    Dim Jafuellen As Boolean = True
    ''' <summary>
    ''' Fallback value False for every other Boolean column the copy routines fill.
    ''' </summary>
    Dim Neinfuellen As Boolean = False

    ''' <summary>
    ''' Loads all thirteen tables of both datasets so that every binding source has a current row
    ''' before the copy starts. Only the old Wacheplan and Bordkassa fills are guarded. A failure in
    ''' any other Fill leaves Load with an exception, so the new file must contain all thirteen
    ''' tables and the old file all but those two.
    ''' </summary>
    Private Sub Toerndaten_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' An empty Catch lets loading go on when the old database has no Wacheplan table.
            taWacheplan.Fill(dsToernverwaltung.Wacheplan)
        Catch ex As Exception

        End Try
        Try
            ' The same guard applies to Bordkassa, which the old database may also lack.
            taBordkassa.Fill(dsToernverwaltung.Bordkassa)

        Catch ex As Exception

        End Try
        ' The fills of the new dataset have no guard, because the copy later writes into each of
        ' these tables.
        taWacheplanN.Fill(dsToernverwaltungN.Wacheplan)
        taBordkassaN.Fill(dsToernverwaltungN.Bordkassa)

        taToernnameN.Fill(dsToernverwaltungN.Toernname)
        taToernKalkulationN.Fill(dsToernverwaltungN.ToernKalkulation)
        taTCN.Fill(dsToernverwaltungN.TC)
        taSteuerdatenN.Fill(dsToernverwaltungN.Steuerdaten)
        taPostleitzahlenN.Fill(dsToernverwaltungN.Postleitzahlen)
        taListdatenN.Fill(dsToernverwaltungN.Listdaten)
        taCrewAdressenN.Fill(dsToernverwaltungN.CrewAdressen)
        taCharterN.Fill(dsToernverwaltungN.Charter)
        taBootKalkulationN.Fill(dsToernverwaltungN.BootKalkulation)
        taBootN.Fill(dsToernverwaltungN.Boot)
        taAgenturN.Fill(dsToernverwaltungN.Agentur)

        taToernname.Fill(dsToernverwaltung.Toernname)
        taToernKalkulation.Fill(dsToernverwaltung.ToernKalkulation)
        taTC.Fill(dsToernverwaltung.TC)
        taSteuerdaten.Fill(dsToernverwaltung.Steuerdaten)
        taPostleitzahlen.Fill(dsToernverwaltung.Postleitzahlen)
        taListdaten.Fill(dsToernverwaltung.Listdaten)
        taCrewAdressen.Fill(dsToernverwaltung.CrewAdressen)
        taCharter.Fill(dsToernverwaltung.Charter)
        taBootKalkulation.Fill(dsToernverwaltung.BootKalkulation)
        taBoot.Fill(dsToernverwaltung.Boot)
        taAgentur.Fill(dsToernverwaltung.Agentur)

        ' Clears the progress labels. Each copy routine later writes its own label, and Label23
        ' receives the final message after the files are swapped.
        Label2.Text = ""
        Label3.Text = ""
        Label4.Text = ""
        Label23.Text = ""

        Label12.Text = ""
        Label13.Text = ""
        Label14.Text = ""
        Label15.Text = ""
        Label16.Text = ""
        Label17.Text = ""
        Label18.Text = ""
        Label19.Text = ""
        Label20.Text = ""
        Label21.Text = ""
        ' Stays hidden until the file swap succeeds, so the user cannot close the form through it
        ' in the middle of an update.
        PictureBox2.Visible = False
    End Sub

    ''' <summary>
    ''' Copies every Agentur row from the old database into the new one. Both tables are reloaded
    ''' first. Then, for each source row index i, a row is added to the target, each listed column
    ''' is copied by UPstringAgentur, the table is saved, and it is re-read. Source and target rows
    ''' are paired only by index i, so rows line up when the target table starts empty. All the
    ''' other routines follow this pattern.
    ''' </summary>
    Private Sub Agentur()

        Dim rowView As DataRowView = CType(bsAgentur.Current, DataRowView)

        ' A fresh command and connection are made on every call. Fill opens the closed connection
        ' itself and closes it again afterwards.
        LAdapter.SelectCommand = New OleDbCommand
        ' The file name has no path, so it resolves against the process's current directory.
        LAdapter.SelectCommand.Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data " & _
                                "Source=toernverwaltung.mdb")
        LAdapter.SelectCommand.CommandText = "Select * from Agentur  "

        ' Discards any pending edit or added row in the binding source before its table is
        ' emptied, so that no half-finished row survives the reload.
        bsAgentur.CancelEdit()
        dsToernverwaltung.Agentur.Clear()

        ' Loads the full source table. Its row count drives the loop below.
        LAdapter.Fill(dsToernverwaltung.Agentur)
        ' Puts the binding source on the first row after the reload.
        bsAgentur.Position = 0

        Dim rowViewN As DataRowView = CType(bsAgenturN.Current, DataRowView)

        nAdapter.SelectCommand = New OleDbCommand
        nAdapter.SelectCommand.Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data " & _
                                "Source=toernverwaltungneu.mdb")
        nAdapter.SelectCommand.CommandText = "Select * from Agentur  "

        bsAgenturN.CancelEdit()
        dsToernverwaltungN.Agentur.Clear()


        ' Reloads the target table from toernverwaltungneu.mdb so that it shows exactly what that
        ' file holds before anything is added.
        nAdapter.Fill(dsToernverwaltungN.Agentur)
        bsAgenturN.Position = 0
        ' Starts a pending new row. The AddNew at the top of each pass commits this pending row
        ' into the table, which creates the row at index i that the helpers fill.
        bsAgenturN.AddNew()

        ' With zero source rows the loop is skipped, and only the uncommitted pending row is left
        ' in the target.
        If bsAgentur.Count > 0 Then

            For i As Integer = 0 To bsAgentur.Count - 1
                ' Commits the row that is pending from the last AddNew and starts another one. The
                ' committed row is the one that Rows(i) then addresses.
                bsAgenturN.AddNew()

                ' One call per column copies the source value as text. The third argument is
                ' written instead when the read or the store throws. Text columns fall back to a
                ' single space.
                UPstringAgentur(i, "Agentur", " ")
                UPstringAgentur(i, "Strasse", " ")
                UPstringAgentur(i, "Plz", " ")
                UPstringAgentur(i, "Land", " ")
                UPstringAgentur(i, "Ort", " ")
                UPstringAgentur(i, "Tel", " ")
                UPstringAgentur(i, "Handy", " ")
                UPstringAgentur(i, "email", " ")
                UPstringAgentur(i, "WEB", " ")
                UPstringAgentur(i, "Ansprechspartner", " ")
                UPstringAgentur(i, "Bemerkung", " ")
                UPstringAgentur(i, "Fax", " ")
                UPstringAgentur(i, "R1", " ")
                UPstringAgentur(i, "R2", " ")
                UPstringAgentur(i, "R3", " ")

                ' Sends the added row through the N table adapter. Update only writes rows whose
                ' state is Added, Modified or Deleted.
                taAgenturN.Update(dsToernverwaltungN.Agentur)


                ' Shows the total count before the slash and the rows done after it. With 5 source
                ' rows, the third pass shows "Agentur: 5/3 Sätze".
                Label21.Text = "Agentur: " & bsAgentur.Count.ToString & "/" & (i + 1).ToString & " Sätze"

                ' The loop runs on the UI thread without yielding, so Refresh is needed to repaint
                ' the label while the copy is still running.
                Label21.Refresh()

                nAdapter.SelectCommand.CommandText = "Select * from Agentur  "

                ' Empties and re-reads the target after each save, so the next pass starts from
                ' what the file now holds. The AddNew that follows then begins the next pending
                ' row.
                dsToernverwaltungN.Agentur.Clear()

                nAdapter.Fill(dsToernverwaltungN.Agentur)
                bsAgenturN.AddNew()
            Next

        End If

    End Sub

    ''' <summary>
    ''' Copies every Boot row with the same reload, add, fill, save and reload cycle as Agentur. Its
    ''' columns mix text, number and Boolean fallbacks, so the defaults chosen here decide what
    ''' lands in the new file whenever a source value cannot be converted.
    ''' </summary>
    Private Sub Boot()

        Dim rowView As DataRowView = CType(bsBoot.Current, DataRowView)

        LAdapter.SelectCommand = New OleDbCommand
        LAdapter.SelectCommand.Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data " & _
                                "Source=toernverwaltung.mdb")
        LAdapter.SelectCommand.CommandText = "Select * from Boot  "

        bsBoot.CancelEdit()
        dsToernverwaltung.Boot.Clear()

        ' Loads the source boats. bsBoot.Count then gives the number of passes.
        LAdapter.Fill(dsToernverwaltung.Boot)
        bsBoot.Position = 0

        Dim rowViewN As DataRowView = CType(bsBootN.Current, DataRowView)

        nAdapter.SelectCommand = New OleDbCommand
        nAdapter.SelectCommand.Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data " & _
                                "Source=toernverwaltungneu.mdb")
        nAdapter.SelectCommand.CommandText = "Select * from Boot  "

        bsBootN.CancelEdit()
        dsToernverwaltungN.Boot.Clear()


        nAdapter.Fill(dsToernverwaltungN.Boot)
        bsBootN.Position = 0
        ' Leaves a pending row that the first AddNew in the loop commits as the target's row 0
        ' when the table started empty.
        bsBootN.AddNew()

        If bsBoot.Count > 0 Then

            For i As Integer = 0 To bsBoot.Count - 1
                bsBootN.AddNew()

                UPstringBoot(i, "Bootname", " ")
                UPstringBoot(i, "Marke", " ")
                UPstringBoot(i, "Schiffstyp", " ")
                UPstringBoot(i, "Kielart", " ")
                UPstringBoot(i, "Schiffsnummer", " ")
                UPstringBoot(i, "Durchfahrtshoehe", " ")
                UPstringBoot(i, "Länge", " ")
                UPstringBoot(i, "Breite", " ")
                UPstringBoot(i, "Verdrängung", " ")
                UPstringBoot(i, "Tiefgang", " ")
                UPstringBoot(i, "Großsegel", " ")
                UPstringBoot(i, "Vorsegel", " ")
                ' Numeric columns fall back to 0. A null source value becomes "" through ToString,
                ' and if the target column is numeric, storing "" throws, so the catch writes 0
                ' instead. For example, a null Wassertank is stored as 0.
                UPstringBoot(i, "Wassertank", 0)
                UPstringBoot(i, "Dieseltank", 0)
                UPstringBoot(i, "Starterbatterie", 0)
                UPstringBoot(i, "Servicebatterie", 0)
                UPstringBoot(i, "Kabinenanzahl", 0)
                UPstringBoot(i, "Kojenanzahl", 0)
                UPstringBoot(i, "Nassraeumeanzahl", 0)
                UPstringBoot(i, "Motor", 0)
                UPstringBoot(i, "Kaution", 0)
                UPstringBoot(i, "Bild", " ")
                UPstringBoot(i, "Charterfirma", " ")
                UPstringBoot(i, "Bemerkung", " ")
                UPstringBoot(i, "MMSI", " ")
                UPstringBoot(i, "Grosssegelart", " ")
                UPstringBoot(i, "Baujahr", 0)
                UPstringBoot(i, "Marinaort", " ")
                UPstringBoot(i, "Marina", " ")
                UPstringBoot(i, "Ansprechsperson", " ")
                UPstringBoot(i, "Mobile", " ")
                ' Boolean values turn into "True" or "False" as text, and a Boolean column parses
                ' them back. A null source gives "", which fails to parse, so the catch writes
                ' Neinfuellen (False).
                UPstringBoot(i, "Radar", Neinfuellen)
                UPstringBoot(i, "Bugstrahlruder", Neinfuellen)
                UPstringBoot(i, "Clubnachlas", Neinfuellen)
                UPstringBoot(i, "Heizung", Neinfuellen)
                UPstringBoot(i, "Klimaanlage", Neinfuellen)
                UPstringBoot(i, "R1", " ")
                UPstringBoot(i, "R2", " ")
                UPstringBoot(i, "R3", " ")
                UPstringBoot(i, "Motoryacht", Neinfuellen)
                ' Segelyacht is the only column whose fallback is Jafuellen. A boat whose value
                ' cannot be copied is therefore marked as a sailing yacht.
                UPstringBoot(i, "Segelyacht", Jafuellen)
                UPstringBoot(i, "VerbrauchLiterproSm", 0)
                UPstringBoot(i, "Reinigung", 0)
                UPstringBoot(i, "Bettzeug", 0)
                UPstringBoot(i, "Aussenborder", 0)
                UPstringBoot(i, "Gas", 0)
                UPstringBoot(i, "Spinaker", 0)
                UPstringBoot(i, "Permit", 0)
                UPstringBoot(i, "Marinakosten", 0)
                UPstringBoot(i, "SonstigeKosten", 0)
                UPstringBoot(i, "Inverter", 0)
                UPstringBoot(i, "WiFi", 0)

                ' Saves the single added boat row before the table is reloaded below.
                taBootN.Update(dsToernverwaltungN.Boot)


                ' Reports progress in Label20, with the total first and the finished count second.
                Label20.Text = "Boot: " & bsBoot.Count.ToString & "/" & (i + 1).ToString & " Sätze"

                Label20.Refresh()

                nAdapter.SelectCommand.CommandText = "Select * from Boot  "

                dsToernverwaltungN.Boot.Clear()

                nAdapter.Fill(dsToernverwaltungN.Boot)
                ' Starts the pending row that the next pass commits and fills.
                bsBootN.AddNew()
            Next

        End If

    End Sub

    ''' <summary>
    ''' Copies every BootKalkulation row with the Agentur pattern. Date columns fall back to
    ''' datumfuellen and the Boolean columns to False.
    ''' </summary>
    Private Sub BootKalkulation()

        Dim rowView As DataRowView = CType(bsBootKalkulation.Current, DataRowView)

        LAdapter.SelectCommand = New OleDbCommand
        LAdapter.SelectCommand.Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data " & _
                                "Source=toernverwaltung.mdb")
        LAdapter.SelectCommand.CommandText = "Select * from BootKalkulation  "

        bsBootKalkulation.CancelEdit()
        dsToernverwaltung.BootKalkulation.Clear()

        ' Loads the source rows. Their count decides how many rows are appended to the target.
        LAdapter.Fill(dsToernverwaltung.BootKalkulation)
        bsBootKalkulation.Position = 0

        Dim rowViewN As DataRowView = CType(bsBootKalkulationN.Current, DataRowView)

        nAdapter.SelectCommand = New OleDbCommand
        nAdapter.SelectCommand.Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data " & _
                                "Source=toernverwaltungneu.mdb")
        nAdapter.SelectCommand.CommandText = "Select * from BootKalkulation  "

        bsBootKalkulationN.CancelEdit()
        dsToernverwaltungN.BootKalkulation.Clear()


        nAdapter.Fill(dsToernverwaltungN.BootKalkulation)
        bsBootKalkulationN.Position = 0
        ' Starts the pending row that the first pass commits.
        bsBootKalkulationN.AddNew()

        If bsBootKalkulation.Count > 0 Then

            For i As Integer = 0 To bsBootKalkulation.Count - 1
                bsBootKalkulationN.AddNew()

                UPstringBootkalkulation(i, "Toern", " ")
                UPstringBootkalkulation(i, "IDToern", " ")
                UPstringBootkalkulation(i, "Boot", " ")
                UPstringBootkalkulation(i, "VZName", " ")
                ' Kosten, Bezahlt and Anteil fall back to 0 whenever their text form cannot be
                ' stored in the target column.
                UPstringBootkalkulation(i, "Kosten", 0)
                UPstringBootkalkulation(i, "Bezahlt", 0)
                UPstringBootkalkulation(i, "Fixpreis", Neinfuellen)
                UPstringBootkalkulation(i, "Clubmitglied", Neinfuellen)
                UPstringBootkalkulation(i, "Anteil", 0)
                ' Both date columns fall back to the fixed datumfuellen value when the source date
                ' is null or cannot be stored.
                UPstringBootkalkulation(i, "Datumanzahlung", datumfuellen)
                UPstringBootkalkulation(i, "DatumRest", datumfuellen)
                UPstringBootkalkulation(i, "R1", " ")
                UPstringBootkalkulation(i, "R2", " ")
                UPstringBootkalkulation(i, "R3", " ")

                ' Writes the new row to the file before the reload at the end of the pass.
                taBootKalkulationN.Update(dsToernverwaltungN.BootKalkulation)


                ' Progress appears in Label19, as in the other routines.
                Label19.Text = "BootKalkulation: " & bsBootKalkulation.Count.ToString & "/" & (i + 1).ToString & " Sätze"


                Label19.Refresh()

                nAdapter.SelectCommand.CommandText = "Select * from BootKalkulation  "

                dsToernverwaltungN.BootKalkulation.Clear()

                nAdapter.Fill(dsToernverwaltungN.BootKalkulation)
                ' Begins the next pending row after the reload.
                bsBootKalkulationN.AddNew()
            Next

        End If

    End Sub

    ''' <summary>
    ''' Copies every Bordkassa row. Unlike most routines, the target table is not reloaded between
    ''' rows. It grows in memory, and each Update sends only the rows still marked as added.
    ''' Progress and the "ist neu" message both go to Label4.
    ''' </summary>
    Private Sub Bordkassa()


        Dim rowView As DataRowView = CType(bsBordkassaN.Current, DataRowView)

        LAdapter.SelectCommand = New OleDbCommand
        ' The whole copy is inside the Try because the old database may not contain Bordkassa. An
        ' exception while no source rows are loaded ends at the 0-rows message; one raised after
        ' source rows were loaded is passed on.
        Try


            LAdapter.SelectCommand.Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data " & _
                                "Source=toernverwaltung.mdb")
            LAdapter.SelectCommand.CommandText = "Select * from Bordkassa  "

            bsBordkassa.CancelEdit()
            dsToernverwaltung.Bordkassa.Clear()

            ' If the old file lacks the table, this Fill throws while no source rows are loaded.
            ' That leads to the 0-rows message below.
            LAdapter.Fill(dsToernverwaltung.Bordkassa)
            bsBordkassa.Position = 0

            Dim rowViewN As DataRowView = CType(bsBordkassaN.Current, DataRowView)

            nAdapter.SelectCommand = New OleDbCommand
            nAdapter.SelectCommand.Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data " & _
                                    "Source=toernverwaltungneu.mdb")
            nAdapter.SelectCommand.CommandText = "Select * from Bordkassa  "

            bsBordkassaN.CancelEdit()
            dsToernverwaltungN.Bordkassa.Clear()


            ' Loads the existing target rows once. The loop below never re-reads them.
            nAdapter.Fill(dsToernverwaltungN.Bordkassa)
            bsBordkassaN.Position = 0
            ' Starts the pending row that the first pass commits as the row the helpers fill.
            bsBordkassaN.AddNew()

            If bsBordkassa.Count > 0 Then

                For i As Integer = 0 To bsBordkassa.Count - 1
                    ' Commits the previous pending row and opens another. No reload happens in
                    ' between, so the committed rows pile up in the table and keep their indexes.
                    bsBordkassaN.AddNew()

                    UPstringBordkassa(i, "Toern", " ")
                    UPstringBordkassa(i, "VZName", " ")
                    ' Betrag falls back to 0 and Datum to datumfuellen when the value cannot be
                    ' stored.
                    UPstringBordkassa(i, "Betrag", 0)
                    UPstringBordkassa(i, "Datum", datumfuellen)
                    UPstringBordkassa(i, "Verwendung", " ")
                    UPstringBordkassa(i, "Kategorie", " ")
                    UPstringBordkassa(i, "Bemerkung", " ")

                    ' Already saved rows are no longer marked as added, so each call sends only
                    ' the newly committed row.
                    taBordkassaN.Update(dsToernverwaltungN.Bordkassa)


                    Label4.Text = "Bordkassa: " & bsBordkassa.Count.ToString & "/" & (i + 1).ToString & " Sätze"

                    Label4.Refresh()

                Next

            End If

        Catch ex As Exception
            ' Throw with no operand passes on the original exception together with its stack
            ' trace.
            If dsToernverwaltung.Bordkassa.Rows.Count > 0 Then Throw
            Label4.Text = "Bordkassa: ist neu 0 Sätze"
            Label4.Refresh()
        End Try

    End Sub

    ''' <summary>
    ''' Copies every Charter row using the Agentur pattern. All listed columns are text, so each one
    ''' falls back to a single space.
    ''' </summary>
    Private Sub Charter()

        Dim rowView As DataRowView = CType(bsCharter.Current, DataRowView)

        LAdapter.SelectCommand = New OleDbCommand
        LAdapter.SelectCommand.Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data " & _
                                "Source=toernverwaltung.mdb")
        LAdapter.SelectCommand.CommandText = "Select * from Charter  "

        bsCharter.CancelEdit()
        dsToernverwaltung.Charter.Clear()

        ' Loads the source charter rows. Their count sets the loop range.
        LAdapter.Fill(dsToernverwaltung.Charter)
        bsCharter.Position = 0

        Dim rowViewN As DataRowView = CType(bsCharterN.Current, DataRowView)

        nAdapter.SelectCommand = New OleDbCommand
        nAdapter.SelectCommand.Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data " & _
                                "Source=toernverwaltungneu.mdb")
        nAdapter.SelectCommand.CommandText = "Select * from Charter  "

        bsCharterN.CancelEdit()
        dsToernverwaltungN.Charter.Clear()


        nAdapter.Fill(dsToernverwaltungN.Charter)
        bsCharterN.Position = 0
        ' Leaves a pending row for the first pass to commit and fill.
        bsCharterN.AddNew()

        If bsCharter.Count > 0 Then

            For i As Integer = 0 To bsCharter.Count - 1
                bsCharterN.AddNew()

                ' Every column here is copied as text. A null source value becomes "", which a
                ' text column accepts, so the space fallback is used only when a column is missing
                ' or the store throws.
                UPstringCharter(i, "Charterfirma", " ")
                UPstringCharter(i, "Strasse", " ")
                UPstringCharter(i, "Plz", " ")
                UPstringCharter(i, "Land", " ")
                UPstringCharter(i, "Ort", " ")
                UPstringCharter(i, "Telefon", " ")
                UPstringCharter(i, "Handy", " ")
                UPstringCharter(i, "email", " ")
                UPstringCharter(i, "WEBAuftritt", " ")
                UPstringCharter(i, "Ansprechsperson", " ")
                UPstringCharter(i, "Marina", " ")
                UPstringCharter(i, "Marinaort", " ")
                UPstringCharter(i, "Bemerkung", " ")
                UPstringCharter(i, "Fax", " ")
                UPstringCharter(i, "Agentur", " ")
                UPstringCharter(i, "R1", " ")
                UPstringCharter(i, "R2", " ")
                UPstringCharter(i, "R3", " ")

                ' Saves the added charter row before the table is re-read.
                taCharterN.Update(dsToernverwaltungN.Charter)


                ' Progress goes to Label18.
                Label18.Text = "Charter: " & bsCharter.Count.ToString & "/" & (i + 1).ToString & " Sätze"

                Label18.Refresh()

                nAdapter.SelectCommand.CommandText = "Select * from Charter  "

                dsToernverwaltungN.Charter.Clear()

                nAdapter.Fill(dsToernverwaltungN.Charter)
                ' Opens the next pending row after the reload.
                bsCharterN.AddNew()
            Next

        End If

    End Sub

    ''' <summary>
    ''' Copies every CrewAdressen row with the Agentur pattern. The columns cover text, numbers,
    ''' Booleans and dates, each with its own fallback.
    ''' </summary>
    Private Sub CrewAdressen()

        Dim rowView As DataRowView = CType(bsCrewAdressen.Current, DataRowView)

        LAdapter.SelectCommand = New OleDbCommand
        LAdapter.SelectCommand.Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data " & _
                                "Source=toernverwaltung.mdb")
        LAdapter.SelectCommand.CommandText = "Select * from CrewAdressen  "

        bsCrewAdressen.CancelEdit()
        dsToernverwaltung.CrewAdressen.Clear()

        ' Loads all source crew rows.
        LAdapter.Fill(dsToernverwaltung.CrewAdressen)
        bsCrewAdressen.Position = 0

        Dim rowViewN As DataRowView = CType(bsCrewAdressenN.Current, DataRowView)

        nAdapter.SelectCommand = New OleDbCommand
        nAdapter.SelectCommand.Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data " & _
                                "Source=toernverwaltungneu.mdb")
        nAdapter.SelectCommand.CommandText = "Select * from CrewAdressen  "

        bsCrewAdressenN.CancelEdit()
        dsToernverwaltungN.CrewAdressen.Clear()


        nAdapter.Fill(dsToernverwaltungN.CrewAdressen)
        bsCrewAdressenN.Position = 0
        ' Starts the pending row that the first pass commits.
        bsCrewAdressenN.AddNew()

        If bsCrewAdressen.Count > 0 Then

            For i As Integer = 0 To bsCrewAdressen.Count - 1
                bsCrewAdressenN.AddNew()

                UPstringcrewAdressen(i, "Zuname", " ")
                UPstringcrewAdressen(i, "Vorname", " ")
                UPstringcrewAdressen(i, "Anrede", " ")
                UPstringcrewAdressen(i, "VZname", " ")
                UPstringcrewAdressen(i, "Handy", " ")
                UPstringcrewAdressen(i, "email", " ")
                UPstringcrewAdressen(i, "toernnr", " ")
                ' AlterersterToern and Reihenfolge fall back to 0 if the text cannot be stored.
                UPstringcrewAdressen(i, "AlterersterToern", 0)
                UPstringcrewAdressen(i, "Strasse", " ")
                UPstringcrewAdressen(i, "Plz", " ")
                UPstringcrewAdressen(i, "Ort", " ")
                UPstringcrewAdressen(i, "ReisepassNr", " ")
                ' Gebdatum and Sterbedatum fall back to datumfuellen. A null date in the source is
                ' therefore stored as that fixed date and not as null.
                UPstringcrewAdressen(i, "Gebdatum", datumfuellen)
                UPstringcrewAdressen(i, "GebOrt", " ")
                UPstringcrewAdressen(i, "Funk", " ")
                UPstringcrewAdressen(i, "Segelschein", " ")
                UPstringcrewAdressen(i, "Bemerkung", " ")
                UPstringcrewAdressen(i, "nationalitaet", " ")
                UPstringcrewAdressen(i, "Reihenfolge", 0)
                UPstringcrewAdressen(i, "SegelscheinDatum", " ")
                UPstringcrewAdressen(i, "SegelscheinVerband", " ")
                UPstringcrewAdressen(i, "Status", " ")
                ' Clubmitglied and the licence flags fall back to False when the source value
                ' cannot be read or parsed.
                UPstringcrewAdressen(i, "Clubmitglied", Neinfuellen)
                UPstringcrewAdressen(i, "FB1", Neinfuellen)
                UPstringcrewAdressen(i, "FB2", Neinfuellen)
                UPstringcrewAdressen(i, "FB3", Neinfuellen)
                UPstringcrewAdressen(i, "FB4", Neinfuellen)
                ' Column names are looked up by string, so a name with a hyphen such as A-Schein
                ' works without special quoting.
                UPstringcrewAdressen(i, "A-Schein", Neinfuellen)
                UPstringcrewAdressen(i, "Motorboot", Neinfuellen)
                UPstringcrewAdressen(i, "R1", " ")
                UPstringcrewAdressen(i, "R2", " ")
                UPstringcrewAdressen(i, "R3", " ")
                UPstringcrewAdressen(i, "Sterbedatum", datumfuellen)

                ' Saves the added crew row to the file.
                taCrewAdressenN.Update(dsToernverwaltungN.CrewAdressen)


                ' Progress goes to Label17.
                Label17.Text = "CrewAdressen: " & bsCrewAdressen.Count.ToString & "/" & (i + 1).ToString & " Sätze"

                Label17.Refresh()

                nAdapter.SelectCommand.CommandText = "Select * from CrewAdressen  "

                dsToernverwaltungN.CrewAdressen.Clear()

                nAdapter.Fill(dsToernverwaltungN.CrewAdressen)
                ' Starts the next pending row after the reload.
                bsCrewAdressenN.AddNew()
            Next

        End If

    End Sub

    ''' <summary>
    ''' Copies every Listdaten row with the Agentur pattern. Its name column and 28 numbered fields
    ''' are all copied as text.
    ''' </summary>
    Private Sub Listdaten()

        Dim rowView As DataRowView = CType(bsListdaten.Current, DataRowView)

        LAdapter.SelectCommand = New OleDbCommand
        LAdapter.SelectCommand.Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data " & _
                                "Source=toernverwaltung.mdb")
        LAdapter.SelectCommand.CommandText = "Select * from Listdaten  "

        bsListdaten.CancelEdit()
        dsToernverwaltung.Listdaten.Clear()

        ' Loads the source list rows.
        LAdapter.Fill(dsToernverwaltung.Listdaten)
        bsListdaten.Position = 0

        Dim rowViewN As DataRowView = CType(bsListdatenN.Current, DataRowView)

        nAdapter.SelectCommand = New OleDbCommand
        nAdapter.SelectCommand.Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data " & _
                                "Source=toernverwaltungneu.mdb")
        nAdapter.SelectCommand.CommandText = "Select * from Listdaten  "

        bsListdatenN.CancelEdit()
        dsToernverwaltungN.Listdaten.Clear()


        nAdapter.Fill(dsToernverwaltungN.Listdaten)
        bsListdatenN.Position = 0
        ' Starts the pending row that the first pass commits.
        bsListdatenN.AddNew()

        If bsListdaten.Count > 0 Then

            For i As Integer = 0 To bsListdaten.Count - 1
                bsListdatenN.AddNew()

                ' Each field falls back to a single space. That happens only when a read or a
                ' store throws, because null values arrive as "".
                UPstringListdaten(i, "Bezeichnung", " ")
                UPstringListdaten(i, "Feld1", " ")
                UPstringListdaten(i, "Feld2", " ")
                UPstringListdaten(i, "Feld3", " ")
                UPstringListdaten(i, "Feld4", " ")
                UPstringListdaten(i, "Feld5", " ")
                UPstringListdaten(i, "Feld6", " ")
                UPstringListdaten(i, "Feld7", " ")
                UPstringListdaten(i, "Feld8", " ")
                UPstringListdaten(i, "Feld9", " ")
                UPstringListdaten(i, "Feld10", " ")
                UPstringListdaten(i, "Feld11", " ")
                UPstringListdaten(i, "Feld12", " ")
                UPstringListdaten(i, "Feld13", " ")
                UPstringListdaten(i, "Feld14", " ")
                UPstringListdaten(i, "Feld15", " ")
                UPstringListdaten(i, "Feld16", " ")
                UPstringListdaten(i, "Feld17", " ")
                UPstringListdaten(i, "Feld18", " ")
                UPstringListdaten(i, "Feld19", " ")
                UPstringListdaten(i, "Feld20", " ")
                UPstringListdaten(i, "Feld21", " ")
                UPstringListdaten(i, "Feld22", " ")
                UPstringListdaten(i, "Feld23", " ")
                UPstringListdaten(i, "Feld24", " ")
                UPstringListdaten(i, "Feld25", " ")
                UPstringListdaten(i, "Feld26", " ")
                UPstringListdaten(i, "Feld27", " ")
                UPstringListdaten(i, "Feld28", " ")


                ' Writes the added row before the reload.
                taListdatenN.Update(dsToernverwaltungN.Listdaten)


                ' Progress goes to Label16.
                Label16.Text = "Listdaten: " & bsListdaten.Count.ToString & "/" & (i + 1).ToString & " Sätze"

                Label16.Refresh()

                nAdapter.SelectCommand.CommandText = "Select * from Listdaten  "

                dsToernverwaltungN.Listdaten.Clear()

                nAdapter.Fill(dsToernverwaltungN.Listdaten)
                ' Opens the next pending row.
                bsListdatenN.AddNew()
            Next

        End If

    End Sub

    ''' <summary>
    ''' Copies every Postleitzahlen row with the Agentur pattern. Here Plz falls back to the number
    ''' 0, while the Agentur, Charter and CrewAdressen routines give their Plz a space.
    ''' </summary>
    Private Sub Postleitzahlen()

        Dim rowView As DataRowView = CType(bsPostleitzahlen.Current, DataRowView)

        LAdapter.SelectCommand = New OleDbCommand
        LAdapter.SelectCommand.Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data " & _
                                "Source=toernverwaltung.mdb")
        LAdapter.SelectCommand.CommandText = "Select * from Postleitzahlen  "

        bsPostleitzahlen.CancelEdit()
        dsToernverwaltung.Postleitzahlen.Clear()

        ' Loads the source postcode rows.
        LAdapter.Fill(dsToernverwaltung.Postleitzahlen)
        bsPostleitzahlen.Position = 0

        Dim rowViewN As DataRowView = CType(bsPostleitzahlenN.Current, DataRowView)

        nAdapter.SelectCommand = New OleDbCommand
        nAdapter.SelectCommand.Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data " & _
                                "Source=toernverwaltungneu.mdb")
        nAdapter.SelectCommand.CommandText = "Select * from Postleitzahlen  "

        bsPostleitzahlenN.CancelEdit()
        dsToernverwaltungN.Postleitzahlen.Clear()


        nAdapter.Fill(dsToernverwaltungN.Postleitzahlen)
        bsPostleitzahlenN.Position = 0
        ' Starts the pending row that the first pass commits.
        bsPostleitzahlenN.AddNew()

        If bsPostleitzahlen.Count > 0 Then

            For i As Integer = 0 To bsPostleitzahlen.Count - 1
                bsPostleitzahlenN.AddNew()

                ' If the target Plz column is numeric, a postcode whose text does not parse as a
                ' number is stored as 0.
                UPstringPostleitzahlen(i, "Plz", 0)
                UPstringPostleitzahlen(i, "Ort", " ")
                UPstringPostleitzahlen(i, "Vorwahl", " ")


                ' Saves the added row.
                taPostleitzahlenN.Update(dsToernverwaltungN.Postleitzahlen)


                ' Progress goes to Label15, with the total first and the finished count second.
                Label15.Text = "Postleitzahlen: " & bsPostleitzahlen.Count.ToString & "/" & (i + 1).ToString & " Sätze"
                Label15.Refresh()

                nAdapter.SelectCommand.CommandText = "Select * from Postleitzahlen  "

                dsToernverwaltungN.Postleitzahlen.Clear()

                nAdapter.Fill(dsToernverwaltungN.Postleitzahlen)
                ' Opens the next pending row after the reload.
                bsPostleitzahlenN.AddNew()
            Next

        End If

    End Sub

    ''' <summary>
    ''' Copies every Steuerdaten row with the Agentur pattern. It has the same shape as Listdaten: a
    ''' name column and 28 numbered text fields.
    ''' </summary>
    Private Sub Steuerdaten()

        Dim rowView As DataRowView = CType(bsSteuerdaten.Current, DataRowView)

        LAdapter.SelectCommand = New OleDbCommand
        LAdapter.SelectCommand.Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data " & _
                                "Source=toernverwaltung.mdb")
        LAdapter.SelectCommand.CommandText = "Select * from Steuerdaten  "

        bsSteuerdaten.CancelEdit()
        dsToernverwaltung.Steuerdaten.Clear()

        ' Loads the source rows.
        LAdapter.Fill(dsToernverwaltung.Steuerdaten)
        bsSteuerdaten.Position = 0

        Dim rowViewN As DataRowView = CType(bsSteuerdatenN.Current, DataRowView)

        nAdapter.SelectCommand = New OleDbCommand
        nAdapter.SelectCommand.Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data " & _
                                "Source=toernverwaltungneu.mdb")
        nAdapter.SelectCommand.CommandText = "Select * from Steuerdaten  "

        bsSteuerdatenN.CancelEdit()
        dsToernverwaltungN.Steuerdaten.Clear()


        nAdapter.Fill(dsToernverwaltungN.Steuerdaten)
        bsSteuerdatenN.Position = 0
        ' Starts the pending row that the first pass commits.
        bsSteuerdatenN.AddNew()

        If bsSteuerdaten.Count > 0 Then

            For i As Integer = 0 To bsSteuerdaten.Count - 1
                bsSteuerdatenN.AddNew()

                ' All of these columns fall back to a single space if a read or store fails.
                UPstringSteuerdaten(i, "Bezeichnung", " ")
                UPstringSteuerdaten(i, "Feld1", " ")
                UPstringSteuerdaten(i, "Feld2", " ")
                UPstringSteuerdaten(i, "Feld3", " ")
                UPstringSteuerdaten(i, "Feld4", " ")
                UPstringSteuerdaten(i, "Feld5", " ")
                UPstringSteuerdaten(i, "Feld6", " ")
                UPstringSteuerdaten(i, "Feld7", " ")
                UPstringSteuerdaten(i, "Feld8", " ")
                UPstringSteuerdaten(i, "Feld9", " ")
                UPstringSteuerdaten(i, "Feld10", " ")
                UPstringSteuerdaten(i, "Feld11", " ")
                UPstringSteuerdaten(i, "Feld12", " ")
                UPstringSteuerdaten(i, "Feld13", " ")
                UPstringSteuerdaten(i, "Feld14", " ")
                UPstringSteuerdaten(i, "Feld15", " ")
                UPstringSteuerdaten(i, "Feld16", " ")
                UPstringSteuerdaten(i, "Feld17", " ")
                UPstringSteuerdaten(i, "Feld18", " ")
                UPstringSteuerdaten(i, "Feld19", " ")
                UPstringSteuerdaten(i, "Feld20", " ")
                UPstringSteuerdaten(i, "Feld21", " ")
                UPstringSteuerdaten(i, "Feld22", " ")
                UPstringSteuerdaten(i, "Feld23", " ")
                UPstringSteuerdaten(i, "Feld24", " ")
                UPstringSteuerdaten(i, "Feld25", " ")
                UPstringSteuerdaten(i, "Feld26", " ")
                UPstringSteuerdaten(i, "Feld27", " ")
                UPstringSteuerdaten(i, "Feld28", " ")

                ' Writes the added row.
                taSteuerdatenN.Update(dsToernverwaltungN.Steuerdaten)


                ' Progress goes to Label14.
                Label14.Text = "Steuerdaten: " & bsSteuerdaten.Count.ToString & "/" & (i + 1).ToString & " Sätze"

                Label14.Refresh()

                nAdapter.SelectCommand.CommandText = "Select * from Steuerdaten  "

                dsToernverwaltungN.Steuerdaten.Clear()

                nAdapter.Fill(dsToernverwaltungN.Steuerdaten)
                ' Opens the next pending row after the reload.
                bsSteuerdatenN.AddNew()
            Next

        End If

    End Sub

    ''' <summary>
    ''' Copies every TC row with the Agentur pattern. Text, Boolean and date columns each get their
    ''' own fallback.
    ''' </summary>
    Private Sub TC()

        Dim rowView As DataRowView = CType(bsTC.Current, DataRowView)

        LAdapter.SelectCommand = New OleDbCommand
        LAdapter.SelectCommand.Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data " & _
                                "Source=toernverwaltung.mdb")
        LAdapter.SelectCommand.CommandText = "Select * from TC  "

        bsTC.CancelEdit()
        dsToernverwaltung.TC.Clear()

        ' Loads the source TC rows.
        LAdapter.Fill(dsToernverwaltung.TC)
        bsTC.Position = 0

        Dim rowViewN As DataRowView = CType(bsTCN.Current, DataRowView)

        nAdapter.SelectCommand = New OleDbCommand
        nAdapter.SelectCommand.Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data " & _
                                "Source=toernverwaltungneu.mdb")
        nAdapter.SelectCommand.CommandText = "Select * from TC  "

        bsTCN.CancelEdit()
        dsToernverwaltungN.TC.Clear()


        nAdapter.Fill(dsToernverwaltungN.TC)
        bsTCN.Position = 0
        ' Starts the pending row that the first pass commits.
        bsTCN.AddNew()

        If bsTC.Count > 0 Then

            For i As Integer = 0 To bsTC.Count - 1
                bsTCN.AddNew()

                ' A DataTable column lookup by name falls back to a case-insensitive match, so
                ' "toern" still finds a column whose name differs only in case.
                UPstringTC(i, "toern", " ")
                UPstringTC(i, "IDToern", " ")
                UPstringTC(i, "VZName", " ")
                ' The role flags fall back to False when their value cannot be read or parsed.
                UPstringTC(i, "smNachweis", Neinfuellen)
                UPstringTC(i, "Wachfuehrer", Neinfuellen)
                UPstringTC(i, "Navigator", Neinfuellen)
                UPstringTC(i, "Rudergaenger", Neinfuellen)
                UPstringTC(i, "NachtaHafen1", " ")
                ' The NachtaDatum columns fall back to datumfuellen, while the matching hour and
                ' harbour columns fall back to a space.
                UPstringTC(i, "NachtaDatum1", datumfuellen)
                UPstringTC(i, "NachtaZeit1", " ")
                UPstringTC(i, "NachtaHafen2", " ")
                UPstringTC(i, "NachtaDatum2", datumfuellen)
                UPstringTC(i, "NachtaZeit2", " ")
                UPstringTC(i, "NachtaHafen3", " ")
                UPstringTC(i, "NachtaDatum3", datumfuellen)
                UPstringTC(i, "R1", " ")
                UPstringTC(i, "R2", " ")
                UPstringTC(i, "R3", " ")
                UPstringTC(i, "NachtaZeit3", " ")


                ' Saves the added TC row.
                taTCN.Update(dsToernverwaltungN.TC)


                ' Progress goes to Label13.
                Label13.Text = "TC: " & bsTC.Count.ToString & "/" & (i + 1).ToString & " Sätze"

                Label13.Refresh()

                nAdapter.SelectCommand.CommandText = "Select * from TC  "

                dsToernverwaltungN.TC.Clear()

                nAdapter.Fill(dsToernverwaltungN.TC)
                ' Opens the next pending row after the reload.
                bsTCN.AddNew()
            Next

        End If

    End Sub

    ''' <summary>
    ''' Copies every ToernKalkulation row with the Agentur pattern. It has the longest mix of cost
    ''' columns falling back to 0, flag columns falling back to False and date columns falling back
    ''' to datumfuellen.
    ''' </summary>
    Private Sub Toernkalkulation()
        Dim rowView As DataRowView = CType(bsToernKalkulation.Current, DataRowView)

        LAdapter.SelectCommand = New OleDbCommand
        LAdapter.SelectCommand.Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data " & _
                                "Source=toernverwaltung.mdb")
        ' Jet compares table names without regard to case, so this matches the table the typed
        ' dataset calls ToernKalkulation.
        LAdapter.SelectCommand.CommandText = "Select * from Toernkalkulation  "

        bsToernKalkulation.CancelEdit()
        dsToernverwaltung.ToernKalkulation.Clear()

        ' Loads the source calculation rows.
        LAdapter.Fill(dsToernverwaltung.ToernKalkulation)
        bsToernKalkulation.Position = 0

        Dim rowViewN As DataRowView = CType(bsToernKalkulationN.Current, DataRowView)

        nAdapter.SelectCommand = New OleDbCommand
        nAdapter.SelectCommand.Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data " & _
                                "Source=toernverwaltungneu.mdb")
        nAdapter.SelectCommand.CommandText = "Select * from Toernkalkulation  "

        bsToernKalkulationN.CancelEdit()
        dsToernverwaltungN.ToernKalkulation.Clear()


        nAdapter.Fill(dsToernverwaltungN.ToernKalkulation)
        bsToernKalkulationN.Position = 0
        ' Starts the pending row that the first pass commits.
        bsToernKalkulationN.AddNew()

        If bsToernKalkulation.Count > 0 Then

            For i As Integer = 0 To bsToernKalkulation.Count - 1
                bsToernKalkulationN.AddNew()

                UPstringToernkalkulation(i, "Toern", " ")
                UPstringToernkalkulation(i, "HinflugNr", " ")
                UPstringToernkalkulation(i, "HinflugDatum", datumfuellen)
                UPstringToernkalkulation(i, "RueFlugNr", " ")
                UPstringToernkalkulation(i, "RueFlugDatum", datumfuellen)
                ' Each cost amount falls back to 0 when its text cannot be stored, for example
                ' when the source value is null.
                UPstringToernkalkulation(i, "Flugpreis", 0)
                UPstringToernkalkulation(i, "Autoanreisekosten", 0)
                UPstringToernkalkulation(i, "Marinaanfahrt", 0)
                UPstringToernkalkulation(i, "Marinarueckfahrt", 0)
                UPstringToernkalkulation(i, "Einkaufstaxi", 0)
                UPstringToernkalkulation(i, "Charterkosten", 0)
                UPstringToernkalkulation(i, "Haftpflichtversicherung", 0)
                UPstringToernkalkulation(i, "Unfallversicherung", 0)
                UPstringToernkalkulation(i, "Rechtsschutzversicherung", 0)
                UPstringToernkalkulation(i, "Beschlagnahmerisiko", 0)
                UPstringToernkalkulation(i, "Kautionsversicherung", 0)
                UPstringToernkalkulation(i, "Rücktrittsversicherung", 0)
                UPstringToernkalkulation(i, "Treibstoff", 0)
                UPstringToernkalkulation(i, "Bunkern", 0)
                UPstringToernkalkulation(i, "Landmahlzeiten", 0)
                UPstringToernkalkulation(i, "Marinakosten", 0)
                UPstringToernkalkulation(i, "Crewanzahl", 0)
                UPstringToernkalkulation(i, "Bemerkung", " ")
                UPstringToernkalkulation(i, "Leihwagen", 0)
                ' The Skipper flags and Stornoversicherung fall back to False.
                UPstringToernkalkulation(i, "SkipperVersicherung", Neinfuellen)
                UPstringToernkalkulation(i, "SkipperCharterkosten", Neinfuellen)
                UPstringToernkalkulation(i, "SkipperBordkassa", Neinfuellen)
                UPstringToernkalkulation(i, "Flughafen", " ")
                UPstringToernkalkulation(i, "Sonstigekosten", 0)
                UPstringToernkalkulation(i, "Boot", " ")
                UPstringToernkalkulation(i, "Crewanteil", 0)
                UPstringToernkalkulation(i, "BruttoChartVerAnteil", 0)
                UPstringToernkalkulation(i, "NettoChartVerAnteil", 0)
                UPstringToernkalkulation(i, "Rabatt1", " ")
                UPstringToernkalkulation(i, "Rabatt2", " ")
                UPstringToernkalkulation(i, "Aussenborder", 0)
                UPstringToernkalkulation(i, "Permit", 0)
                UPstringToernkalkulation(i, "Endreinigung", 0)
                UPstringToernkalkulation(i, "Skipperverdienst", 0)
                ' Toernanfang and Toernende fall back to datumfuellen, as do the flight dates
                ' above.
                UPstringToernkalkulation(i, "Toernanfang", datumfuellen)
                UPstringToernkalkulation(i, "Toernende", datumfuellen)
                UPstringToernkalkulation(i, "Skipper", " ")
                UPstringToernkalkulation(i, "Route", " ")
                UPstringToernkalkulation(i, "Reserve1", " ")
                UPstringToernkalkulation(i, "Reserve2", " ")
                ' reserve3 to reserve5 get a numeric fallback, while Reserve1 and Reserve2 get a
                ' space.
                UPstringToernkalkulation(i, "reserve3", 0)
                UPstringToernkalkulation(i, "reserve4", 0)
                UPstringToernkalkulation(i, "reserve5", 0)
                UPstringToernkalkulation(i, "Folgeschadenversicherung", 0)
                UPstringToernkalkulation(i, "Stornoversicherung", Neinfuellen)
                UPstringToernkalkulation(i, "stornoperz", " ")
                UPstringToernkalkulation(i, "IDToern", " ")

                ' Writes the added row to the file.
                taToernKalkulationN.Update(dsToernverwaltungN.ToernKalkulation)


                ' Progress goes to Label12.
                Label12.Text = "Toernkalkulation: " & bsToernKalkulation.Count.ToString & "/" & (i + 1).ToString & " Sätze"

                Label12.Refresh()

                nAdapter.SelectCommand.CommandText = "Select * from Toernkalkulation  "

                dsToernverwaltungN.ToernKalkulation.Clear()

                nAdapter.Fill(dsToernverwaltungN.ToernKalkulation)
                ' Opens the next pending row after the reload.
                bsToernKalkulationN.AddNew()
            Next

        End If

    End Sub

    ''' <summary>
    ''' Copies every Toernname row with the Agentur pattern. Its many route, night-passage and
    ''' distance fields are copied as text, and all of its date columns fall back to datumfuellen.
    ''' </summary>
    Private Sub Toernname()

        Dim rowView As DataRowView = CType(bsToernname.Current, DataRowView)

        LAdapter.SelectCommand = New OleDbCommand
        LAdapter.SelectCommand.Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data " & _
                                "Source=toernverwaltung.mdb")
        LAdapter.SelectCommand.CommandText = "Select * from Toernname  "

        bsToernname.CancelEdit()
        dsToernverwaltung.Toernname.Clear()

        ' Loads the source trip rows.
        LAdapter.Fill(dsToernverwaltung.Toernname)
        bsToernname.Position = 0

        Dim rowViewN As DataRowView = CType(bsToernnameN.Current, DataRowView)

        nAdapter.SelectCommand = New OleDbCommand
        nAdapter.SelectCommand.Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data " & _
                                "Source=toernverwaltungneu.mdb")
        nAdapter.SelectCommand.CommandText = "Select * from Toernname  "

        bsToernnameN.CancelEdit()
        dsToernverwaltungN.Toernname.Clear()


        nAdapter.Fill(dsToernverwaltungN.Toernname)
        bsToernnameN.Position = 0
        ' Starts the pending row that the first pass commits.
        bsToernnameN.AddNew()

        If bsToernname.Count > 0 Then

            For i As Integer = 0 To bsToernname.Count - 1
                bsToernnameN.AddNew()

                ' DatumVon and DatumBis fall back to datumfuellen if the source date is null or
                ' cannot be stored.
                UPstringToernname(i, "DatumVon", datumfuellen)
                UPstringToernname(i, "DatumBis", datumfuellen)
                UPstringToernname(i, "Ausgangsmarina", " ")
                UPstringToernname(i, "EndeMarina", " ")
                UPstringToernname(i, "Toernbezeichnung", " ")
                UPstringToernname(i, "smSegel", " ")
                UPstringToernname(i, "smMotor", " ")
                UPstringToernname(i, "smGesamt", " ")
                UPstringToernname(i, "Nachtfahrten", " ")
                UPstringToernname(i, "Nachtansteuerungen", " ")
                UPstringToernname(i, "Bordtage", " ")
                UPstringToernname(i, "ausserhalbFB2", " ")
                UPstringToernname(i, "ausserhalbFB3", " ")
                UPstringToernname(i, "Tornbericht", " ")
                UPstringToernname(i, "Bootsname", " ")
                UPstringToernname(i, "Skipper", " ")
                ' letzterSegeltag is the only Boolean column here, and its fallback is False.
                UPstringToernname(i, "letzterSegeltag", Neinfuellen)
                UPstringToernname(i, "Bemerkung", " ")
                UPstringToernname(i, "Bordkassa", " ")
                UPstringToernname(i, "Route", " ")
                UPstringToernname(i, "Logbuch", " ")
                UPstringToernname(i, "R1", " ")
                UPstringToernname(i, "R2", " ")
                UPstringToernname(i, "R3", " ")
                UPstringToernname(i, "IDToern", " ")
                UPstringToernname(i, "Nachtfahrtvon1", " ")
                UPstringToernname(i, "Nachtfahrtbis1", " ")
                UPstringToernname(i, "Sm1", " ")
                UPstringToernname(i, "NachtfDatumvon1", datumfuellen)
                UPstringToernname(i, "NachtZeitvon1", " ")
                UPstringToernname(i, "NachtfDatumbis1", datumfuellen)
                UPstringToernname(i, "NachtZeitbis1", " ")
                UPstringToernname(i, "Nachtfahrtvon2", " ")
                UPstringToernname(i, "Nachtfahrtbis2", " ")
                UPstringToernname(i, "Sm2", " ")
                UPstringToernname(i, "NachtDatumvon2", datumfuellen)
                UPstringToernname(i, "NachtZeitvon2", " ")
                UPstringToernname(i, "NachtDatumbis2", datumfuellen)
                UPstringToernname(i, "NachtZeitbis2", " ")
                UPstringToernname(i, "Std50Start", " ")
                UPstringToernname(i, "Std50Ziel", " ")
                UPstringToernname(i, "Std50SmGes", " ")
                UPstringToernname(i, "Std50smFB2", " ")
                UPstringToernname(i, "Std50DatumStart", datumfuellen)
                UPstringToernname(i, "Std50ZeitStart", " ")
                UPstringToernname(i, "Std50DatumZiel", datumfuellen)
                UPstringToernname(i, "Std50ZeitZiel", " ")
                UPstringToernname(i, "GezHafen1", " ")
                UPstringToernname(i, "GezDatum1", datumfuellen)
                UPstringToernname(i, "GezZeit1", " ")
                UPstringToernname(i, "GezHafen2", " ")
                UPstringToernname(i, "GezDatum2", datumfuellen)
                UPstringToernname(i, "GezZeit2", " ")
                UPstringToernname(i, "FB4Start", " ")
                UPstringToernname(i, "FB4Ziel", " ")
                UPstringToernname(i, "FB4SmGes", " ")
                UPstringToernname(i, "FB4SmFb3", " ")
                UPstringToernname(i, "FB4DatumStart", datumfuellen)
                UPstringToernname(i, "FB4ZeitStart", " ")
                UPstringToernname(i, "FB4DatumZiel", datumfuellen)
                UPstringToernname(i, "FB4ZeitZiel", " ")
                UPstringToernname(i, "Revier", " ")
                ' VerbrauchproToern is the only column with a numeric fallback of 0.
                UPstringToernname(i, "VerbrauchproToern", 0)

                ' Saves the added trip row.
                taToernnameN.Update(dsToernverwaltungN.Toernname)


                ' Progress goes to Label2.
                Label2.Text = "Toernname: " & bsToernname.Count.ToString & "/" & (i + 1).ToString & " Sätze"

                Label2.Refresh()

                nAdapter.SelectCommand.CommandText = "Select * from Toernname  "

                dsToernverwaltungN.Toernname.Clear()

                nAdapter.Fill(dsToernverwaltungN.Toernname)
                ' Opens the next pending row after the reload.
                bsToernnameN.AddNew()
            Next

        End If

    End Sub

    ''' <summary>
    ''' Copies every Wacheplan row the way Bordkassa does: the target is never reloaded inside the
    ''' loop, so the committed rows build up in memory. Progress and the "ist neu" message both go
    ''' to Label3.
    ''' </summary>
    Private Sub Wacheplan()

        Dim rowView As DataRowView = CType(bsWacheplan.Current, DataRowView)

        LAdapter.SelectCommand = New OleDbCommand

        ' Same reason as in Bordkassa: the old database may lack Wacheplan. An exception while no
        ' source rows are loaded shows the 0-rows message; otherwise it is passed on.
        Try
            LAdapter.SelectCommand.Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data " & _
                                "Source=toernverwaltung.mdb")
            LAdapter.SelectCommand.CommandText = "Select * from Wacheplan  "

            bsWacheplan.CancelEdit()
            dsToernverwaltung.Wacheplan.Clear()

            ' If the old file has no Wacheplan table, this Fill throws while no source rows are
            ' loaded.
            LAdapter.Fill(dsToernverwaltung.Wacheplan)
            bsWacheplan.Position = 0

            Dim rowViewN As DataRowView = CType(bsWacheplanN.Current, DataRowView)

            nAdapter.SelectCommand = New OleDbCommand
            nAdapter.SelectCommand.Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data " & _
                                    "Source=toernverwaltungneu.mdb")
            nAdapter.SelectCommand.CommandText = "Select * from Wacheplan  "

            bsWacheplanN.CancelEdit()
            dsToernverwaltungN.Wacheplan.Clear()


            ' Loads the existing target rows once, before the loop starts.
            nAdapter.Fill(dsToernverwaltungN.Wacheplan)
            bsWacheplanN.Position = 0
            ' Starts the pending row that the first pass commits.
            bsWacheplanN.AddNew()

            If bsWacheplan.Count > 0 Then

                For i As Integer = 0 To bsWacheplan.Count - 1
                    bsWacheplanN.AddNew()

                    UPstringWacheplan(i, "Toern", " ")
                    UPstringWacheplan(i, "Person1", " ")
                    UPstringWacheplan(i, "Person2", " ")
                    ' Datum1 and Datum2 fall back to datumfuellen, and Synchron falls back to
                    ' False.
                    UPstringWacheplan(i, "Datum1", datumfuellen)
                    UPstringWacheplan(i, "Datum2", datumfuellen)
                    UPstringWacheplan(i, "Synchron", Neinfuellen)
                    UPstringWacheplan(i, "Methode", " ")
                    UPstringWacheplan(i, "Vzname1", " ")
                    UPstringWacheplan(i, "Vzname2", " ")

                    ' Only rows still marked as added are sent, so each pass writes just the newly
                    ' committed row.
                    taWacheplanN.Update(dsToernverwaltungN.Wacheplan)

                    Label3.Text = "Wacheplan: " & bsWacheplan.Count.ToString & "/" & (i + 1).ToString & " Sätze"

                    Label3.Refresh()

                Next

            End If

        Catch ex As Exception
            ' Throw with no operand passes on the original exception together with its stack
            ' trace.
            If dsToernverwaltung.Wacheplan.Rows.Count > 0 Then Throw
            Label3.Text = "Wacheplan: ist neu 0 Sätze"
            Label3.Refresh()
        End Try

    End Sub

    ''' <summary>
    ''' Copies one cell from the old Agentur table into the new one at the same row index and column
    ''' name. The value goes through ToString and is then stored as text, and the target column
    ''' converts it back to its own type. If the read or the store throws, the fallback wert is
    ''' stored instead. If that store also throws, the exception leaves the copy routine.
    ''' </summary>
    Private Sub UPstringAgentur(ByVal ij As Object, ByVal feld1 As Object, ByVal wert As Object)
        Try
            ' The row index arrives as Object and is resolved at run time. A null cell gives ""
            ' here, and a missing column throws, which sends control to the fallback.
            aaa = dsToernverwaltung.Agentur.Rows(ij).Item(feld1).ToString
            ' For a non-text target column the string must parse. For example, "" fails on a
            ' number column and "True" succeeds on a Boolean column.
            dsToernverwaltungN.Agentur.Rows(ij).Item(feld1) = aaa
        Catch ex As Exception
            ' Writes the type-appropriate default chosen by the caller: a space, 0, False/True or
            ' datumfuellen.
            dsToernverwaltungN.Agentur.Rows(ij).Item(feld1) = wert
        End Try
    End Sub

    ''' <summary>
    ''' Same cell copy as UPstringAgentur, applied to the Charter tables. It falls back to wert when
    ''' the read or the store throws.
    ''' </summary>
    Private Sub UPstringCharter(ByVal ij As Object, ByVal feld1 As Object, ByVal wert As Object)
        Try
            aaa = dsToernverwaltung.Charter.Rows(ij).Item(feld1).ToString
            dsToernverwaltungN.Charter.Rows(ij).Item(feld1) = aaa
        Catch ex As Exception
            dsToernverwaltungN.Charter.Rows(ij).Item(feld1) = wert
        End Try
    End Sub

    ''' <summary>
    ''' Same cell copy for the Boot tables. Here the fallback decides between a space, 0 and a
    ''' Boolean, depending on the caller.
    ''' </summary>
    Private Sub UPstringBoot(ByVal ij As Object, ByVal feld1 As Object, ByVal wert As Object)
        Try
            aaa = dsToernverwaltung.Boot.Rows(ij).Item(feld1).ToString
            dsToernverwaltungN.Boot.Rows(ij).Item(feld1) = aaa
        Catch ex As Exception
            dsToernverwaltungN.Boot.Rows(ij).Item(feld1) = wert
        End Try
    End Sub

    ''' <summary>
    ''' Same cell copy for BootKalkulation, including the date fallback.
    ''' </summary>
    Private Sub UPstringBootkalkulation(ByVal ij As Object, ByVal feld1 As Object, ByVal wert As Object)
        Try
            aaa = dsToernverwaltung.BootKalkulation.Rows(ij).Item(feld1).ToString
            dsToernverwaltungN.BootKalkulation.Rows(ij).Item(feld1) = aaa
        Catch ex As Exception
            dsToernverwaltungN.BootKalkulation.Rows(ij).Item(feld1) = wert
        End Try
    End Sub

    ''' <summary>
    ''' Same cell copy for CrewAdressen, including text, number, Boolean and date fallbacks.
    ''' </summary>
    Private Sub UPstringcrewAdressen(ByVal ij As Object, ByVal feld1 As Object, ByVal wert As Object)
        Try
            aaa = dsToernverwaltung.CrewAdressen.Rows(ij).Item(feld1).ToString
            dsToernverwaltungN.CrewAdressen.Rows(ij).Item(feld1) = aaa
        Catch ex As Exception
            dsToernverwaltungN.CrewAdressen.Rows(ij).Item(feld1) = wert
        End Try
    End Sub

    ''' <summary>
    ''' Same cell copy for Listdaten, where every call passes a space as the fallback.
    ''' </summary>
    Private Sub UPstringListdaten(ByVal ij As Object, ByVal feld1 As Object, ByVal wert As Object)
        Try
            aaa = dsToernverwaltung.Listdaten.Rows(ij).Item(feld1).ToString
            dsToernverwaltungN.Listdaten.Rows(ij).Item(feld1) = aaa
        Catch ex As Exception
            dsToernverwaltungN.Listdaten.Rows(ij).Item(feld1) = wert
        End Try
    End Sub

    ''' <summary>
    ''' Same cell copy for Postleitzahlen, where Plz receives a numeric fallback.
    ''' </summary>
    Private Sub UPstringPostleitzahlen(ByVal ij As Object, ByVal feld1 As Object, ByVal wert As Object)
        Try
            aaa = dsToernverwaltung.Postleitzahlen.Rows(ij).Item(feld1).ToString
            dsToernverwaltungN.Postleitzahlen.Rows(ij).Item(feld1) = aaa
        Catch ex As Exception
            dsToernverwaltungN.Postleitzahlen.Rows(ij).Item(feld1) = wert
        End Try
    End Sub

    ''' <summary>
    ''' Same cell copy for Steuerdaten, where every call passes a space as the fallback.
    ''' </summary>
    Private Sub UPstringSteuerdaten(ByVal ij As Object, ByVal feld1 As Object, ByVal wert As Object)
        Try
            aaa = dsToernverwaltung.Steuerdaten.Rows(ij).Item(feld1).ToString
            dsToernverwaltungN.Steuerdaten.Rows(ij).Item(feld1) = aaa
        Catch ex As Exception
            dsToernverwaltungN.Steuerdaten.Rows(ij).Item(feld1) = wert
        End Try
    End Sub

    ''' <summary>
    ''' Same cell copy for TC. Its column lookup by name tolerates differences in case.
    ''' </summary>
    Private Sub UPstringTC(ByVal ij As Object, ByVal feld1 As Object, ByVal wert As Object)
        Try
            aaa = dsToernverwaltung.TC.Rows(ij).Item(feld1).ToString
            dsToernverwaltungN.TC.Rows(ij).Item(feld1) = aaa
        Catch ex As Exception
            dsToernverwaltungN.TC.Rows(ij).Item(feld1) = wert
        End Try
    End Sub

    ''' <summary>
    ''' Same cell copy for ToernKalkulation.
    ''' </summary>
    Private Sub UPstringToernkalkulation(ByVal ij As Object, ByVal feld1 As Object, ByVal wert As Object)
        Try
            aaa = dsToernverwaltung.ToernKalkulation.Rows(ij).Item(feld1).ToString
            dsToernverwaltungN.ToernKalkulation.Rows(ij).Item(feld1) = aaa
        Catch ex As Exception
            dsToernverwaltungN.ToernKalkulation.Rows(ij).Item(feld1) = wert
        End Try
    End Sub

    ''' <summary>
    ''' Same cell copy for Toernname.
    ''' </summary>
    Private Sub UPstringToernname(ByVal ij As Object, ByVal feld1 As Object, ByVal wert As Object)
        Try
            aaa = dsToernverwaltung.Toernname.Rows(ij).Item(feld1).ToString
            dsToernverwaltungN.Toernname.Rows(ij).Item(feld1) = aaa
        Catch ex As Exception
            dsToernverwaltungN.Toernname.Rows(ij).Item(feld1) = wert
        End Try
    End Sub

    ''' <summary>
    ''' Same cell copy for Bordkassa. Because that routine never reloads, the target index i refers
    ''' to a row committed in the same session.
    ''' </summary>
    Private Sub UPstringBordkassa(ByVal ij As Object, ByVal feld1 As Object, ByVal wert As Object)
        Try
            aaa = dsToernverwaltung.Bordkassa.Rows(ij).Item(feld1).ToString
            dsToernverwaltungN.Bordkassa.Rows(ij).Item(feld1) = aaa
        Catch ex As Exception
            dsToernverwaltungN.Bordkassa.Rows(ij).Item(feld1) = wert
        End Try
    End Sub

    ''' <summary>
    ''' Same cell copy for Wacheplan, with the same no-reload indexing as Bordkassa.
    ''' </summary>
    Private Sub UPstringWacheplan(ByVal ij As Object, ByVal feld1 As Object, ByVal wert As Object)
        Try
            aaa = dsToernverwaltung.Wacheplan.Rows(ij).Item(feld1).ToString
            dsToernverwaltungN.Wacheplan.Rows(ij).Item(feld1) = aaa
        Catch ex As Exception
            dsToernverwaltungN.Wacheplan.Rows(ij).Item(feld1) = wert
        End Try
    End Sub

    ''' <summary>
    ''' Runs the whole update: copies all thirteen tables, backs up the old file into the updateTD
    ''' folder under the application directory, deletes it, copies the new file under the old name
    ''' and deletes the new file. The backup is made before the delete, so the old data still exists
    ''' if the later steps fail.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Hides the start button for the rest of the run, so a second click cannot start another
        ' copy into the same target tables.
        PictureBox1.Visible = False
        Agentur()
        Boot()
        BootKalkulation()
        Charter()
        CrewAdressen()
        Listdaten()
        TC()
        Toernkalkulation()
        Toernname()
        Bordkassa()
        Wacheplan()
        Postleitzahlen()
        Steuerdaten()
        Dim neuer As String
        Dim alteDatei As String
        Dim neuDatei As String
        ' Reads the value stored under Datenbank/alt with GetSetting. The two-space default marks
        ' a missing setting.
        alteDatei = GetSetting("Datenbank", "alt", "T", "  ")
        neuDatei = GetSetting("Datenbank", "neu", "T", "  ")
        ' With no stored setting, the backup suffix becomes "alt".
        If alteDatei = "  " Then
            alteDatei = "alt"
        End If
        ' Builds the backup name suffix. For example, a stored "alt" gives "alt.mdb", so the
        ' backup becomes updateTD\Toernverwaltungalt.mdb.
        neuer = alteDatei & ".mdb"

        fl = IsFileInUse("Toernverwaltung.mdb")
        fl = IsFileInUse("ToernverwaltungNeu.mdb")

        ' Both files are looked up relative to the current directory, while the backup path below
        ' is built from the application directory.
        If My.Computer.FileSystem.FileExists("Toernverwaltung.mdb") And My.Computer.FileSystem.FileExists("ToernverwaltungNeu.mdb") Then
            fl = IsFileInUse("Toernverwaltung.mdb")
            'wenn geöffnet - Exception
            Try
                ' CopyFile without the overwrite flag throws when the backup already exists. The
                ' updateTD folder must also exist for the copy to succeed.
                My.Computer.FileSystem.CopyFile("Toernverwaltung.mdb", My.Application.Info.DirectoryPath & "\updateTD\" & "Toernverwaltung" & neuer)
            Catch ex As Exception
                ' Removes the old backup from an earlier run and copies again. If this second copy
                ' fails, the exception leaves the click handler before anything is deleted.
                File.Delete(My.Application.Info.DirectoryPath & "\updateTD\" & "Toernverwaltung" & neuer)
                My.Computer.FileSystem.CopyFile("Toernverwaltung.mdb", My.Application.Info.DirectoryPath & "\updateTD\" & "Toernverwaltung" & neuer)
            End Try

            ' Deletes the old file only after the backup is in place.
            fl = IsFileInUse("Toernverwaltung.mdb")
            'wenn geöffnet - Exception

            File.Delete("Toernverwaltung.mdb")

            ' Copies the new file under the old name. From now on the program's main database is
            ' the converted one.
            fl = IsFileInUse("ToernverwaltungNeu.mdb")
            'wenn geöffnet - Exception
            My.Computer.FileSystem.CopyFile("ToernverwaltungNeu.mdb", "Toernverwaltung.mdb")

            ' Removes the new file once its contents live under the old name.
            fl = IsFileInUse("ToernverwaltungNeu.mdb")
            'wenn geöffnet - Exception
            File.Delete("ToernverwaltungNeu.mdb")


            ' Reports success in Label23, which Load had cleared.
            Label23.Text = "Update ist fertig, die Datenbank Toernverwaltung.mdb ist auf dem neuesten Stand"

            ' Reveals the close button only after a full, successful swap.
            PictureBox2.Visible = True

        Else
            ' Shown when either file is missing from the current directory. Nothing is backed up
            ' or deleted in that case, although the table copies above have already run.
            MsgBox("Datei - Toernverwaltung oder ToernverwaltungNeu - nicht gefunden")
        End If
    End Sub

    ''' <summary>
    ''' Returns True when the file exists but cannot be opened with an exclusive read-write lock. It
    ''' returns False when the file does not exist or the lock succeeds.
    ''' </summary>
    Public Function IsFileInUse(ByVal fullFilePath As String) As Boolean
        ' Gets an unused file number from the legacy Visual Basic file runtime, which FileOpen and
        ' FileClose both need.
        Dim intNextFreeFile As Integer = FreeFile()

        If IO.File.Exists(fullFilePath) Then

            Try
                ' Opening in Binary mode with LockReadWrite fails if another process holds the
                ' file open, and that failure is what this test detects.
                FileOpen(intNextFreeFile, fullFilePath, OpenMode.Binary, OpenAccess.ReadWrite, OpenShare.LockReadWrite)
            Catch
                ' Assigns to the function's implicit return variable. Without this assignment it
                ' keeps its default value, False.
                IsFileInUse = True
            Finally
                ' Releases the test handle whether or not the open succeeded, so the check itself
                ' does not keep the file locked.
                FileClose(intNextFreeFile)
            End Try
            FileClose(intNextFreeFile)
        End If
        Return IsFileInUse

    End Function

    ''' <summary>
    ''' Closes the form. This picture box only becomes visible after a completed update.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Me.Close()
    End Sub
End Class
