' Copies tour (Toernname) and boat records from the export dataset into the Toernverwaltung
' database, and matches charter firms, agencies and crew addresses against it by name. The
' charter, agency, crew and boat imports each run a parameterized OleDb query on
' Toernverwaltung.mdb and branch on the match count: zero rows leads to an add through an
' ...übernahme routine, one row goes to an ...update routine, and two or more rows are left
' untouched. The public index fields ij and ip pick the export rows to copy, and the name fields
' (charter, agentura, boot and their ...1 counterparts) carry keys between routines, so callers
' must set them before each call. Imported tours and boats are also listed in DataGridView3 with
' the status text "importiert".
Imports System.Data.OleDb

Partial Public Class Import
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Source of the imported rows: ToernnameE is read at index ij and BootE at index ip.
    ''' </summary>
    Friend WithEvents dsExport As WindowsApplication1.ExportDataSet
    Friend WithEvents bsBootE As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Target dataset; every lookup below clears the matching table before filling it, so each
    ''' table holds only the rows of the latest query.
    ''' </summary>
    Friend WithEvents dsToernverwaltung As WindowsApplication1.ToernverwaltungDataSet
    Friend WithEvents bsBoot As System.Windows.Forms.BindingSource
    Friend WithEvents taBoot As WindowsApplication1.ToernverwaltungDataSetTableAdapters.BootTableAdapter
    Friend WithEvents bsCharter As System.Windows.Forms.BindingSource
    Friend WithEvents bsCrewAdressen As System.Windows.Forms.BindingSource
    Friend WithEvents bsToernname As System.Windows.Forms.BindingSource
    Friend WithEvents taToernname As WindowsApplication1.ToernverwaltungDataSetTableAdapters.ToernnameTableAdapter
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents bsAgentur As System.Windows.Forms.BindingSource
    Friend WithEvents Agentur As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Receives bsToernname.Count after the reload in Toernimport; the Integer is converted to its
    ''' string form on assignment.
    ''' </summary>
    Public aaa As String
    ''' <summary>
    ''' charter, agentura and boot are the lookup keys for the import queries; charter1, agentur1
    ''' and boot1 hold a name only while an update or übernahme call runs and are reset to a single
    ''' space afterwards.
    ''' </summary>
    Public charter, agentura, agentur1, boot, charter1, boot1 As String
    ''' <summary>
    ''' ij indexes dsExport.ToernnameE for Toernimport and ip indexes dsExport.BootE for
    ''' Bootübernahme; neither is assigned here, so the caller sets them before calling.
    ''' </summary>
    Public ij, ip As Integer

    ''' <summary>
    ''' Tour name used to reload Toernname after the insert; Nothing is sent to the query as an
    ''' empty string.
    ''' </summary>
    Private toernalt As String

    ''' <summary>
    ''' Writes export row ij into Toernname and saves it, reloads the tours named toernalt and saves
    ''' again, adds a grid line, then passes the tour and both marina names to ToernDir and
    ''' MarinaDir.
    ''' </summary>
    Private Sub Toernimport()


        'Datenübernahme aus export

        bsToernname.Position = 0
        ' Only Rows(0) is written below, so the values go into whichever row is first in the
        ' Toernname table after this AddNew.
        bsToernname.AddNew()

        ' Most columns are copied through ToString, so a DBNull export value arrives as an empty
        ' string; the date columns below are checked with IsDate first.
        dsToernverwaltung.Toernname.Rows(0).Item("DatumVon") = dsExport.ToernnameE.Rows(ij).Item("DatumVon")
        dsToernverwaltung.Toernname.Rows(0).Item("DatumBis") = dsExport.ToernnameE.Rows(ij).Item("DatumBis")
        dsToernverwaltung.Toernname.Rows(0).Item("Ausgangsmarina") = dsExport.ToernnameE.Rows(ij).Item("Ausgangsmarina").ToString
        dsToernverwaltung.Toernname.Rows(0).Item("EndeMarina") = dsExport.ToernnameE.Rows(ij).Item("EndeMarina").ToString
        dsToernverwaltung.Toernname.Rows(0).Item("toernbezeichnung") = dsExport.ToernnameE.Rows(ij).Item("toernbezeichnung").ToString
        dsToernverwaltung.Toernname.Rows(0).Item("smSegel") = dsExport.ToernnameE.Rows(ij).Item("smSegel").ToString
        dsToernverwaltung.Toernname.Rows(0).Item("smMotor") = dsExport.ToernnameE.Rows(ij).Item("smMotor").ToString
        dsToernverwaltung.Toernname.Rows(0).Item("smGesamt") = dsExport.ToernnameE.Rows(ij).Item("smGesamt").ToString
        dsToernverwaltung.Toernname.Rows(0).Item("Nachtfahrten") = dsExport.ToernnameE.Rows(ij).Item("Nachtfahrten").ToString
        dsToernverwaltung.Toernname.Rows(0).Item("Nachtansteuerungen") = dsExport.ToernnameE.Rows(ij).Item("Nachtansteuerungen").ToString
        dsToernverwaltung.Toernname.Rows(0).Item("Bordtage") = dsExport.ToernnameE.Rows(ij).Item("Bordtage").ToString
        dsToernverwaltung.Toernname.Rows(0).Item("ausserhalbFB2") = dsExport.ToernnameE.Rows(ij).Item("ausserhalbFB2").ToString
        dsToernverwaltung.Toernname.Rows(0).Item("ausserhalbFB3") = dsExport.ToernnameE.Rows(ij).Item("ausserhalbFB3").ToString
        dsToernverwaltung.Toernname.Rows(0).Item("Tornbericht") = dsExport.ToernnameE.Rows(ij).Item("Tornbericht").ToString
        dsToernverwaltung.Toernname.Rows(0).Item("Bootsname") = dsExport.ToernnameE.Rows(ij).Item("Bootsname").ToString
        dsToernverwaltung.Toernname.Rows(0).Item("Skipper") = dsExport.ToernnameE.Rows(ij).Item("Skipper").ToString
        dsToernverwaltung.Toernname.Rows(0).Item("letzterSegeltag") = dsExport.ToernnameE.Rows(ij).Item("letzterSegeltag").ToString
        dsToernverwaltung.Toernname.Rows(0).Item("Bemerkung") = dsExport.ToernnameE.Rows(ij).Item("Bemerkung").ToString
        dsToernverwaltung.Toernname.Rows(0).Item("Bordkassa") = dsExport.ToernnameE.Rows(ij).Item("Bordkassa").ToString
        dsToernverwaltung.Toernname.Rows(0).Item("Route") = dsExport.ToernnameE.Rows(ij).Item("Route").ToString
        dsToernverwaltung.Toernname.Rows(0).Item("Logbuch") = dsExport.ToernnameE.Rows(ij).Item("Logbuch").ToString
        dsToernverwaltung.Toernname.Rows(0).Item("Nachtfahrtvon1") = dsExport.ToernnameE.Rows(ij).Item("Nachtfahrtvon1").ToString
        dsToernverwaltung.Toernname.Rows(0).Item("Nachtfahrtbis1") = dsExport.ToernnameE.Rows(ij).Item("Nachtfahrtbis1").ToString
        ' Dates are copied only when the text parses: DBNull gives "" and IsDate("") is False, so
        ' the target column keeps its current value and never receives an empty string.
        If IsDate(dsExport.ToernnameE.Rows(ij).Item("NachtfDatumbis1").ToString) Then
            dsToernverwaltung.Toernname.Rows(0).Item("NachtfDatumbis1") = dsExport.ToernnameE.Rows(ij).Item("NachtfDatumbis1").ToString
        End If
        ' The export column is NachtfZeitbis1 and the target column is NachtZeitbis1; several
        ' night-passage columns differ in name between the two tables.
        dsToernverwaltung.Toernname.Rows(0).Item("NachtZeitbis1") = dsExport.ToernnameE.Rows(ij).Item("NachtfZeitbis1").ToString
        dsToernverwaltung.Toernname.Rows(0).Item("Nachtfahrtvon2") = dsExport.ToernnameE.Rows(ij).Item("Nachtfahrtvon2").ToString
        dsToernverwaltung.Toernname.Rows(0).Item("Nachtfahrtbis2") = dsExport.ToernnameE.Rows(ij).Item("Nachtfahrtbis2").ToString
        dsToernverwaltung.Toernname.Rows(0).Item("sm1") = dsExport.ToernnameE.Rows(ij).Item("sm1").ToString
        dsToernverwaltung.Toernname.Rows(0).Item("sm2") = dsExport.ToernnameE.Rows(ij).Item("sm2").ToString
        If IsDate(dsExport.ToernnameE.Rows(ij).Item("NachtfDatumvon1").ToString) Then
            dsToernverwaltung.Toernname.Rows(0).Item("NachtfDatumvon1") = dsExport.ToernnameE.Rows(ij).Item("NachtfDatumvon1").ToString
        End If
        dsToernverwaltung.Toernname.Rows(0).Item("NachtZeitvon1") = dsExport.ToernnameE.Rows(ij).Item("NachtfZeitvon1").ToString
        If IsDate(dsExport.ToernnameE.Rows(ij).Item("NachtfDatumvon2").ToString) Then
            dsToernverwaltung.Toernname.Rows(0).Item("NachtDatumvon2") = dsExport.ToernnameE.Rows(ij).Item("NachtfDatumvon2").ToString
        End If
        dsToernverwaltung.Toernname.Rows(0).Item("NachtZeitvon2") = dsExport.ToernnameE.Rows(ij).Item("NachtfZeitvon2").ToString
        If IsDate(dsExport.ToernnameE.Rows(ij).Item("NachtfDatumbis2").ToString) Then
            dsToernverwaltung.Toernname.Rows(0).Item("NachtDatumbis2") = dsExport.ToernnameE.Rows(ij).Item("NachtfDatumbis2").ToString
        End If
        dsToernverwaltung.Toernname.Rows(0).Item("NachtZeitbis2") = dsExport.ToernnameE.Rows(ij).Item("NachtfZeitbis2").ToString
        dsToernverwaltung.Toernname.Rows(0).Item("Std50Ziel") = dsExport.ToernnameE.Rows(ij).Item("Std50Ziel").ToString
        dsToernverwaltung.Toernname.Rows(0).Item("Std50Start") = dsExport.ToernnameE.Rows(ij).Item("Std50Start").ToString
        If IsDate(dsExport.ToernnameE.Rows(ij).Item("Std50DatumStart").ToString) Then
            dsToernverwaltung.Toernname.Rows(0).Item("Std50DatumStart") = dsExport.ToernnameE.Rows(ij).Item("Std50DatumStart").ToString
        End If
        dsToernverwaltung.Toernname.Rows(0).Item("Std50ZeitStart") = dsExport.ToernnameE.Rows(ij).Item("Std50ZeitStart").ToString
        If IsDate(dsExport.ToernnameE.Rows(ij).Item("Std50DatumZiel").ToString) Then
            dsToernverwaltung.Toernname.Rows(0).Item("Std50DatumZiel") = dsExport.ToernnameE.Rows(ij).Item("Std50DatumZiel").ToString
        End If
        dsToernverwaltung.Toernname.Rows(0).Item("Std50ZeitZiel") = dsExport.ToernnameE.Rows(ij).Item("Std50ZeitZiel").ToString
        dsToernverwaltung.Toernname.Rows(0).Item("Std50smFB2") = dsExport.ToernnameE.Rows(ij).Item("Std50smFB2").ToString
        dsToernverwaltung.Toernname.Rows(0).Item("Std50smGes") = dsExport.ToernnameE.Rows(ij).Item("Std50smges").ToString
        If IsDate(dsExport.ToernnameE.Rows(ij).Item("GezDatum1").ToString) Then
            dsToernverwaltung.Toernname.Rows(0).Item("GezDatum1") = dsExport.ToernnameE.Rows(ij).Item("GezDatum1").ToString
        End If
        dsToernverwaltung.Toernname.Rows(0).Item("GezZeit1") = dsExport.ToernnameE.Rows(ij).Item("GezZeit1").ToString
        dsToernverwaltung.Toernname.Rows(0).Item("GezHafen1") = dsExport.ToernnameE.Rows(ij).Item("GezHafen1").ToString
        dsToernverwaltung.Toernname.Rows(0).Item("GezHafen2") = dsExport.ToernnameE.Rows(ij).Item("GezHafen2").ToString
        If IsDate(dsExport.ToernnameE.Rows(ij).Item("GezDatum2").ToString) Then
            dsToernverwaltung.Toernname.Rows(0).Item("GezDatum2") = dsExport.ToernnameE.Rows(ij).Item("GezDatum2").ToString
        End If
        dsToernverwaltung.Toernname.Rows(0).Item("GezZeit2") = dsExport.ToernnameE.Rows(ij).Item("GezZeit2").ToString
        dsToernverwaltung.Toernname.Rows(0).Item("FB4Start") = dsExport.ToernnameE.Rows(ij).Item("FB4Start").ToString
        dsToernverwaltung.Toernname.Rows(0).Item("FB4Ziel") = dsExport.ToernnameE.Rows(ij).Item("FB4Ziel").ToString
        dsToernverwaltung.Toernname.Rows(0).Item("FB4SmGes") = dsExport.ToernnameE.Rows(ij).Item("FB4SmGes").ToString
        dsToernverwaltung.Toernname.Rows(0).Item("FB4SmFB3") = dsExport.ToernnameE.Rows(ij).Item("FB4SmFB3").ToString
        If IsDate(dsExport.ToernnameE.Rows(ij).Item("FB4DatumStart").ToString) Then
            dsToernverwaltung.Toernname.Rows(0).Item("FB4DatumStart") = dsExport.ToernnameE.Rows(ij).Item("FB4DatumStart").ToString
        End If
        dsToernverwaltung.Toernname.Rows(0).Item("FB4ZeitStart") = dsExport.ToernnameE.Rows(ij).Item("FB4ZeitStart").ToString
        If IsDate(dsExport.ToernnameE.Rows(ij).Item("FB4DatumZiel").ToString) Then
            dsToernverwaltung.Toernname.Rows(0).Item("FB4DatumZiel") = dsExport.ToernnameE.Rows(ij).Item("FB4DatumZiel").ToString
        End If
        dsToernverwaltung.Toernname.Rows(0).Item("FB4ZeitZiel") = dsExport.ToernnameE.Rows(ij).Item("FB4ZeitZiel").ToString
        dsToernverwaltung.Toernname.Rows(0).Item("Revier") = dsExport.ToernnameE.Rows(ij).Item("Revier").ToString
        ' Saves the new tour before the table is cleared further down; without this call the row
        ' would be lost at Clear.
        taToernname.Update(dsToernverwaltung.Toernname)

        Dim adapter As OleDbDataAdapter
        Dim row As DataRowView
        Dim zelle As Integer
        adapter = New OleDbDataAdapter
        row = bsToernname.Current
        adapter.SelectCommand = New OleDbCommand
        adapter.SelectCommand.Connection = _
             New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=Toernverwaltung.mdb")
        ' OleDb binds ? placeholders by position, not by the name given to AddWithValue; Fill
        ' opens and closes the connection on its own.
        adapter.SelectCommand.CommandText = "Select * from Toernname where Toernbezeichnung = ? "
        adapter.SelectCommand.Parameters.AddWithValue("Toernbezeichnung", If(toernalt, ""))
        ' Any pending edit on the current item is discarded before Clear empties Toernname and
        ' Fill loads only the rows whose Toernbezeichnung equals toernalt.
        bsToernname.CancelEdit()
        dsToernverwaltung.Toernname.Clear()
        adapter.Fill(dsToernverwaltung.Toernname)
        aaa = bsToernname.Count
        bsToernname.Position = 0
        TextBox16.Text = TextBox15.Text
        ' EndEdit commits any pending change to the current reloaded row, and Update saves it.
        bsToernname.EndEdit()
        taToernname.Update(dsToernverwaltung.Toernname)

        ' The index is read before Rows.Add. If the grid shows a blank new-row line, Rows.Add
        ' inserts above it, so this index points at the added row. An empty grid gives -1, which
        ' is clamped to 0; three rows give 2.
        zelle = DataGridView3.RowCount - 1

        If zelle < 0 Then zelle = 0
        DataGridView3.Rows.Add()
        DataGridView3.BeginEdit(zelle)
        ' Column 0 receives the tour name and column 6 the status; tours and boats share this
        ' grid, since Bootübernahme writes column 1.
        DataGridView3.Rows(zelle).Cells(0).Value = dsExport.ToernnameE.Rows(ij).Item("toernbezeichnung").ToString
        DataGridView3.Rows(zelle).Cells(6).Value = "importiert"

        DataGridView3.Update()
        DataGridView3.EndEdit()


        ' Requires the reload to have found at least one row, because Rows(0) on an empty table
        ' throws before MarinaDir runs.
        ToernDir(toernalt)

        ' The marina names come from the reloaded row, not directly from export row ij.
        MarinaDir(dsToernverwaltung.Toernname.Rows(0).Item("Ausgangsmarina"))
        MarinaDir(dsToernverwaltung.Toernname.Rows(0).Item("EndeMarina"))

    End Sub

    ''' <summary>
    ''' Looks up the firm named in charter; this field is set by Bootübernahme, so a boat import
    ''' fills in the firm that a later Charterimport call checks.
    ''' </summary>
    Private Sub Charterimport()
        Dim adapter As OleDbDataAdapter
        Dim row As DataRowView
        adapter = New OleDbDataAdapter
        row = bsCharter.Current
        adapter.SelectCommand = New OleDbCommand
        adapter.SelectCommand.Connection = _
             New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=Toernverwaltung.mdb")
        ' The lookup is an exact match on Charterfirma; a Nothing charter becomes "", which
        ' matches only rows with an empty firm name.
        adapter.SelectCommand.CommandText = "Select * from charter where Charterfirma = ?"
        adapter.SelectCommand.Parameters.AddWithValue("Charterfirma", If(charter, ""))
        dsToernverwaltung.Charter.Clear()
        adapter.Fill(dsToernverwaltung.Charter)

        ' The count is read from the binding source after the fill; two or more matches fall
        ' through with no add and no update.
        Select Case bsCharter.Count
            Case 0 'in CharterDS nicht vorhanden,

                bsCharter.AddNew()
                Charterübernahme()

            Case 1 ' vielleicht ein update

                ' charter1 holds the firm name only while Charterupdate runs and is then set to a
                ' single space, not to an empty string.
                charter1 = charter
                Charterupdate()
                charter1 = " "

        End Select

    End Sub

    ''' <summary>
    ''' Same flow as Charterimport, keyed by agentura against the agentur column; agentur1 is set
    ''' only while Agenturupdate runs.
    ''' </summary>
    Private Sub Agenturimport()
        Dim adapter As OleDbDataAdapter
        Dim row As DataRowView
        adapter = New OleDbDataAdapter
        row = bsAgentur.Current
        adapter.SelectCommand = New OleDbCommand
        adapter.SelectCommand.Connection = _
             New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=Toernverwaltung.mdb")
        adapter.SelectCommand.CommandText = "Select * from agentur where agentur = ?"
        adapter.SelectCommand.Parameters.AddWithValue("agentur", If(agentura, ""))
        dsToernverwaltung.Agentur.Clear()
        adapter.Fill(dsToernverwaltung.Agentur)

        ' No Case Else, so duplicate agency names leave the database unchanged.
        Select Case bsAgentur.Count
            Case 0

                bsAgentur.AddNew()
                Agenturübernahme()

            Case 1 ' vielleicht ein update

                agentur1 = agentura
                Agenturupdate()
                agentur1 = " "

        End Select

    End Sub

    ''' <summary>
    ''' Looks up the crew address by vzname, then adds or updates it. crewDir then runs for the
    ''' crew member and boot1 is reset, whatever the match count.
    ''' </summary>
    Private Sub Adressenimport(ByVal namevz)

        Dim adapter As OleDbDataAdapter
        Dim row As DataRowView
        adapter = New OleDbDataAdapter
        row = bsCrewAdressen.Current
        adapter.SelectCommand = New OleDbCommand
        adapter.SelectCommand.Connection = _
             New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=Toernverwaltung.mdb")
        adapter.SelectCommand.CommandText = "Select * from CrewAdressen where vzname = ?"
        ' namevz is untyped; concatenating "" turns Nothing into an empty string, so the parameter
        ' always receives a string.
        adapter.SelectCommand.Parameters.AddWithValue("vzname", namevz & "")
        dsToernverwaltung.CrewAdressen.Clear()
        adapter.Fill(dsToernverwaltung.CrewAdressen)

        Select Case bsCrewAdressen.Count
            Case 0

                bsCrewAdressen.AddNew()
                Adressenübernahme(namevz)

            Case 1 ' vielleicht ein update

                ' Unlike the charter and agency paths, no temporary key field is set here; the
                ' name is passed directly as an argument.
                Adressenupdate(namevz)


        End Select

        crewDir(namevz)
        boot1 = " "

    End Sub

    ''' <summary>
    ''' Looks up the boat named in boot, adds it from the export or hands it to Bootupdate, then
    ''' runs BootDir with the boat's marina.
    ''' </summary>
    Private Sub Bootimport()
        Dim adapter As OleDbDataAdapter
        Dim row As DataRowView
        adapter = New OleDbDataAdapter
        row = bsBoot.Current
        adapter.SelectCommand = New OleDbCommand
        adapter.SelectCommand.Connection = _
             New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=Toernverwaltung.mdb")
        adapter.SelectCommand.CommandText = "Select * from boot where bootname = ?"
        adapter.SelectCommand.Parameters.AddWithValue("bootname", If(boot, ""))
        dsToernverwaltung.Boot.Clear()
        adapter.Fill(dsToernverwaltung.Boot)
        ' boot1 is set before the branch so that both Bootübernahme and Bootupdate can read it,
        ' and it is cleared at the end.
        boot1 = boot

        ' A new boat takes the Case 0 path into Bootübernahme, which calls BootDir itself after a
        ' successful copy; the check below then calls BootDir a second time for the same boat.
        Select Case bsBoot.Count
            Case 0

                bsBoot.AddNew()
                Bootübernahme()

            Case 1

                Bootupdate()

        End Select
        ' BootDir reads the first Boot row, so it runs only when the table holds a row.
        If dsToernverwaltung.Boot.Rows.Count > 0 Then
            BootDir(boot, dsToernverwaltung.Boot.Rows(0).Item("Marina").ToString)
        End If

        ' Reset to a single space; Adressenimport resets it the same way.
        boot1 = " "
    End Sub

    ''' <summary>
    ''' Reads the boat named in boot from Export.mdb and copies it into Toernverwaltung only when
    ''' exactly one export row matches; zero or several matches change nothing.
    ''' </summary>
    Private Sub Bootübernahme()

        Dim adapter As OleDbDataAdapter
        Dim row As DataRowView
        adapter = New OleDbDataAdapter
        row = bsBootE.Current
        adapter.SelectCommand = New OleDbCommand
        adapter.SelectCommand.Connection = _
             New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=Export.mdb")
        adapter.SelectCommand.CommandText = "Select * from BootE where bootname = ?"
        adapter.SelectCommand.Parameters.AddWithValue("bootname", If(boot, ""))
        ' Any pending edit on bsBootE is discarded before its table is cleared and refilled.
        bsBootE.CancelEdit()
        dsExport.BootE.Clear()
        adapter.Fill(dsExport.BootE)

        Dim zelle As Integer

        ' After this fill BootE holds just the matching row, so the reads at index ip succeed only
        ' when ip is 0.
        If bsBootE.Count = 1 Then
            bsBoot.AddNew()
            ' Text columns are copied through ToString, so DBNull becomes "".
            dsToernverwaltung.Boot.Rows(0).Item("Bootname") = dsExport.BootE.Rows(ip).Item("Bootname").ToString
            dsToernverwaltung.Boot.Rows(0).Item("Marke") = dsExport.BootE.Rows(ip).Item("Marke").ToString
            dsToernverwaltung.Boot.Rows(0).Item("Schiffstyp") = dsExport.BootE.Rows(ip).Item("Schiffstyp").ToString
            dsToernverwaltung.Boot.Rows(0).Item("Kielart") = dsExport.BootE.Rows(ip).Item("Kielart").ToString
            dsToernverwaltung.Boot.Rows(0).Item("Schiffsnummer") = dsExport.BootE.Rows(ip).Item("Schiffsnummer").ToString
            dsToernverwaltung.Boot.Rows(0).Item("Durchfahrtshoehe") = dsExport.BootE.Rows(ip).Item("Durchfahrtshoehe").ToString
            dsToernverwaltung.Boot.Rows(0).Item("Länge") = dsExport.BootE.Rows(ip).Item("Länge").ToString
            dsToernverwaltung.Boot.Rows(0).Item("Breite") = dsExport.BootE.Rows(ip).Item("Breite").ToString
            dsToernverwaltung.Boot.Rows(0).Item("Verdrängung") = dsExport.BootE.Rows(ip).Item("Verdrängung").ToString
            dsToernverwaltung.Boot.Rows(0).Item("Tiefgang") = dsExport.BootE.Rows(ip).Item("Tiefgang").ToString
            dsToernverwaltung.Boot.Rows(0).Item("Großsegel") = dsExport.BootE.Rows(ip).Item("Großsegel").ToString
            dsToernverwaltung.Boot.Rows(0).Item("Vorsegel") = dsExport.BootE.Rows(ip).Item("Vorsegel").ToString
            ' Numeric columns map an empty export value to 0 and otherwise pass the text on for
            ' the column to convert: "" gives 0, and "120" is stored as 120. IIf evaluates both
            ' branches, and both are plain ToString calls here.
            dsToernverwaltung.Boot.Rows(0).Item("Wassertank") = IIf(dsExport.BootE.Rows(ip).Item("Wassertank").ToString = "", 0, dsExport.BootE.Rows(ip).Item("Wassertank").ToString)
            dsToernverwaltung.Boot.Rows(0).Item("Dieseltank") = IIf(dsExport.BootE.Rows(ip).Item("Dieseltank").ToString = "", 0, dsExport.BootE.Rows(ip).Item("Dieseltank").ToString)
            dsToernverwaltung.Boot.Rows(0).Item("Starterbatterie") = IIf(dsExport.BootE.Rows(ip).Item("Starterbatterie").ToString = "", 0, dsExport.BootE.Rows(ip).Item("Starterbatterie").ToString)
            dsToernverwaltung.Boot.Rows(0).Item("Servicebatterie") = IIf(dsExport.BootE.Rows(ip).Item("Servicebatterie").ToString = "", 0, dsExport.BootE.Rows(ip).Item("Servicebatterie").ToString)
            dsToernverwaltung.Boot.Rows(0).Item("Kabinenanzahl") = IIf(dsExport.BootE.Rows(ip).Item("Kabinenanzahl").ToString = "", 0, dsExport.BootE.Rows(ip).Item("Kabinenanzahl").ToString)
            dsToernverwaltung.Boot.Rows(0).Item("Kojenanzahl") = IIf(dsExport.BootE.Rows(ip).Item("Kojenanzahl").ToString = "", 0, dsExport.BootE.Rows(ip).Item("Kojenanzahl").ToString)
            dsToernverwaltung.Boot.Rows(0).Item("Nassraeumeanzahl") = IIf(dsExport.BootE.Rows(ip).Item("Nassraeumeanzahl").ToString = "", 0, dsExport.BootE.Rows(ip).Item("Nassraeumeanzahl").ToString)
            dsToernverwaltung.Boot.Rows(0).Item("Motor") = IIf(dsExport.BootE.Rows(ip).Item("Motor").ToString = "", 0, dsExport.BootE.Rows(ip).Item("Motor").ToString)
            dsToernverwaltung.Boot.Rows(0).Item("Kaution") = IIf(dsExport.BootE.Rows(ip).Item("Kaution").ToString = "", 0, dsExport.BootE.Rows(ip).Item("Kaution").ToString)
            dsToernverwaltung.Boot.Rows(0).Item("Bild") = dsExport.BootE.Rows(ip).Item("Bild").ToString
            dsToernverwaltung.Boot.Rows(0).Item("Charterfirma") = dsExport.BootE.Rows(ip).Item("Charterfirma").ToString
            dsToernverwaltung.Boot.Rows(0).Item("Bemerkung") = dsExport.BootE.Rows(ip).Item("Bemerkung").ToString
            dsToernverwaltung.Boot.Rows(0).Item("MMSI") = dsExport.BootE.Rows(ip).Item("MMSI").ToString
            dsToernverwaltung.Boot.Rows(0).Item("Grosssegelart") = dsExport.BootE.Rows(ip).Item("Grosssegelart").ToString
            dsToernverwaltung.Boot.Rows(0).Item("Baujahr") = IIf(dsExport.BootE.Rows(ip).Item("Baujahr").ToString = "", 0, dsExport.BootE.Rows(ip).Item("Baujahr").ToString)
            dsToernverwaltung.Boot.Rows(0).Item("Radar") = dsExport.BootE.Rows(ip).Item("Radar").ToString
            dsToernverwaltung.Boot.Rows(0).Item("Bugstrahlruder") = dsExport.BootE.Rows(ip).Item("Bugstrahlruder").ToString
            dsToernverwaltung.Boot.Rows(0).Item("Clubnachlas") = dsExport.BootE.Rows(ip).Item("Clubnachlas").ToString
            dsToernverwaltung.Boot.Rows(0).Item("Marinaort") = dsExport.BootE.Rows(ip).Item("Marinaort").ToString
            dsToernverwaltung.Boot.Rows(0).Item("Marina") = dsExport.BootE.Rows(ip).Item("Marina").ToString
            dsToernverwaltung.Boot.Rows(0).Item("Ansprechsperson") = dsExport.BootE.Rows(ip).Item("Ansprechsperson").ToString
            dsToernverwaltung.Boot.Rows(0).Item("Heizung") = dsExport.BootE.Rows(ip).Item("Heizung").ToString
            dsToernverwaltung.Boot.Rows(0).Item("Klimaanlage") = dsExport.BootE.Rows(ip).Item("Klimaanlage").ToString
            dsToernverwaltung.Boot.Rows(0).Item("R1") = dsExport.BootE.Rows(ip).Item("R1").ToString
            dsToernverwaltung.Boot.Rows(0).Item("R2") = dsExport.BootE.Rows(ip).Item("R2").ToString
            dsToernverwaltung.Boot.Rows(0).Item("R3") = dsExport.BootE.Rows(ip).Item("R3").ToString
            dsToernverwaltung.Boot.Rows(0).Item("Motoryacht") = dsExport.BootE.Rows(ip).Item("Motoryacht").ToString
            dsToernverwaltung.Boot.Rows(0).Item("Segelyacht") = dsExport.BootE.Rows(ip).Item("Segelyacht").ToString
            dsToernverwaltung.Boot.Rows(0).Item("VerbrauchLiterproSm") = IIf(dsExport.BootE.Rows(ip).Item("VerbrauchLiterproSm").ToString = "", 0, dsExport.BootE.Rows(ip).Item("VerbrauchLiterproSm").ToString)
            dsToernverwaltung.Boot.Rows(0).Item("Reinigung") = IIf(dsExport.BootE.Rows(ip).Item("Reinigung").ToString = "", 0, dsExport.BootE.Rows(ip).Item("Reinigung").ToString)
            dsToernverwaltung.Boot.Rows(0).Item("Bettzeug") = IIf(dsExport.BootE.Rows(ip).Item("Bettzeug").ToString = "", 0, dsExport.BootE.Rows(ip).Item("Bettzeug").ToString)
            dsToernverwaltung.Boot.Rows(0).Item("Aussenborder") = IIf(dsExport.BootE.Rows(ip).Item("Aussenborder").ToString = "", 0, dsExport.BootE.Rows(ip).Item("Aussenborder").ToString)
            dsToernverwaltung.Boot.Rows(0).Item("Gas") = IIf(dsExport.BootE.Rows(ip).Item("Gas").ToString = "", 0, dsExport.BootE.Rows(ip).Item("Gas").ToString)
            dsToernverwaltung.Boot.Rows(0).Item("Spinaker") = IIf(dsExport.BootE.Rows(ip).Item("Spinaker").ToString = "", 0, dsExport.BootE.Rows(ip).Item("Spinaker").ToString)
            dsToernverwaltung.Boot.Rows(0).Item("Permit") = IIf(dsExport.BootE.Rows(ip).Item("Permit").ToString = "", 0, dsExport.BootE.Rows(ip).Item("Permit").ToString)
            dsToernverwaltung.Boot.Rows(0).Item("Marinakosten") = IIf(dsExport.BootE.Rows(ip).Item("Marinakosten").ToString = "", 0, dsExport.BootE.Rows(ip).Item("Marinakosten").ToString)
            dsToernverwaltung.Boot.Rows(0).Item("SonstigeKosten") = IIf(dsExport.BootE.Rows(ip).Item("SonstigeKosten").ToString = "", 0, dsExport.BootE.Rows(ip).Item("SonstigeKosten").ToString)
            dsToernverwaltung.Boot.Rows(0).Item("Inverter") = IIf(dsExport.BootE.Rows(ip).Item("Inverter").ToString = "", 0, dsExport.BootE.Rows(ip).Item("Inverter").ToString)
            dsToernverwaltung.Boot.Rows(0).Item("WiFi") = IIf(dsExport.BootE.Rows(ip).Item("WiFi").ToString = "", 0, dsExport.BootE.Rows(ip).Item("WiFi").ToString)
            ' Saves the new boat before its name and marina are read again for BootDir.
            taBoot.Update(dsToernverwaltung.Boot)
            ' Stores the boat's charter firm in the shared charter field, which Charterimport uses
            ' as its lookup key.
            charter = dsExport.BootE.Rows(ip).Item("Charterfirma").ToString
            BootDir(dsToernverwaltung.Boot.Rows(0).Item("Bootname"), dsToernverwaltung.Boot.Rows(0).Item("Marina"))

            ' There is no clamp to 0 here, unlike Toernimport, so this expects the grid to hold at
            ' least one row (such as its blank new-row line) for zelle to be a valid index.
            zelle = DataGridView3.RowCount - 1
            DataGridView3.Rows.Add()
            DataGridView3.BeginEdit(zelle)
            ' Column 1 holds the boat name and column 6 the same "importiert" status used for
            ' tours.
            DataGridView3.Rows(zelle).Cells(1).Value = boot
            DataGridView3.Rows(zelle).Cells(6).Value = "importiert"
            DataGridView3.Update()
            DataGridView3.EndEdit()
        End If

    End Sub

End Class
