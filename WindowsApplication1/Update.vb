''' <summary>
''' Loads two typed datasets side by side when the form opens, each holding the same eleven tables
''' filled through its own set of table adapters. The "N" adapters fill dsToernverwaltungN and the
''' others fill dsToernverwaltung. Loading also makes sure an updateTD folder exists beside the
''' executable. The start button opens the Toerndaten form and shows a completion message, so the
''' datasets are already populated by the time it can be clicked.
''' </summary>
Public Class Update

    Dim aaa As String
    Dim fl As Boolean
    Dim datumfuellen As Date = DateTime.Parse("01.01.2000")
    Dim Jafuellen As Boolean = True
    Dim Neinfuellen As Boolean = False
    Dim LAdapter As New OleDb.OleDbDataAdapter
    Dim nAdapter As New OleDb.OleDbDataAdapter
    Private Sub Update_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each Fill loads the whole table into dsToernverwaltungN.
        Me.taToernnameN.Fill(Me.dsToernverwaltungN.Toernname)
        Me.taToernKalkulationN.Fill(Me.dsToernverwaltungN.ToernKalkulation)
        Me.taTCN.Fill(Me.dsToernverwaltungN.TC)
        Me.taSteuerdatenN.Fill(Me.dsToernverwaltungN.Steuerdaten)
        Me.taPostleitzahlenN.Fill(Me.dsToernverwaltungN.Postleitzahlen)
        Me.taListdatenN.Fill(Me.dsToernverwaltungN.Listdaten)
        Me.taCrewAdressenN.Fill(Me.dsToernverwaltungN.CrewAdressen)
        Me.taCharterN.Fill(Me.dsToernverwaltungN.Charter)
        Me.taBootKalkulationN.Fill(Me.dsToernverwaltungN.BootKalkulation)
        Me.taBootN.Fill(Me.dsToernverwaltungN.Boot)
        Me.taAgenturN.Fill(Me.dsToernverwaltungN.Agentur)

        ' The same eleven tables go into the second dataset, so both copies sit in memory
        ' together.
        Me.taToernname.Fill(Me.dsToernverwaltung.Toernname)
        Me.taToernKalkulation.Fill(Me.dsToernverwaltung.ToernKalkulation)
        Me.taTC.Fill(Me.dsToernverwaltung.TC)
        Me.taSteuerdaten.Fill(Me.dsToernverwaltung.Steuerdaten)
        Me.taPostleitzahlen.Fill(Me.dsToernverwaltung.Postleitzahlen)
        Me.taListdaten.Fill(Me.dsToernverwaltung.Listdaten)
        Me.taCrewAdressen.Fill(Me.dsToernverwaltung.CrewAdressen)
        Me.taCharter.Fill(Me.dsToernverwaltung.Charter)
        Me.taBootKalkulation.Fill(Me.dsToernverwaltung.BootKalkulation)
        Me.taBoot.Fill(Me.dsToernverwaltung.Boot)
        Me.taAgentur.Fill(Me.dsToernverwaltung.Agentur)

        ' Any error from creating the folder is swallowed, so the form still opens even when the
        ' folder cannot be made.
        If Not System.IO.Directory.Exists(My.Application.Info.DirectoryPath + "\updateTD") Then
            Try
                System.IO.Directory.CreateDirectory(My.Application.Info.DirectoryPath + "\updateTD")
            Catch ex As Exception

            End Try
        End If

    End Sub


    Private Sub UpdateStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateStart.Click
        ' Show returns at once without waiting for the form to close, so the label text is set
        ' whatever happens in Toerndaten.
        Toerndaten.Show()
        Label23.Text = "Update ist fertig, die Datenbank Toerberwaltung.mdb ist auf dem neuesten Stand"
    End Sub
End Class
