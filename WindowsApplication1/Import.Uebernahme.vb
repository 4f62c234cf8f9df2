' Copies records from the export Access database Export.mdb into the local Toernverwaltung.mdb:
' charter companies, their agencies, crew addresses and the crew list of one tour; a last routine
' compares a tour header field by field. Each import builds an OleDb adapter with a positional ?
' parameter, clears the matching in-memory table, refills it, and either copies one exported row
' into the local dataset and saves it through a table adapter, or takes an update path when the
' record already exists. Each newly inserted charter company, agency or crew address adds a line
' to DataGridView3 marked "importiert". State is shared through fields: Charterübernahme sets
' agentura for Agenturübernahme, so it must run first; ic selects the exported row to copy;
' toernID is stamped on crew rows.
Imports System.Data.OleDb

Partial Public Class Import
    Inherits System.Windows.Forms.Form

    Public toern As String
    ''' <summary>
    ''' Loop counter of Crewimport, kept as a public field; after the loop finishes it holds iia +
    ''' 1.
    ''' </summary>
    Public ia As Integer
    ''' <summary>
    ''' Last row index of the exported crew list, set to bsTCE.Count - 1, so an empty list gives -1
    ''' and the Crewimport loop body never runs.
    ''' </summary>
    Public iia As Integer
    ''' <summary>
    ''' Row index used to read the CharterE and AgenturE results; it is never set in this file, so
    ''' each of those query results must hold at least ic + 1 rows when the copy runs.
    ''' </summary>
    Public ic As Integer
    ''' <summary>
    ''' Written into the IDtoern column of every TC row Crewimport handles, whether the row is new
    ''' or already in the local database.
    ''' </summary>
    Public toernID As String

    Friend WithEvents bsCharterE As System.Windows.Forms.BindingSource
    Friend WithEvents bsCrewAdressenE As System.Windows.Forms.BindingSource
    Friend WithEvents bsTCE As System.Windows.Forms.BindingSource
    Friend WithEvents taCharter As WindowsApplication1.ToernverwaltungDataSetTableAdapters.CharterTableAdapter
    Friend WithEvents taCrewAdressen As WindowsApplication1.ToernverwaltungDataSetTableAdapters.CrewAdressenTableAdapter
    Friend WithEvents Zuname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Vorname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VZname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents toernnr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AlterersterToern As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReisepassNr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GebDatum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GebOrt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Funk As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Segelschein As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nationalitaet As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Reihenfolge As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SegelscheinDatum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SegelscheinVerband As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bsTC As System.Windows.Forms.BindingSource
    Friend WithEvents taTC As WindowsApplication1.ToernverwaltungDataSetTableAdapters.TCTableAdapter
    ''' <summary>
    ''' Its text is the tour key for both the export TCE query and the local TC lookup in
    ''' Crewimport.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents bsAgenturE As System.Windows.Forms.BindingSource
    Friend WithEvents taAgentur As WindowsApplication1.ToernverwaltungDataSetTableAdapters.AgenturTableAdapter

    ''' <summary>
    ''' Looks up the company named by charter in the export file and, if it is found, inserts it
    ''' into the local Charter table and records it in the import grid.
    ''' </summary>
    Private Sub Charterübernahme()
        'Charteranlage

        Dim da = New OleDb.OleDbDataAdapter
        Dim dvC As DataRowView = bsCharterE.Current
        da.SelectCommand = New OleDb.OleDbCommand
        ' Fill opens and closes the connection itself, so no Open or Close call is made; the data
        ' source is a bare file name, resolved against the current directory.
        da.SelectCommand.Connection = New OleDb.OleDbConnection( _
        "Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=Export.mdb")
        da.SelectCommand.CommandText = "Select * from charterE where Charterfirma = ?"
        ' Jet binds ? markers by position, so the parameter name is only a label; appending ""
        ' turns a Nothing value into an empty string before binding.
        da.SelectCommand.Parameters.AddWithValue("Charterfirma", charter & "")

        ' Dropping any pending edit on the binding source before clearing the table keeps an
        ' uncommitted new row from surviving into the refilled data.
        bsCharterE.CancelEdit()
        dsExport.CharterE.Clear()
        da.Fill(dsExport.CharterE)

        ' With no match in the export file nothing is written, agentura keeps its old value, and
        ' the grid gets no line.
        If bsCharterE.Count >= 1 Then
            bsCharter.AddNew()

            ' Every value is written to Rows(0) of the local Charter table, which relies on the
            ' row just added being that table's first row; ToString turns a DBNull source into an
            ' empty string, so empty fields arrive as "" rather than null.
            dsToernverwaltung.Charter.Rows(0)("Charterfirma") = dsExport.CharterE.Rows(ic)("Charterfirma").ToString
            dsToernverwaltung.Charter.Rows(0)("Straße") = dsExport.CharterE.Rows(ic)("Straße").ToString
            dsToernverwaltung.Charter.Rows(0)("PLZ") = dsExport.CharterE.Rows(ic)("PLZ").ToString
            dsToernverwaltung.Charter.Rows(0)("Ort") = dsExport.CharterE.Rows(ic)("Ort").ToString
            dsToernverwaltung.Charter.Rows(0)("Land") = dsExport.CharterE.Rows(ic)("Land").ToString
            dsToernverwaltung.Charter.Rows(0)("Telefon") = dsExport.CharterE.Rows(ic)("Telefon").ToString
            dsToernverwaltung.Charter.Rows(0)("Handy") = dsExport.CharterE.Rows(ic)("Handy").ToString
            dsToernverwaltung.Charter.Rows(0)("email") = dsExport.CharterE.Rows(ic)("email").ToString
            dsToernverwaltung.Charter.Rows(0)("WEBAuftritt") = dsExport.CharterE.Rows(ic)("WEBAuftritt").ToString
            dsToernverwaltung.Charter.Rows(0)("Ansprechsperson") = dsExport.CharterE.Rows(ic)("Ansprechsperson").ToString
            dsToernverwaltung.Charter.Rows(0)("Marina") = dsExport.CharterE.Rows(ic)("Marina").ToString
            dsToernverwaltung.Charter.Rows(0)("Marinaort") = dsExport.CharterE.Rows(ic)("Marinaort").ToString
            dsToernverwaltung.Charter.Rows(0)("Bemerkung") = dsExport.CharterE.Rows(ic)("Bemerkung").ToString
            dsToernverwaltung.Charter.Rows(0)("Fax") = dsExport.CharterE.Rows(ic)("Fax").ToString
            dsToernverwaltung.Charter.Rows(0)("Agentur") = dsExport.CharterE.Rows(ic)("Agentur").ToString


            ' Update sends the pending added row to Toernverwaltung.mdb as an insert through the
            ' table adapter's commands.
            taCharter.Update(dsToernverwaltung.Charter)
            ' The agency name is kept in agentura so that Agenturübernahme, run afterwards, can
            ' look up and import the matching agency.
            agentura = dsExport.CharterE.Rows(ic)("Agentur").ToString

            ' The index is read before Rows.Add; when the grid keeps its blank entry row last,
            ' that slot is where the added row lands, so the writes below hit the new line.
            Dim row As Integer = DataGridView3.RowCount - 1
            DataGridView3.Rows.Add()
            DataGridView3.BeginEdit(row)
            DataGridView3.Rows(row).Cells(2).Value = dsExport.CharterE.Rows(ic)("Charterfirma").ToString
            ' For a company, the name goes in column 2 and the status in column 6. Agencies use
            ' columns 4 and 6, and crew members use columns 3 and 6.
            DataGridView3.Rows(row).Cells(6).Value = "importiert"
            DataGridView3.Update()
            DataGridView3.EndEdit()

        End If
    End Sub

    ''' <summary>
    ''' Same flow as Charterübernahme, keyed on the agency name left in agentura, so it only finds
    ''' the company's agency when Charterübernahme ran just before it.
    ''' </summary>
    Private Sub Agenturübernahme()
        'Die zugehörige Agentur überprüfen und evtl. importieren
        Dim da = New OleDb.OleDbDataAdapter
        Dim dvA As DataRowView = bsAgenturE.Current
        da.SelectCommand = New OleDb.OleDbCommand
        da.SelectCommand.Connection = New OleDb.OleDbConnection( _
        "Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=Export.mdb")
        da.SelectCommand.CommandText = "Select * from agenturE where agentur = ?"
        da.SelectCommand.Parameters.AddWithValue("agentur", agentura & "")
        bsAgenturE.CancelEdit()
        dsExport.AgenturE.Clear()

        da.Fill(dsExport.AgenturE)

        ' An agency missing from the export file is skipped silently: no local row and no grid
        ' line.
        If bsAgenturE.Count >= 1 Then
            bsAgentur.AddNew()

            ' As with Charter, the copy targets Rows(0) of the local Agentur table and reads the
            ' export row at index ic.
            dsToernverwaltung.Agentur.Rows(0)("agentur") = dsExport.AgenturE.Rows(ic)("agentur").ToString
            dsToernverwaltung.Agentur.Rows(0)("Straße") = dsExport.AgenturE.Rows(ic)("Straße").ToString
            dsToernverwaltung.Agentur.Rows(0)("PLZ") = dsExport.AgenturE.Rows(ic)("PLZ").ToString
            dsToernverwaltung.Agentur.Rows(0)("Ort") = dsExport.AgenturE.Rows(ic)("Ort").ToString
            dsToernverwaltung.Agentur.Rows(0)("Land") = dsExport.AgenturE.Rows(ic)("Land").ToString
            dsToernverwaltung.Agentur.Rows(0)("Tel") = dsExport.AgenturE.Rows(ic)("Tel").ToString
            dsToernverwaltung.Agentur.Rows(0)("Handy") = dsExport.AgenturE.Rows(ic)("Handy").ToString
            dsToernverwaltung.Agentur.Rows(0)("email") = dsExport.AgenturE.Rows(ic)("email").ToString
            dsToernverwaltung.Agentur.Rows(0)("WEB") = dsExport.AgenturE.Rows(ic)("WEB").ToString
            ' The export column is Ansprechsperson but the local column is Ansprechspartner; both
            ' names must stay as they are for the copy to work.
            dsToernverwaltung.Agentur.Rows(0)("Ansprechspartner") = dsExport.AgenturE.Rows(ic)("Ansprechsperson").ToString
            dsToernverwaltung.Agentur.Rows(0)("fax") = dsExport.AgenturE.Rows(ic)("fax").ToString
            dsToernverwaltung.Agentur.Rows(0)("Bemerkung") = dsExport.AgenturE.Rows(ic)("Bemerkung").ToString
            taAgentur.Update(dsToernverwaltung.Agentur)

            Dim row As Integer = DataGridView3.RowCount - 1

            DataGridView3.Rows.Add()
            DataGridView3.BeginEdit(row)

            DataGridView3.Rows(row).Cells(4).Value = dsExport.AgenturE.Rows(ic)("agentur").ToString
            DataGridView3.Rows(row).Cells(6).Value = "importiert"

            DataGridView3.Update()
            DataGridView3.EndEdit()

        End If

    End Sub

    ''' <summary>
    ''' Inserts a crew member into the local CrewAdressen table when no row with that vzname exists,
    ''' otherwise passes the name to Adressenupdate; crewDir runs afterwards in both cases. The
    ''' values come from row 0 of dsExport.CrewAdressenE, which must already hold this person's
    ''' exported record when the method is called.
    ''' </summary>
    Private Sub Adressenübernahme(ByVal crewname)
        Dim da = New OleDb.OleDbDataAdapter
        Dim dvCa As DataRowView = bsCrewAdressen.Current
        Dim erstertoerndatumE As Date
        da.SelectCommand = New OleDb.OleDbCommand
        ' Unlike the other lookups this queries the local Toernverwaltung.mdb, since the point is
        ' to learn whether the person is already stored there.
        da.SelectCommand.Connection = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=Toernverwaltung.mdb")
        da.SelectCommand.CommandText = "Select * from CrewAdressen where vzname = ?"
        da.SelectCommand.Parameters.AddWithValue("vzname", CStr(crewname) & "")

        dsToernverwaltung.CrewAdressen.Clear()
        da.Fill(dsToernverwaltung.CrewAdressen)

        ' A count of zero after the refill means the local database has no address for this
        ' vzname, so a new record is built.
        If bsCrewAdressen.Count = 0 Then
            ' Two new rows are requested here, while the field values below go to Rows(0) of the
            ' table rather than to the binding source's current item.
            bsCrewAdressen.AddNew()
            bsCrewAdressen.AddNew()

            ' Every field is copied from export row 0 as text; the column types of the local table
            ' decide how each string is converted on assignment.
            dsToernverwaltung.CrewAdressen.Rows(0)("Zuname") = dsExport.CrewAdressenE.Rows(0)("Zuname").ToString
            dsToernverwaltung.CrewAdressen.Rows(0)("Vorname") = dsExport.CrewAdressenE.Rows(0)("Vorname").ToString
            dsToernverwaltung.CrewAdressen.Rows(0)("Anrede") = dsExport.CrewAdressenE.Rows(0)("Anrede").ToString
            dsToernverwaltung.CrewAdressen.Rows(0)("VZname") = dsExport.CrewAdressenE.Rows(0)("VZname").ToString
            dsToernverwaltung.CrewAdressen.Rows(0)("Handy") = dsExport.CrewAdressenE.Rows(0)("Handy").ToString
            dsToernverwaltung.CrewAdressen.Rows(0)("email") = dsExport.CrewAdressenE.Rows(0)("email").ToString
            dsToernverwaltung.CrewAdressen.Rows(0)("toernnr") = dsExport.CrewAdressenE.Rows(0)("toernnr").ToString
            ' IIf evaluates both branches; an empty age becomes 0, and any other text, such as
            ' "34", is stored as it stands.
            dsToernverwaltung.CrewAdressen.Rows(0)("AlterersterToern") = IIf(dsExport.CrewAdressenE.Rows(0)("AlterersterToern").ToString = "", 0, dsExport.CrewAdressenE.Rows(0)("AlterersterToern").ToString)
            dsToernverwaltung.CrewAdressen.Rows(0)("Straße") = dsExport.CrewAdressenE.Rows(0)("Straße").ToString
            dsToernverwaltung.CrewAdressen.Rows(0)("Plz") = dsExport.CrewAdressenE.Rows(0)("Plz").ToString
            dsToernverwaltung.CrewAdressen.Rows(0)("Ort") = dsExport.CrewAdressenE.Rows(0)("Ort").ToString
            dsToernverwaltung.CrewAdressen.Rows(0)("ReisepassNr") = dsExport.CrewAdressenE.Rows(0)("ReisepassNr").ToString
            ' The outer test already skips empty dates, so the IIf always takes the string branch;
            ' an empty exported birth date leaves GebDatum untouched.
            If dsExport.CrewAdressenE.Rows(0)("GebDatum").ToString > "" Then dsToernverwaltung.CrewAdressen.Rows(0)("GebDatum") = IIf(dsExport.CrewAdressenE.Rows(0)("GebDatum").ToString = "", erstertoerndatumE, dsExport.CrewAdressenE.Rows(0)("GebDatum").ToString)
            dsToernverwaltung.CrewAdressen.Rows(0)("GebOrt") = dsExport.CrewAdressenE.Rows(0)("GebOrt").ToString
            dsToernverwaltung.CrewAdressen.Rows(0)("Funk") = dsExport.CrewAdressenE.Rows(0)("Funk").ToString
            dsToernverwaltung.CrewAdressen.Rows(0)("Segelschein") = dsExport.CrewAdressenE.Rows(0)("Segelschein").ToString
            dsToernverwaltung.CrewAdressen.Rows(0)("Bemerkung") = dsExport.CrewAdressenE.Rows(0)("Bemerkung").ToString
            dsToernverwaltung.CrewAdressen.Rows(0)("nationalitaet") = dsExport.CrewAdressenE.Rows(0)("nationalitaet").ToString
            ' An empty order value becomes 0 so the column never receives an empty string.
            dsToernverwaltung.CrewAdressen.Rows(0)("Reihenfolge") = IIf(dsExport.CrewAdressenE.Rows(0)("Reihenfolge").ToString = "", 0, dsExport.CrewAdressenE.Rows(0)("Reihenfolge").ToString)
            dsToernverwaltung.CrewAdressen.Rows(0)("SegelscheinDatum") = dsExport.CrewAdressenE.Rows(0)("SegelscheinDatum").ToString
            dsToernverwaltung.CrewAdressen.Rows(0)("SegelscheinVerband") = dsExport.CrewAdressenE.Rows(0)("SegelscheinVerband").ToString
            dsToernverwaltung.CrewAdressen.Rows(0)("Status") = dsExport.CrewAdressenE.Rows(0)("Status").ToString
            dsToernverwaltung.CrewAdressen.Rows(0)("Clubmitglied") = dsExport.CrewAdressenE.Rows(0)("Clubmitglied").ToString
            dsToernverwaltung.CrewAdressen.Rows(0)("FB1") = dsExport.CrewAdressenE.Rows(0)("FB1").ToString
            dsToernverwaltung.CrewAdressen.Rows(0)("FB2") = dsExport.CrewAdressenE.Rows(0)("FB2").ToString
            dsToernverwaltung.CrewAdressen.Rows(0)("FB3") = dsExport.CrewAdressenE.Rows(0)("FB3").ToString
            dsToernverwaltung.CrewAdressen.Rows(0)("FB4") = dsExport.CrewAdressenE.Rows(0)("FB4").ToString
            dsToernverwaltung.CrewAdressen.Rows(0)("A-Schein") = dsExport.CrewAdressenE.Rows(0)("A-Schein").ToString
            dsToernverwaltung.CrewAdressen.Rows(0)("Motorboot") = dsExport.CrewAdressenE.Rows(0)("Motorboot").ToString
            dsToernverwaltung.CrewAdressen.Rows(0)("R1") = dsExport.CrewAdressenE.Rows(0)("R1").ToString
            dsToernverwaltung.CrewAdressen.Rows(0)("R2") = dsExport.CrewAdressenE.Rows(0)("R2").ToString
            dsToernverwaltung.CrewAdressen.Rows(0)("R3") = dsExport.CrewAdressenE.Rows(0)("R3").ToString
            ' A death date is only copied when the export holds one; otherwise the column keeps
            ' whatever value the new row started with.
            If dsExport.CrewAdressenE.Rows(0)("Sterbedatum").ToString > "" Then dsToernverwaltung.CrewAdressen.Rows(0)("Sterbedatum") = dsExport.CrewAdressenE.Rows(0)("Sterbedatum").ToString

            ' Saving happens before the grid line is added, so a failing insert stops the method
            ' before the crew member is listed as imported.
            taCrewAdressen.Update(dsToernverwaltung.CrewAdressen)
            Dim row As Integer = DataGridView3.RowCount - 1
            DataGridView3.Rows.Add()
            DataGridView3.BeginEdit(row)
            DataGridView3.Rows(row).Cells(3).Value = crewname
            DataGridView3.Rows(row).Cells(6).Value = "importiert"
            DataGridView3.Update()
            DataGridView3.EndEdit()

        Else
            ' An existing person is not inserted again; the export data goes through
            ' Adressenupdate instead, and no grid line is added on this path.
            Adressenupdate(crewname)
        End If
        ' Runs after either branch, so crewDir sees the record as it stands after the insert or
        ' the update.
        crewDir(crewname)
    End Sub

    ''' <summary>
    ''' For the tour named in TextBox1, copies each exported crew entry into the local TC table if
    ''' it is missing, otherwise stamps toernID on the existing row, then loads the person's
    ''' exported address and hands it to Adressenimport.
    ''' </summary>
    Private Sub Crewimport()

        Dim da = New OleDb.OleDbDataAdapter

        Dim dvT As DataRowView = bsTCE.Current

        da.SelectCommand = New OleDb.OleDbCommand
        da.SelectCommand.Connection = New OleDb.OleDbConnection( _
        "Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=Export.mdb")

        da.SelectCommand.CommandText = "Select * from TCE where toern = ?"
        da.SelectCommand.Parameters.AddWithValue("toern", TextBox1.Text)

        ' This adapter is reused for every crew member; its command text and parameter are set
        ' inside the loop.
        Dim day = New OleDb.OleDbDataAdapter
        Dim dvCa As DataRowView = bsCrewAdressenE.Current

        day.SelectCommand = New OleDb.OleDbCommand
        day.SelectCommand.Connection = New OleDb.OleDbConnection( _
        "Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=Export.mdb")

        bsTCE.CancelEdit()
        dsExport.TCE.Clear()
        da.Fill(dsExport.TCE)
        ' The last index is taken from the binding source's count after the refill, so the loop
        ' runs once per exported crew row for this tour.
        iia = bsTCE.Count - 1
        'Toerncrew übernehmen
        Dim day2 = New OleDb.OleDbDataAdapter
        Dim dv3 As DataRowView = bsTC.Current
        day2.SelectCommand = New OleDb.OleDbCommand
        ' Checks against the local database, one lookup per crew member.
        day2.SelectCommand.Connection = New OleDb.OleDbConnection(
        "Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=Toernverwaltung.mdb")
        For ia = 0 To iia
            ' The crew member's vzname is held in aaa, which both the TC lookup and the address
            ' lookup below use.
            aaa = dsExport.TCE.Rows(ia)("VZname").ToString
            day2.SelectCommand.CommandText = "Select * from TC where toern = ? and vzname = ?"
            ' The command is reused, so old parameters must be cleared; otherwise the two ?
            ' markers would bind to the values left from the previous pass.
            day2.SelectCommand.Parameters.Clear()
            day2.SelectCommand.Parameters.AddWithValue("toern", TextBox1.Text)
            day2.SelectCommand.Parameters.AddWithValue("vzname", aaa & "")
            bsTC.CancelEdit()
            dsToernverwaltung.TC.Clear()
            day2.Fill(dsToernverwaltung.TC)
            ' No local TC row for this tour and person means a new crew entry is created from the
            ' export row.
            If bsTC.Count = 0 Then


                bsTC.AddNew()
                bsTC.AddNew()
                dsToernverwaltung.TC.Rows(0)("toern") = dsExport.TCE.Rows(ia)("Toern").ToString
                ' The tour id comes from toernID rather than from the export row.
                dsToernverwaltung.TC.Rows(0)("IDtoern") = toernID
                dsToernverwaltung.TC.Rows(0)("toern") = dsExport.TCE.Rows(ia)("Toern").ToString
                dsToernverwaltung.TC.Rows(0)("VZname") = dsExport.TCE.Rows(ia)("VZname").ToString
                dsToernverwaltung.TC.Rows(0)("smNachweis") = dsExport.TCE.Rows(ia)("smNachweis").ToString
                dsToernverwaltung.TC.Rows(0)("Wachfuehrer") = dsExport.TCE.Rows(ia)("Wachfuehrer").ToString
                dsToernverwaltung.TC.Rows(0)("Navigator") = dsExport.TCE.Rows(ia)("Navigator").ToString
                dsToernverwaltung.TC.Rows(0)("R1") = dsExport.TCE.Rows(ia)("R1").ToString
                dsToernverwaltung.TC.Rows(0)("R2") = dsExport.TCE.Rows(ia)("R2").ToString
                dsToernverwaltung.TC.Rows(0)("R3") = dsExport.TCE.Rows(ia)("R3").ToString
                dsToernverwaltung.TC.Rows(0)("NachtaHafen1") = dsExport.TCE.Rows(ia)("NachtaHafen1").ToString
                ' Each night-approach date is only copied when IsDate accepts the exported text,
                ' so empty or unparsable dates leave the column unset instead of failing the
                ' assignment.
                If IsDate(dsExport.TCE.Rows(ia)("nachtaDatum1").ToString) Then dsToernverwaltung.TC.Rows(0)("nachtaDatum1") = dsExport.TCE.Rows(ia)("nachtaDatum1").ToString
                dsToernverwaltung.TC.Rows(0)("NachtaZeit1") = dsExport.TCE.Rows(ia)("NachtaZeit1").ToString
                dsToernverwaltung.TC.Rows(0)("NachtaHafen2") = dsExport.TCE.Rows(ia)("NachtaHafen2").ToString
                If IsDate(dsExport.TCE.Rows(ia)("nachtaDatum2").ToString) Then dsToernverwaltung.TC.Rows(0)("NachtaDatum2") = dsExport.TCE.Rows(ia)("nachtaDatum2").ToString
                dsToernverwaltung.TC.Rows(0)("NachtaHafen3") = dsExport.TCE.Rows(ia)("NachtaHafen3").ToString
                dsToernverwaltung.TC.Rows(0)("NachtaZeit2") = dsExport.TCE.Rows(ia)("NachtaZeit2").ToString
                If IsDate(dsExport.TCE.Rows(ia)("nachtaDatum3").ToString) Then dsToernverwaltung.TC.Rows(0)("NachtaDatum3") = dsExport.TCE.Rows(ia)("nachtaDatum3").ToString
                dsToernverwaltung.TC.Rows(0)("NachtaZeit3") = dsExport.TCE.Rows(ia)("NachtaZeit3").ToString

                taTC.Update(dsToernverwaltung.TC)

            Else
                ' An existing crew entry keeps all its other values; only IDtoern is overwritten
                ' before saving.
                dsToernverwaltung.TC.Rows(0)("IDtoern") = toernID

                taTC.Update(dsToernverwaltung.TC)


            End If

            'Adressendaten übernehmen
            day.SelectCommand.CommandText = "Select * from crewadressenE where vzname = ?"
            ' Cleared for the same reason as above, so the single ? matches the current crew
            ' member.
            day.SelectCommand.Parameters.Clear()
            day.SelectCommand.Parameters.AddWithValue("vzname", aaa & "")

            bsCrewAdressenE.CancelEdit()
            ' The address table is emptied each pass, so after Fill it holds only this person's
            ' exported address rows, which Adressenimport receives.
            dsExport.CrewAdressenE.Clear()

            day.Fill(dsExport.CrewAdressenE)
            Adressenimport(aaa)
        Next ia


    End Sub

    Private Sub TCübernahme(ByVal VZ_name)

    End Sub

    ''' <summary>
    ''' Passes each tour header field of local Toernname row 0 and export ToernnameE row ij to
    ''' vergleich, saves the local table, then calls ToernDir and MarinaDir.
    ''' </summary>
    Private Sub toernupdate()


        ' Each call gets the local value, the exported value, 0 and the column name, all as text,
        ' so empty and DBNull values both arrive as "".
        vergleich(dsToernverwaltung.Toernname.Rows(0)("DatumVon").ToString, dsExport.ToernnameE.Rows(ij)("DatumVon").ToString, 0, "DatumVon")
        vergleich(dsToernverwaltung.Toernname.Rows(0)("DatumBis").ToString, dsExport.ToernnameE.Rows(ij)("DatumBis").ToString, 0, "DatumBis")
        vergleich(dsToernverwaltung.Toernname.Rows(0)("Ausgangsmarina").ToString, dsExport.ToernnameE.Rows(ij)("Ausgangsmarina").ToString, 0, "Ausgangsmarina")
        vergleich(dsToernverwaltung.Toernname.Rows(0)("EndeMarina").ToString, dsExport.ToernnameE.Rows(ij)("EndeMarina").ToString, 0, "EndeMarina")
        vergleich(dsToernverwaltung.Toernname.Rows(0)("toernbezeichnung").ToString, dsExport.ToernnameE.Rows(ij)("toernbezeichnung").ToString, 0, "toernbezeichnung")
        vergleich(dsToernverwaltung.Toernname.Rows(0)("smSegel").ToString, dsExport.ToernnameE.Rows(ij)("smSegel").ToString, 0, "smSegel")
        vergleich(dsToernverwaltung.Toernname.Rows(0)("smMotor").ToString, dsExport.ToernnameE.Rows(ij)("smMotor").ToString, 0, "smMotor")
        vergleich(dsToernverwaltung.Toernname.Rows(0)("smGesamt").ToString, dsExport.ToernnameE.Rows(ij)("smGesamt").ToString, 0, "smGesamt")
        vergleich(dsToernverwaltung.Toernname.Rows(0)("Nachtfahrten").ToString, dsExport.ToernnameE.Rows(ij)("Nachtfahrten").ToString, 0, "Nachtfahrten")
        vergleich(dsToernverwaltung.Toernname.Rows(0)("Nachtansteuerungen").ToString, dsExport.ToernnameE.Rows(ij)("Nachtansteuerungen").ToString, 0, "Nachtansteuerungen")
        vergleich(dsToernverwaltung.Toernname.Rows(0)("Bordtage").ToString, dsExport.ToernnameE.Rows(ij)("Bordtage").ToString, 0, "Bordtage")
        vergleich(dsToernverwaltung.Toernname.Rows(0)("ausserhalbFB2").ToString, dsExport.ToernnameE.Rows(ij)("ausserhalbFB2").ToString, 0, "ausserhalbFB2")
        vergleich(dsToernverwaltung.Toernname.Rows(0)("ausserhalbFB3").ToString, dsExport.ToernnameE.Rows(ij)("ausserhalbFB3").ToString, 0, "ausserhalbFB3")
        vergleich(dsToernverwaltung.Toernname.Rows(0)("Bootsname").ToString, dsExport.ToernnameE.Rows(ij)("Bootsname").ToString, 0, "Bootsname")
        vergleich(dsToernverwaltung.Toernname.Rows(0)("Skipper").ToString, dsExport.ToernnameE.Rows(ij)("Skipper").ToString, 0, "Skipper")
        vergleich(dsToernverwaltung.Toernname.Rows(0)("letzterSegeltag").ToString, dsExport.ToernnameE.Rows(ij)("letzterSegeltag").ToString, 0, "letzterSegeltag")
        vergleich(dsToernverwaltung.Toernname.Rows(0)("Bemerkung").ToString, dsExport.ToernnameE.Rows(ij)("Bemerkung").ToString, 0, "Bemerkung")
        vergleich(dsToernverwaltung.Toernname.Rows(0)("Bordkassa").ToString, dsExport.ToernnameE.Rows(ij)("Bordkassa").ToString, 0, "Bordkassa")
        vergleich(dsToernverwaltung.Toernname.Rows(0)("Route").ToString, dsExport.ToernnameE.Rows(ij)("Route").ToString, 0, "Route")
        ' Update writes whatever changes the vergleich calls left in the Toernname table back to
        ' the local database.
        taToernname.Update(dsToernverwaltung.Toernname)
        ' Called after the save, with toernalt rather than a value from the row.
        ToernDir(toernalt)
        ' The marina values are read after the comparisons and the save, so MarinaDir gets the
        ' values as they stand after any changes.
        MarinaDir(dsToernverwaltung.Toernname.Rows(0)("Ausgangsmarina"))
        MarinaDir(dsToernverwaltung.Toernname.Rows(0)("EndeMarina"))

    End Sub
End Class
