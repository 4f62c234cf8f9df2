' Relinks records in the Jet database Toernverwaltung.mdb and copies exported picture and PDF
' files into folders stored as registry settings, logging each step as a row in DataGridView3.
' Reorg_Click relinks TC to Toernname, then runs KalkReorg, tReorg and kReorg in that order. Each
' of these reloads one table into dsToernverwaltung and writes an id column back row by row
' through a table adapter. The ...Dir methods share the fields verz (root of the export folders)
' and aaa1 (the cleaned file name) and append status rows to the same grid, where vergleich also
' records whether the user accepted each differing value. Button1_Click replaces the Temp table
' with the grid's rows and hands them to PrintOutIM.PrintImport.
Imports System.Data.OleDb
Imports System.Math
Imports System.IO
Partial Public Class Import
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Cleaned file name with spaces and slashes removed, shared by the ...Dir methods; each call
    ''' overwrites it, so it only holds the name from the most recent call.
    ''' </summary>
    Dim aaa1 As String
    ''' <summary>
    ''' Root folder under which the export\karte, export\logbuch, export\Bericht, export\Boot,
    ''' export\Marina and export\crewfoto source folders are looked up.
    ''' </summary>
    Dim verz As String
    ''' <summary>
    ''' Upper bound of the row-deletion loop in Button1_Click, set to the Temp row count minus one.
    ''' </summary>
    Private iii As Integer

    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' For each of these binding source and adapter pairs, the binding source's Count is used as
    ''' the number of rows just filled into the matching dsToernverwaltung table, and the adapter
    ''' writes the changes back.
    ''' </summary>
    Friend WithEvents bsToernKalkulation As System.Windows.Forms.BindingSource
    Friend WithEvents taToernKalkulation As WindowsApplication1.ToernverwaltungDataSetTableAdapters.ToernKalkulationTableAdapter
    Friend WithEvents bsBootKalkulation As System.Windows.Forms.BindingSource
    Friend WithEvents taBootKalkulation As WindowsApplication1.ToernverwaltungDataSetTableAdapters.BootKalkulationTableAdapter
    Friend WithEvents bsTemp As System.Windows.Forms.BindingSource
    Friend WithEvents taTemp As WindowsApplication1.ToernverwaltungDataSetTableAdapters.TempTableAdapter

    ''' <summary>
    ''' Datei selects the table (0 Toernname, 1 Boot, 2 Charter, 3 CrewAdressen, 4 Agentur) and feld
    ''' the column. An accepted value goes only into row 0 of that table in dsToernverwaltung, and
    ''' no adapter Update is called here, so the caller must have loaded the one matching record and
    ''' must save it afterwards.
    ''' </summary>
    Private Sub vergleich(wertalt, wertneu, Datei, feld)
        ' An empty new value, a null old value or two equal values all jump straight to ende1, so
        ' nothing is asked and no grid row is added; e.g. old "Split" with new "" keeps "Split".
        If wertneu = "" Then
            GoTo ende1
        End If

        If IsDBNull(wertalt) Then
            GoTo ende1
        End If
        If wertalt = wertneu Then
            GoTo ende1
        End If

        ' TextBox2 shows the old value and TextBox3 the new one while the message box is open;
        ' ende1 hides them again on every path.
        Label2.Visible = True
        Label3.Visible = True
        TextBox2.Visible = True
        TextBox3.Visible = True
        TextBox2.Text = wertalt
        TextBox3.Text = wertneu

        Dim a2 As Integer

        ' MsgBox returns 1 for Ok and 2 for Cancel; only 1 applies the change below.
        a2 = MsgBox(" Die Daten für """ & feld & """ sind unterschiedlich - Update durchführen?", MsgBoxStyle.OkCancel, "Update")
        Dim b2 As Integer
        ' The row index is taken before Rows.Add and every cell below is written at b2. Columns
        ' 0–4 receive the current toern, boot1, charter1, aaa and agentur1, column 5 the new value
        ' and column 6 the decision.
        b2 = DataGridView3.RowCount - 1
        DataGridView3.Rows.Add()
        ' BeginEdit's argument is selectAll, True for every row index except 0.
        DataGridView3.BeginEdit(If(b2 = 0, False, True))

        DataGridView3.Rows(b2).Cells(0).Value = toern
        DataGridView3.Rows(b2).Cells(1).Value = boot1
        DataGridView3.Rows(b2).Cells(2).Value = charter1
        DataGridView3.Rows(b2).Cells(3).Value = aaa
        DataGridView3.Rows(b2).Cells(4).Value = agentur1
        DataGridView3.Rows(b2).Cells(5).Value = wertneu

        If a2 = 1 Then
            DataGridView3.Rows(b2).Cells(6).Value = "Update"
            DataGridView3.Update()
            DataGridView3.EndEdit()

            ' A Datei outside 0–4 writes nothing, although the grid row is still marked "Update".
            Select Case Datei
                Case 0
                    dsToernverwaltung.Toernname.Rows(0).Item(feld) = wertneu

                Case 1
                    dsToernverwaltung.Boot.Rows(0).Item(feld) = wertneu
                Case 2
                    dsToernverwaltung.Charter.Rows(0).Item(feld) = wertneu
                Case 3
                    dsToernverwaltung.CrewAdressen.Rows(0).Item(feld) = wertneu
                Case 4
                    dsToernverwaltung.Agentur.Rows(0).Item(feld) = wertneu

            End Select
        Else
            DataGridView3.Rows(b2).Cells(6).Value = "Verworfen"
            DataGridView3.Update()
            DataGridView3.EndEdit()
        End If


ende1:
        Label2.Visible = False
        Label3.Visible = False
        TextBox2.Visible = False
        TextBox3.Visible = False

    End Sub
    ''' <summary>
    ''' Sets each TC row's idtoern to the id of the Toernname record whose toernbezeichnung contains
    ''' the TC Toern text. tReorg and kReorg afterwards clear and reload their whole tables,
    ''' replacing the filtered rows this loop leaves in Toernname and KalkReorg leaves in
    ''' ToernKalkulation.
    ''' </summary>
    Private Sub Reorg_Click(sender As Object, e As EventArgs) Handles Reorg.Click
        Dim daToernname = New OleDbDataAdapter
        Dim dRToernname As DataRowView
        dRToernname = bsToernname.Current
        daToernname.SelectCommand = New OleDbCommand
        daToernname.SelectCommand.Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=Toernverwaltung.mdb")

        ' Refresh repaints the form so the status text is visible before the loop blocks the UI
        ' thread.
        Label5.Text = ".... in Arbeit"
        Refresh()


        Dim da = New OleDbDataAdapter
        Dim dR As DataRowView
        dR = bsTC.Current
        da.SelectCommand = New OleDbCommand
        da.SelectCommand.Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=Toernverwaltung.mdb")
        da.SelectCommand.CommandText = "Select * from TC "

        ' Clearing first makes the table hold just the rows of this Fill.
        dsToernverwaltung.TC.Clear()

        da.Fill(dsToernverwaltung.TC)
        ' iia is not declared here and is overwritten by the later passes.
        iia = bsTC.Count - 1
        For ia = 0 To iia
            toern = dsToernverwaltung.TC.Rows(ia).Item("Toern").ToString


            ' The ? placeholder is positional in OleDb, so the parameter name is not matched
            ' against the SQL. The % wrapping makes any name containing the TC text match, e.g.
            ' "Kroatien" matches both "Kroatien Nord" and "Kroatien Süd".
            daToernname.SelectCommand.CommandText = "Select * from Toernname  where toernbezeichnung like ? "
            ' The same command is reused on every pass; without Clear, a further parameter would
            ' be added each time.
            daToernname.SelectCommand.Parameters.Clear()
            daToernname.SelectCommand.Parameters.AddWithValue("toern", "%" & toern & "%")
            dsToernverwaltung.Toernname.Clear()
            daToernname.Fill(dsToernverwaltung.Toernname)

            bsToernname.Position = 0
            ' Only exactly one match is linked. Both no match and several matches show the
            ' "deleted" message and leave idtoern unchanged, as in the two-match example above.
            If bsToernname.Count = 1 Then
                Me.aaa = dsToernverwaltung.Toernname.Rows(0).Item("id").ToString
                dsToernverwaltung.TC.Rows(ia).Item("idtoern") = dsToernverwaltung.Toernname.Rows(0).Item("id").ToString
                ' Update runs per row, so rows processed before a failure are already saved.
                taTC.Update(dsToernverwaltung.TC)
            Else
                MsgBox("Törn " & toern & " wurde bereits gelöscht")

            End If
        Next
        KalkReorg()
        tReorg()

        kReorg()


        Label5.Text = "fertig"

    End Sub
    ''' <summary>
    ''' Reloads the whole Toernname table and sets IDToern to the row's own ID for every row, e.g.
    ''' ID 5 gives IDToern 5. Each pass calls Update, so rows are written one at a time and those
    ''' before a failure stay saved.
    ''' </summary>
    Private Sub tReorg()
        Dim daToernname = New OleDbDataAdapter
        Dim dRToernname As DataRowView
        dRToernname = bsToernname.Current
        daToernname.SelectCommand = New OleDbCommand
        daToernname.SelectCommand.Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=Toernverwaltung.mdb")
        Label5.Text = ".... in Arbeit Törnverwaltung"
        Refresh()



        daToernname.SelectCommand.CommandText = "Select * from Toernname"
        dsToernverwaltung.Toernname.Clear()
        daToernname.Fill(dsToernverwaltung.Toernname)
        ' The loop bound comes from bsToernname.Count, which is taken as the number of rows just
        ' filled.
        bsToernname.Position = 0
        iia = bsToernname.Count - 1
        For ia = 0 To iia

            dsToernverwaltung.Toernname.Rows(ia).Item("IDToern") = dsToernverwaltung.Toernname.Rows(ia).Item("ID").ToString
            taToernname.Update(dsToernverwaltung.Toernname)

        Next


    End Sub
    ''' <summary>
    ''' Works like tReorg for ToernKalkulation: every row's IDToern is set to its own ID and saved
    ''' row by row. The Clear and Fill also discard the filtered rows that KalkReorg left in the
    ''' table.
    ''' </summary>
    Private Sub kReorg()
        Dim daToernkalkulation = New OleDbDataAdapter
        Dim dRToernkalkulation As DataRowView
        dRToernkalkulation = bsToernKalkulation.Current
        daToernkalkulation.SelectCommand = New OleDbCommand
        daToernkalkulation.SelectCommand.Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=Toernverwaltung.mdb")

        Label5.Text = ".... in Arbeit Törnkalkulation"
        Refresh()
        daToernkalkulation.SelectCommand.CommandText = "Select * from ToernKalkulation "
        dsToernverwaltung.ToernKalkulation.Clear()
        daToernkalkulation.Fill(dsToernverwaltung.ToernKalkulation)
        bsToernKalkulation.Position = 0
        iia = bsToernKalkulation.Count - 1
        For ia = 0 To iia
            dsToernverwaltung.ToernKalkulation.Rows(ia).Item("IDToern") = dsToernverwaltung.ToernKalkulation.Rows(ia).Item("ID").ToString
            taToernKalkulation.Update(dsToernverwaltung.ToernKalkulation)
        Next
    End Sub

    ''' <summary>
    ''' Links each BootKalkulation row to the ToernKalkulation record whose toern contains the row's
    ''' Toern text, storing that record's id in idtoern. As in Reorg_Click, only a single match is
    ''' linked, and none or several show the "deleted" message.
    ''' </summary>
    Private Sub KalkReorg()
        Dim daToernkalkulation = New OleDbDataAdapter
        Dim dRToernkalkulation As DataRowView
        dRToernkalkulation = bsToernKalkulation.Current
        daToernkalkulation.SelectCommand = New OleDbCommand
        daToernkalkulation.SelectCommand.Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=Toernverwaltung.mdb")

        Label5.Text = ".... in Arbeit"
        Refresh()


        Dim da = New OleDbDataAdapter
        Dim dR As DataRowView
        dR = bsBootKalkulation.Current
        da.SelectCommand = New OleDbCommand
        da.SelectCommand.Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=Toernverwaltung.mdb")
        da.SelectCommand.CommandText = "Select * from BootKalkulation "

        dsToernverwaltung.BootKalkulation.Clear()

        da.Fill(dsToernverwaltung.BootKalkulation)
        iia = bsBootKalkulation.Count - 1
        For ia = 0 To iia
            ' toern is a field, so after this loop it holds the Toern of the last BootKalkulation
            ' row rather than the value set in Reorg_Click.
            toern = dsToernverwaltung.BootKalkulation.Rows(ia).Item("Toern").ToString


            daToernkalkulation.SelectCommand.CommandText = "Select * from ToernKalkulation  where toern like ? "
            daToernkalkulation.SelectCommand.Parameters.Clear()
            daToernkalkulation.SelectCommand.Parameters.AddWithValue("toern", "%" & toern & "%")
            ' The table is cleared for every lookup, so after the loop it holds only the last
            ' lookup's matches until kReorg reloads it.
            dsToernverwaltung.ToernKalkulation.Clear()
            daToernkalkulation.Fill(dsToernverwaltung.ToernKalkulation)

            bsToernKalkulation.Position = 0
            If bsToernKalkulation.Count = 1 Then
                ' aaa is also what vergleich logs in grid column 3, so this overwrites that value.
                Me.aaa = dsToernverwaltung.ToernKalkulation.Rows(0).Item("id").ToString
                dsToernverwaltung.BootKalkulation.Rows(ia).Item("idtoern") = dsToernverwaltung.ToernKalkulation.Rows(0).Item("id").ToString
                taBootKalkulation.Update(dsToernverwaltung.BootKalkulation)
            Else
                MsgBox("Kalkulation " & toern & " wurde bereits gelöscht")

            End If
        Next

    End Sub


    ''' <summary>
    ''' Copies a tour's map (.jpg), log book (.pdf) and report (.pdf) from the export folders into
    ''' the configured folders. Each copy needs its path setting to be set and the source file to
    ''' exist, and an existing target is never overwritten. Every copied or skipped file adds a grid
    ''' row whose column 0 shows toernbezeichnung from row ij of dsExport.ToernnameE, so ij must
    ''' point at the current tour.
    ''' </summary>
    Private Sub ToernDir(bez)
        Dim neueBezeichnung As String
        Dim pfadBericht As String
        Dim pfadLogbuch As String
        Dim pfadKarte As String
        Dim id As Integer
        id = DataGridView3.RowCount - 1
        ' GetSetting reads section "Pfad", key "T" under the given application name. The log book
        ' and report settings have no default and return "" when missing, while the map setting
        ' returns " ".
        pfadLogbuch = GetSetting("Logbuch", "Pfad", "T")
        pfadBericht = GetSetting("Bericht", "Pfad", "T")
        pfadKarte = GetSetting("karte", "Pfad", "T", " ")

        ' Spaces and slashes are stripped to form the file name, e.g. "Adria 3/4" gives "Adria34",
        ' so the map is looked up as verz\export\karte\Adria34.jpg.
        aaa1 = CStr(bez)

        aaa1 = aaa1.Replace(" ", "")
        aaa1 = aaa1.Replace("/", "")
        ' This is a string comparison: both "" and " " fail > " ", so a missing or blank setting
        ' skips the section, while a path such as "C:\Karten\" passes.
        If pfadKarte > " " Then
            neueBezeichnung = verz & "\export\karte\" & aaa1 & ".jpg"

            If My.Computer.FileSystem.FileExists(neueBezeichnung) Then

                DataGridView3.Rows.Add()
                DataGridView3.BeginEdit(If(id = 0, False, True))

                DataGridView3.Rows(id).Cells(0).Value = dsExport.ToernnameE.Rows(ij).Item("toernbezeichnung").ToString

                ' The target is the setting followed directly by the file name, so the stored path
                ' needs a trailing separator. Trim applies only to this existence check, not to
                ' the copy.
                If My.Computer.FileSystem.FileExists(Trim(pfadKarte & aaa1 & ".jpg")) Then
                    DataGridView3.Rows(id).Cells(6).Value = "Karte wurde nicht ersetzt"
                Else
                    ' Overwrite is True, but this branch runs only when the target is absent, so
                    ' existing files are never replaced.
                    File.Copy(neueBezeichnung, pfadKarte & aaa1 & ".jpg", True)
                    DataGridView3.Rows(id).Cells(6).Value = "Karte wurde importiert"
                End If
                DataGridView3.Update()
                DataGridView3.EndEdit()
            End If
        End If
        ' id is recomputed before each section because the previous section may have added a grid
        ' row.
        id = DataGridView3.RowCount - 1
        If pfadLogbuch > " " Then
            neueBezeichnung = verz & "\export\logbuch\" & aaa1 & ".pdf"

            If My.Computer.FileSystem.FileExists(neueBezeichnung) Then

                DataGridView3.Rows.Add()
                DataGridView3.BeginEdit(If(id = 0, False, True))

                DataGridView3.Rows(id).Cells(0).Value = dsExport.ToernnameE.Rows(ij).Item("toernbezeichnung").ToString

                If My.Computer.FileSystem.FileExists(Trim(pfadLogbuch & aaa1 & ".pdf")) Then
                    DataGridView3.Rows(id).Cells(6).Value = "Logbuch wurde nicht ersetzt"
                Else
                    File.Copy(verz & "\export\logbuch\" & aaa1 & ".pdf", pfadLogbuch & aaa1 & ".pdf", True)
                    DataGridView3.Rows(id).Cells(6).Value = "Logbuch wurde importiert"

                End If
                DataGridView3.Update()
                DataGridView3.EndEdit()
            End If
        End If
        id = DataGridView3.RowCount - 1
        If pfadBericht > " " Then
            neueBezeichnung = verz & "\export\Bericht\" & aaa1 & ".pdf"

            If My.Computer.FileSystem.FileExists(neueBezeichnung) Then


                DataGridView3.Rows.Add()
                DataGridView3.BeginEdit(If(id = 0, False, True))


                DataGridView3.Rows(id).Cells(0).Value = dsExport.ToernnameE.Rows(ij).Item("toernbezeichnung").ToString

                If My.Computer.FileSystem.FileExists(Trim(pfadBericht & aaa1 & ".pdf")) Then
                    DataGridView3.Rows(id).Cells(6).Value = "Bericht wurde nicht ersetzt"
                Else
                    File.Copy(verz & "\export\Bericht\" & aaa1 & ".pdf", pfadBericht & aaa1 & ".pdf", True)
                    DataGridView3.Rows(id).Cells(6).Value = "Bericht wurde importiert"

                End If
                DataGridView3.Update()
                DataGridView3.EndEdit()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Copies up to two boat photos (name &amp; "1.jpg", name &amp; "2.jpg") and one marina photo
    ''' under the same rules as ToernDir. Both path settings default to " ", so an unset setting
    ''' skips its part.
    ''' </summary>
    Private Sub BootDir(bez, mari)
        Dim neueBezeichnung As String
        Dim pfadBoot As String
        Dim pfadMarina As String
        Dim id As Integer
        id = DataGridView3.RowCount - 1
        pfadBoot = GetSetting("Boot", "Pfad", "T", " ")
        pfadMarina = GetSetting("Marina", "Pfad", "T", " ")
        aaa1 = CStr(bez)

        aaa1 = aaa1.Replace(" ", "")
        aaa1 = aaa1.Replace("/", "")
        If pfadBoot > " " Then
            neueBezeichnung = verz & "\export\Boot\" & aaa1 & "1.jpg"
            If My.Computer.FileSystem.FileExists(neueBezeichnung) Then

                DataGridView3.Rows.Add()

                DataGridView3.BeginEdit(If(id = 0, False, True))

                ' The first photo's row shows bez in column 2, while the second photo's row shows
                ' the tour name from dsExport in column 0.
                DataGridView3.Rows(id).Cells(2).Value = bez

                ' The target folder is the boat photo path setting, as for the other kinds of file.
                If My.Computer.FileSystem.FileExists(Trim(pfadBoot & aaa1 & "1.jpg")) Then
                    DataGridView3.Rows(id).Cells(6).Value = "Boot Foto wurde nicht ersetzt"
                Else
                    File.Copy(neueBezeichnung, pfadBoot & aaa1 & "1.jpg", True)
                    DataGridView3.Rows(id).Cells(6).Value = "Boot Foto wurde importiert"
                End If
                DataGridView3.Update()
                DataGridView3.EndEdit()
            End If
            ' Recomputed only inside the boat block; the marina part recomputes id again after the
            ' block.
            id = DataGridView3.RowCount - 1
            neueBezeichnung = verz & "\export\Boot\" & aaa1 & "2.jpg"
            If My.Computer.FileSystem.FileExists(neueBezeichnung) Then

                DataGridView3.Rows.Add()
                DataGridView3.BeginEdit(If(id = 0, False, True))

                DataGridView3.Rows(id).Cells(0).Value = dsExport.ToernnameE.Rows(ij).Item("toernbezeichnung").ToString

                If My.Computer.FileSystem.FileExists(Trim(pfadBoot & aaa1 & "2.jpg")) Then
                    DataGridView3.Rows(id).Cells(6).Value = "Boot Foto wurde nicht ersetzt"
                Else
                    File.Copy(neueBezeichnung, pfadBoot & aaa1 & "2.jpg", True)
                    DataGridView3.Rows(id).Cells(6).Value = "Boot Foto wurde importiert"

                End If
                DataGridView3.Update()
                DataGridView3.EndEdit()
            End If
        End If
        id = DataGridView3.RowCount - 1
        If pfadMarina > " " Then
            ' mari is cleaned like bez and then reused both as file name and as grid text, e.g.
            ' "Marina Kastela" becomes "MarinaKastela"; CStr throws if bez or mari is DBNull.
            aaa1 = CStr(mari)

            aaa1 = aaa1.Replace(" ", "")
            mari = aaa1.Replace("/", "")
            neueBezeichnung = verz + "\export\Marina\" + mari + ".jpg"
            If My.Computer.FileSystem.FileExists(neueBezeichnung) Then

                DataGridView3.Rows.Add()
                DataGridView3.BeginEdit(If(id = 0, False, True))

                DataGridView3.Rows(id).Cells(2).Value = mari

                If My.Computer.FileSystem.FileExists(Trim(pfadMarina + mari + ".jpg")) Then
                    DataGridView3.Rows(id).Cells(6).Value = "Marina Foto wurde nicht ersetzt"
                Else
                    File.Copy(neueBezeichnung, pfadMarina + mari + ".jpg", True)
                    DataGridView3.Rows(id).Cells(6).Value = "Marina Foto wurde importiert"
                End If
                DataGridView3.Update()
                DataGridView3.EndEdit()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Copies one crew photo from export\crewfoto into the folder of the "Foto" setting under the
    ''' same rules as ToernDir, logging bez uncleaned in column 3. The default "" fails the &gt; " "
    ''' test just as " " would.
    ''' </summary>
    Private Sub crewDir(bez)
        Dim neueBezeichnung As String
        Dim pfadCrewFoto As String
        pfadCrewFoto = GetSetting("Foto", "Pfad", "T", "")
        Dim id As Integer
        id = DataGridView3.RowCount - 1
        aaa1 = CStr(bez)

        aaa1 = aaa1.Replace(" ", "")
        aaa1 = aaa1.Replace("/", "")
        If pfadCrewFoto > " " Then
            neueBezeichnung = verz & "\export\crewfoto\" & aaa1 & ".jpg"
            If My.Computer.FileSystem.FileExists(neueBezeichnung) Then


                DataGridView3.Rows.Add()
                DataGridView3.BeginEdit(If(id = 0, False, True))

                DataGridView3.Rows(id).Cells(3).Value = bez

                If My.Computer.FileSystem.FileExists(Trim(pfadCrewFoto & aaa1 & ".jpg")) Then
                    DataGridView3.Rows(id).Cells(6).Value = "Crew Foto wurde nicht ersetzt"
                Else
                    File.Copy(neueBezeichnung, pfadCrewFoto & aaa1 & ".jpg", True)
                    DataGridView3.Rows(id).Cells(6).Value = "Crew Foto wurde importiert"
                End If
                DataGridView3.Update()
                DataGridView3.EndEdit()

            End If
        End If
    End Sub
    ''' <summary>
    ''' Marina photos imported here go to the folder stored for marina photos (setting "Marina"),
    ''' the same marina path as in BootDir.
    ''' </summary>
    Private Sub MarinaDir(bez)
        Dim neueBezeichnung As String
        Dim pfadCrewFoto As String
        ' Unlike BootDir, this setting defaults to "" instead of " "; both values skip the copy,
        ' and the grid row gets the uncleaned bez in column 3.
        pfadCrewFoto = GetSetting("Marina", "Pfad", "T", "")
        Dim id As Integer
        id = DataGridView3.RowCount - 1
        aaa1 = CStr(bez)

        aaa1 = aaa1.Replace(" ", "")
        aaa1 = aaa1.Replace("/", "")
        If pfadCrewFoto > " " Then
            neueBezeichnung = verz & "\export\Marina\" & aaa1 & ".jpg"
            If My.Computer.FileSystem.FileExists(neueBezeichnung) Then

                DataGridView3.Rows.Add()
                DataGridView3.BeginEdit(If(id = 0, False, True))

                DataGridView3.Rows(id).Cells(3).Value = bez

                If My.Computer.FileSystem.FileExists(Trim(pfadCrewFoto & aaa1 & ".jpg")) Then
                    DataGridView3.Rows(id).Cells(6).Value = "Marina Foto wurde nicht ersetzt"
                Else

                    File.Copy(neueBezeichnung, pfadCrewFoto & aaa1 & ".jpg", True)
                    DataGridView3.Rows(id).Cells(6).Value = "Marina Foto wurde importiert"
                End If
                DataGridView3.Update()
                DataGridView3.EndEdit()

            End If
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the Temp table from the log grid and prints it. All existing Temp rows are deleted
    ''' in the database, one row is written per grid row (Feld1–Feld7 from columns 0–6), and the
    ''' bound view is copied into a table for PrintOutIM.PrintImport.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim dv As DataView
        Dim dt As DataTable
        Dim guest = New PrintOutIM
        Dim daTemp = New OleDbDataAdapter
        Dim drTemp As DataRowView
        drTemp = bsTemp.Current
        daTemp.SelectCommand = New OleDbCommand
        daTemp.SelectCommand.Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=Toernverwaltung.mdb")
        daTemp.SelectCommand.CommandText = "Select * from Temp"
        ' CancelEdit drops any row still pending from an earlier AddNew, so it is neither counted
        ' nor saved with the fresh data.
        bsTemp.CancelEdit()
        dsToernverwaltung.Temp.Clear()
        daTemp.Fill(dsToernverwaltung.Temp)

        If bsTemp.Count > 0 Then
            iii = bsTemp.Count - 1
            ' ij is not declared here: it is the same index that ToernDir and BootDir use to read
            ' dsExport.ToernnameE, so this loop changes it. Each pass removes the current row, and
            ' Update deletes it in the database at once.
            For ij = 0 To iii
                bsTemp.RemoveCurrent()
                taTemp.Update(dsToernverwaltung)
            Next
        End If
        ' Because of this extra AddNew, a row at index ij already exists each time a pass adds
        ' another row and copies grid row ij into it. The grid's RowCount sets the number of
        ' passes.
        bsTemp.AddNew()

        For ij = 0 To DataGridView3.RowCount - 1
            bsTemp.AddNew()
            dsToernverwaltung.Temp.Rows(ij).Item("Feld1") = DataGridView3.Rows(ij).Cells(0).Value
            dsToernverwaltung.Temp.Rows(ij).Item("Feld2") = DataGridView3.Rows(ij).Cells(1).Value
            dsToernverwaltung.Temp.Rows(ij).Item("Feld3") = DataGridView3.Rows(ij).Cells(2).Value
            dsToernverwaltung.Temp.Rows(ij).Item("Feld4") = DataGridView3.Rows(ij).Cells(3).Value
            dsToernverwaltung.Temp.Rows(ij).Item("Feld5") = DataGridView3.Rows(ij).Cells(4).Value
            dsToernverwaltung.Temp.Rows(ij).Item("Feld6") = DataGridView3.Rows(ij).Cells(5).Value
            dsToernverwaltung.Temp.Rows(ij).Item("Feld7") = DataGridView3.Rows(ij).Cells(6).Value
            taTemp.Update(dsToernverwaltung)
        Next

        ' bsTemp.List is taken as a DataView. ToTable with distinct False keeps every row,
        ' duplicates included, but only the columns Feld1–Feld7, under the table name Printing.
        dv = bsTemp.List
        dt = dv.ToTable("Printing", False, "Feld1", "Feld2", "Feld3", "Feld4", "Feld5", "Feld6", "Feld7")
        guest.PrintImport(dt)

    End Sub

End Class
