Imports System.Data.OleDb

Partial Public Class Import
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Importiert jeden Törn aus Export.mdb im Arbeitsverzeichnis mit Boot, Charterfirma, Agentur
    ''' und Crew, in der Reihenfolge, die die einzelnen Schritte verlangen.
    ''' </summary>
    Private Sub Importieren_Click(sender As Object, e As EventArgs) Handles Importieren.Click
        ' The file routines read exported files below verz, and the relative Export.mdb path
        ' resolves against the same current directory.
        verz = CurDir()
        Dim daExport = New OleDbDataAdapter
        daExport.SelectCommand = New OleDbCommand
        daExport.SelectCommand.Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=Export.mdb")
        daExport.SelectCommand.CommandText = "Select * from ToernnameE"
        dsExport.ToernnameE.Clear()
        daExport.Fill(dsExport.ToernnameE)

        Dim daToernname = New OleDbDataAdapter
        daToernname.SelectCommand = New OleDbCommand
        daToernname.SelectCommand.Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=Toernverwaltung.mdb")
        daToernname.SelectCommand.CommandText = "Select * from Toernname where Toernbezeichnung = ?"
        ' ij is a shared field that toernupdate and the file routines use to read row ij of
        ' ToernnameE, so it must stay on the current trip while they run.
        For ij = 0 To dsExport.ToernnameE.Rows.Count - 1
            toernalt = dsExport.ToernnameE.Rows(ij).Item("Toernbezeichnung").ToString
            toern = toernalt
            ' Crewimport keys its TCE and TC lookups on this text.
            TextBox1.Text = toernalt
            ' AddWithValue appends, so clearing first keeps one positional parameter on each pass.
            daToernname.SelectCommand.Parameters.Clear()
            daToernname.SelectCommand.Parameters.AddWithValue("Toernbezeichnung", toernalt)
            bsToernname.CancelEdit()
            dsToernverwaltung.Toernname.Clear()
            daToernname.Fill(dsToernverwaltung.Toernname)
            ' Zero matches insert the trip, one match runs the field comparison, and two or more
            ' run neither branch.
            Select Case bsToernname.Count
                Case 0
                    bsToernname.AddNew()
                    Toernimport()
                Case 1
                    toernupdate()
            End Select

            ' Rows(0) holds the inserted or updated trip, and toernID must be set here because
            ' Crewimport writes it into every crew row.
            toernID = dsToernverwaltung.Toernname.Rows(0).Item("ID").ToString
            boot = dsToernverwaltung.Toernname.Rows(0).Item("Bootsname").ToString
            ip = 0
            Bootimport()
            ' ic selects the export row that the charter and agency steps read, and 0 takes the
            ' first match.
            ic = 0
            Exportlesen(dsExport.CharterE, "Select * from CharterE where Charterfirma = ?", charter)
            Charterimport()
            Exportlesen(dsExport.AgenturE, "Select * from AgenturE where Agentur = ?", agentura)
            Agenturimport()
            Crewimport()
        Next
    End Sub

    ''' <summary>
    ''' Füllt eine Tabelle des Exports neu; der Wert geht an das ? der Abfrage.
    ''' </summary>
    Private Sub Exportlesen(ByVal tabelle As DataTable, ByVal abfrage As String, ByVal wert As String)
        Dim da = New OleDbDataAdapter
        da.SelectCommand = New OleDbCommand
        da.SelectCommand.Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=Export.mdb")
        da.SelectCommand.CommandText = abfrage
        ' Appending "" turns a Nothing value into an empty string.
        da.SelectCommand.Parameters.AddWithValue("wert", wert & "")
        ' Clearing first keeps rows from the previous lookup out of the table.
        tabelle.Clear()
        da.Fill(tabelle)
    End Sub

End Class
